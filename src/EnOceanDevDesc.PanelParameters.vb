' Copies device parameters between the shared parameter template held in
' m_EOParameterTemplates.EOParameterTemplate and five panel screens: valve actuator, inputs, LCD,
' messages and occupancy. Each region pairs a Fill method, which pushes template values into the
' screen's controls, with a GetValueFrom method, which reads the controls back into the same
' template fields in the same order. Combo boxes are matched by SelectedIndex, numeric up-downs by
' Value and text boxes by Text, so each stored value is used directly as a list position, a number
' or a string. Calling Fill, letting the user edit, then calling GetValueFrom carries the edits
' back into the template. If any assignment throws, copying stops at that line, a message box is
' shown and the values already copied stay in place.
Imports System.Xml.Serialization

Partial Public Class EnOceanDevDesc
    Implements IDevDesc

#Region "Valve Actuator"
    ''' <summary>
    ''' Loads the setpoint, temperature, window and mode selections for channels 1 to 8 and the three
    ''' alarm selections into the valve actuator screen.
    ''' </summary>
    Public Sub FillValveActuatorControls(ByVal ctrl As uctlValveActuator)
        ' Every access in this method goes through the template's ValveActuators member, so the
        ' form reads whatever that member holds at the time of the call.
        Dim va As ValveActuators
        va = m_EOParameterTemplates.EOParameterTemplate.ValveActuators
        Try
            ' The stored value is used directly as the list position. A ComboBox throws
            ' ArgumentOutOfRangeException for an index below -1 or at or past its item count, so a
            ' stored value the list cannot show ends the whole fill at that line.
            ctrl.cbVASetPointSelection1.SelectedIndex = va.cpVASetPointSelection1.Value
            ' Channels 1 to 8 each repeat the same four fields in the same order: setpoint,
            ' temperature, window, mode. Adding a channel means adding all four lines here and in
            ' GetValueFromValveActuatorControls.
            ctrl.cbVATempSelection1.SelectedIndex = va.cpVATempSelection1.Value
            ctrl.cbVAWindowSelection1.SelectedIndex = va.cpVAWindowSelection1.Value
            ctrl.cbVAModeSelection1.SelectedIndex = va.cpVAModeSelection1.Value
            ctrl.cbVASetPointSelection2.SelectedIndex = va.cpVASetPointSelection2.Value
            ctrl.cbVATempSelection2.SelectedIndex = va.cpVATempSelection2.Value
            ctrl.cbVAWindowSelection2.SelectedIndex = va.cpVAWindowSelection2.Value
            ctrl.cbVAModeSelection2.SelectedIndex = va.cpVAModeSelection2.Value
            ctrl.cbVASetPointSelection3.SelectedIndex = va.cpVASetPointSelection3.Value
            ctrl.cbVATempSelection3.SelectedIndex = va.cpVATempSelection3.Value
            ctrl.cbVAWindowSelection3.SelectedIndex = va.cpVAWindowSelection3.Value
            ctrl.cbVAModeSelection3.SelectedIndex = va.cpVAModeSelection3.Value
            ctrl.cbVASetPointSelection4.SelectedIndex = va.cpVASetPointSelection4.Value
            ctrl.cbVATempSelection4.SelectedIndex = va.cpVATempSelection4.Value
            ctrl.cbVAWindowSelection4.SelectedIndex = va.cpVAWindowSelection4.Value
            ctrl.cbVAModeSelection4.SelectedIndex = va.cpVAModeSelection4.Value
            ctrl.cbVASetPointSelection5.SelectedIndex = va.cpVASetPointSelection5.Value
            ctrl.cbVATempSelection5.SelectedIndex = va.cpVATempSelection5.Value
            ctrl.cbVAWindowSelection5.SelectedIndex = va.cpVAWindowSelection5.Value
            ctrl.cbVAModeSelection5.SelectedIndex = va.cpVAModeSelection5.Value
            ctrl.cbVASetPointSelection6.SelectedIndex = va.cpVASetPointSelection6.Value
            ctrl.cbVATempSelection6.SelectedIndex = va.cpVATempSelection6.Value
            ctrl.cbVAWindowSelection6.SelectedIndex = va.cpVAWindowSelection6.Value
            ctrl.cbVAModeSelection6.SelectedIndex = va.cpVAModeSelection6.Value
            ctrl.cbVASetPointSelection7.SelectedIndex = va.cpVASetPointSelection7.Value
            ctrl.cbVATempSelection7.SelectedIndex = va.cpVATempSelection7.Value
            ctrl.cbVAWindowSelection7.SelectedIndex = va.cpVAWindowSelection7.Value
            ctrl.cbVAModeSelection7.SelectedIndex = va.cpVAModeSelection7.Value
            ctrl.cbVASetPointSelection8.SelectedIndex = va.cpVASetPointSelection8.Value
            ctrl.cbVATempSelection8.SelectedIndex = va.cpVATempSelection8.Value
            ctrl.cbVAWindowSelection8.SelectedIndex = va.cpVAWindowSelection8.Value
            ctrl.cbVAModeSelection8.SelectedIndex = va.cpVAModeSelection8.Value
            ' The three alarm selections come after all eight channels and use the same index
            ' mapping.
            ctrl.cbVAAlarmBattery.SelectedIndex = va.cpVAAlarmBattery.Value
            ctrl.cbVAAlarmError.SelectedIndex = va.cpVAAlarmError.Value
            ctrl.cbVAAlarmCommunication.SelectedIndex = va.cpVAAlarmCommunication.Value
        Catch ex As Exception
            ' The exception is not rethrown, and ex is not used. The caller gets no signal that
            ' the screen is only partly filled.
            MsgBox("Failure while updating valve actuator parameters")
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of FillValveActuatorControls, writing each combo box's SelectedIndex into the
    ''' matching template field. A combo box with nothing selected reports -1, and that -1 is stored
    ''' as is.
    ''' </summary>
    Public Sub GetValueFromValveActuatorControls(ByVal ctrl As uctlValveActuator)
        Dim va As ValveActuators
        va = m_EOParameterTemplates.EOParameterTemplate.ValveActuators
        Try
            ' The field order mirrors the fill method. A field added to one method must be added
            ' to the other, or it will load without being saved, or be saved without being shown.
            va.cpVASetPointSelection1.Value = ctrl.cbVASetPointSelection1.SelectedIndex
            va.cpVATempSelection1.Value = ctrl.cbVATempSelection1.SelectedIndex
            va.cpVAWindowSelection1.Value = ctrl.cbVAWindowSelection1.SelectedIndex
            va.cpVAModeSelection1.Value = ctrl.cbVAModeSelection1.SelectedIndex
            va.cpVASetPointSelection2.Value = ctrl.cbVASetPointSelection2.SelectedIndex
            va.cpVATempSelection2.Value = ctrl.cbVATempSelection2.SelectedIndex
            va.cpVAWindowSelection2.Value = ctrl.cbVAWindowSelection2.SelectedIndex
            va.cpVAModeSelection2.Value = ctrl.cbVAModeSelection2.SelectedIndex
            va.cpVASetPointSelection3.Value = ctrl.cbVASetPointSelection3.SelectedIndex
            va.cpVATempSelection3.Value = ctrl.cbVATempSelection3.SelectedIndex
            va.cpVAWindowSelection3.Value = ctrl.cbVAWindowSelection3.SelectedIndex
            va.cpVAModeSelection3.Value = ctrl.cbVAModeSelection3.SelectedIndex
            va.cpVASetPointSelection4.Value = ctrl.cbVASetPointSelection4.SelectedIndex
            va.cpVATempSelection4.Value = ctrl.cbVATempSelection4.SelectedIndex
            va.cpVAWindowSelection4.Value = ctrl.cbVAWindowSelection4.SelectedIndex
            va.cpVAModeSelection4.Value = ctrl.cbVAModeSelection4.SelectedIndex
            va.cpVASetPointSelection5.Value = ctrl.cbVASetPointSelection5.SelectedIndex
            va.cpVATempSelection5.Value = ctrl.cbVATempSelection5.SelectedIndex
            va.cpVAWindowSelection5.Value = ctrl.cbVAWindowSelection5.SelectedIndex
            va.cpVAModeSelection5.Value = ctrl.cbVAModeSelection5.SelectedIndex
            va.cpVASetPointSelection6.Value = ctrl.cbVASetPointSelection6.SelectedIndex
            va.cpVATempSelection6.Value = ctrl.cbVATempSelection6.SelectedIndex
            va.cpVAWindowSelection6.Value = ctrl.cbVAWindowSelection6.SelectedIndex
            va.cpVAModeSelection6.Value = ctrl.cbVAModeSelection6.SelectedIndex
            va.cpVASetPointSelection7.Value = ctrl.cbVASetPointSelection7.SelectedIndex
            va.cpVATempSelection7.Value = ctrl.cbVATempSelection7.SelectedIndex
            va.cpVAWindowSelection7.Value = ctrl.cbVAWindowSelection7.SelectedIndex
            va.cpVAModeSelection7.Value = ctrl.cbVAModeSelection7.SelectedIndex
            va.cpVASetPointSelection8.Value = ctrl.cbVASetPointSelection8.SelectedIndex
            va.cpVATempSelection8.Value = ctrl.cbVATempSelection8.SelectedIndex
            va.cpVAWindowSelection8.Value = ctrl.cbVAWindowSelection8.SelectedIndex
            va.cpVAModeSelection8.Value = ctrl.cbVAModeSelection8.SelectedIndex
            va.cpVAAlarmBattery.Value = ctrl.cbVAAlarmBattery.SelectedIndex
            va.cpVAAlarmError.Value = ctrl.cbVAAlarmError.SelectedIndex
            ' If an earlier line throws, this and every later field keep their old template values
            ' while earlier fields already hold the new ones.
            va.cpVAAlarmCommunication.Value = ctrl.cbVAAlarmCommunication.SelectedIndex

        Catch ex As Exception
            MsgBox("Failure while updating valve actuators parameters")
        End Try
    End Sub
#End Region

#Region "Inputs"
    ''' <summary>
    ''' Loads the function and mode selections for four inputs into their combo boxes, using the
    ''' stored values as list positions.
    ''' </summary>
    Public Sub FillInputsControl(ByVal ctrl As uctlInputs)
        Dim input As Inputs
        input = m_EOParameterTemplates.EOParameterTemplate.Inputs
        Try
            ' All four function selections are set before any mode selection. A bad value in
            ' cpInputFunction3, for example, leaves functions 3 and 4 and all four modes unset.
            ctrl.cbInputFunction1.SelectedIndex = input.cpInputFunction1.Value
            ctrl.cbInputFunction2.SelectedIndex = input.cpInputFunction2.Value
            ctrl.cbInputFunction3.SelectedIndex = input.cpInputFunction3.Value
            ctrl.cbInputFunction4.SelectedIndex = input.cpInputFunction4.Value
            ctrl.cbInputMode1.SelectedIndex = input.cpInputMode1.Value
            ctrl.cbInputMode2.SelectedIndex = input.cpInputMode2.Value
            ctrl.cbInputMode3.SelectedIndex = input.cpInputMode3.Value
            ctrl.cbInputMode4.SelectedIndex = input.cpInputMode4.Value

        Catch ex As Exception
            MsgBox("Failure while updating inputs parameters")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the four input function and four mode selections back into the template in the same
    ''' order as FillInputsControl.
    ''' </summary>
    Public Sub GetValueFromInputsControl(ByVal ctrl As uctlInputs)
        Dim input As Inputs
        input = m_EOParameterTemplates.EOParameterTemplate.Inputs
        Try
            input.cpInputFunction1.Value = ctrl.cbInputFunction1.SelectedIndex
            input.cpInputFunction2.Value = ctrl.cbInputFunction2.SelectedIndex
            input.cpInputFunction3.Value = ctrl.cbInputFunction3.SelectedIndex
            input.cpInputFunction4.Value = ctrl.cbInputFunction4.SelectedIndex
            input.cpInputMode1.Value = ctrl.cbInputMode1.SelectedIndex
            input.cpInputMode2.Value = ctrl.cbInputMode2.SelectedIndex
            input.cpInputMode3.Value = ctrl.cbInputMode3.SelectedIndex
            input.cpInputMode4.Value = ctrl.cbInputMode4.SelectedIndex

        Catch ex As Exception
            MsgBox("Failure while updating inputs parameters")
        End Try
    End Sub

#End Region

#Region "LCD"
    ''' <summary>
    ''' The LCD screen mixes the three kinds of mapping: one combo box for background colour,
    ''' numeric up-downs for times, contrast and brightness values, then combo boxes for the line
    ''' visibility flags and the standard screen.
    ''' </summary>
    Public Sub FillLCDControl(ByVal ctrl As uctlLCD)
        Dim lcdParams As LCD
        lcdParams = m_EOParameterTemplates.EOParameterTemplate.LCD
        Try
            ctrl.cbBgColor.SelectedIndex = lcdParams.cpBgColor.Value
            ' NumericUpDown.Value throws ArgumentOutOfRangeException when given a value outside
            ' the control's Minimum to Maximum range. A stored number the control's range does not
            ' allow stops the fill here or at a later up-down.
            ctrl.nudCleanTime.Value = lcdParams.cpCleanTime.Value
            ctrl.nudContrast.Value = lcdParams.cpContrast.Value
            ctrl.nudDirectModeTime.Value = lcdParams.cpDirectModeTime.Value
            ctrl.nudFontBgIdle.Value = lcdParams.cpFontBgIdle.Value
            ctrl.nudFontBgStandard.Value = lcdParams.cpFontBgStandard.Value
            ctrl.nudFontBgStandby.Value = lcdParams.cpFontBgStandby.Value
            ctrl.nudIdleTime.Value = lcdParams.cpIdleTime.Value
            ctrl.nudLcdBgIdle.Value = lcdParams.cpLcdBgIdle.Value
            ctrl.nudLcdBgStandard.Value = lcdParams.cpLcdBgStandard.Value
            ctrl.nudLcdBgStandby.Value = lcdParams.cpLcdBgStandby.Value
            ctrl.nudMenuModeTime.Value = lcdParams.cpMenuModeTime.Value
            ctrl.nudNrSubMenu.Value = lcdParams.cpNrSubMenu.Value
            ctrl.nudStandbyTime.Value = lcdParams.cpStandbyTime.Value
            ctrl.nudTimeSubMenu.Value = lcdParams.cpTimeSubMenu.Value
            ctrl.nudUpdateDisplay.Value = lcdParams.cpUpdateDisplay.Value

            ' The ShowLine fields use the cc prefix rather than cp but are read with the same
            ' .Value and SelectedIndex mapping as the others. Lines A to E each map one to one.
            ctrl.cbShowLineA.SelectedIndex = lcdParams.ccShowLineA.Value
            ctrl.cbShowLineB.SelectedIndex = lcdParams.ccShowLineB.Value
            ctrl.cbShowLineC.SelectedIndex = lcdParams.ccShowLineC.Value
            ctrl.cbShowLineD.SelectedIndex = lcdParams.ccShowLineD.Value
            ctrl.cbShowLineE.SelectedIndex = lcdParams.ccShowLineE.Value

            ' The standard screen selection is loaded last, so any earlier exception leaves it at
            ' whatever the control held before.
            ctrl.cbStandardScreen.SelectedIndex = lcdParams.cpStandardScreen.Value

        Catch ex As Exception
            MsgBox("Failure while updating LCD parameters")
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of FillLCDControl in the same field order. Combo boxes give their SelectedIndex and
    ''' up-downs give their Decimal Value.
    ''' </summary>
    Public Sub GetValueFromLCDControl(ByVal ctrl As uctlLCD)
        Dim lcdParams As LCD
        lcdParams = m_EOParameterTemplates.EOParameterTemplate.LCD
        Try
            lcdParams.cpBgColor.Value = ctrl.cbBgColor.SelectedIndex
            ' The Decimal from the up-down is assigned to the template field, and the field's own
            ' type decides any conversion.
            lcdParams.cpCleanTime.Value = ctrl.nudCleanTime.Value
            lcdParams.cpContrast.Value = ctrl.nudContrast.Value
            lcdParams.cpDirectModeTime.Value = ctrl.nudDirectModeTime.Value
            lcdParams.cpFontBgIdle.Value = ctrl.nudFontBgIdle.Value
            lcdParams.cpFontBgStandard.Value = ctrl.nudFontBgStandard.Value
            lcdParams.cpFontBgStandby.Value = ctrl.nudFontBgStandby.Value
            lcdParams.cpIdleTime.Value = ctrl.nudIdleTime.Value
            lcdParams.cpLcdBgIdle.Value = ctrl.nudLcdBgIdle.Value
            lcdParams.cpLcdBgStandard.Value = ctrl.nudLcdBgStandard.Value
            lcdParams.cpLcdBgStandby.Value = ctrl.nudLcdBgStandby.Value
            lcdParams.cpMenuModeTime.Value = ctrl.nudMenuModeTime.Value
            lcdParams.cpNrSubMenu.Value = ctrl.nudNrSubMenu.Value
            lcdParams.cpStandbyTime.Value = ctrl.nudStandbyTime.Value
            lcdParams.cpTimeSubMenu.Value = ctrl.nudTimeSubMenu.Value
            lcdParams.cpUpdateDisplay.Value = ctrl.nudUpdateDisplay.Value


            ' The visibility flags are saved as list positions. No selection saves -1, the same as
            ' for the other combo boxes.
            lcdParams.ccShowLineA.Value = ctrl.cbShowLineA.SelectedIndex
            lcdParams.ccShowLineB.Value = ctrl.cbShowLineB.SelectedIndex
            lcdParams.ccShowLineC.Value = ctrl.cbShowLineC.SelectedIndex
            lcdParams.ccShowLineD.Value = ctrl.cbShowLineD.SelectedIndex
            lcdParams.ccShowLineE.Value = ctrl.cbShowLineE.SelectedIndex

            lcdParams.cpStandardScreen.Value = ctrl.cbStandardScreen.SelectedIndex


        Catch ex As Exception
            MsgBox("Failure while updating LCD parameters")
        End Try
    End Sub

