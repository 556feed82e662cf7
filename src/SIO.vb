' Moves data between the program and a Modbus slave in fixed address blocks: configuration,
' message, holding and input registers as 16-bit words, and two coil blocks as bits. All functions
' share the global g_lastReq as a cursor, with one sendState for reads and writes and separate
' next-address and remaining-count fields for each direction. Reads hand the returned words to
' frmMain.g_ModBusDevDesc.AnalyzeResponse together with a block code, and writes first fetch their
' values from the same object. A read holds Tm_PollDevice stopped and a write holds Tm_WriteValues
' stopped while the request runs, and the timer is restarted only on success.
Imports Modbus
Imports Modbus.Device

'FC1 read coils
'FC2 read input discrete input
'FC3 read holding registers.
'FC4 read input registers
'FC5 write single coil
'FC6 write single register
'FC15 write multiple coils
'FC16 write multiple registers
''' <summary>
''' Transfers each block of the unit in batches. Each function moves one batch per call and keeps
''' its place in g_lastReq, so the caller repeats it until cntCharsToRead or cntCharsToWrite reaches
''' 0. Each returns 1 on success and 0 on any failure.
''' </summary>
Module SIO

    ''' <summary>
    ''' Writing the configuration block starts at register 4 while reading starts at
    ''' START_READCONFIGREG (0), so registers 0 to 3 are read but never written by
    ''' sio_writeConfigurationRegs.
    ''' </summary>
    Public Const START_CONFIGREG As Integer = 4
    Public Const START_READCONFIGREG As Integer = 0
    ''' <summary>
    ''' Every END_ value is exclusive: a batch size is END minus the next address, so the last
    ''' address transferred is END - 1. For example, configuration reads cover registers 0 to 352,
    ''' which is 353 registers.
    ''' </summary>
    Public Const END_CONFIGREG As Integer = 353

    ''' <summary>
    ''' Input registers 768 to 838, which is 71 registers, are read in two batches of 40 and 31.
    ''' </summary>
    Public Const START_INPUTREG As Integer = 768

    Public Const END_INPUTREG As Integer = 839

    ''' <summary>
    ''' Holding registers 1024 to 1104 (81 registers) take three reads of 40, 40 and 1. Message
    ''' registers 512 to 567 (56 registers) take two reads of 40 and 16.
    ''' </summary>
    Public Const START_HOLDREG As Integer = 1024
    Public Const END_HOLDREG As Integer = 1105
    Public Const START_MESSAGES As Integer = 512
    Public Const END_MESSAGES As Integer = 568


    ''' <summary>
    ''' Configuration coils 0 to 51 (52 coils) take batches of 48 and 4. Coils 256 to 265 (10 coils)
    ''' fit in a single request.
    ''' </summary>
    Public Const START_CFGCOILS As Integer = 0
    Public Const END_CFGCOILS As Integer = 52

    Public Const START_COILS As Integer = 256
    Public Const END_COILS As Integer = 266

    ''' <summary>
    ''' Upper bound for one read request. A full configuration read of 353 registers takes 8 batches
    ''' of 40 and a final batch of 33, which is 9 calls.
    ''' </summary>
    Public Const MAX_REGISTERS_TO_READ As Integer = 40
    Public Const MAX_COILS_TO_READ As Integer = 48

    ''' <summary>
    ''' Write batches are therefore small: the 349 configuration registers from 4 to 352 need 16
    ''' batches of 21 and one of 13. The 81 holding registers go as 21, 21, 21 and 18.
    ''' </summary>
    Public Const MAX_REGISTERS_TO_WRITE As Integer = 21 'For some reason this value will not work for values above 21. Probably memory space allocated in the device refuses to take more data without causing exception 2 error back from the PIC.
    Public Const MAX_COILS_TO_WRITE As Integer = 48 'For some reason this value will not work above 256 nbr of bytes (1024 coils). Probably memory space allocated in the device refuses to take more data without causing exception 2 error back dfrom the PIC.

    Function sio_readConfigurationParam(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_bytesToRead As UInt16
        Dim data As UInt16()

        ' A different sendState marks a new transfer of this block, so the cursor is reset to the
        ' block start; repeating the same call continues after the last successful batch.
        ' Restarting a block therefore requires sendState to change first.
        If (g_lastReq.sendState <> T_STATE.REQ_READ_CONFIG_REGS) Then
            g_lastReq.nextAddrToRead = START_READCONFIGREG
            g_lastReq.cntCharsToRead = END_CONFIGREG - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_CONFIG_REGS
        End If

        ' Remaining count, capped below. With nextAddrToRead = 320 it is 353 - 320 = 33, which is
        ' under 40, so the last batch reads 33. The cursor never passes END_CONFIGREG because it
        ' advances by at most this remainder.
        f_bytesToRead = END_CONFIGREG - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_REGISTERS_TO_READ) Then
            f_bytesToRead = MAX_REGISTERS_TO_READ
        End If

        Try
            ' The poll timer stays stopped for the whole request and is restarted only after the
            ' response has been handled.
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            data = master.ReadHoldingRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)
            ' Block code 0 tells AnalyzeResponse which block the words belong to. The cursor moves
            ' only after this returns, so a failed request or parse leaves it in place and the
            ' next call asks for the same batch again.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 0, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_CONFIGREG - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout ConfigParam")
            frmMain.StopReadDevice()
            f_retVal = 0

        End Try

        Return f_retVal
    End Function
    Function sio_readMessageRegs(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim data As UInt16()
        Dim f_bytesToRead As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_MSG_REGS) Then
            g_lastReq.nextAddrToRead = START_MESSAGES
            g_lastReq.cntCharsToRead = END_MESSAGES - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_MSG_REGS
        End If

        f_bytesToRead = END_MESSAGES - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_REGISTERS_TO_READ) Then
            f_bytesToRead = MAX_REGISTERS_TO_READ
        End If

        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            data = master.ReadHoldingRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)

            ' Block code 1; the 56 message registers arrive as 40 and then 16.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 1, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_MESSAGES - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Messages")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            ' Clearing flgPoll together with the stopped timer ends polling after a failed message
            ' read.
            g_cntrlTmPoll.flgPoll = False
            f_retVal = 0

        End Try
        Return f_retVal
    End Function

    Function sio_readHoldingRegs(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_bytesToRead As UInt16
        Dim data As UInt16()

        If (g_lastReq.sendState <> T_STATE.REQ_READ_HOLDING_REGS) Then
            g_lastReq.nextAddrToRead = START_HOLDREG
            g_lastReq.cntCharsToRead = END_HOLDREG - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_HOLDING_REGS
        End If

        f_bytesToRead = END_HOLDREG - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_REGISTERS_TO_READ) Then
            f_bytesToRead = MAX_REGISTERS_TO_READ
        End If
        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            data = master.ReadHoldingRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)

            ' Block code 3; three calls are needed, and the last one reads a single register at
            ' 1104.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 3, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_HOLDREG - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Holding")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            g_cntrlTmPoll.flgPoll = False
            f_retVal = 0
        End Try
        Return f_retVal
    End Function

    Function sio_readInputRegister(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_bytesToRead As UInt16
        Dim data As UInt16()

        If (g_lastReq.sendState <> T_STATE.REQ_READ_INPUT_REGS) Then
            g_lastReq.nextAddrToRead = START_INPUTREG
            g_lastReq.cntCharsToRead = END_INPUTREG - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_INPUT_REGS
        End If

        f_bytesToRead = END_INPUTREG - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_REGISTERS_TO_READ) Then
            f_bytesToRead = MAX_REGISTERS_TO_READ
        End If
        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False


            ' Input registers use ReadInputRegisters (function 4), whereas every other register
            ' block is read as holding registers (function 3).
            data = master.ReadInputRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)

            ' Block code 4; the 71 registers arrive as 40 and then 31.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 4, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_INPUTREG - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Input")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            g_cntrlTmPoll.flgPoll = False
            f_retVal = 0
        End Try
        Return f_retVal
    End Function


    Function sio_readConfigCoils(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_bytesToRead As UInt16
        Dim data As UInt16()
        Dim data_part As Boolean()
        Dim idx_bytes As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_CONFIG_COILS) Then
            g_lastReq.nextAddrToRead = START_CFGCOILS
            g_lastReq.cntCharsToRead = END_CFGCOILS - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_CONFIG_COILS
        End If

        f_bytesToRead = END_CFGCOILS - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_COILS_TO_READ) Then
            f_bytesToRead = MAX_COILS_TO_READ
        End If
        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False

            ' Coils come back as Boolean values and are converted below into a UInt16 array so
            ' that AnalyzeResponse can take the same word array as the register reads.
            data_part = master.ReadCoils(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)
            ' ReDim takes an upper bound, so data gets data_part.Length + 1 elements. The last
            ' element stays 0, and the count passed to AnalyzeResponse is f_bytesToRead.
            ReDim data(data_part.Length)

            For idx_bytes = 0 To CUShort(data_part.Length - 1)
                data(idx_bytes) = CUShort(data_part(idx_bytes))
                ' Visual Basic converts True to a nonzero value rather than 1, so any value of 1
                ' or more is normalized to 1, giving exactly 0 or 1 for each coil.
                If (data(idx_bytes) >= 1) Then
                    data(idx_bytes) = 1
                End If
            Next


            ' Block code 2; the 52 configuration coils arrive as 48 and then 4.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 2, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_CFGCOILS - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Config Coils")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            g_cntrlTmPoll.flgPoll = False
            f_retVal = 0
        End Try
        Return f_retVal

    End Function
    Function sio_readCoils(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_bytesToRead As UInt16
        Dim data As UInt16()
        Dim data_part As Boolean()
        Dim idx_bytes As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_READ_COILS) Then
            g_lastReq.nextAddrToRead = START_COILS
            g_lastReq.cntCharsToRead = END_COILS - g_lastReq.nextAddrToRead
            g_lastReq.sendState = T_STATE.REQ_READ_COILS
        End If

        f_bytesToRead = END_COILS - g_lastReq.nextAddrToRead

        If (f_bytesToRead > MAX_COILS_TO_READ) Then
            f_bytesToRead = MAX_COILS_TO_READ
        End If
        Try
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            data_part = master.ReadCoils(CByte(slaveId), CUShort(g_lastReq.nextAddrToRead), f_bytesToRead)
            ReDim data(data_part.Length)


            For idx_bytes = 0 To CUShort(data_part.Length - 1)
                data(idx_bytes) = CUShort(data_part(idx_bytes))
                If (data(idx_bytes) >= 1) Then
                    data(idx_bytes) = 1
                End If
            Next
            ' Block code 5; all 10 coils from 256 to 265 come back in one call, after which
            ' cntCharsToRead is 0.
            frmMain.g_ModBusDevDesc.AnalyzeResponse(g_lastReq.nextAddrToRead, f_bytesToRead, 5, data)
            g_lastReq.nextAddrToRead = g_lastReq.nextAddrToRead + f_bytesToRead
            g_lastReq.cntCharsToRead = END_COILS - g_lastReq.nextAddrToRead

            frmMain.Tm_PollDevice.Start()
            frmMain.Tm_PollDevice.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Coils")
            frmMain.Tm_PollDevice.Stop()
            frmMain.Tm_PollDevice.Enabled = False
            g_cntrlTmPoll.flgPoll = False
            f_retVal = 0

        End Try
        Return f_retVal
    End Function

    Function sio_writeConfigurationRegs(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_writeValues() As UInt16
        Dim f_bytesToWrite As UInt16

        ' Reads and writes share sendState, so switching between reading and writing any block
        ' restarts that block from its start address.
        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_CONFIG_REGS) Then
            g_lastReq.nextAddrToWrite = START_CONFIGREG
            g_lastReq.cntCharsToWrite = END_CONFIGREG - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_CONFIG_REGS
        End If

        ' Remaining registers to write, capped at 21. On the first call it is 353 - 4 = 349, so 21
        ' registers are sent.
        f_bytesToWrite = END_CONFIGREG - g_lastReq.nextAddrToWrite
        If (f_bytesToWrite > MAX_REGISTERS_TO_WRITE) Then
            f_bytesToWrite = MAX_REGISTERS_TO_WRITE
        End If
        Try
            ' Tm_WriteValues stays stopped during the request and is restarted only after the
            ' write succeeds.
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            ' The raw register address is passed as a ModBusDevDesc.T_ADDRESS_CONFIGREG value,
            ' together with the count. The returned array is sent unchanged with
            ' WriteMultipleRegisters (function 16).
            f_writeValues = frmMain.g_ModBusDevDesc.ReadConfiguration(CType(g_lastReq.nextAddrToWrite, ModBusDevDesc.T_ADDRESS_CONFIGREG), f_bytesToWrite)
            master.WriteMultipleRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToWrite), f_writeValues)
            ' The cursor advances only after the slave accepts the write, so a failed batch is
            ' sent again on the next call.
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + f_bytesToWrite
            g_lastReq.cntCharsToWrite = END_CONFIGREG - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Write Configuration")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_retVal = 0
        End Try
        Return f_retVal
    End Function

    Function sio_writeMessages(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_writeValues() As UInt16
        Dim f_bytesToWrite As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_MSG_REGS) Then
            g_lastReq.nextAddrToWrite = START_MESSAGES
            g_lastReq.cntCharsToWrite = END_MESSAGES - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_MSG_REGS
        End If

        ' The 56 message registers are written in three batches of 21, 21 and 14.
        f_bytesToWrite = END_MESSAGES - g_lastReq.nextAddrToWrite
        If (f_bytesToWrite > MAX_REGISTERS_TO_WRITE) Then
            f_bytesToWrite = MAX_REGISTERS_TO_WRITE
        End If
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_writeValues = frmMain.g_ModBusDevDesc.ReadMessages(CType(g_lastReq.nextAddrToWrite, ModBusDevDesc.T_ADDRESS_MESSAGES), f_bytesToWrite)
            master.WriteMultipleRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToWrite), f_writeValues)
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + f_bytesToWrite
            g_lastReq.cntCharsToWrite = END_MESSAGES - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Write Messages")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_retVal = 0
        End Try
        Return f_retVal
    End Function

    Function sio_writeHoldingRegs(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_writeValues() As UInt16
        Dim f_bytesToWrite As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_HOLDING_REGS) Then
            g_lastReq.nextAddrToWrite = START_HOLDREG
            g_lastReq.cntCharsToWrite = END_HOLDREG - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_HOLDING_REGS
        End If

        ' The 81 holding registers go out in four batches of 21, 21, 21 and 18.
        f_bytesToWrite = END_HOLDREG - g_lastReq.nextAddrToWrite
        If (f_bytesToWrite > MAX_REGISTERS_TO_WRITE) Then
            f_bytesToWrite = MAX_REGISTERS_TO_WRITE
        End If
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_writeValues = frmMain.g_ModBusDevDesc.ReadHolding(CType(g_lastReq.nextAddrToWrite, ModBusDevDesc.T_ADDRESS_HOLDINGREG), f_bytesToWrite)
            master.WriteMultipleRegisters(CByte(slaveId), CUShort(g_lastReq.nextAddrToWrite), f_writeValues)
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + f_bytesToWrite
            g_lastReq.cntCharsToWrite = END_HOLDREG - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Write Holding")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_retVal = 0
        End Try
        Return f_retVal
    End Function


    Function sio_writeConfigCoils(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_writeValues() As Boolean
        Dim f_bytesToWrite As UInt16

        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_CONFIG_COILS) Then
            g_lastReq.nextAddrToWrite = START_CFGCOILS
            g_lastReq.cntCharsToWrite = END_CFGCOILS - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_CONFIG_COILS
        End If

        ' The 52 configuration coils are written as 48 and then 4.
        f_bytesToWrite = END_CFGCOILS - g_lastReq.nextAddrToWrite
        If (f_bytesToWrite > MAX_COILS_TO_WRITE) Then
            f_bytesToWrite = MAX_COILS_TO_WRITE
        End If
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_writeValues = frmMain.g_ModBusDevDesc.ReadConfigCoils(CType(g_lastReq.nextAddrToWrite, ModBusDevDesc.T_ADDRESS_CONFIGCOILS), f_bytesToWrite)
            ' Coils are sent as a Boolean array with WriteMultipleCoils (function 15), with no
            ' conversion to words.
            master.WriteMultipleCoils(CByte(slaveId), CUShort(g_lastReq.nextAddrToWrite), f_writeValues)

            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + f_bytesToWrite
            g_lastReq.cntCharsToWrite = END_CFGCOILS - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            f_retVal = 1
        Catch
            MsgBox("Timeout Write Coils")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False
            f_retVal = 0
        End Try
        Return f_retVal
    End Function
    Function sio_writeCoils(ByVal slaveId As Integer)
        Dim f_retVal As Object
        Dim f_writeValues() As Boolean
        Dim f_bytesToWrite As UInt16


        If (g_lastReq.sendState <> T_STATE.REQ_WRITE_COILS) Then
            g_lastReq.nextAddrToWrite = START_COILS
            g_lastReq.cntCharsToWrite = END_COILS - g_lastReq.nextAddrToWrite
            g_lastReq.sendState = T_STATE.REQ_WRITE_COILS
        End If

        ' The 10 coils from 256 fit in one write, which leaves cntCharsToWrite at 0 after a single
        ' successful call.
        f_bytesToWrite = END_COILS - g_lastReq.nextAddrToWrite
        If (f_bytesToWrite > MAX_COILS_TO_WRITE) Then
            f_bytesToWrite = MAX_COILS_TO_WRITE
        End If
        Try
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False

            f_writeValues = frmMain.g_ModBusDevDesc.ReadCoils(CType(g_lastReq.nextAddrToWrite, ModBusDevDesc.T_ADDRESS_Coils), f_bytesToWrite)
            master.WriteMultipleCoils(CByte(slaveId), CUShort(g_lastReq.nextAddrToWrite), f_writeValues)
            g_lastReq.nextAddrToWrite = g_lastReq.nextAddrToWrite + f_bytesToWrite
            g_lastReq.cntCharsToWrite = END_COILS - g_lastReq.nextAddrToWrite

            frmMain.Tm_WriteValues.Start()
            frmMain.Tm_WriteValues.Enabled = True
            f_retVal = 1
        Catch
            ' This message is the same one used by sio_writeConfigCoils, so the text alone does
            ' not show which coil block failed.
            MsgBox("Timeout Write Coils")
            frmMain.Tm_WriteValues.Stop()
            frmMain.Tm_WriteValues.Enabled = False
            f_retVal = 0
        End Try
        Return f_retVal
    End Function

End Module
