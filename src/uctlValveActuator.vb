''' <summary>
''' Valve actuator page: for each channel 1 to 8 a choice of setpoint, temperature, window and
''' operating mode, and three alarms. The values go through FillValveActuatorControls and
''' GetValueFromValveActuatorControls (EnOceanDevDesc) as list indexes.
''' </summary>
Public Class uctlValveActuator

    ''' <summary>
    ''' Turns off input on all four lists of each channel 1 to 8 and on the three alarm controls, 35
    ''' controls in all; selections and visibility stay as they are.
    ''' </summary>
    Public Sub DisableControls()
        ' Each channel's four lists are set in the same order: setpoint, temperature, window, then
        ' mode.
        cbVASetPointSelection1.Enabled = False
        cbVATempSelection1.Enabled = False
        cbVAWindowSelection1.Enabled = False
        cbVAModeSelection1.Enabled = False
        cbVASetPointSelection2.Enabled = False
        cbVATempSelection2.Enabled = False
        cbVAWindowSelection2.Enabled = False
        cbVAModeSelection2.Enabled = False
        cbVASetPointSelection3.Enabled = False
        cbVATempSelection3.Enabled = False
        cbVAWindowSelection3.Enabled = False
        cbVAModeSelection3.Enabled = False
        cbVASetPointSelection4.Enabled = False
        cbVATempSelection4.Enabled = False
        cbVAWindowSelection4.Enabled = False
        cbVAModeSelection4.Enabled = False
        cbVASetPointSelection5.Enabled = False
        cbVATempSelection5.Enabled = False
        cbVAWindowSelection5.Enabled = False
        cbVAModeSelection5.Enabled = False
        cbVASetPointSelection6.Enabled = False
        cbVATempSelection6.Enabled = False
        cbVAWindowSelection6.Enabled = False
        cbVAModeSelection6.Enabled = False
        cbVASetPointSelection7.Enabled = False
        cbVATempSelection7.Enabled = False
        cbVAWindowSelection7.Enabled = False
        cbVAModeSelection7.Enabled = False
        cbVASetPointSelection8.Enabled = False
        cbVATempSelection8.Enabled = False
        cbVAWindowSelection8.Enabled = False
        cbVAModeSelection8.Enabled = False
        ' The three alarm controls belong to no channel, so they are set once, after the eight
        ' channel groups.
        cbVAAlarmBattery.Enabled = False
        cbVAAlarmError.Enabled = False
        cbVAAlarmCommunication.Enabled = False
    End Sub

    ''' <summary>
    ''' Counterpart of DisableControls over the same 35 controls and in the same order; only Enabled
    ''' changes, so no selection is touched.
    ''' </summary>
    Public Sub EnableControls()
        cbVASetPointSelection1.Enabled = True
        cbVATempSelection1.Enabled = True
        cbVAWindowSelection1.Enabled = True
        cbVAModeSelection1.Enabled = True
        cbVASetPointSelection2.Enabled = True
        cbVATempSelection2.Enabled = True
        cbVAWindowSelection2.Enabled = True
        cbVAModeSelection2.Enabled = True
        cbVASetPointSelection3.Enabled = True
        cbVATempSelection3.Enabled = True
        cbVAWindowSelection3.Enabled = True
        cbVAModeSelection3.Enabled = True
        cbVASetPointSelection4.Enabled = True
        cbVATempSelection4.Enabled = True
        cbVAWindowSelection4.Enabled = True
        cbVAModeSelection4.Enabled = True
        cbVASetPointSelection5.Enabled = True
        cbVATempSelection5.Enabled = True
        cbVAWindowSelection5.Enabled = True
        cbVAModeSelection5.Enabled = True
        cbVASetPointSelection6.Enabled = True
        cbVATempSelection6.Enabled = True
        cbVAWindowSelection6.Enabled = True
        cbVAModeSelection6.Enabled = True
        cbVASetPointSelection7.Enabled = True
        cbVATempSelection7.Enabled = True
        cbVAWindowSelection7.Enabled = True
        cbVAModeSelection7.Enabled = True
        cbVASetPointSelection8.Enabled = True
        cbVATempSelection8.Enabled = True
        cbVAWindowSelection8.Enabled = True
        cbVAModeSelection8.Enabled = True
        ' The alarms come last here too. A control added to only one of DisableControls and
        ' EnableControls stays enabled after a disable, or stays locked after an enable.
        cbVAAlarmBattery.Enabled = True
        cbVAAlarmError.Enabled = True
        cbVAAlarmCommunication.Enabled = True
    End Sub

End Class
