' Takes a block of input registers read from a device and shows each register's value in a display
' field of one of the form's user controls. The caller passes the first register address, the
' number of registers read and the received words. AnalyzeInputReg walks that address range and
' turns each address back into a buffer offset. It then dispatches on the address to pick the
' control and the field that receive the word. The word is handed on as a raw UInt16 with no
' conversion here, and addresses with no case are skipped, so a single read block may cover gaps
' in the register map.
Imports System.Xml.Serialization

Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Precondition: rcvBuf must hold at least numRegisters words, and element 0 must be the
    ''' register at startAddress. A shorter buffer raises IndexOutOfRangeException partway through,
    ''' after the earlier registers have already been written to their controls. The buffer is only
    ''' read here, never reassigned or changed, even though it is passed ByRef.
    ''' </summary>
    Public Sub AnalyzeInputReg(ByVal startAddress As T_ADDRESS_INPUTREG, ByVal numRegisters As Integer, ByRef rcvBuf() As UInt16)
        ' Both bounds are inclusive, so the loop visits exactly numRegisters addresses. For
        ' example, a start of A with 4 registers visits A, A+1, A+2 and A+3. If numRegisters is 0
        ' or negative, the end bound falls below the start and the body never runs. The enum start
        ' value is widened to Integer so it can be compared with the loop variable.
        For address As Integer = startAddress To startAddress + numRegisters - 1
            ' The integer address is compared against the underlying values of the
            ' T_ADDRESS_INPUTREG members. Only the first matching Case runs. With no Case Else,
            ' any address not listed is ignored silently, so an unmapped register causes no error
            ' and changes no control.
            Select Case address
                Case T_ADDRESS_INPUTREG.MB_MENU_LIGHT_OR
                    ' The address minus startAddress gives the buffer index. For example, if the
                    ' read started exactly at MB_MENU_LIGHT_OR, this register is at index 0. If
                    ' the read started two addresses earlier, it is at index 2. Every case below
                    ' uses the same offset rule.
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuLightOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_BUTTON_LIGHT_DIMM_UP_STATE_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtLightDimPlusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_BUTTON_LIGHT_DIMM_DOWN_STATE_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtLightDimMinusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_BUTTON_SHUTTER_DIMM_UP_STATE_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtShutterDimPlusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_BUTTON_SHUTTER_DIMM_DOWN_STATE_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtShutterDimMinusOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_MENU_UNIVERSAL_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP1_OS_OR
                    ' Each of the six setpoint controls gets two registers, an offset value and an
                    ' effective value, shown in two labels. Supporting another setpoint needs both
                    ' another control and another pair of cases.
                    uctlSetpoint1.WriteValueToCtrl(uctlSetpoint1.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP1_EFF_OR
                    uctlSetpoint1.WriteValueToCtrl(uctlSetpoint1.lblEffectiveOutValue, rcvBuf(address - startAddress))


                ' The second through sixth setpoints repeat the first setpoint's pair of cases
                ' exactly, each on its own control instance.
                Case T_ADDRESS_INPUTREG.MB_SETP2_OS_OR
                    uctlSetpoint2.WriteValueToCtrl(uctlSetpoint2.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP2_EFF_OR
                    uctlSetpoint2.WriteValueToCtrl(uctlSetpoint2.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.MB_SETP3_OS_OR
                    uctlSetpoint3.WriteValueToCtrl(uctlSetpoint3.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP3_EFF_OR
                    uctlSetpoint3.WriteValueToCtrl(uctlSetpoint3.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.MB_SETP4_OS_OR
                    uctlSetpoint4.WriteValueToCtrl(uctlSetpoint4.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP4_EFF_OR
                    uctlSetpoint4.WriteValueToCtrl(uctlSetpoint4.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.MB_SETP5_OS_OR
                    uctlSetpoint5.WriteValueToCtrl(uctlSetpoint5.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP5_EFF_OR
                    uctlSetpoint5.WriteValueToCtrl(uctlSetpoint5.lblEffectiveOutValue, rcvBuf(address - startAddress))

                Case T_ADDRESS_INPUTREG.MB_SETP6_OS_OR
                    uctlSetpoint6.WriteValueToCtrl(uctlSetpoint6.lblOffsetOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SETP6_EFF_OR
                    uctlSetpoint6.WriteValueToCtrl(uctlSetpoint6.lblEffectiveOutValue, rcvBuf(address - startAddress))

                ' Temperature and humidity go to two labels on the same common control. Operation
                ' mode, near the end of the Select, also goes to that control.
                Case T_ADDRESS_INPUTREG.MB_TEMPERATURE_OR
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.lblTempValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_HUMIDITY_OR
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.lblHumiValue, rcvBuf(address - startAddress))
                ' The fan-coil stage and the occupancy state each map to one label on their own
                ' single-purpose controls.
                Case T_ADDRESS_INPUTREG.MB_FAN_COIL_STAGE_OR
                    uctlFanCoil1.WriteValueToCtrl(uctlFanCoil1.lblStageOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_OCCUPANCY_OR
                    uctlOccupancy1.WriteValueToCtrl(uctlOccupancy1.lblOccupOutValue, rcvBuf(address - startAddress))

                    'Controller
                Case T_ADDRESS_INPUTREG.MB_CTR1_Y_HEAT_OR
                    ' Each controller has seven registers: heat output, cool output, the two PWM
                    ' values, mode, fan stage and effective setpoint. These are written in that
                    ' order into labels on that controller's control.
                    uctlController1.WriteValueToCtrl(uctlController1.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_Y_COOL_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_PWM_HEAT_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_PWM_COOL_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_MODE_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_FAN_STAGE_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR1_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController1.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' The second controller's block has the same seven registers as the first.
                ' Matching is by value, not by position, so the order of the cases does not have
                ' to follow the register addresses.
                Case T_ADDRESS_INPUTREG.MB_CTR2_Y_HEAT_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_Y_COOL_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_PWM_HEAT_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_PWM_COOL_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_MODE_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_FAN_STAGE_OR
                    uctlController2.WriteValueToCtrl(uctlController2.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR2_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController2.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' The third controller repeats the same seven-register layout.
                Case T_ADDRESS_INPUTREG.MB_CTR3_Y_HEAT_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_Y_COOL_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_PWM_HEAT_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_PWM_COOL_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_MODE_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_FAN_STAGE_OR
                    uctlController3.WriteValueToCtrl(uctlController3.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR3_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController3.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' The fourth controller repeats the same seven-register layout.
                Case T_ADDRESS_INPUTREG.MB_CTR4_Y_HEAT_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_Y_COOL_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_PWM_HEAT_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_PWM_COOL_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_MODE_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_FAN_STAGE_OR
                    uctlController4.WriteValueToCtrl(uctlController4.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR4_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController4.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' The fifth controller repeats the same seven-register layout.
                Case T_ADDRESS_INPUTREG.MB_CTR5_Y_HEAT_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_Y_COOL_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_PWM_HEAT_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_PWM_COOL_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_MODE_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_FAN_STAGE_OR
                    uctlController5.WriteValueToCtrl(uctlController5.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR5_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController5.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                ' The sixth controller repeats the same seven-register layout.
                Case T_ADDRESS_INPUTREG.MB_CTR6_Y_HEAT_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblYHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_Y_COOL_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblYCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_PWM_HEAT_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblPWMHeatValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_PWM_COOL_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblPWMCoolValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_MODE_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblModeOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_FAN_STAGE_OR
                    uctlController6.WriteValueToCtrl(uctlController6.lblFanOutValue, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_CTR6_EFF_SETPOINT_OR
                    uctlController1.WriteValueToCtrl(uctlController6.lblEffSetpointOutVal, rcvBuf(address - startAddress))

                    'Inputs
                Case T_ADDRESS_INPUTREG.MB_DI1_STATE_OR
                    ' The four digital input states each go to their own label on one shared
                    ' inputs control, with one register per input.
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput1OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_DI2_STATE_OR
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput2OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_DI3_STATE_OR
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput3OutState, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_DI4_STATE_OR
                    uctlInputs1.WriteValueToCtrl(uctlInputs1.lblInput4OutState, rcvBuf(address - startAddress))

                    'Buttons
                Case T_ADDRESS_INPUTREG.MB_BUTTON_HIGH_CUR_STATE_OR
                    ' This is the only register not routed through WriteValueToCtrl. The whole
                    ' word is passed to interpreteButtonHigh with no target field, so that method
                    ' decides how this value is shown.
                    uctlButtons1.interpreteButtonHigh(rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_SCENE_OR
                    ' The scene and universal up/down registers go back to the special-button
                    ' control that receives the menu registers at the top. These registers are
                    ' placed in the Select by group, not by address.
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuSceneOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_UNIVERSAL_UP_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalUpOut, rcvBuf(address - startAddress))
                Case T_ADDRESS_INPUTREG.MB_UNIVERSAL_DOWN_OR
                    uctlSpecButton1.WriteValueToCtrl(uctlSpecButton1.txtMenuUniversalDownOut, rcvBuf(address - startAddress))


                ' The operation mode register is routed to a member of the common control whose
                ' name differs from the value labels used for temperature and humidity. It still
                ' goes through the same WriteValueToCtrl call with the raw word.
                Case T_ADDRESS_INPUTREG.MB_OPERATION_MODE_OR
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.cbOperationModeOR, rcvBuf(address - startAddress))
            End Select

        Next

    End Sub

End Class