#End Region

#Region "Messages"
    ''' <summary>
    ''' Copies the eight stored message strings into text boxes one to eight.
    ''' </summary>
    Public Sub FillMessageControl(ByVal ctrl As uctlMessages)
        Dim msgs As Messages
        msgs = m_EOParameterTemplates.EOParameterTemplate.Messages

        Try
            ' The template's Value goes straight into Text.
            ctrl.tbMessage1.Text = msgs.cpMessage1.Value
            ctrl.tbMessage2.Text = msgs.cpMessage2.Value
            ctrl.tbMessage3.Text = msgs.cpMessage3.Value
            ctrl.tbMessage4.Text = msgs.cpMessage4.Value
            ctrl.tbMessage5.Text = msgs.cpMessage5.Value
            ctrl.tbMessage6.Text = msgs.cpMessage6.Value
            ctrl.tbMessage7.Text = msgs.cpMessage7.Value
            ctrl.tbMessage8.Text = msgs.cpMessage8.Value

        Catch ex As Exception
            MsgBox("Failure while updating message parameters")
        End Try
    End Sub
    ''' <summary>
    ''' Saves the text of all eight message boxes back into the template. No length or content check
    ''' is done here, so whatever the user typed is stored.
    ''' </summary>
    Public Sub GetValueFromMessageControl(ByVal ctrl As uctlMessages)
        Dim msgs As Messages
        msgs = m_EOParameterTemplates.EOParameterTemplate.Messages

        Try
            ' The same field order as FillMessageControl, so message N always comes from
            ' tbMessageN.
            msgs.cpMessage1.Value = ctrl.tbMessage1.Text
            msgs.cpMessage2.Value = ctrl.tbMessage2.Text
            msgs.cpMessage3.Value = ctrl.tbMessage3.Text
            msgs.cpMessage4.Value = ctrl.tbMessage4.Text
            msgs.cpMessage5.Value = ctrl.tbMessage5.Text
            msgs.cpMessage6.Value = ctrl.tbMessage6.Text
            msgs.cpMessage7.Value = ctrl.tbMessage7.Text
            msgs.cpMessage8.Value = ctrl.tbMessage8.Text

        Catch ex As Exception
            MsgBox("Failure while updating message parameters")
        End Try
    End Sub
#End Region

#Region "Occupancy"
    ''' <summary>
    ''' Occupancy combines up-downs for the bypass and lowering values with combo boxes for reset,
    ''' display and the unoccupied setpoint offset option.
    ''' </summary>
    Public Sub FillOccupControl(ByVal ctrl As uctlOccupancy)
        Dim occup As Occupancy
        occup = m_EOParameterTemplates.EOParameterTemplate.Occupancy
        Try
            ' The bypass value goes through NumericUpDown.Value, so a stored number outside the
            ' control's range throws before any occupancy combo box is set.
            ctrl.nudOccupBypass.Value = occup.cpOccupBypass.Value
            ctrl.cbOccupReset.SelectedIndex = occup.cpOccupReset.Value
            ' ccShowOccup follows the same index mapping as the cp fields despite its different
            ' prefix.
            ctrl.cbShowOccup.SelectedIndex = occup.ccShowOccup.Value
            ctrl.nudOccupLoweringValue.Value = occup.cpLoweringValue.Value
            ctrl.cbUseSetpOffsAtUnoccupiedMode.SelectedIndex = occup.cpUseSetpOffsAtUnoccupiedMode.Value
        Catch ex As Exception
            MsgBox("Failure while updating occupancy parameters")
        End Try
    End Sub
    ''' <summary>
    ''' Reverse of FillOccupControl. The two up-down values are written as Decimal values and the
    ''' three selections as list positions.
    ''' </summary>
    Public Sub GetValueFromOccupControl(ByVal ctrl As uctlOccupancy)
        Dim occup As Occupancy
        occup = m_EOParameterTemplates.EOParameterTemplate.Occupancy
        Try
            occup.cpOccupBypass.Value = ctrl.nudOccupBypass.Value
            occup.cpOccupReset.Value = ctrl.cbOccupReset.SelectedIndex
            occup.ccShowOccup.Value = ctrl.cbShowOccup.SelectedIndex
            occup.cpLoweringValue.Value = ctrl.nudOccupLoweringValue.Value
            ' The last field copied. If an earlier line fails, this option keeps its previous
            ' template value.
            occup.cpUseSetpOffsAtUnoccupiedMode.Value = ctrl.cbUseSetpOffsAtUnoccupiedMode.SelectedIndex
        Catch ex As Exception
            ' As in the other regions, the failure is only reported by a message box, and the
            ' earlier fields stay saved.
            MsgBox("Failure while updating occupancy parameters")
        End Try
    End Sub
#End Region

End Class
