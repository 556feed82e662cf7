' Unpacks Modbus read responses into the editor's tab controls. AnalyzeMessages,
' AnalyzeConfigCoils and AnalyzeHolding each receive the first address of a read, the count of
' values read and the received buffer, and walk that address range one value at a time. For every
' address, the buffer element at (address minus start) is passed to WriteValueToCtrl of the user
' control and child control that the address belongs to, so the index into rcvBuf starts at 0 on
' each call, whatever the start address. Addresses with no matching branch or Case get no write,
' so a read may span unrelated registers. None of the methods keeps state between calls; they
' share only the tab user controls they write into, and each expects rcvBuf to hold at least
' numRegisters elements in address order.
Imports System.Math
Imports Modbus.IO
Imports System.IO.Ports


Partial Class ModBusDevDesc
    Implements IDevDesc
    ' ----------------------- Start Address Definitions ------------------------

#Region "Response functions"
    ''' <summary>
    ''' Writes text-message registers into the eight message boxes of uctlMessages1. It uses range
    ''' tests instead of one Case per address because each message is a block of registers. The
    ''' third WriteValueToCtrl argument is the register's position inside its message, 0 for the
    ''' first register of a block, so the control receives both the raw value and where in the
    ''' message it came from.
    ''' </summary>
    Public Sub AnalyzeMessages(ByVal startAddress As T_ADDRESS_CONFIGREG, ByVal numRegisters As Integer, ByRef rcvBuf As UShort())
        ' The loop runs from startAddress to the last address read, inclusive. With numRegisters
        ' of 0 or less the upper bound is below the start and nothing is written. The enum start
        ' is used as a plain integer address, and rcvBuf must hold at least numRegisters elements,
        ' or indexing past its end throws IndexOutOfRangeException.
        For cnt As Integer = startAddress To startAddress + numRegisters - 1
            ' Each text message takes seven registers, starting at START_MESSAGES (512). Message 1
            ' is 512 to 518, message 2 is 519 to 525, and so on in steps of seven up to message 8,
            ' which starts at 561. The bounds are the message starts of T_ADDRESS_MESSAGES.
            If cnt >= START_MESSAGES And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR Then
                ' Addresses below START_MESSAGES match no branch at all, because every later
                ' branch needs an address of at least the second message start. Example: with
                ' startAddress 512 and cnt 515, rcvBuf(3) goes to tbMessage1 with offset 515 - 512
                ' = 3.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage1, rcvBuf(cnt - startAddress), cnt - START_MESSAGES)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR Then
                ' Example: a read of 7 registers starting at 519 visits 519 to 525. For cnt 521
                ' the value is rcvBuf(521 - 519) = rcvBuf(2), and the offset inside message 2 is
                ' also 521 - 519 = 2. Buffer index and offset coincide here only because the read
                ' starts exactly at a message boundary.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage2, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_2_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR Then
                ' Each lower bound is inclusive and each upper bound exclusive, so a boundary
                ' address goes to the later message. For example, cnt 526 fails the message 2 test
                ' because it is not below MB_MESSAGE_3_CR, and it lands here as offset 0 of
                ' message 3. The ElseIf chain stops at the first true test, so the result depends
                ' on the message starts rising in order.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage3, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_3_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR Then
                ' Message 4 spans 533 to 539. A read that starts mid-message shows that buffer
                ' index and offset use different bases: with startAddress 535, cnt 535 takes
                ' rcvBuf(0) but is written as offset 535 - 533 = 2.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage4, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_4_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR Then
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage5, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_5_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR Then
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage6, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_6_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR And cnt < T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR Then
                ' Message 7 covers 554 to 560. Address 560 is the last register before the message
                ' 8 start at 561 and gets offset 560 - 554 = 6.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage7, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_7_CR)
            ElseIf cnt >= T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR Then
                ' This last test has no upper bound, so every address from 561 to the end of the
                ' read goes to tbMessage8. Addresses 561 to 567 give offsets 0 to 6, and the
                ' offsets keep growing if numRegisters carries the loop further.
                Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.tbMessage8, rcvBuf(cnt - startAddress), cnt - T_ADDRESS_MESSAGES.MB_MESSAGE_8_CR)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Called when a Coil Response has been received
    ''' </summary>
    Public Sub AnalyzeConfigCoils(ByVal startAddress As T_ADDRESS_CONFIGCOILS, ByVal numRegisters As Integer, ByRef rcvBuf As UShort())
        ' Coils arrive one per array element. Element cnt - startAddress holds the state of coil
        ' cnt, so the caller must unpack the coil bits into separate elements before this call.
        ' Example: a read of 5 coils starting at MB_SHOW_TEMP_CC uses rcvBuf(0) to rcvBuf(4), and
        ' rcvBuf(0) is MB_SHOW_TEMP_CC.
        For cnt As Integer = startAddress To startAddress + numRegisters - 1
            ' Select Case compares the integer address with each enum member. At most one Case
            ' runs per address, and an address that matches none is skipped without a write.
            ' Values are passed on as the raw UShort, so whatever the caller stored for a coil is
            ' exactly what WriteValueToCtrl receives.
            Select Case cnt
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''' TAB Common
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_TEMP_CC
                    ' Cases are grouped by the tab their control sits on, not by address. Each
                    ' Case matches a single constant, so reordering them does not change which
                    ' control gets a value.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbShowTemp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_HUMI_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbShowHumid, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_TEMPERATURE_RESOLUTION_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbTempResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_HUMIDITY_RESOLUTION_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbHumidResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_BUTTON_ENABLE_DEV_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbEnableDevice, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_TEMPERATURE_UNIT_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbUnitTemperature, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB FAN-COIL
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_FAN_STAGE_RESET_CC
                    ' The fan-coil tab is fed by two coils: this one and MB_SHOW_AUTO_FAN_STAGE_CC
                    ' further down. That second coil sits in the LCD block of this Select but
                    ' writes to uctlFanCoil1, and the tab's stage register arrives through
                    ' AnalyzeHolding.
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbShowFan, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB OCCUPANCY
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OCCUPANCY_RESET_CC
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.cbShowOccup, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB LCD
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_A_CC
                    ' The five line coils A to E each drive one control on uctlLCD1. The LCD tab
                    ' also gets two holding registers in AnalyzeHolding, so refreshing that tab
                    ' completely takes both a coil read and a holding read.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbShowLineA, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_B_CC
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbShowLineB, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_C_CC
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbShowLineC, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_D_CC
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbShowLineD, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_LINE_E_CC
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbShowLineE, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_AUTO_FAN_STAGE_CC
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbShowStageAuto, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 1
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE1_CC
                    ' Each of the six external-value controls gets the same two coils, resolution
                    ' and show-on-display, under the same child control names; only the
                    ' uctlExtValueN instance differs. Nothing here is indexed by number, so adding
                    ' a value means adding both Cases along with the matching control.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE1_CC
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 2
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE2_CC
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE2_CC
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 3
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE3_CC
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE3_CC
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 4
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE4_CC
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE4_CC
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 5
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE5_CC
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE5_CC
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 6
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_EXT_VALUE6_CC
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.cbResolution, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE6_CC
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.cbShowDisplay, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINTS
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 1
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP1_CC
                    ' Each of the setpoint controls 1 to 6 takes four coils here: resolution,
                    ' modify, show effective and show offset. Each also takes two holding
                    ' registers, offset and base, in AnalyzeHolding.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP1_CC
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP1_CC
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP1_CC
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 2
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP2_CC
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP2_CC
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP2_CC
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP2_CC
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 3
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP3_CC
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP3_CC
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP3_CC
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP3_CC
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 4
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP4_CC
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP4_CC
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP4_CC
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP4_CC
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 5
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP5_CC
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP5_CC
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP5_CC
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP5_CC
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 6
                Case T_ADDRESS_CONFIGCOILS.MB_RESOLUTION_SETP6_CC
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.cbResolutionStp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_MODIFY_SETP6_CC
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.cbModify, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_EFF_SETP6_CC
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.cbShowEffective, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_OFFS_SETP6_CC
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.cbShowOffset, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB COMMON
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_INDEX_CC
                    ' uctlCommon1 is fed from two separate blocks of this Select, the six coils at
                    ' the top and these two index coils. It also receives the clock, external
                    ' temperature, external humidity and operation-mode registers in
                    ' AnalyzeHolding.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbShowIndex, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_CONFIGCOILS.MB_SHOW_INDEX0_CC
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbShowIndex0, rcvBuf(cnt - startAddress))
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Called when a Holding Response has been received
    ''' </summary>
    Public Sub AnalyzeHolding(ByVal startAddress As T_ADDRESS_HOLDINGREG, ByVal numRegisters As Integer, ByRef rcvBuf As UShort())
        ' Same walk as the coil handler: cnt runs from the start address through the last register
        ' read, each cnt takes buffer element cnt - startAddress, and a count of zero or less
        ' leaves every control untouched. Example: a read of 1 register at MB_HOURS_IR puts
        ' rcvBuf(0) into nudHour and touches no other clock field.
        For cnt As Integer = startAddress To startAddress + numRegisters - 1
            ' A multi-register read can span addresses this Select does not list. Those elements
            ' of rcvBuf go unused, while every listed address inside the range is written.
            Select Case cnt
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''''' TAB Common
                Case T_ADDRESS_HOLDINGREG.MB_SECONDS_IR
                    ' The six date and time registers each set one numeric control on the common
                    ' tab on their own. A read that covers only some of them updates only those
                    ' controls, and the others keep their earlier values.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudSecond, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_MINUTES_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudMinute, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_HOURS_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudHour, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_DAYS_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudDay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_MONTHS_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudMonth, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_YEARS_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudYear, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_FAN_COIL_STAGE_IR
                    ' The fan-coil stage and the occupancy value go to controls on their own tabs,
                    ' next to the display options that AnalyzeConfigCoils sets from coils.
                    Me.uctlFanCoil1.WriteValueToCtrl(Me.uctlFanCoil1.cbStageIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_OCCUPANCY_IR
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.cbOccupIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_OCCUPANCY_DELAY_IR
                    ' The occupancy tab receives two holding registers here, the occupancy value
                    ' and its delay, plus one coil, MB_SHOW_OCCUPANCY_RESET_CC, in
                    ' AnalyzeConfigCoils.
                    Me.uctlOccupancy1.WriteValueToCtrl(Me.uctlOccupancy1.nudTriggerLoweringDelay, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_MESSAGE_NR_IR
                    ' The selected message number is the only holding register that goes to
                    ' uctlMessages1. It uses the three-argument WriteValueToCtrl form from
                    ' AnalyzeMessages with a fixed third argument of 0, the value that form
                    ' receives for the first register of a message block.
                    Me.uctlMessages1.WriteValueToCtrl(Me.uctlMessages1.cbShowMessage, rcvBuf(cnt - startAddress), 0)
                Case T_ADDRESS_HOLDINGREG.MB_EXT_TEMPERATURE_IR
                    ' External temperature and humidity are passed as the raw register value. No
                    ' scaling or sign handling is applied here, so a negative device value would
                    ' arrive as its UShort bit pattern.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudExtTemp, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_EXT_HUMIDITY_IR
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.nudExtHumid, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_MENU_LIGHT_IR
                    ' The two menu registers go to uctlSpecButton1, and no other place in these
                    ' handlers writes to that control.
                    Me.uctlSpecButton1.WriteValueToCtrl(Me.uctlSpecButton1.txtMenuLight, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_MENU_UNIVERSAL_IR
                    Me.uctlSpecButton1.WriteValueToCtrl(Me.uctlSpecButton1.txtMenuUniversal, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 1
                Case T_ADDRESS_HOLDINGREG.MB_VALUE1_IR
                    ' Each external-value tab gets exactly one holding register, its input value
                    ' in nudBExtValIn. Its resolution and display flags come from the coil
                    ' handler.
                    Me.uctlExtValue1.WriteValueToCtrl(Me.uctlExtValue1.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 2
                Case T_ADDRESS_HOLDINGREG.MB_VALUE2_IR
                    Me.uctlExtValue2.WriteValueToCtrl(Me.uctlExtValue2.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 3
                Case T_ADDRESS_HOLDINGREG.MB_VALUE3_IR
                    Me.uctlExtValue3.WriteValueToCtrl(Me.uctlExtValue3.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 4
                Case T_ADDRESS_HOLDINGREG.MB_VALUE4_IR
                    Me.uctlExtValue4.WriteValueToCtrl(Me.uctlExtValue4.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 5
                Case T_ADDRESS_HOLDINGREG.MB_VALUE5_IR
                    Me.uctlExtValue5.WriteValueToCtrl(Me.uctlExtValue5.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB EXTERN VALUES 6
                Case T_ADDRESS_HOLDINGREG.MB_VALUE6_IR
                    Me.uctlExtValue6.WriteValueToCtrl(Me.uctlExtValue6.nudBExtValIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINTS
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 1
                Case T_ADDRESS_HOLDINGREG.MB_SETP1_OS_IR
                    ' Offset and base of each setpoint arrive as separate registers. A read that
                    ' spans both fills both controls in one call, while a read of only one leaves
                    ' the other control unchanged.
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE1_SETP_IR
                    Me.uctlSetpoint1.WriteValueToCtrl(Me.uctlSetpoint1.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 2
                Case T_ADDRESS_HOLDINGREG.MB_SETP2_OS_IR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE2_SETP_IR
                    Me.uctlSetpoint2.WriteValueToCtrl(Me.uctlSetpoint2.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 3
                Case T_ADDRESS_HOLDINGREG.MB_SETP3_OS_IR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE3_SETP_IR
                    Me.uctlSetpoint3.WriteValueToCtrl(Me.uctlSetpoint3.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 4
                Case T_ADDRESS_HOLDINGREG.MB_SETP4_OS_IR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE4_SETP_IR
                    Me.uctlSetpoint4.WriteValueToCtrl(Me.uctlSetpoint4.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 5
                Case T_ADDRESS_HOLDINGREG.MB_SETP5_OS_IR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE5_SETP_IR
                    Me.uctlSetpoint5.WriteValueToCtrl(Me.uctlSetpoint5.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 6
                Case T_ADDRESS_HOLDINGREG.MB_SETP6_OS_IR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudOffsetInput, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_BASE6_SETP_IR
                    Me.uctlSetpoint6.WriteValueToCtrl(Me.uctlSetpoint6.nudBaseInput, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 7
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_VALUE_IR
                    ' The blocks headed SETPOINT 7 to 12 write to uctlController1 through
                    ' uctlController6. Each controller receives the same eight registers (value,
                    ' occupancy, hold-off, mode, base setpoint, dew point, trigger-lowering delay
                    ' and setpoint adjustment) under the same child control names.
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_OCCUPANCY_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_HOLD_OFF_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_MODE_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_BASE_SETPOINT_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_DEW_POINT_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR1_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController1.WriteValueToCtrl(Me.uctlController1.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 8
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_VALUE_IR
                    ' Same eight-register layout as controller 1; only the enum members and the
                    ' uctlController instance change. If the layout changes, all six blocks have
                    ' to be changed together.
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_OCCUPANCY_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_HOLD_OFF_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_MODE_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_BASE_SETPOINT_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_DEW_POINT_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR2_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController2.WriteValueToCtrl(Me.uctlController2.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 9
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_VALUE_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_OCCUPANCY_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_HOLD_OFF_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_MODE_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_BASE_SETPOINT_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_DEW_POINT_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR3_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController3.WriteValueToCtrl(Me.uctlController3.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 10
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_VALUE_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_OCCUPANCY_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_HOLD_OFF_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_MODE_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_BASE_SETPOINT_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_DEW_POINT_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR4_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController4.WriteValueToCtrl(Me.uctlController4.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 11
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_VALUE_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_OCCUPANCY_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_HOLD_OFF_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_MODE_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_BASE_SETPOINT_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_DEW_POINT_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR5_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController5.WriteValueToCtrl(Me.uctlController5.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' TAB SETPOINT 12
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_VALUE_IR
                    ' Controller 6 is the last controller block. The Select has no Case Else, so a
                    ' holding address outside the listed ones is ignored instead of raising an
                    ' error.
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudValue, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_OCCUPANCY_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbOccupInCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_HOLD_OFF_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbHoldOffIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_MODE_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbModeIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_BASE_SETPOINT_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudBaseIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_DEW_POINT_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.cbDewpointIn, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_TRIGGER_LOWERING_DELAY_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudTriggerLoweringDelayCtr, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_CTR6_SETPOINT_ADJUSTMENT_IR
                    Me.uctlController6.WriteValueToCtrl(Me.uctlController6.nudOffsetIn, rcvBuf(cnt - startAddress))
                    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                    ''''' LCD
                Case T_ADDRESS_HOLDINGREG.MB_SHOW_ECO_SYMBOL_IR
                    ' The LCD tab's two holding registers, eco symbol and top bitmap, are written
                    ' here. The line visibility coils for the same tab are handled in
                    ' AnalyzeConfigCoils.
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbSymbEco, rcvBuf(cnt - startAddress))
                Case T_ADDRESS_HOLDINGREG.MB_SHOW_BMP_TOP_IR
                    Me.uctlLCD1.WriteValueToCtrl(Me.uctlLCD1.cbTopBMP, rcvBuf(cnt - startAddress))
                ' An empty Case still ends the match, so this address writes nothing, the same
                ' outcome as an address with no Case at all.
                Case T_ADDRESS_HOLDINGREG.HOLDING_END ' stage out has no holding register of its own; HOLDING_END (1113) is never read
                Case T_ADDRESS_HOLDINGREG.MB_OPERATION_MODE_IR
                    ' The operation-mode register goes back to the common tab, into
                    ' cbOperationModeIR, and is the last Case of the Select.
                    Me.uctlCommon1.WriteValueToCtrl(Me.uctlCommon1.cbOperationModeIR, rcvBuf(cnt - startAddress))
            End Select
        Next
    End Sub
#End Region

End Class
