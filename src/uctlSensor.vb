''' <summary>
''' Seite eines Funksensors mit den vier Werten aus EOSensor. Keine Fill-/GetValue-Routine bindet
''' sie bisher an die Vorlage.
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
