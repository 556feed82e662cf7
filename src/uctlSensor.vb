''' <summary>
''' Page of one radio sensor with the four values of EOSensor. No Fill/GetValue routine binds them
''' to the template.
''' </summary>
Public Class uctlSensor

    Public Sub DisableControls()
        nudSensorAlarm.Enabled = False
        nudVisualMode.Enabled = False
        nudDataX10.Enabled = False
        nudVisualData.Enabled = False
    End Sub

    Public Sub EnableControls()
        nudSensorAlarm.Enabled = True
        nudVisualMode.Enabled = True
        nudDataX10.Enabled = True
        nudVisualData.Enabled = True
    End Sub

End Class
