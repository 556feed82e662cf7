Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Hides every topic page that SelectTopic can show, so the page it shows next is the only one
    ''' visible. uctlModBusParam1 sits in pnlCommon and stays visible.
    ''' </summary>
    Private Sub HideControls()
        ' Hiding goes one control at a time, so the order here doesn't matter. A new topic page
        ' needs its own line here, or it can stay visible next to the page SelectTopic shows.
        uctlCommon1.Visible = False
        uctlLCD1.Visible = False
        uctlSetpoint1.Visible = False
        uctlSetpoint2.Visible = False
        uctlSetpoint3.Visible = False
        uctlSetpoint4.Visible = False
        uctlSetpoint5.Visible = False
        uctlSetpoint6.Visible = False
        uctlButtons1.Visible = False
        uctlSpecButton1.Visible = False
        uctlMessages1.Visible = False
        uctlInputs1.Visible = False
        uctlOccupancy1.Visible = False
        uctlFanCoil1.Visible = False
        uctlExtValue1.Visible = False
        uctlExtValue2.Visible = False
        uctlExtValue3.Visible = False
        uctlExtValue4.Visible = False
        uctlExtValue5.Visible = False
        uctlExtValue6.Visible = False
        uctlController1.Visible = False
        uctlController2.Visible = False
        uctlController3.Visible = False
        uctlController4.Visible = False
        uctlController5.Visible = False
        uctlController6.Visible = False
        ' The receive gate pages run from RX1 to RX20 and the transmit pages below from TX1 to
        ' TX10. No collection holds them here, so each numbered instance is hidden by name.
        uctlEOGateRX1.Visible = False
        uctlEOGateRX2.Visible = False
        uctlEOGateRX3.Visible = False
        uctlEOGateRX4.Visible = False
        uctlEOGateRX5.Visible = False
        uctlEOGateRX6.Visible = False
        uctlEOGateRX7.Visible = False
        uctlEOGateRX8.Visible = False
        uctlEOGateRX9.Visible = False
        uctlEOGateRX10.Visible = False
        uctlEOGateRX11.Visible = False
        uctlEOGateRX12.Visible = False
        uctlEOGateRX13.Visible = False
        uctlEOGateRX14.Visible = False
        uctlEOGateRX15.Visible = False
        uctlEOGateRX16.Visible = False
        uctlEOGateRX17.Visible = False
        uctlEOGateRX18.Visible = False
        uctlEOGateRX19.Visible = False
        uctlEOGateRX20.Visible = False
        uctlEOGateTX1.Visible = False
        uctlEOGateTX2.Visible = False
        uctlEOGateTX3.Visible = False
        uctlEOGateTX4.Visible = False
        uctlEOGateTX5.Visible = False
        uctlEOGateTX6.Visible = False
        uctlEOGateTX7.Visible = False
        uctlEOGateTX8.Visible = False
        uctlEOGateTX9.Visible = False
        uctlEOGateTX10.Visible = False
    End Sub

