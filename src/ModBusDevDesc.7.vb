Imports System.Xml.Serialization

Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Shows a block of input registers read in one request. rcvBuf(0) holds the register at
    ''' startAddress, so rcvBuf must have at least numRegisters entries or indexing throws. A
    ''' numRegisters of zero or less runs no iterations and changes nothing.
    ''' </summary>
    Public Sub AnalyzeInputReg(ByVal startAddress As T_ADDRESS_INPUTREG, ByVal numRegisters As Integer, ByRef rcvBuf() As UInt16)
        ' The loop runs over absolute register addresses, not buffer positions. With startAddress
        ' = 100 and numRegisters = 3 it visits 100, 101 and 102 and reads rcvBuf(0), rcvBuf(1) and
        ' rcvBuf(2). Addresses with no Case below are skipped silently, so a block may span unused
        ' or unknown registers.
        For address As Integer = startAddress To startAddress + numRegisters - 1
            ' The Integer loop variable is compared against the T_ADDRESS_INPUTREG values. A
            ' section is updated only when its register's address falls inside the requested
            ' block.
            Select Case address
                Case T_ADDRESS_INPUTREG.MENU_LIGHT
                    ' Each raw UInt16 goes to the section's own WriteValueToCtrl unchanged. No
                    ' scaling or sign handling happens in this method.
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuLightOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.LIGHTDIM_PLUS
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtLightDimPlusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.LIGHTDIM_MINUS
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtLightDimMinusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.SHUTTERDIM_PLUS
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtShutterDimPlusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.SHUTTERDIM_MINUS
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtShutterDimMinusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MENU_UNIVERSAL
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_V_A1O
                    ' Each setpoint section takes two registers. The A1 register of a pair fills
                    ' the offset label and the A2 register fills the effective label. This pair
                    ' uses the A1O and A2O names and goes to the first setpoint section.
                    uctlSetpoint1.WriteValueToCtrl(uctlSetpoint1.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_V_A2O
                    uctlSetpoint1.WriteValueToCtrl(uctlSetpoint1.lblEffectiveOutValue, rcvBuf(address - startAddress))


                ' Second setpoint section, filled from the plain A1 and A2 pair.
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_V_A1
                    uctlSetpoint2.WriteValueToCtrl(uctlSetpoint2.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_V_A2
                    uctlSetpoint2.WriteValueToCtrl(uctlSetpoint2.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.OFFSET_EFF_M_A1
                    uctlSetpoint3.WriteValueToCtrl(uctlSetpoint3.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_M_A2
                    uctlSetpoint3.WriteValueToCtrl(uctlSetpoint3.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.OFFSET_EFF_T_A1
                    uctlSetpoint4.WriteValueToCtrl(uctlSetpoint4.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_T_A2
                    uctlSetpoint4.WriteValueToCtrl(uctlSetpoint4.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.OFFSET_EFF_FP_A1
                    uctlSetpoint5.WriteValueToCtrl(uctlSetpoint5.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_FP_A2
                    uctlSetpoint5.WriteValueToCtrl(uctlSetpoint5.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.OFFSET_EFF_WIND_A1
                    uctlSetpoint6.WriteValueToCtrl(uctlSetpoint6.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OFFSET_EFF_WIND_A2
                    uctlSetpoint6.WriteValueToCtrl(uctlSetpoint6.lblEffectiveOutValue, rcvBuf(address - startAddress))

                ' Temperature and humidity both go to the common section.
                Case T_ADDRESS_INPUTREG.T_TEMP
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.lblTempValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.H_HUMI
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.lblHumiValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.STAGE_OUT
                    uctlFanCoil1.WriteValueToCtrl(uctlFanCoil1.lblStageOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.OCC_OUT_STAT
                    uctlOccupancy1.WriteValueToCtrl(uctlOccupancy1.lblOccupOutValue, rcvBuf(address - startAddress))

                    'Controller
                Case T_ADDRESS_INPUTREG.YHEAT_1
                    ' Each controller group has seven registers: heat, cool, heat PWM, cool PWM,
                    ' mode, fan and effective setpoint. The number suffix of the register names
                    ' picks the label of the matching controller section.
                    uctlController1.WriteValueToCtrl(uctlController1.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_1
                    uctlController1.WriteValueToCtrl(uctlController1.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' Second controller group. The labels written are those of uctlController2.
                Case T_ADDRESS_INPUTREG.YHEAT_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_2
                    uctlController2.WriteValueToCtrl(uctlController2.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_2
                    uctlController1.WriteValueToCtrl(uctlController2.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' Third controller group. The labels written are those of uctlController3.
                Case T_ADDRESS_INPUTREG.YHEAT_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_3
                    uctlController3.WriteValueToCtrl(uctlController3.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_3
                    uctlController1.WriteValueToCtrl(uctlController3.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' Fourth controller group. The labels written are those of uctlController4.
                Case T_ADDRESS_INPUTREG.YHEAT_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_4
                    uctlController4.WriteValueToCtrl(uctlController4.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_4
                    uctlController1.WriteValueToCtrl(uctlController4.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' Fifth controller group. The labels written are those of uctlController5.
                Case T_ADDRESS_INPUTREG.YHEAT_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_5
                    uctlController5.WriteValueToCtrl(uctlController5.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_5
                    uctlController1.WriteValueToCtrl(uctlController5.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' Sixth controller group. The labels written are those of uctlController6.
                Case T_ADDRESS_INPUTREG.YHEAT_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.YCOOL_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_HEAT_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.PWM_COOL_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MODE_OUT_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.FAN_OUT_6
                    uctlController6.WriteValueToCtrl(uctlController6.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.EFF_SETPOINT_OUTPUT_6
                    uctlController1.WriteValueToCtrl(uctlController6.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                    'Inputs
                Case T_ADDRESS_INPUTREG.INPUT_STATUS_1
                    ' The four input status registers each fill their own state label in the
                    ' single inputs section.
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput1OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.INPUT_STATUS_2
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput2OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.INPUT_STATUS_3
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput3OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.INPUT_STATUS_4
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput4OutState, rcvBuf(address - startAddress))

                    'Buttons
                Case T_ADDRESS_INPUTREG.ADDR_BUTTON_STAT_1
                    ' This is the only register passed to a method of the section instead of
                    ' written to one named control. A single register value is handed over whole
                    ' to interpreteButtonHigh.
                    uctlButtons1.interpreteButtonHigh(rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MENU_SCENE
                    ' These special button registers sit apart from the first special button
                    ' block, but they write to the same uctlSpecButton1 section. Only the address
                    ' decides where a value goes, not its position in the list.
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuSceneOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MENU_UNIVERSAL_UP
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalUpOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MENU_UNIVERSAL_DOWN
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalDownOut, rcvBuf(address - startAddress))


                Case T_ADDRESS_INPUTREG.OPMODE_OR
                    ' This is the only register written to a combo box rather than a label or text
                    ' box. How the raw value turns into a selection is left to WriteValueToCtrl.
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.cbOperationModeOR, rcvBuf(address - startAddress))
            End Select

        Next

    End Sub

End Class
