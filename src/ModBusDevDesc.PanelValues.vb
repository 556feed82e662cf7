' Answers register and coil reads by sampling the current state of the panel's user controls, not
' a stored register table. Each of the four read functions covers one address space. It walks the
' requested range one address at a time, maps each address to a control on one of the panel's user
' controls, converts the value that ReadValueFromCtrl returns, and stores it at position addr -
' startAddress. The functions share no state except those controls, so a read shows what the user
' has entered at that moment, and the functions can be called in any order. Addresses that map to
' no control keep the array default, 0 or False.
Option Explicit On

Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region "DevVirtualMap read"

    ''' <summary>
    ''' Builds the message register block. Message text lives in eight text boxes, tbMessage1 to
    ''' tbMessage8. Each address becomes a text box plus an offset inside it, and ReadValueFromCtrl
    ''' uses that offset as an index. The branches test half-open ranges bounded by the
    ''' MB_MESSAGE_n_CR values, so they depend on those enum values rising from 2 to 8. Example:
    ''' start one address before MB_MESSAGE_2_CR with numRegisters = 3. Entry 0 comes from
    ''' tbMessage1 at the last offset of its range, then entries 1 and 2 come from tbMessage2 at
    ''' offsets 0 and 1.
    ''' </summary>
    Public Function ReadMessages(ByVal startAddress As T_ADDRESS_MESSAGES, ByVal numRegisters As Integer) As UShort()
        ' With numRegisters = 0 the upper bound is -1, which gives an empty array. The loop below
        ' then runs no iterations, because its end lies below its start.
        Dim msgArray(numRegisters - 1) As UShort
        Dim addr As T_ADDRESS_MESSAGES

        'indirizzo riferito ai messaggi
        For addr = startAddress To startAddress + numRegisters - 1 'indirizzo riferito all'intero progetto DevDesc
            ' The first block starts at START_MESSAGES rather than at a MB_MESSAGE_1_CR value, so
            ' offsets into tbMessage1 are counted from START_MESSAGES. An address below
            ' START_MESSAGES matches no branch, and its entry stays 0.
            If addr >= START_MESSAGES And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR Then
                ' The offset is zero or more here because the branch requires addr >=
                ' START_MESSAGES, so CUShort is never handed a negative offset.
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage1, CUShort(addr - START_MESSAGES)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage2, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage3, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage4, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage5, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage6, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR And addr < T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR Then
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage7, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR)))
            ElseIf addr >= T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR Then
                ' This last branch has no upper bound. Every address from MB_MESSAGE_8_CR upward
                ' goes to tbMessage8, with an offset that keeps growing, and how far that offset
                ' may go is decided inside ReadValueFromCtrl.
                msgArray(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.tbMessage8, CUShort(addr - T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR)))
            End If
        Next
        ' Entries for addresses that matched no branch keep the 0 the array was created with.
        Return msgArray
    End Function

    ''' <summary>
    ''' Returns one Boolean per configuration coil, read from controls on the common, fan coil,
    ''' occupancy, LCD, external value and setpoint panels. Each address is matched by an exact
    ''' Case, so a coil address with no Case below, or one between named enum members, yields False.
    ''' If two enum names ever shared a value, only the first matching Case would run, since Select
    ''' Case stops at the first match.
    ''' </summary>
    Public Function ReadConfigCoils(ByVal startAddress As T_ADDRESS_CONFIGCOILS, ByVal numRegisters As Integer) As Boolean()
        ' Entries start as False, and only addresses found in the Select Case overwrite them.
        Dim configcoilsVal(numRegisters - 1) As Boolean
        Dim addr As T_ADDRESS_CONFIGCOILS

        ' The loop variable has the enum type itself, so the end bound is computed on the enum's
        ' underlying integer. Addresses between named members are visited too, and they fall
        ' through every Case.
        For addr = startAddress To startAddress + numRegisters - 1
            ' The array index is addr - startAddress, so the same coil lands at a different index
            ' depending on where the request begins. If the request starts two addresses before
            ' MB_SHOW_HUMI_CC, that coil is entry 2.
            Select Case addr
                ' The first six coils come from uctlCommon1: display of temperature and humidity,
                ' their two resolutions, device enable and temperature unit.
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_TEMP_CC
                    ' When ReadValueFromCtrl returns a number, CBool turns any nonzero value into
                    ' True and 0 into False.
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowTemp))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_HUMI_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowHumid))
                Case T_ADDRESS_CONFIGCOILS.MB_TEMPERATURE_RESOLUTION_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbTempResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_HUMIDITY_RESOLUTION_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbHumidResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_BUTTON_ENABLE_DEV_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbEnableDevice))
                Case T_ADDRESS_CONFIGCOILS.MB_TEMPERATURE_UNIT_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbUnitTemperature))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_FAN_STAGE_RESET_CC
                    ' Fan coil and occupancy coils are mixed in with the LCD ones here. The Case
                    ' order only affects readability, since the address alone decides which branch
                    ' runs.
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbShowFan))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OCCUPANCY_RESET_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbShowOccup))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_A_CC
                    ' Five coils, line A to line E, each come from their own control on uctlLCD1.
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineA))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_B_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineB))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_C_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineC))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_D_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineD))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_E_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbShowLineE))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_AUTO_FAN_STAGE_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbShowStageAuto))
                ' External values 1 to 6 each contribute a resolution coil and a show coil, read
                ' from cbResolution and cbShowDisplay on the matching uctlExtValuen control. The
                ' six pairs repeat the same pattern, so adding a setting means adding it in all
                ' six.
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.cbShowDisplay))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.cbResolution))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.cbShowDisplay))
                ' Setpoints 1 to 6 each supply four coils from their uctlSetpointn control:
                ' resolution, modify, show effective and show offset. Resolution here reads
                ' cbResolutionStp, not cbResolution as on the external value panels.
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP1_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP2_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP3_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP4_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP5_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.cbShowOffset))
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbResolutionStp))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbModify))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbShowEffective))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP6_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.cbShowOffset))
                ' The two index coils come from uctlCommon1, even though they are listed after the
                ' setpoint blocks.
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_INDEX_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowIndex))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_INDEX0_CC
                    configcoilsVal(addr - startAddress) = CBool(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbShowIndex0))
            End Select
        Next
        ' Unmatched addresses are returned as False, so a caller cannot tell an unmapped coil from
        ' a cleared one.
        Return configcoilsVal
    End Function

    ''' <summary>
    ''' Fills the holding register block, mostly with 16-bit values taken from numeric and other
    ''' controls. Most branches wrap the control value in CUShort, which accepts 0 to 65535. A value
    ''' outside that range raises an overflow error and ends the whole read, not just that register.
    ''' A few branches assign the returned value directly and leave the conversion to the language's
    ''' implicit rules. Addresses without a Case stay 0.
    ''' </summary>
    Public Function ReadHolding(
                                            ByVal startAddress As T_ADDRESS_HOLDINGREG,
                                            ByVal numRegisters As Integer) As UShort()
        Dim holdingVal(numRegisters - 1) As UShort
        Dim addr As T_ADDRESS_HOLDINGREG

        For addr = startAddress To startAddress + numRegisters - 1
            Select Case addr
                ' Six registers, seconds through years, come from separate numeric controls on
                ' uctlCommon1. Nothing here checks that they form a valid date, so each is read as
                ' it stands.
                Case T_ADDRESS_HOLDINGREG.MB_SECONDS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudSecond))

                Case T_ADDRESS_HOLDINGREG.MB_MINUTES_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudMinute))

                Case T_ADDRESS_HOLDINGREG.MB_HOURS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudHour))

                Case T_ADDRESS_HOLDINGREG.MB_DAYS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudDay))

                Case T_ADDRESS_HOLDINGREG.MB_MONTHS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudMonth))

                Case T_ADDRESS_HOLDINGREG.MB_YEARS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudYear))

                ' The fan coil stage is read from cbStageIn and passed through CUShort like the
                ' numeric values.
                Case T_ADDRESS_HOLDINGREG.MB_FAN_COIL_STAGE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbStageIn))

                Case T_ADDRESS_HOLDINGREG.MB_OCCUPANCY_IR
                    ' This register and the occupancy delay below are assigned without CUShort,
                    ' unlike their neighbours.
                    holdingVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbOccupIn)

                ' This delay is the occupancy panel's lowering delay. Each controller has its own
                ' MB_CTRn_TRIGGER_LOWERING_DELAY_IR from its own panel further down.
                Case T_ADDRESS_HOLDINGREG.MB_OCCUPANCY_DELAY_IR
                    holdingVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.nudTriggerLoweringDelay)

                Case T_ADDRESS_HOLDINGREG.MB_MESSAGE_NR_IR
                    ' Uses the two-argument form of ReadValueFromCtrl with a fixed 0. The message
                    ' reads use the same form with their computed offsets.
                    holdingVal(addr - startAddress) = CUShort(Me.uctlMessages1.ReadValueFromCtrl(Me.uctlMessages1.cbShowMessage, 0))

                Case T_ADDRESS_HOLDINGREG.MB_EXT_TEMPERATURE_IR
                    ' CUShort rounds a fractional value to the nearest whole number, with halves
                    ' going to the even one, so 21.5 is stored as 22 and 22.5 is also stored as
                    ' 22. Any scaling the value needs is not applied here.
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudExtTemp))

                Case T_ADDRESS_HOLDINGREG.MB_EXT_HUMIDITY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.nudExtHumid))

                ' Each of the six external values gives one register, read from nudBExtValIn on
                ' its own uctlExtValuen control.
                Case T_ADDRESS_HOLDINGREG.MB_VALUE1_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue1.ReadValueFromCtrl(Me.uctlExtValue1.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.MB_VALUE2_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue2.ReadValueFromCtrl(Me.uctlExtValue2.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.MB_VALUE3_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue3.ReadValueFromCtrl(Me.uctlExtValue3.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.MB_VALUE4_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue4.ReadValueFromCtrl(Me.uctlExtValue4.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.MB_VALUE5_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue5.ReadValueFromCtrl(Me.uctlExtValue5.nudBExtValIn))

                Case T_ADDRESS_HOLDINGREG.MB_VALUE6_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlExtValue6.ReadValueFromCtrl(Me.uctlExtValue6.nudBExtValIn))

                ' Each setpoint panel gives two registers: an offset from nudOffsetInput and a
                ' base from nudBaseInput. The enum sets which address each one lands on, not the
                ' order of these Cases.
                Case T_ADDRESS_HOLDINGREG.MB_SETP1_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE1_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint1.ReadValueFromCtrl(Me.uctlSetpoint1.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.MB_SETP2_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE2_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint2.ReadValueFromCtrl(Me.uctlSetpoint2.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.MB_SETP3_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE3_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint3.ReadValueFromCtrl(Me.uctlSetpoint3.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.MB_SETP4_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE4_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint4.ReadValueFromCtrl(Me.uctlSetpoint4.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.MB_SETP5_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE5_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint5.ReadValueFromCtrl(Me.uctlSetpoint5.nudBaseInput))

                Case T_ADDRESS_HOLDINGREG.MB_SETP6_OS_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudOffsetInput))

                Case T_ADDRESS_HOLDINGREG.MB_BASE6_SETP_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlSetpoint6.ReadValueFromCtrl(Me.uctlSetpoint6.nudBaseInput))

                ' Controller n supplies eight registers, MB_CTRn_VALUE_IR through MB_CTRn_SETPOINT_ADJUSTMENT_IR, all read
                ' from uctlControllern. The six blocks repeat the same eight controls, so a change
                ' to one block has to be repeated in the other five to keep them aligned.
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbHoldOffIn))

                ' Mode, occupancy, hold off and dew point are read from the cb controls on the
                ' controller panel but still pass through CUShort. The stored value is whatever
                ' number ReadValueFromCtrl gives for the chosen entry.
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR1_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController1.ReadValueFromCtrl(Me.uctlController1.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR2_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController2.ReadValueFromCtrl(Me.uctlController2.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR3_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController3.ReadValueFromCtrl(Me.uctlController3.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR4_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController4.ReadValueFromCtrl(Me.uctlController4.nudOffsetIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR5_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController5.ReadValueFromCtrl(Me.uctlController5.nudOffsetIn))

                ' Controller 6 is the last block here. Reading a seventh controller would take new
                ' enum members and a new set of eight Cases.
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_VALUE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudValue))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_OCCUPANCY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbOccupInCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_HOLD_OFF_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbHoldOffIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbModeIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_BASE_SETPOINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudBaseIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_DEW_POINT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.cbDewpointIn))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_TRIGGER_LOWERING_DELAY_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudTriggerLoweringDelayCtr))

                Case T_ADDRESS_HOLDINGREG.MB_CTR6_SETPOINT_ADJUSTMENT_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlController6.ReadValueFromCtrl(Me.uctlController6.nudOffsetIn))

                ' The two menu registers come from text controls on uctlSpecButton1 and are
                ' assigned without CUShort. How the text becomes a number therefore depends on
                ' what ReadValueFromCtrl returns and on the language's conversion rules.
                Case T_ADDRESS_HOLDINGREG.MB_MENU_LIGHT_IR
                    holdingVal(addr - startAddress) = Me.uctlSpecButton1.ReadValueFromCtrl(Me.uctlSpecButton1.txtMenuLight)
                Case T_ADDRESS_HOLDINGREG.MB_MENU_UNIVERSAL_IR
                    holdingVal(addr - startAddress) = Me.uctlSpecButton1.ReadValueFromCtrl(Me.uctlSpecButton1.txtMenuUniversal)

                ' The eco symbol and top bitmap registers come from uctlLCD1 and are also assigned
                ' directly. The operation mode that follows goes through CUShort.
                Case T_ADDRESS_HOLDINGREG.MB_SHOW_ECO_SYMBOL_IR
                    holdingVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbEco)
                Case T_ADDRESS_HOLDINGREG.MB_SHOW_BMP_TOP_IR
                    holdingVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbTopBMP)
                Case T_ADDRESS_HOLDINGREG.MB_OPERATION_MODE_IR
                    holdingVal(addr - startAddress) = CUShort(Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbOperationModeIR))
            End Select
        Next
        ' Unmapped addresses return 0, which a caller cannot tell apart from a control set to
        ' zero.
        Return holdingVal
    End Function

    ''' <summary>
    ''' Returns the ten coils listed here, one per Case: five LCD symbol flags, four lock flags from
    ''' the buttons, occupancy, fan coil and common panels, and the background light flag. Each
    ''' value goes straight into the Boolean array without CBool, so the conversion from whatever
    ''' ReadValueFromCtrl returns is left to the language. Addresses outside these ten stay False.
    ''' </summary>
    Public Function ReadCoils(
                                            ByVal startAddress As T_ADDRESS_Coils,
                                            ByVal numRegisters As Integer) As Boolean()
        Dim coilsVal(numRegisters - 1) As Boolean
        Dim addr As T_ADDRESS_Coils
        ' Follows the same pattern as the other reads. Each value lands at index addr -
        ' startAddress, so an entry's position depends on where the request starts.
        For addr = startAddress To startAddress + numRegisters - 1
            Select Case addr
                ' The failure, heat, cool, window and dew point symbols are each a flag on
                ' uctlLCD1.
                Case T_ADDRESS_Coils.MB_SYMB_FAILURE_IC
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbFailure)
                Case T_ADDRESS_Coils.MB_SYMB_HEAT_IC
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbHeat)
                Case T_ADDRESS_Coils.MB_SYMB_COOL_IC
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbCool)
                Case T_ADDRESS_Coils.MB_SYMB_WINDOW_IC
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbWindow)
                Case T_ADDRESS_Coils.MB_SYMB_DEWPOINT
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSymbDewPoint)
                ' The lock coils come from four different panels, one per locked feature.
                Case T_ADDRESS_Coils.MB_LOCK_BUTTONS_IC
                    coilsVal(addr - startAddress) = Me.uctlButtons1.ReadValueFromCtrl(Me.uctlButtons1.cbLockButtons)
                Case T_ADDRESS_Coils.MB_LOCK_OCCUPANCY_IC
                    coilsVal(addr - startAddress) = Me.uctlOccupancy1.ReadValueFromCtrl(Me.uctlOccupancy1.cbLockOccup)
                Case T_ADDRESS_Coils.MB_LOCK_FAN_COIL_IC
                    coilsVal(addr - startAddress) = Me.uctlFanCoil1.ReadValueFromCtrl(Me.uctlFanCoil1.cbLockFanIn)
                Case T_ADDRESS_Coils.MB_LOCK_SETPOINT_IC
                    coilsVal(addr - startAddress) = Me.uctlCommon1.ReadValueFromCtrl(Me.uctlCommon1.cbLockSetpoint)
                ' The background light flag is read from cbSetBgLight on uctlLCD1, separately from
                ' the symbol flags above.
                Case T_ADDRESS_Coils.MB_SET_BG_LIGHT_STANDARD
                    coilsVal(addr - startAddress) = Me.uctlLCD1.ReadValueFromCtrl(Me.uctlLCD1.cbSetBgLight)
            End Select
        Next
        ' For numRegisters of 0 or more, the array has exactly numRegisters entries, whatever
        ' range was asked for.
        Return coilsVal
    End Function

#End Region

End Class