#Region "Parameters read back into the template"

    ''' <summary>
    ''' The four panel readers SaveParameters calls, in the form of EnOceanDevDesc.PanelParameters.vb
    ''' but on the Modbus template. A failure partway keeps whatever was already stored.
    ''' </summary>
    Public Sub GetValueFromInputsControl(ByVal ctrl As uctlInputs)
        ' After the next line, input holds whatever the template's Inputs returns, and all the
        ' writes below go through it. If ParameterTemplate is Nothing, the next line throws
        ' outside the Try and the exception reaches the caller. A Nothing Inputs instead fails at
        ' the first property access inside the Try and shows the message.
        Dim input As New Inputs
        input = m_ParameterTemplates.ParameterTemplate.Inputs
        Try
            ' SelectedIndex is stored as is, so the stored value is the zero-based position in the
            ' combo list. A combo with nothing selected stores -1. Each line runs in turn, so a
            ' throw on a mode line comes after all four function values are already written.
            input.cpInputFunction1.Value = ctrl.cbInputFunction1.SelectedIndex
            input.cpInputFunction2.Value = ctrl.cbInputFunction2.SelectedIndex
            input.cpInputFunction3.Value = ctrl.cbInputFunction3.SelectedIndex
            input.cpInputFunction4.Value = ctrl.cbInputFunction4.SelectedIndex
            input.cpInputMode1.Value = ctrl.cbInputMode1.SelectedIndex
            input.cpInputMode2.Value = ctrl.cbInputMode2.SelectedIndex
            input.cpInputMode3.Value = ctrl.cbInputMode3.SelectedIndex
            input.cpInputMode4.Value = ctrl.cbInputMode4.SelectedIndex
        Catch ex As Exception
            ' The exception is not rethrown after the message, so the caller carries on as if the
            ' call had succeeded.
            MsgBox("Failure while updating inputs parameters")
        End Try
    End Sub

    ''' <summary>
    ''' The three panel fillers LoadParameters calls, twins of the readers beside them.
    ''' </summary>
    Public Sub FillLCDControl(ByVal ctrl As uctlLCD)
        ' The template is read the same way as in the readers. A Nothing ParameterTemplate throws
        ' before the Try is entered.
        Dim lcdParams As New LCD
        lcdParams = m_ParameterTemplates.ParameterTemplate.LCD
        Try
            ' Setting SelectedIndex outside -1 to Count-1, or a NumericUpDown Value outside
            ' Minimum to Maximum, throws ArgumentOutOfRangeException into the Catch. For example,
            ' a stored contrast of 200 against a Maximum of 100 stops at nudContrast.
            ' nudDirectModeTime and every control after it then keep their old values.
            ctrl.cbBgColor.SelectedIndex = lcdParams.cpBgColor.Value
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
            ctrl.cbShowLineA.SelectedIndex = lcdParams.ccShowLineA.Value
            ctrl.cbShowLineB.SelectedIndex = lcdParams.ccShowLineB.Value
            ctrl.cbShowLineC.SelectedIndex = lcdParams.ccShowLineC.Value
            ctrl.cbShowLineD.SelectedIndex = lcdParams.ccShowLineD.Value
            ctrl.cbShowLineE.SelectedIndex = lcdParams.ccShowLineE.Value
            ctrl.cbStandardScreen.SelectedIndex = lcdParams.cpStandardScreen.Value
        Catch ex As Exception
            ' The fill and the read show the same message text, so the message alone doesn't say
            ' which direction failed.
            MsgBox("Failure while updating LCD parameters")
        End Try
    End Sub

    ''' <summary>
    ''' This reader mirrors FillLCDControl field for field and in the same order. A field added to
    ''' one of the two methods must be added to the other, or it won't round-trip between the
    ''' template and the page.
    ''' </summary>
    Public Sub GetValueFromLCDControl(ByVal ctrl As uctlLCD)
        Dim lcdParams As New LCD
        lcdParams = m_ParameterTemplates.ParameterTemplate.LCD
        Try
            lcdParams.cpBgColor.Value = ctrl.cbBgColor.SelectedIndex
            ' Every NumericUpDown.Value is Decimal. Any conversion to the type of the template
            ' field happens on assignment, and a failure there lands in the Catch below.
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
            ' The show-line combos are stored in cc-prefixed fields, unlike most LCD fields, but
            ' they are read by SelectedIndex in the same way.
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

    ''' <summary>
    ''' Message texts are copied both ways with no length or content check. Any limit on a message
    ''' comes from the text box or the template, not from this method.
    ''' </summary>
    Public Sub FillMessageControl(ByVal ctrl As uctlMessages)
        Dim msgs As New Messages
        msgs = m_ParameterTemplates.ParameterTemplate.Messages
        Try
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
    ''' The eight text boxes map one-to-one onto cpMessage1 to cpMessage8, in the same order as
    ''' FillMessageControl.
    ''' </summary>
    Public Sub GetValueFromMessageControl(ByVal ctrl As uctlMessages)
        Dim msgs As New Messages
        msgs = m_ParameterTemplates.ParameterTemplate.Messages
        Try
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

    ''' <summary>
    ''' The occupancy page mixes numeric boxes and combos, and each has its own range rule when set.
    ''' </summary>
    Public Sub FillOccupControl(ByVal ctrl As uctlOccupancy)
        Dim occup As New Occupancy
        occup = m_ParameterTemplates.ParameterTemplate.Occupancy
        Try
            ctrl.nudOccupBypass.Value = occup.cpOccupBypass.Value
            ' A stored index of 3 in a combo with three items (0 to 2) throws here. cbShowOccup
            ' and the controls after it then keep their previous values.
            ctrl.cbOccupReset.SelectedIndex = occup.cpOccupReset.Value
            ctrl.cbShowOccup.SelectedIndex = occup.ccShowOccup.Value
            ctrl.nudOccupLoweringValue.Value = occup.cpLoweringValue.Value
            ctrl.cbUseSetpOffsAtUnoccupiedMode.SelectedIndex = occup.cpUseSetpOffsAtUnoccupiedMode.Value
        Catch ex As Exception
            MsgBox("Failure while updating occupancy parameters")
        End Try
    End Sub

    ''' <summary>
    ''' This reader is the twin of FillOccupControl. nudOccupLoweringValue pairs with
    ''' cpLoweringValue, the one control here whose name doesn't follow its field's name.
    ''' </summary>
    Public Sub GetValueFromOccupControl(ByVal ctrl As uctlOccupancy)
        Dim occup As New Occupancy
        occup = m_ParameterTemplates.ParameterTemplate.Occupancy
        Try
            occup.cpOccupBypass.Value = ctrl.nudOccupBypass.Value
            occup.cpOccupReset.Value = ctrl.cbOccupReset.SelectedIndex
            occup.ccShowOccup.Value = ctrl.cbShowOccup.SelectedIndex
            occup.cpLoweringValue.Value = ctrl.nudOccupLoweringValue.Value
            occup.cpUseSetpOffsAtUnoccupiedMode.Value = ctrl.cbUseSetpOffsAtUnoccupiedMode.SelectedIndex
        Catch ex As Exception
            ' As with the fill, the exception goes no further than this message. An unreadable
            ' control leaves the earlier occupancy fields updated and the later ones unchanged.
            MsgBox("Failure while updating occupancy parameters")
        End Try
    End Sub

#End Region

End Class
