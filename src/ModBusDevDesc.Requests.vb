' Moves data between the application and a Modbus slave in blocks of at most 16 registers or
' coils. Each sio_read* function reads one block of a fixed address range and passes it to
' AnalyzeResponse; each sio_write* function gets one block of values from a Read* method and sends
' it with WriteMultipleRegisters. Progress is kept in the shared g_lastReq record: the first call
' for a new sendState resets the next address and the remaining count, and later calls in the same
' state carry on where the last block ended. Reads pause Tm_PollDevice and writes pause
' Tm_WriteValues during the transfer and restart it on success; a failure shows a message, stops
' the sequence and returns 0 instead of 1. Some range ends depend on the firmware build shown in
' uctlCommon1.tbFirmware, split at 6935.
#Region " Imports "

Imports Modbus
Imports System.IO.Ports
Imports Modbus.Device
Imports System.Threading

#End Region 'Imports

Partial Public Class ModBusDevDesc
    Implements IDevDesc

#Region " REGISTER ADDRESSES "

    ''' <summary>
    ''' The EOGate RX range starts at 1280 and ends before MB_END_EOGATE_RX. Once a block ends above
    ''' MB_EOGATE_RESPONSE_CHANNEL_RX20 and below MB_EOGATE_ORG_TX1, transfers jump to
    ''' MB_EOGATE_ORG_TX1. Example: the block at 1536 ends at 1552, which is above 1542, so the next
    ''' block starts at 1792 and 1552 to 1791 are never transferred.
    ''' </summary>
    Public Const MB_EOGATE_RESPONSE_CHANNEL_RX20 As Integer = 1542
    Public Const MB_EOGATE_ORG_TX1 As Integer = 1792
    Public Const MB_END_EOGATE_RX As Integer = 1902

    ''' <summary>
    ''' Configuration registers run from address 0 up to these exclusive ends: 496 registers for
    ''' firmware build 6935 or later, otherwise 372 (the _A bound).
    ''' </summary>
    Public Const END_CONFIGREG_A As Integer = 372
    Public Const END_CONFIGREG As Integer = 496

    'INPUT REGISTERS
    Public Const START_INPUTREG = 768
    ''' <summary>
    ''' Exclusive end of the input register area; 845 - 768 gives 77 registers.
    ''' </summary>
    Public Const END_INPUTREG_A As Integer = 841
    Public Const END_INPUTREG As Integer = 845

    'HOLDING REGISTERS
    Public Const START_HOLDREG = 1024
    ''' <summary>
    ''' Exclusive end of the holding register area; 1113 - 1024 gives 89 registers.
    ''' </summary>
    Public Const END_HOLDREG_A As Integer = 1107
    Public Const END_HOLDREG As Integer = 1113

    'CONTROL MESSAGES
    ''' <summary>
    ''' Eight messages follow back to back, seven registers each. Message k starts at
    ''' START_MESSAGES + 7 * (k - 1), which matches the bounds tested in ReadMessages.
    ''' </summary>
    Public Const START_MESSAGES = 512
    ''' <summary>
    ''' END_MESSAGES is 568, so the 56 message registers go out as blocks starting at 512, 528, 544
    ''' and 560, sized 16, 16, 16 and 8.
    ''' </summary>
    Public Const END_MESSAGES As Integer = START_MESSAGES + 56

    'Control coils: 0 to &H33, sent as blocks of 16, 16, 16 and 4
    Public Const END_CFGCOILS As Integer = 52
    'Start DigitalInputs
    Public Const START_COILS As Integer = 256
    ''' <summary>
    ''' Ten coils, 256 to 265, which fit in a single block.
    ''' </summary>
    Public Const END_COILS As Integer = 266

#End Region 'REGISTER ADDRESSES

    ''' <summary>
    ''' Copies each coil value into the checkbox on the user control that matches its address.
    ''' Values come from rcvBuf by offset from startAddress, so rcvBuf must hold at least
    ''' numRegisters entries. Addresses without a case are skipped.
    ''' </summary>
    Public Sub AnalyzeCoils(ByVal startAddress As ModBusDevDesc.T_ADDRESS_Coils, ByVal numRegisters As Integer, _
                            ByRef rcvBuf() As UInt16)
        Dim i As Integer

        ' Example: with startAddress 256, address 258 takes its value from rcvBuf(2).
        For i = startAddress To startAddress + numRegisters - 1 Step 1
            Select Case i
                Case T_ADDRESS_Coils.MB_SYMB_FAILURE_IC
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSymbFailure, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_SYMB_HEAT_IC
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSymbHeat, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_SYMB_COOL_IC
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSymbCool, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_SYMB_WINDOW_IC
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSymbWindow, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_SYMB_DEWPOINT
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSymbDewPoint, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_LOCK_BUTTONS_IC
                    uctlButtons1.WriteValueToCtrl(uctlButtons1.cbLockButtons, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_LOCK_OCCUPANCY_IC
                    uctlOccupancy1.WriteValueToCtrl(uctlOccupancy1.cbLockOccup, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_LOCK_FAN_COIL_IC
                    uctlFanCoil1.WriteValueToCtrl(uctlFanCoil1.cbLockFanIn, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_LOCK_SETPOINT_IC
                    uctlCommon1.WriteValueToCtrl(uctlCommon1.cbLockSetpoint, rcvBuf(i - startAddress))
                Case T_ADDRESS_Coils.MB_SET_BG_LIGHT_STANDARD
                    uctlLCD1.WriteValueToCtrl(uctlLCD1.cbSetBgLight, rcvBuf(i - startAddress))
                Case Else

            End Select
        Next

    End Sub

    ''' <summary>
    ''' Reads the next block of configuration holding registers starting at address 0 and passes it
    ''' to AnalyzeResponse as CONFIGREGS. Call it repeatedly to walk the area; returns 1 after a
    ''' block and 0 after a failure.
    ''' </summary>
    Public Function sio_readConfigurationParam(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16
        Dim rcvBuf() As UInt16

        ' A fresh pass starts only when sendState changes. Once the area is used up, another call
        ' in the same state computes a zero-length block.
        If (g_lastReq.sendState <> T_STATE.REQ_READ_CONFIG_REGS) Then
            g_lastReq.nextAddrToRead = 0
            ' The range end chosen here depends on the firmware value the control shows before any
            ' block of this pass has been read.
            If (uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935) Then
                g_lastReq.cntCharsToRead = END_CONFIGREG - g_lastReq.nextAddrToRead
            Else
                g_lastReq.cntCharsToRead = END_CONFIGREG_A - g_lastReq.nextAddrToRead
            End If

            g_lastReq.sendState = T_STATE.REQ_READ_CONFIG_REGS
        End If

        ' Each request carries at most 16 registers of what is left. Example: 496 registers are
        ' read in 31 blocks of 16.
        bytesTotRead = g_lastReq.cntCharsToRead

        ' Example: with 372 registers the pass is 23 blocks of 16 and a final block of 4 starting
        ' at 368.
        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            ' The poll timer is held off while the request is outstanding and restarted only after
            ' the block is processed, so no tick falls inside the transfer.
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            rcvBuf = master.ReadHoldingRegisters(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            'Response
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.CONFIGREGS, rcvBuf)
            ' Example: after the first block next is 16, so the remaining count becomes 480 for
            ' build 6935 or later and 356 below it.
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            ' The firmware build is register 0, so from the first block on the end follows it.
            g_lastReq.cntCharsToRead = If(uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935, END_CONFIGREG, END_CONFIGREG_A) - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)
        Catch
            ' An exception from the request or from AnalyzeResponse comes here before
            ' nextAddrToRead advances. g_lastReq keeps its position and the read sequence is
            ' stopped.
            MsgBox("Timeout ConfigParam")
            StopReadDevice()
            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Reads the next block of the 56 message registers (512 to 567) as MESSAGES, in the same
    ''' stepwise way as the other readers.
    ''' </summary>
    Public Function sio_readMessageRegs(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16
        Dim rcvBuf() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_MSG_REGS) Then
            g_lastReq.nextAddrToRead = ModBusDevDesc.START_MESSAGES
            g_lastReq.cntCharsToRead = ModBusDevDesc.END_MESSAGES - g_lastReq.nextAddrToRead

            g_lastReq.sendState = T_STATE.REQ_READ_MSG_REGS
        End If

        ' The block size is the distance to END_MESSAGES capped at 16, so the fourth call reads
        ' the last 8 registers from 560.
        bytesTotRead = ModBusDevDesc.END_MESSAGES - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            rcvBuf = master.ReadHoldingRegisters(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            'Response
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.MESSAGES, rcvBuf)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            g_lastReq.cntCharsToRead = ModBusDevDesc.END_MESSAGES - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)
        Catch
            ' Besides reporting, this handler stops Tm_PollDevice and clears g_cntrlTmPoll.flgPoll
            ' before StopReadDevice ends the read sequence.
            MsgBox("Timeout Messages")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Reads the EOGate RX area in blocks, from 1280 up to MB_END_EOGATE_RX, skipping the gap that
    ''' ends at MB_EOGATE_ORG_TX1.
    ''' </summary>
    Public Function sio_readEOGate_RX_Regs(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16
        Dim rcvBuf() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_EOGATE_RX_REGS) Then
            g_lastReq.nextAddrToRead = 1280
            g_lastReq.cntCharsToRead = MB_END_EOGATE_RX - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_EOGATE_RX_REGS
        End If

        ' The first call reads 1280 to 1295. Seventeen blocks of 16 reach 1552, which triggers the
        ' jump below.
        bytesTotRead = MB_END_EOGATE_RX - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            rcvBuf = master.ReadHoldingRegisters(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            'Response
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.EOGATERXREGS, rcvBuf)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            ' The jump is tested after each advance, so only the first block end past 1542 can
            ' trigger it. After that, next is at least 1792 and the condition stays false.
            If (g_lastReq.nextAddrToRead > MB_EOGATE_RESPONSE_CHANNEL_RX20 And _
                g_lastReq.nextAddrToRead < MB_EOGATE_ORG_TX1) Then
                g_lastReq.nextAddrToRead = MB_EOGATE_ORG_TX1


            End If

            ' From 1792, 110 registers remain: six blocks of 16 then one of 14, ending exactly at
            ' 1902.
            g_lastReq.cntCharsToRead = MB_END_EOGATE_RX - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)
        Catch
            MsgBox("Timeout EO Gate RX")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Reads the holding register area from START_HOLDREG as HOLDINGREGS, one block per call.
    ''' </summary>
    Public Function sio_readHoldingRegs(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16
        Dim rcvBuf() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_HOLDING_REGS) Then
            g_lastReq.nextAddrToRead = ModBusDevDesc.START_HOLDREG

            If (uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935) Then
                g_lastReq.cntCharsToRead = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToRead
            Else
                g_lastReq.cntCharsToRead = ModBusDevDesc.END_HOLDREG_A - g_lastReq.nextAddrToRead
            End If

            g_lastReq.sendState = T_STATE.REQ_READ_HOLDING_REGS
        End If

        ' The block size comes from END_HOLDREG. Its 89 registers give five blocks of 16 and a
        ' last block of 9 starting at 1104.
        bytesTotRead = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            rcvBuf = master.ReadHoldingRegisters(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            'Response
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.HOLDINGREGS, rcvBuf)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            ' The remaining count is measured against END_HOLDREG after each block.
            g_lastReq.cntCharsToRead = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)
        Catch
            MsgBox("Timeout Holding")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Reads the input register area with the Modbus read-input-registers request, not
    ''' read-holding-registers, and passes each block to AnalyzeResponse as INPUTREGS.
    ''' </summary>
    Public Function sio_readInputRegister(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16
        Dim rcvBuf() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_INPUT_REGS) Then
            g_lastReq.nextAddrToRead = ModBusDevDesc.START_INPUTREG

            If (uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935) Then
                g_lastReq.cntCharsToRead = ModBusDevDesc.END_INPUTREG - g_lastReq.nextAddrToRead
            Else
                g_lastReq.cntCharsToRead = ModBusDevDesc.END_INPUTREG_A - g_lastReq.nextAddrToRead
            End If

            g_lastReq.cntCharsToRead = ModBusDevDesc.END_INPUTREG - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_INPUT_REGS
        End If

        ' The 77 input registers take four blocks of 16 and a final block of 13 starting at 832.
        bytesTotRead = ModBusDevDesc.END_INPUTREG - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            rcvBuf = master.ReadInputRegisters(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            'Response
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.INPUTREGS, rcvBuf)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            g_lastReq.cntCharsToRead = ModBusDevDesc.END_INPUTREG - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)
        Catch
            MsgBox("Timeout Input")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Reads the configuration coils from address 0 and passes them to AnalyzeResponse as numbers,
    ''' not booleans.
    ''' </summary>
    Public Function sio_readConfigCoils(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16

        Dim vals() As Boolean

        If (g_lastReq.sendState <> T_STATE.REQ_READ_CONFIG_COILS) Then
            g_lastReq.nextAddrToRead = 0
            g_lastReq.cntCharsToRead = ModBusDevDesc.END_CFGCOILS - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_CONFIG_COILS
        End If


        ' The block size is the distance to END_CFGCOILS capped at 16. Calls in the same state
        ' continue from the last block.
        bytesTotRead = ModBusDevDesc.END_CFGCOILS - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            vals = master.ReadCoils(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            Dim i As UInt16
            ' In VB the bound given is the upper index, so the array has vals.Length + 1 elements
            ' and its last element stays 0. AnalyzeResponse is told the count through
            ' bytesTotRead, not the array length.
            Dim rcvValsCoil(vals.Length) As UInt16
            For i = 0 To vals.Length - 1
                ' A True coil converts to a nonzero number, so each value is clamped below to
                ' leave only 0 or 1 in the buffer.
                rcvValsCoil(i) = CUShort(vals(i))
                If (rcvValsCoil(i) >= 1) Then 'Necessary for charting in the correct way
                    rcvValsCoil(i) = 1
                End If
            Next

            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.CONFIGCOILS, rcvValsCoil)
            ' The address advances by the requested count, not by vals.Length.
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            g_lastReq.cntCharsToRead = ModBusDevDesc.END_CFGCOILS - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)

        Catch
            MsgBox("Timeout Config Coils")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Reads the ten coils from START_COILS as COILS, turning the booleans into 0/1 values as
    ''' sio_readConfigCoils does.
    ''' </summary>
    Public Function sio_readCoils(ByVal slaveId As Integer)
        Dim bytesTotRead As UInt16

        Dim vals() As Boolean

        If (g_lastReq.sendState <> T_STATE.REQ_READ_COILS) Then
            g_lastReq.nextAddrToRead = ModBusDevDesc.START_COILS
            g_lastReq.cntCharsToRead = ModBusDevDesc.END_COILS - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_COILS
        End If


        ' All ten coils fit in one block, so the first call finishes the area. A second call in
        ' the same state requests 0 coils.
        bytesTotRead = ModBusDevDesc.END_COILS - g_lastReq.nextAddrToRead

        If (bytesTotRead > 16) Then
            bytesTotRead = 16
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            'Request
            vals = master.ReadCoils(slaveId, g_lastReq.nextAddrToRead, bytesTotRead)

            Dim i As UInt16
            Dim rcvValsCoil(vals.Length) As UInt16
            For i = 0 To vals.Length - 1 Step 1
                rcvValsCoil(i) = CUShort(vals(i))
                If (rcvValsCoil(i) >= 1) Then 'Necessary for charting in the correct way
                    rcvValsCoil(i) = 1
                End If
            Next

            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, bytesTotRead, T_REGISTER_ENUM.COILS, rcvValsCoil)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + bytesTotRead

            g_lastReq.cntCharsToRead = ModBusDevDesc.END_COILS - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True

            Return (1)

        Catch
            MsgBox("Timeout Coils")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            g_cntrlTmPoll.flgPoll = False
            StopReadDevice()

            Return (0)
        End Try

    End Function

