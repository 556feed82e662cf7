Option Explicit On

Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region "Private fields"

    ''' <summary>
    ''' This is the first register of the message block. Eight messages follow back to back, seven
    ''' registers each. Message k starts at START_MESSAGES + 7 * (k - 1), so message 3 starts at
    ''' &amp;H200 + 14 = &amp;H20E, which matches the bounds tested in ReadMessages.
    ''' </summary>
    Public Const START_MESSAGES As Integer = &H200

#End Region

#Region "DevVirtualMap read"

    ''' <summary>
    ''' This returns numRegisters message registers starting at startAddress. Entry i of the result
    ''' is the register at startAddress + i, not at a fixed message position. With numRegisters 0
    ''' the array is empty and the loop never runs.
    ''' </summary>
    Public Function ReadMessages(ByVal startAddress As T_ADDRESS_MESSAGES, ByVal numRegisters As Integer) As UShort()
        ' An address that matches no branch keeps the default 0. A range that starts below
        ' START_MESSAGES therefore comes back with zeros at the front, one for each address before
        ' &H200.
        Dim msgArray(numRegisters - 1) As UShort
        ' The loop variable is typed as the message address enum but is compared against plain
        ' integer bounds. Any address in the requested range is visited, whether or not the enum
        ' names it.
        Dim addr As T_ADDRESS_MESSAGES

        'indirizzo riferito ai messaggi
        For addr = startAddress To startAddress + numRegisters - 1 'indirizzo riferito all'intero progetto DevDesc
            ' The eight message blocks are half-open and touch end to end. Each is seven registers
            ' wide, from &H200 to &H206 for message 1, &H207 to &H20D for message 2, and so on.
            ' Moving one bound means shifting every later block as well. The second argument is
            ' the register's offset inside its own message, 0 to 6. For example, &H209 lies in the
            ' second block, so tbMessage2 is read at offset &H209 - &H207 = 2.
            If addr >= START_MESSAGES And addr < &H207 Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage1, CUShort(addr - START_MESSAGES)))
            ElseIf addr >= &H207 And addr < &H20E Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage2, CUShort(addr - &H207)))
            ElseIf addr >= &H20E And addr < &H215 Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage3, CUShort(addr - &H20E)))
            ElseIf addr >= &H215 And addr < &H21C Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage4, CUShort(addr - &H215)))
            ElseIf addr >= &H21C And addr < &H223 Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage5, CUShort(addr - &H21C)))
            ElseIf addr >= &H223 And addr < &H22A Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage6, CUShort(addr - &H223)))
            ElseIf addr >= &H22A And addr < &H231 Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage7, CUShort(addr - &H22A)))
            ElseIf addr >= &H231 Then
                ' This last block has no upper bound. Every address from &H231 upward reads
                ' tbMessage8, with offset addr - &H231, so &H238 would ask that box for offset 7.
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage8, CUShort(addr - &H231)))
            End If
        Next
        Return msgArray
    End Function

    ''' <summary>
    ''' This returns numRegisters configuration coils starting at startAddress. Each coil comes from
    ''' one check box on a panel and passes through CBool. With numRegisters 0 the result is an
    ''' empty array.
    ''' </summary>
    Public Function ReadConfigCoils(ByVal startAddress As T_ADDRESS_CONFIGCOILS, ByVal numRegisters As Integer) As Boolean()
        ' Entries for addresses that no Case names stay False.
        Dim configcoilsVal(numRegisters - 1) As Boolean
        Dim addr As T_ADDRESS_CONFIGCOILS

        ' Stepping an enum loop variable by one visits every integer in the range, named or not. A
        ' request may span holes in T_ADDRESS_CONFIGCOILS, and those holes come back as False.
        For addr = startAddress To startAddress + numRegisters - 1
            ' The array index is addr - startAddress, so the same coil lands at a different index
            ' depending on where the request begins. If the request starts two addresses before
            ' CFGIN_ShowHumid, that coil is entry 2.
            Select Case addr
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowTemp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowTemp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowHumid
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowHumid))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_TempResolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbTempResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_HumidResolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbHumidResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_EnableDevice
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbEnableDevice))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_UnitTemperature
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbUnitTemperature))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowFan
                    ' ShowFan and ShowStageAuto come from the fan-coil panel, and ShowOccup comes
                    ' from the occupancy panel. The display coils are not all on the common or LCD
                    ' panels.
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbShowFan))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowOccup
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbShowOccup))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowLineA
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineA))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowLineB
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineB))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowLineC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineC))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowLineD
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineD))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowLineE
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineE))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowStageAuto
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbShowStageAuto))
                ' Each of the six external-value panels owns exactly two coils, Resolution and
                ' ShowDisplay. Panel n feeds only the CFGIN_ExtVALn pair.
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL1_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL1_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL2_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL2_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL3_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL3_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL4_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL4_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL5_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL5_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL6_Resolution
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ExtVAL6_ShowDisplay
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.cbShowDisplay))
                ' Each setpoint panel owns four coils: ResolutionStp, Modify, ShowEffective and
                ' ShowOffset. Panel n feeds only the CFGIN_OffsetSetpointn group.
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint1_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint1_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint1_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint1_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint2_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint2_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint2_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint2_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint3_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint3_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint3_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint3_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint4_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint4_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint4_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint4_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint5_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint5_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint5_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint5_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint6_ResolutionStp
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint6_Modify
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbModify))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint6_ShowEffective
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_OffsetSetpoint6_ShowOffset
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbShowOffset))
                ' ShowIndex and ShowIndex0 are read from the common panel, not from the setpoint
                ' panels handled just above.
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowIndex
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowIndex))
                Case T_ADDRESS_CONFIGCOILS.CFGIN_ShowIndex0
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowIndex0))
            End Select
        Next
        Return configcoilsVal
    End Function

    ''' <summary>
    ''' This returns numRegisters holding registers starting at startAddress, and entry i holds the
    ''' register at startAddress + i. Every value goes through CUShort, so what a control yields has
    ''' to fit an unsigned 16-bit register, 0 to 65535.
    ''' </summary>
    Public Function ReadHolding(
                                            ByVal startAddress As T_ADDRESS_HOLDINGREG,
                                            ByVal numRegisters As Integer) As UShort()
        ' An address with no Case below is left at 0, so gaps in the enum show up as zero
        ' registers rather than being skipped.
        Dim holdingVal(numRegisters - 1) As UShort
        Dim addr As T_ADDRESS_HOLDINGREG

        For addr = startAddress To startAddress + numRegisters - 1
            Select Case addr
                ' The six clock registers each come from a separate numeric field and are
                ' converted one by one. No cross-check between day, month and year happens here.
                Case T_ADDRESS_HOLDINGREG.SECONDS_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudSecond))

                Case T_ADDRESS_HOLDINGREG.MINUTES_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudMinute))

                Case T_ADDRESS_HOLDINGREG.HOURS_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudHour))

                Case T_ADDRESS_HOLDINGREG.DAYS_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudDay))

                Case T_ADDRESS_HOLDINGREG.MONTHS_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudMonth))

                Case T_ADDRESS_HOLDINGREG.YEARS_SET
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudYear))

                Case T_ADDRESS_HOLDINGREG.STAGEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbStageIn))

                Case T_ADDRESS_HOLDINGREG.OCCUPIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbOccupIn))

                ' This delay is the occupancy panel's lowering delay. Each controller has its own
                ' CTRnDELAYIN from its own panel further down.
                Case T_ADDRESS_HOLDINGREG.DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.nudTriggerLoweringDelay))

                ' The show-message flag uses the message panel's two-argument read with index 0.
                ' That is the same overload ReadMessages calls with a register offset.
                Case T_ADDRESS_HOLDINGREG.SHOW_MESSAGE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.cbShowMessage, 0))

                Case T_ADDRESS_HOLDINGREG.EXTTEMP
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudExtTemp))

                Case T_ADDRESS_HOLDINGREG.EXTHUMID
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudExtHumid))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN1
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN2
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN3
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN4
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN5
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.BEXTVALIN6
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.nudBExtValIn))

                ' For setpoint n, both the offset register OSTVALn and the base register BSTVALn
                ' are read from uctlSetpointn. The six pairs follow the same pattern.
                Case T_ADDRESS_HOLDINGREG.OSTVAL1
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL1
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.OSTVAL2
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL2
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.OSTVAL3
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL3
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.OSTVAL4
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL4
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.OSTVAL5
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL5
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.OSTVAL6
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.BSTVAL6
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudBaseInput))

                ' Controller n supplies eight registers, CTRnVALUE through CTRnOFFSETIN, all read
                ' from uctlControllern. The six blocks repeat the same eight controls, so a change
                ' to one block has to be repeated in the other five to keep them aligned.
                Case T_ADDRESS_HOLDINGREG.CTR1VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR1HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR1SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR1VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR1BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR1DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR1DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR1OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.CTR2VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR2HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR2SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR2VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR2BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR2DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR2DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR2OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.CTR3VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR3HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR3SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR3VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR3BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR3DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR3DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR3OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.CTR4VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR4HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR4SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR4VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR4BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR4DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR4DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR4OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.CTR5VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR5HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR5SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR5VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR5BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR5DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR5DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR5OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.CTR6VALUE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudValue))

                Case T_ADDRESS_HOLDINGREG.CTR6HOLDOFFIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.CTR6SUPDISABLEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.CTR6VALUEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.CTR6BASEIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.CTR6DEWPOINTIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.CTR6DELAYIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.CTR6OFFSETIN
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudOffsetIn))

                ' Both menu registers are read from text boxes on the special-button panel rather
                ' than numeric fields. Whatever ReadValueFromCtrl returns for them is narrowed
                ' with CUShort like every other register.
                Case T_ADDRESS_HOLDINGREG.MENULIGHT
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSpecButton1.ReadValueFromCtrl(Me.uctlSpecButton1.txtMenuLight))
                Case T_ADDRESS_HOLDINGREG.MENUUNIVERSALE
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSpecButton1.ReadValueFromCtrl(Me.uctlSpecButton1.txtMenuUniversal))

                ' The eco symbol and the top bitmap are holding registers here, while the other
                ' display symbols are plain coils in ReadCoils.
                Case T_ADDRESS_HOLDINGREG.SYMBECO
                    holdingVal(addr - startAddress) = CUShort(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbEco))
                Case T_ADDRESS_HOLDINGREG.TOPBMP
                    holdingVal(addr - startAddress) = CUShort(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbTopBMP))
                Case T_ADDRESS_HOLDINGREG.OPERATION_MODEIR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbOperationModeIR))
            End Select
        Next
        Return holdingVal
    End Function

    ''' <summary>
    ''' This returns numRegisters status and lock coils starting at startAddress, and entry i is the
    ''' coil at startAddress + i. Unlike ReadConfigCoils, the values are assigned without CBool.
    ''' </summary>
    Public Function ReadCoils(
                                            ByVal startAddress As T_ADDRESS_Coils,
                                            ByVal numRegisters As Integer) As Boolean()
        ' An address not named by a Case stays False.
        Dim coilsVal(numRegisters - 1) As Boolean
        Dim addr As T_ADDRESS_Coils
        For addr = startAddress To startAddress + numRegisters - 1
            Select Case addr
                Case T_ADDRESS_Coils.ENBSYMBERR
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbFailure)
                Case T_ADDRESS_Coils.ENBSYMBHEAT
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbHeat)
                Case T_ADDRESS_Coils.ENBSYMBCOOL
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbCool)
                Case T_ADDRESS_Coils.ENBSYMBWINDOW
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbWindow)
                Case T_ADDRESS_Coils.ENBSYMBDEWPOINT
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbDewPoint)
                ' The four lock coils come from four different panels: buttons, occupancy, fan
                ' coil and common. Changing where a lock is edited means changing the matching
                ' Case here.
                Case T_ADDRESS_Coils.LOCKBUTTONS
                    coilsVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbLockButtons)
                Case T_ADDRESS_Coils.LOCKOCCUP
                    coilsVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbLockOccup)
                Case T_ADDRESS_Coils.LOCKFANCOIL
                    coilsVal(addr - startAddress) = Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbLockFanIn)
                Case T_ADDRESS_Coils.LOCKSETPOINT
                    coilsVal(addr - startAddress) = Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbLockSetpoint)
                Case T_ADDRESS_Coils.SETBACKLIGHT
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSetBgLight)
            End Select
        Next
        Return coilsVal
    End Function

#End Region

End Class
