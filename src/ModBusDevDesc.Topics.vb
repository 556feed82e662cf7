' Drives a device-description editor built from many user-control panels, one per topic. The
' constructor creates every panel. SelectTopic shows the panel whose topic name matches the tree
' node the user picked. DisableAllControls and EnableAllControls switch the editing state of a
' shared group of panels together, and EnableAllControls passes the firmware value held by the
' common panel to the panels that accept it. AnalyzeResponse receives a block of 16-bit register
' values, with its start address, register count and a register-kind code, and forwards it
' unchanged to the Analyze routine for that kind. The panel fields are shared by all these
' methods, which use them without Nothing checks, so they rely on the constructor having filled
' every field first.
Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Field initializers run as part of construction before the body of Sub New, so this template
    ''' collection already exists when the constructor starts assigning panels.
    ''' </summary>
    Dim m_ParameterTemplates As MBParameterTemplates = New MBParameterTemplates

    ''' <summary>
    ''' Assigns a fresh instance to every panel field. SelectTopic, DisableAllControls and
    ''' EnableAllControls dereference these fields directly, so any panel added to those methods
    ''' also needs its own assignment here, or the first call that reaches it raises a
    ''' NullReferenceException.
    ''' </summary>
    Sub New()
        uctlButtons1 = New uctlButtons
        uctlSpecButton1 = New uctlSpecButton
        uctlCommon1 = New uctlCommon
        uctlController1 = New uctlController
        uctlController2 = New uctlController
        uctlController3 = New uctlController
        uctlController4 = New uctlController
        uctlController5 = New uctlController
        uctlController6 = New uctlController
        ' Six external-value panels. Their numbering matches the ExternalValue1 to ExternalValue6
        ' topic names handled in SelectTopic.
        uctlExtValue1 = New uctlExtValues
        uctlExtValue2 = New uctlExtValues
        uctlExtValue3 = New uctlExtValues
        uctlExtValue4 = New uctlExtValues
        uctlExtValue5 = New uctlExtValues
        uctlExtValue6 = New uctlExtValues
        uctlFanCoil1 = New uctlFanCoil
        uctlInputs1 = New uctlInputs
        uctlLCD1 = New uctlLCD
        uctlMessages1 = New uctlMessages
        uctlOccupancy1 = New uctlOccupancy
        uctlSetpoint1 = New uctlSetpoint
        uctlSetpoint2 = New uctlSetpoint
        uctlSetpoint3 = New uctlSetpoint
        uctlSetpoint4 = New uctlSetpoint
        uctlSetpoint5 = New uctlSetpoint
        uctlSetpoint6 = New uctlSetpoint
        ' Twenty receive-channel panels, one for each EOGatewayRXChannel topic name. The ten
        ' assignments after them back the EOGatewayTXChannel topic names.
        uctlEOGateRX1 = New uctlEOGateRX
        uctlEOGateRX2 = New uctlEOGateRX
        uctlEOGateRX3 = New uctlEOGateRX
        uctlEOGateRX4 = New uctlEOGateRX
        uctlEOGateRX5 = New uctlEOGateRX
        uctlEOGateRX6 = New uctlEOGateRX
        uctlEOGateRX7 = New uctlEOGateRX
        uctlEOGateRX8 = New uctlEOGateRX
        uctlEOGateRX9 = New uctlEOGateRX
        uctlEOGateRX10 = New uctlEOGateRX
        uctlEOGateRX11 = New uctlEOGateRX
        uctlEOGateRX12 = New uctlEOGateRX
        uctlEOGateRX13 = New uctlEOGateRX
        uctlEOGateRX14 = New uctlEOGateRX
        uctlEOGateRX15 = New uctlEOGateRX
        uctlEOGateRX16 = New uctlEOGateRX
        uctlEOGateRX17 = New uctlEOGateRX
        uctlEOGateRX18 = New uctlEOGateRX
        uctlEOGateRX19 = New uctlEOGateRX
        uctlEOGateRX20 = New uctlEOGateRX
        uctlEOGateTX1 = New uctlEOGateRX
        uctlEOGateTX2 = New uctlEOGateRX
        uctlEOGateTX3 = New uctlEOGateRX
        uctlEOGateTX4 = New uctlEOGateRX
        uctlEOGateTX5 = New uctlEOGateRX
        uctlEOGateTX6 = New uctlEOGateRX
        uctlEOGateTX7 = New uctlEOGateRX
        uctlEOGateTX8 = New uctlEOGateRX
        uctlEOGateTX9 = New uctlEOGateRX
        uctlEOGateTX10 = New uctlEOGateRX
        uctlModBusParam1 = New uctlModBusParam
    End Sub

    ''' <summary>
    ''' The selected node's Name is compared as a string against the topic names below. A name that
    ''' matches no case changes nothing, so the panel that was already shown stays on screen.
    ''' t.SelectedNode is read without a check, so calling this while no node is selected fails with
    ''' a NullReferenceException before any case is tried.
    ''' </summary>
    Public Function SelectTopic(ByVal t As System.Windows.Forms.TreeView) As Boolean Implements IDevDesc.SelectTopic

        ' The background is set before the topic match. It is therefore reset on every call, even
        ' when the node name matches no case.
        uctlCommon1.BackColor = Color.White

        With t
            Select Case .SelectedNode.Name

                ' Every case follows the same order: HideControls first, then Visible and
                ' DockStyle.Fill on exactly one panel. Whatever the hiding step changes, the
                ' chosen panel's settings are applied after it, so that panel ends up visible and
                ' filling its container.
                Case "Common"
                    HideControls()
                    uctlCommon1.Visible = True
                    uctlCommon1.Dock = DockStyle.Fill
                Case "Display"
                    HideControls()
                    uctlLCD1.Visible = True
                    uctlLCD1.Dock = DockStyle.Fill
                ' The group node Setpoints opens the first setpoint panel, the same panel as
                ' Setpoint1. The numbered cases then map Setpoint2 to Setpoint6 onto their own
                ' panels.
                Case "Setpoints"
                    HideControls()
                    uctlSetpoint1.Visible = True
                    uctlSetpoint1.Dock = DockStyle.Fill
                Case "Setpoint1"
                    HideControls()
                    uctlSetpoint1.Visible = True
                    uctlSetpoint1.Dock = DockStyle.Fill
                Case "Setpoint2"
                    HideControls()
                    uctlSetpoint2.Visible = True
                    uctlSetpoint2.Dock = DockStyle.Fill
                Case "Setpoint3"
                    HideControls()
                    uctlSetpoint3.Visible = True
                    uctlSetpoint3.Dock = DockStyle.Fill
                Case "Setpoint4"
                    HideControls()
                    uctlSetpoint4.Visible = True
                    uctlSetpoint4.Dock = DockStyle.Fill
                Case "Setpoint5"
                    HideControls()
                    uctlSetpoint5.Visible = True
                    uctlSetpoint5.Dock = DockStyle.Fill
                Case "Setpoint6"
                    HideControls()
                    uctlSetpoint6.Visible = True
                    uctlSetpoint6.Dock = DockStyle.Fill

                ' Buttons, SpecialFeature, Messages, Inputs, Occupancy and Fan coil each have a
                ' single panel, so each of these names maps directly to it. The space in "Fan
                ' coil" is part of the name that has to match.
                Case "Buttons"
                    HideControls()
                    uctlButtons1.Visible = True
                    uctlButtons1.Dock = DockStyle.Fill
                Case "SpecialFeature"
                    HideControls()
                    uctlSpecButton1.Visible = True
                    uctlSpecButton1.Dock = DockStyle.Fill
                Case "Messages"
                    HideControls()
                    uctlMessages1.Visible = True
                    uctlMessages1.Dock = DockStyle.Fill
                Case "Inputs"
                    HideControls()
                    uctlInputs1.Visible = True
                    uctlInputs1.Dock = DockStyle.Fill
                Case "Occupancy"
                    HideControls()
                    uctlOccupancy1.Visible = True
                    uctlOccupancy1.Dock = DockStyle.Fill
                Case "Fan coil"
                    HideControls()
                    uctlFanCoil1.Visible = True
                    uctlFanCoil1.Dock = DockStyle.Fill

                ' As with Setpoints, the group node ExternalValues falls back to the first
                ' external-value panel.
                Case "ExternalValues"
                    HideControls()
                    uctlExtValue1.Visible = True
                    uctlExtValue1.Dock = DockStyle.Fill
                Case "ExternalValue1"
                    HideControls()
                    uctlExtValue1.Visible = True
                    uctlExtValue1.Dock = DockStyle.Fill
                Case "ExternalValue2"
                    HideControls()
                    uctlExtValue2.Visible = True
                    uctlExtValue2.Dock = DockStyle.Fill
                Case "ExternalValue3"
                    HideControls()
                    uctlExtValue3.Visible = True
                    uctlExtValue3.Dock = DockStyle.Fill
                Case "ExternalValue4"
                    HideControls()
                    uctlExtValue4.Visible = True
                    uctlExtValue4.Dock = DockStyle.Fill
                Case "ExternalValue5"
                    HideControls()
                    uctlExtValue5.Visible = True
                    uctlExtValue5.Dock = DockStyle.Fill
                Case "ExternalValue6"
                    HideControls()
                    uctlExtValue6.Visible = True
                    uctlExtValue6.Dock = DockStyle.Fill

                ' The group node Controllers falls back to the first controller panel, the same
                ' one Controller1 shows.
                Case "Controllers"
                    HideControls()
                    uctlController1.Visible = True
                    uctlController1.Dock = DockStyle.Fill
                Case "Controller1"
                    HideControls()
                    uctlController1.Visible = True
                    uctlController1.Dock = DockStyle.Fill
                Case "Controller2"
                    HideControls()
                    uctlController2.Visible = True
                    uctlController2.Dock = DockStyle.Fill
                Case "Controller3"
                    HideControls()
                    uctlController3.Visible = True
                    uctlController3.Dock = DockStyle.Fill
                Case "Controller4"
                    HideControls()
                    uctlController4.Visible = True
                    uctlController4.Dock = DockStyle.Fill
                Case "Controller5"
                    HideControls()
                    uctlController5.Visible = True
                    uctlController5.Dock = DockStyle.Fill
                Case "Controller6"
                    HideControls()
                    uctlController6.Visible = True
                    uctlController6.Dock = DockStyle.Fill
                ' Each channel number in the node name maps to the panel with the same number. For
                ' example, EOGatewayRXChannel7 hides the others and shows uctlEOGateRX7.
                Case "EOGatewayRXChannel1"
                    HideControls()
                    uctlEOGateRX1.Visible = True
                    uctlEOGateRX1.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel2"
                    HideControls()
                    uctlEOGateRX2.Visible = True
                    uctlEOGateRX2.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel3"
                    HideControls()
                    uctlEOGateRX3.Visible = True
                    uctlEOGateRX3.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel4"
                    HideControls()
                    uctlEOGateRX4.Visible = True
                    uctlEOGateRX4.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel5"
                    HideControls()
                    uctlEOGateRX5.Visible = True
                    uctlEOGateRX5.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel6"
                    HideControls()
                    uctlEOGateRX6.Visible = True
                    uctlEOGateRX6.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel7"
                    HideControls()
                    uctlEOGateRX7.Visible = True
                    uctlEOGateRX7.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel8"
                    HideControls()
                    uctlEOGateRX8.Visible = True
                    uctlEOGateRX8.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel9"
                    HideControls()
                    uctlEOGateRX9.Visible = True
                    uctlEOGateRX9.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel10"
                    HideControls()
                    uctlEOGateRX10.Visible = True
                    uctlEOGateRX10.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel11"
                    HideControls()
                    uctlEOGateRX11.Visible = True
                    uctlEOGateRX11.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel12"
                    HideControls()
                    uctlEOGateRX12.Visible = True
                    uctlEOGateRX12.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel13"
                    HideControls()
                    uctlEOGateRX13.Visible = True
                    uctlEOGateRX13.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel14"
                    HideControls()
                    uctlEOGateRX14.Visible = True
                    uctlEOGateRX14.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel15"
                    HideControls()
                    uctlEOGateRX15.Visible = True
                    uctlEOGateRX15.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel16"
                    HideControls()
                    uctlEOGateRX16.Visible = True
                    uctlEOGateRX16.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel17"
                    HideControls()
                    uctlEOGateRX17.Visible = True
                    uctlEOGateRX17.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel18"
                    HideControls()
                    uctlEOGateRX18.Visible = True
                    uctlEOGateRX18.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel19"
                    HideControls()
                    uctlEOGateRX19.Visible = True
                    uctlEOGateRX19.Dock = DockStyle.Fill
                Case "EOGatewayRXChannel20"
                    HideControls()
                    uctlEOGateRX20.Visible = True
                    uctlEOGateRX20.Dock = DockStyle.Fill
                ' Transmit channel names map the same way, to the ten uctlEOGateTX fields. There
                ' is no group-name case for either gateway channel kind, unlike setpoints,
                ' external values and controllers.
                Case "EOGatewayTXChannel1"
                    HideControls()
                    uctlEOGateTX1.Visible = True
                    uctlEOGateTX1.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel2"
                    HideControls()
                    uctlEOGateTX2.Visible = True
                    uctlEOGateTX2.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel3"
                    HideControls()
                    uctlEOGateTX3.Visible = True
                    uctlEOGateTX3.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel4"
                    HideControls()
                    uctlEOGateTX4.Visible = True
                    uctlEOGateTX4.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel5"
                    HideControls()
                    uctlEOGateTX5.Visible = True
                    uctlEOGateTX5.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel6"
                    HideControls()
                    uctlEOGateTX6.Visible = True
                    uctlEOGateTX6.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel7"
                    HideControls()
                    uctlEOGateTX7.Visible = True
                    uctlEOGateTX7.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel8"
                    HideControls()
                    uctlEOGateTX8.Visible = True
                    uctlEOGateTX8.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel9"
                    HideControls()
                    uctlEOGateTX9.Visible = True
                    uctlEOGateTX9.Dock = DockStyle.Fill
                Case "EOGatewayTXChannel10"
                    HideControls()
                    uctlEOGateTX10.Visible = True
                    uctlEOGateTX10.Dock = DockStyle.Fill
            End Select
        End With
    End Function
    ''' <summary>
    ''' Calls DisableControls without an argument on the common, controller, external-value, fan
    ''' coil, inputs, display, messages, occupancy, button and setpoint panels. The gateway channel
    ''' panels and the ModBus parameter panel are not part of this set, so their state is left as it
    ''' was.
    ''' </summary>
    Public Sub DisableAllControls() Implements IDevDesc.DisableAllControls
        uctlCommon1.DisableControls()
        uctlController1.DisableControls()
        uctlController2.DisableControls()
        uctlController3.DisableControls()
        uctlController4.DisableControls()
        uctlController5.DisableControls()
        uctlController6.DisableControls()
        uctlExtValue1.DisableControls()
        uctlExtValue2.DisableControls()
        uctlExtValue3.DisableControls()
        uctlExtValue4.DisableControls()
        uctlExtValue5.DisableControls()
        uctlExtValue6.DisableControls()
        uctlFanCoil1.DisableControls()
        uctlInputs1.DisableControls()
        uctlLCD1.DisableControls()
        uctlMessages1.DisableControls()
        uctlOccupancy1.DisableControls()
        uctlButtons1.DisableControls()
        uctlSpecButton1.DisableControls()
        uctlSetpoint1.DisableControls()
        uctlSetpoint2.DisableControls()
        uctlSetpoint3.DisableControls()
        uctlSetpoint4.DisableControls()
        uctlSetpoint5.DisableControls()
        uctlSetpoint6.DisableControls()
    End Sub
    ''' <summary>
    ''' Enables the same group of panels that DisableAllControls disables. A panel whose
    ''' EnableControls takes an argument receives the firmware value, read from the common panel's
    ''' tbFirmware box through ReadValueFromCtrl. The value is read again for each such panel, so
    ''' every panel gets whatever the box holds at the moment its own call is made.
    ''' </summary>
    Public Sub EnableAllControls() Implements IDevDesc.EnableAllControls
        ' The common panel is enabled first, and the firmware value it receives comes from its own
        ' box.
        uctlCommon1.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        ' The controller panels, and later the inputs, messages, occupancy, button and
        ' special-button panels, are enabled without a firmware value.
        uctlController1.EnableControls()
        uctlController2.EnableControls()
        uctlController3.EnableControls()
        uctlController4.EnableControls()
        uctlController5.EnableControls()
        uctlController6.EnableControls()
        ' The external-value, fan coil, display and setpoint panels all take the firmware value.
        ' Any new firmware-dependent panel would need the same ReadValueFromCtrl argument to
        ' follow this pattern.
        uctlExtValue1.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlExtValue2.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlExtValue3.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlExtValue4.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlExtValue5.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlExtValue6.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlFanCoil1.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlInputs1.EnableControls()
        uctlLCD1.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlMessages1.EnableControls()
        uctlOccupancy1.EnableControls()
        uctlButtons1.EnableControls()
        uctlSpecButton1.EnableControls()
        uctlSetpoint1.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlSetpoint2.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlSetpoint3.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlSetpoint4.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlSetpoint5.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
        uctlSetpoint6.EnableControls(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware))
    End Sub
    ''' <summary>
    ''' Routes a received register block to the handler for its kind. startAddress, numRegisters and
    ''' rcvBuf are passed through untouched, with no check here that numRegisters fits within
    ''' rcvBuf. For example, a mode equal to the numeric value of T_REGISTER_ENUM.COILS calls
    ''' AnalyzeCoils with the same three arguments. A mode that matches none of the seven cases
    ''' calls no handler. Every path that returns gives True, so the result does not tell the caller
    ''' whether the block was handled. An exception thrown inside a handler propagates to the
    ''' caller.
    ''' </summary>
    Public Function AnalyzeResponse(ByVal startAddress As Integer, ByVal numRegisters As Integer, ByVal mode As Integer, ByRef rcvBuf() As UShort) As Boolean
        Select Case mode
            ' mode is an Integer compared with T_REGISTER_ENUM members, so the caller must pass
            ' the enum's numeric value.
            Case T_REGISTER_ENUM.CONFIGREGS
                ' Configuration registers and configuration coils go to their own handlers,
                ' separate from the handlers for holding registers and plain coils.
                AnalyzeConfiguration(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.MESSAGES
                AnalyzeMessages(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.HOLDINGREGS
                AnalyzeHolding(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.INPUTREGS
                AnalyzeInputReg(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.CONFIGCOILS
                AnalyzeConfigCoils(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.COILS
                AnalyzeCoils(startAddress, numRegisters, rcvBuf)
            Case T_REGISTER_ENUM.EOGATERXREGS
                ' rcvBuf is received ByRef. If a handler also takes it ByRef, that handler can
                ' replace the caller's array, not just change its contents.
                AnalyzeEOGATE_RX_Reg(startAddress, numRegisters, rcvBuf)
        End Select
        ' Reached whether a case ran or none matched, so an unknown mode gives the same True
        ' result as a handled one.
        Return True
    End Function
End Class