#Region " Write Values "

    ''' <summary>
    ''' Writes configuration registers to the slave block by block, starting at address 4, so
    ''' registers 0 to 3 are never written. Values come from ReadConfiguration for the address range
    ''' being written.
    ''' </summary>
    Public Function sio_writeConfigurationRegs(ByVal slaveId As Integer)
        Dim bytesTotWrite As UInt16

        Dim sendBuff() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_CONFIG_REGS) Then
            g_lastReq.nextAddrToWrite = 4

            ' Example: build 6935 or later gives 492 registers (30 blocks of 16 and one of 12);
            ' older builds give 368 (23 full blocks).
            If (uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935) Then
                g_lastReq.cntCharsToWrite = ModBusDevDesc.END_CONFIGREG - g_lastReq.nextAddrToWrite
            Else
                g_lastReq.cntCharsToWrite = ModBusDevDesc.END_CONFIGREG_A - g_lastReq.nextAddrToWrite
            End If

            g_lastReq.sendState = T_STATE.REQ_WRITE_CONFIG_REGS
        End If

        ' Unlike most of the other transfers, the block size comes from the stored remaining
        ' count, which drops by each block written.
        bytesTotWrite = g_lastReq.cntCharsToWrite

        If (bytesTotWrite > 16) Then
            bytesTotWrite = 16
        End If

        Try
            ' The write timer is held off during the transfer and restarted after the block is
            ' sent.
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            ' The buffer comes from the same start address and count that the write request then
            ' uses.
            sendBuff = frmMain.g_ModBusDevDesc.ReadConfiguration(g_lastReq.nextAddrToWrite, bytesTotWrite)

            'Request
            master.WriteMultipleRegisters(slaveId, g_lastReq.nextAddrToWrite, sendBuff)

            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + bytesTotWrite
            ' The count is decremented rather than recomputed, so it reaches exactly 0 at the end
            ' of the chosen range.
            g_lastReq.cntCharsToWrite = g_lastReq.cntCharsToWrite - bytesTotWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True

            Return (1)
        Catch
            ' An exception from ReadConfiguration or the write lands here before the address
            ' advances. The write sequence is stopped and 0 is returned.
            MsgBox("Timeout Write Configuration")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            StopWriteValues()

            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Writes the 56 message registers from 512 in blocks of 16, 16, 16 and 8, using the values
    ''' ReadMessages returns for each range.
    ''' </summary>
    Public Function sio_writeMessages(ByVal slaveId As Integer)
        Dim bytesTotWrite As UInt16

        Dim sendBuff() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_MSG_REGS) Then
            g_lastReq.nextAddrToWrite = START_MESSAGES
            g_lastReq.cntCharsToWrite = END_MESSAGES - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_MSG_REGS
        End If

        bytesTotWrite = ModBusDevDesc.END_MESSAGES - g_lastReq.nextAddrToWrite

        If (bytesTotWrite > 16) Then
            bytesTotWrite = 16
        End If

        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            sendBuff = frmMain.g_ModBusDevDesc.ReadMessages(g_lastReq.nextAddrToWrite, bytesTotWrite)

            'Request
            master.WriteMultipleRegisters(slaveId, g_lastReq.nextAddrToWrite, sendBuff)

            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + bytesTotWrite
            ' The remaining count is measured against END_MESSAGES, so it is 0 after the block at
            ' 560.
            g_lastReq.cntCharsToWrite = ModBusDevDesc.END_MESSAGES - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True

            Return (1)
        Catch
            MsgBox("Timeout Write Messages")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            StopWriteValues()

            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Writes the EOGate RX area from 1280 with values from ReadEOGATE_RX, following the same block
    ''' order and gap skip as sio_readEOGate_RX_Regs.
    ''' </summary>
    Public Function sio_writeEOGATERX(ByVal slaveId As Integer)
        Dim bytesTotWrite As UInt16

        Dim sendBuff() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_EOGATE_RX_REGS) Then
            g_lastReq.nextAddrToWrite = 1280
            g_lastReq.cntCharsToWrite = ModBusDevDesc.MB_END_EOGATE_RX - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_EOGATE_RX_REGS
        End If

        bytesTotWrite = ModBusDevDesc.MB_END_EOGATE_RX - g_lastReq.nextAddrToWrite

        If (bytesTotWrite > 16) Then
            bytesTotWrite = 16
        End If

        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            sendBuff = frmMain.g_ModBusDevDesc.ReadEOGATE_RX(g_lastReq.nextAddrToWrite, bytesTotWrite)

            'Request
            master.WriteMultipleRegisters(slaveId, g_lastReq.nextAddrToWrite, sendBuff)

            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + bytesTotWrite

            ' Example: after the block at 1536 the address is 1552, so writing resumes at 1792 and
            ' 1552 to 1791 are left untouched.
            If (g_lastReq.nextAddrToWrite > ModBusDevDesc.MB_EOGATE_RESPONSE_CHANNEL_RX20 And _
                g_lastReq.nextAddrToWrite < ModBusDevDesc.MB_EOGATE_ORG_TX1) Then
                g_lastReq.nextAddrToWrite = ModBusDevDesc.MB_EOGATE_ORG_TX1
            End If

            g_lastReq.cntCharsToWrite = ModBusDevDesc.MB_END_EOGATE_RX - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True

            Return (1)
        Catch
            MsgBox("Timeout Write EOGATERX")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            StopWriteValues()

            Return (0)
        End Try

    End Function

    ''' <summary>
    ''' Writes holding registers from START_HOLDREG with values from ReadHolding, one block per
    ''' call.
    ''' </summary>
    Public Function sio_writeHoldingRegs(ByVal slaveId As Integer)
        Dim bytesTotWrite As UInt16

        Dim sendBuff() As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_HOLDING_REGS) Then
            g_lastReq.nextAddrToWrite = ModBusDevDesc.START_HOLDREG

            If (uctlCommon1.ReadValueFromCtrl(uctlCommon1.tbFirmware) >= 6935) Then
                g_lastReq.cntCharsToWrite = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToWrite
            Else
                g_lastReq.cntCharsToWrite = ModBusDevDesc.END_HOLDREG_A - g_lastReq.nextAddrToWrite
            End If

            g_lastReq.sendState = T_STATE.REQ_WRITE_HOLDING_REGS
        End If

        ' As in the reader, blocks are sized against END_HOLDREG: five of 16 and a last one of 9
        ' from 1104.
        bytesTotWrite = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToWrite

        If (bytesTotWrite > 16) Then
            bytesTotWrite = 16
        End If

        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            sendBuff = frmMain.g_ModBusDevDesc.ReadHolding(g_lastReq.nextAddrToWrite, bytesTotWrite)

            'Request
            master.WriteMultipleRegisters(slaveId, g_lastReq.nextAddrToWrite, sendBuff)

            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + bytesTotWrite
            g_lastReq.cntCharsToWrite = ModBusDevDesc.END_HOLDREG - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True

            Return (1)
        Catch
            ' A failed write stops Tm_WriteValues and the write sequence and returns 0, leaving
            ' nextAddrToWrite at the block that failed.
            MsgBox("Timeout Write Holding")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            StopWriteValues()

            Return (0)
        End Try

    End Function

#End Region 'Write Values

End Class
