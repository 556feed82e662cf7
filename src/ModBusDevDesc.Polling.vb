' Drives the Modbus exchange with a device through two form timers. StartReadDevice and
' StartWriteValues lock the UI, send the first requests and enable Tm_PollDevice or
' Tm_WriteValues, whose ticks call PollDevice or WriteValues. Those two methods are a state
' machine over the shared g_lastReq record. sendState names the request kind in progress. A zero
' cntCharsToRead or cntCharsToWrite means that kind is done, so the next kind in a fixed sequence
' is sent; a non-zero count sends the next block of the same kind. g_crcErrorFlag turns a tick
' into a resend counted in g_cntrlTmPoll or g_cntrlTmWriteValues, and StopReadDevice and
' StopWriteValues end a run by stopping the timer, clearing that shared state and unlocking the
' UI.
Imports Modbus.Device
Imports System.IO.Ports


Partial Public Class ModBusDevDesc
    Implements IDevDesc

    ''' <summary>
    ''' Begins a read run. With poll True the live registers are cycled for monitoring until
    ''' stopped; with poll False the configuration is read once and the run ends by itself. intv
    ''' only sets the wait before the first tick, because PollDevice drops the interval to 10 ms.
    ''' </summary>
    Public Sub StartReadDevice(ByVal poll As Boolean, ByVal intv As Integer)

        ''' <summary>
        ''' 21.07.2016 Ablauf der Status-Anzeige, StartReadDevice
        ''' </summary>
        '''
        frmMain.Tm_PollDevice.Interval = intv
        frmMain.Tm_PollDevice.Enabled = True
        frmMain.HandleParamButton(False)
        frmMain.HandleValueButton(False)
        uctlModBusParam1.cbOpenComPort.Enabled = False
        ' Resetting the bar here lets the stepping in PollDevice start from 0 for each run.
        frmMain.ProgressBar1.Value = 0
        ' The input controls stay locked until StopReadDevice, so the port and address cannot
        ' change mid-sequence; every request in the run reads nudDevAddress again.
        Me.DisableAllControls()

        If poll = True Then

            ' PollDevice checks flgPoll after the input registers and after the coils to choose
            ' between the endless monitor cycle and the one-shot configuration path.
            g_cntrlTmPoll.flgPoll = True
            Me.sio_readEOGate_RX_Regs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))

            If Me.sio_readHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer)) = 1 Then
                frmMain.btRead1.Enabled = False
            Else
                frmMain.btRead1.Enabled = False
            End If
        Else
            g_cntrlTmPoll.flgPoll = False
            Me.sio_readEOGate_RX_Regs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))

            ' A result of 1 keeps the read button and the monitor check box locked for the run;
            ' any other result unlocks them again at once.
            If Me.sio_readConfigurationParam(CType(uctlModBusParam1.nudDevAddress.Value, Integer)) = 1 Then
                frmMain.btRead1.Enabled = False
                frmMain.cbMonitor.Enabled = False
            Else
                frmMain.btRead1.Enabled = True
                frmMain.cbMonitor.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ends a read run. It is reached when the user stops it, at the end of the configuration
    ''' sequence, or after too many CRC resends, and it returns the shared request state to idle.
    ''' </summary>
    Public Sub StopReadDevice()
        ''' <summary>
        ''' 21.07.2016 Ablauf der Status-Anzeige, StopReadDevice
        ''' </summary>

        frmMain.Tm_PollDevice.Stop()
        frmMain.Tm_PollDevice.Enabled = False
        frmMain.cbMonitor.Checked = False
        frmMain.ProgressBar1.Value = 0

        ' Clearing the error flag and counters means the next run starts without a pending resend;
        ' otherwise its first tick would go into the resend branch with a stale request.
        g_crcErrorFlag = False 'evtl. 23.07.2015
        g_cntrlTmPoll.errorCntr = 0 'evtl. 23.07.2015
        g_cntrlTmPoll.repeated = 0 ' 28.05.2014
        g_cntrlTmPoll.flgPoll = False 'evtl. 23.07.2015
        g_lastReq.cntCharsToRead = 0 'evtl. 14.05.2015
        g_lastReq.nextAddrToRead = 0 'evtl. 14.05.2015
        ' With REQ_IDLE no Case in PollDevice or WriteValues matches, so a later call to either
        ' sends nothing.
        g_lastReq.sendState = T_STATE.REQ_IDLE

        uctlModBusParam1.cbOpenComPort.Enabled = True
        Me.EnableAllControls()

        frmMain.btRead1.Enabled = True
        frmMain.HandleParamButton(True)
        frmMain.HandleValueButton(True)
        frmMain.cbMonitor.Enabled = True

    End Sub

    ''' <summary>
    ''' Begins a write run. With type 0 the configuration registers, messages and config coils are
    ''' written. With type 1 the EOGATE RX registers, holding registers and coils are written.
    ''' Either way WriteValues finishes by starting a one-shot configuration read.
    ''' </summary>
    Public Sub StartWriteValues(ByVal type As Integer)
        ''' <summary>
        ''' 21.07.2016 Ablauf der Status-Anzeige, StartWriteValues
        ''' </summary>
        Select Case type
            Case 0
                ' The write timer runs at 20 ms for the configuration set and 10 ms for the value
                ' set; unlike PollDevice, WriteValues keeps this interval.
                frmMain.Tm_WriteValues.Interval = 20 '17.3.2016
                frmMain.Tm_WriteValues.Enabled = True
                '21.07.2016
                frmMain.g_ModBusDevDesc.sio_writeConfigurationRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))

            Case 1
                frmMain.Tm_WriteValues.Interval = 10
                frmMain.Tm_WriteValues.Enabled = True
                Me.sio_writeEOGATERX(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                ' Two requests go out back to back here, and WriteValues continues from whatever
                ' sendState is current on its first tick.
                Me.sio_writeHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))

        End Select

        ' With a type other than 0 or 1, nothing is sent and no timer is started, yet the controls
        ' below are still locked.
        frmMain.btRead1.Enabled = False

        frmMain.HandleParamButton(False)
        frmMain.HandleValueButton(False)
        uctlModBusParam1.cbOpenComPort.Enabled = False
        frmMain.cbMonitor.Enabled = False

        Me.DisableAllControls()

    End Sub

    ''' <summary>
    ''' Ends a write run. It clears only the write-side error flag, counters and state, and leaves
    ''' g_cntrlTmPoll as it is.
    ''' </summary>
    Public Sub StopWriteValues()
        ''' <summary>
        ''' 21.07.2016 Ablauf der Status-Anzeige, StopWriteValues
        ''' </summary>
        frmMain.Tm_WriteValues.Stop()
        frmMain.Tm_WriteValues.Enabled = False
        frmMain.cbMonitor.Checked = False 'evtl. 09.03.2016
        frmMain.ProgressBar1.Value = 0 'evtl. 09.03.2016

        g_crcErrorFlag = False 'evtl. 01.08.2015
        g_cntrlTmWriteValues.errorCntr = 0 'evtl. 23.07.2015
        g_cntrlTmWriteValues.repeated = 0 ' 28.05.2014
        ' Returning to REQ_IDLE keeps a later WriteValues call from resuming the finished
        ' sequence.
        g_lastReq.sendState = T_STATE.REQ_IDLE

        frmMain.btRead1.Enabled = True

        frmMain.HandleParamButton(True)
        frmMain.HandleValueButton(True)
        uctlModBusParam1.cbOpenComPort.Enabled = True

        Me.EnableAllControls()
    End Sub

    ''' <summary>
    ''' Turns the serial-settings controls into fixed-choice lists, sets device address 1 and fills
    ''' the port list with the ports the system reports.
    ''' </summary>
    Public Sub InitComPort()

        uctlModBusParam1.cbChooseComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        uctlModBusParam1.cbOpenComPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        uctlModBusParam1.cbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        uctlModBusParam1.cbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        uctlModBusParam1.cbParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        uctlModBusParam1.nudDevAddress.Value = 1

        ' Any COM1 entry already in the list is removed first, and nothing happens if there is
        ' none; if the port really exists, the loop below adds it back.
        uctlModBusParam1.cbChooseComPort.Items.Remove("COM1")

        Dim stringVar As String

        Try
            Dim ArrayGetPortNames As [String]()

            ArrayGetPortNames = SerialPort.GetPortNames

            ' Sort uses plain string order, so COM10 comes before COM2.
            Array.Sort(ArrayGetPortNames)

            For Each stringVar In ArrayGetPortNames
                uctlModBusParam1.cbChooseComPort.Items.Add(stringVar)
            Next stringVar
            ' With no ports found the list stays empty and selecting index 0 throws, which lands
            ' in the Catch and shows the message.
            uctlModBusParam1.cbChooseComPort.SelectedIndex = 0
        Catch
            MsgBox("Konnte keinen COM-Port finden! Bitte prüfen Sie die COM-Einträge im Geräte-Manager!")
        End Try

    End Sub

    ''' <summary>
    ''' Tick handler of Tm_PollDevice. The configuration sequence is CONFIG_REGS, MSG_REGS,
    ''' HOLDING_REGS, EOGATE_RX_REGS, INPUT_REGS, CONFIG_COILS, COILS and then stop. With flgPoll
    ''' set, the cycle is HOLDING_REGS, EOGATE_RX_REGS, INPUT_REGS, COILS and back to HOLDING_REGS
    ''' until stopped.
    ''' </summary>
    Public Sub PollDevice()

        ''' <summary>
        ''' 22.07.2016 Ablauf der Status-Anzeige, 
        ''' 21.07.2016 Ablauf der Status-Anzeige, PollDevice
        ''' </summary>

        frmMain.Tm_PollDevice.Interval = 10

        ' The bar is an activity indicator, not a percentage. It steps by 5 each tick and wraps:
        ' 95 + 5 = 100, and Mod 100 gives 0, so one sweep takes 20 ticks.
        frmMain.ProgressBar1.Value = (frmMain.ProgressBar1.Value + 5) Mod 100

        If g_crcErrorFlag = False Then    'Kein CRC Fehler aufgetreten

            ' In each Case a zero cntCharsToRead means the current kind is finished and the next
            ' kind is requested, while a non-zero count requests the next block of the same kind.
            ' After each request the next address is shown in the debug box.
            Select Case g_lastReq.sendState
                Case T_STATE.REQ_READ_CONFIG_REGS
                    If g_lastReq.cntCharsToRead = 0 Then
                        'Configregister sollen gelesen werden
                        Me.sio_readMessageRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    Else
                        'ConfigParam. sollen gelesen werden
                        Me.sio_readConfigurationParam(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If

                Case T_STATE.REQ_READ_MSG_REGS
                    'Meldungsregister sollen gelesen werden
                    'oder ConfigParam. sollen gelesen werden
                    If g_lastReq.cntCharsToRead = 0 Then
                        Me.sio_readHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    Else
                        Me.sio_readMessageRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If

                Case T_STATE.REQ_READ_HOLDING_REGS
                    'HoldingRegister sollen gelesen werden
                    If g_lastReq.cntCharsToRead = 0 Then
                        Me.sio_readEOGate_RX_Regs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    Else
                        Me.sio_readHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If

                Case T_STATE.REQ_READ_EOGATE_RX_REGS
                    'EOGate_RX_Regs sollen gelesen werden
                    If g_lastReq.cntCharsToRead = 0 Then
                        Me.sio_readInputRegister(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    Else
                        Me.sio_readEOGate_RX_Regs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If

                Case T_STATE.REQ_READ_INPUT_REGS
                    'InputRegs sollen gelesen werden. Als Ziel kommen die CoilRegister in Frage.
                    If (0 = g_lastReq.cntCharsToRead) Then
                        ' flgPoll splits the sequence here. Monitoring goes straight to the coils,
                        ' while a configuration read first reads the config coils.
                        If g_cntrlTmPoll.flgPoll = True Then
                            Me.sio_readCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                            frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                        Else
                            Me.sio_readConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                            frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                        End If
                    Else
                        'Es wurde bereits ein Daten-Block gelesen. Jetzt soll der nächste gelesen werden
                        Me.sio_readInputRegister(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If

                Case T_STATE.REQ_READ_CONFIG_COILS
                    'Configcoils sollen gelesen werden
                    If g_lastReq.cntCharsToRead = 0 Then
                        Me.sio_readCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Else
                        Me.sio_readConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    End If

                Case T_STATE.REQ_READ_COILS
                    'Coils sollen gelesen werden
                    If g_lastReq.cntCharsToRead = 0 Then
                        ' End of one cycle. Monitoring wraps round to the holding registers, while
                        ' a configuration read ends here and StopReadDevice unlocks the UI.
                        If g_cntrlTmPoll.flgPoll = True Then
                            Me.sio_readHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                            frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                        Else
                            Me.StopReadDevice()
                        End If
                    Else
                        'Es wurde bereits ein Data-Block gelesen. Jetzt soll der nächste gelesen werden
                        Me.sio_readCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToRead
                    End If
            End Select

            ' A tick without an error clears the resend count, so the limit below applies to
            ' consecutive failures and not to the whole run.
            g_cntrlTmPoll.repeated = 0

        Else      ' Fehler bei Request

            ' repeated is checked before it is raised, so values 0 through 5 allow six resends in
            ' a row. On the next failing tick, 6 is over the limit, the message is shown and the
            ' run stops.
            If g_cntrlTmPoll.repeated <= 5 Then

                ' The resend repeats the request kind named by sendState.
                Select Case g_lastReq.sendState
                    Case T_STATE.REQ_READ_CONFIG_REGS
                        Me.sio_readConfigurationParam(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_READ_HOLDING_REGS
                        Me.sio_readHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_READ_EOGATE_RX_REGS
                        Me.sio_readEOGate_RX_Regs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_READ_INPUT_REGS
                        Me.sio_readInputRegister(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_READ_CONFIG_COILS
                        Me.sio_readConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_READ_COILS
                        Me.sio_readCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                End Select

                g_cntrlTmPoll.repeated = g_cntrlTmPoll.repeated + 1
                ' Clearing the flag after the resend lets the next tick take the normal path
                ' unless a new CRC error is flagged in between.
                g_crcErrorFlag = False
                ' errorCntr only counts up during a run and is reset to 0 in StopReadDevice.
                g_cntrlTmPoll.errorCntr = g_cntrlTmPoll.errorCntr + 1

            Else
                If g_crcErrorFlag = True Then
                    MsgBox("TM_PollDevice; CRC")
                    Me.StopReadDevice()
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Tick handler of Tm_WriteValues and the write counterpart of PollDevice. The configuration
    ''' set runs CONFIG_REGS, MSG_REGS, CONFIG_COILS, and the value set runs HOLDING_REGS,
    ''' EOGATE_RX_REGS, COILS. Both sets end by stopping the write run and starting a configuration
    ''' read.
    ''' </summary>
    Public Sub WriteValues()


        ''' <summary>
        ''' 21.07.2016 Ablauf der Status-Anzeige, WriteValues
        ''' </summary>

        'Fortschritt anzeigen
        frmMain.ProgressBar1.Value = (frmMain.ProgressBar1.Value + 5) Mod 100
        ' Wenn kein Fehler bei der Abarbeitung einer Message anliegt,
        ' dann gehen wir bei der Abarbeitung Byte-weise nach vorne
        If (g_crcErrorFlag = False) Then

            'Es ist kein CRC Fehler aufgetreten, daher kann der nächste Teil der Message gesendet werden
            Select Case g_lastReq.sendState
                Case T_STATE.REQ_WRITE_CONFIG_REGS
                    'Config-Register sollen gesendet werden.
                    '... Meldungs-Register sollen gesendet werden.
                    If (0 = g_lastReq.cntCharsToWrite) Then
                        Me.sio_writeMessages(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    Else
                        'Es wurde bereits ein Daten-Block gesendet.
                        Me.sio_writeConfigurationRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

                Case T_STATE.REQ_WRITE_MSG_REGS
                    If (0 = g_lastReq.cntCharsToWrite) Then
                        Me.sio_writeConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    Else
                        'Es wurde bereits ein Daten-Block gesendet.
                        'Es wurde ein Meldungsregisterblock gesendet.
                        Me.sio_writeMessages(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

                Case T_STATE.REQ_WRITE_CONFIG_COILS
                    If (0 = g_lastReq.cntCharsToWrite) Then

                        ' Stopping first halts the write timer, clears the write counters and sets
                        ' REQ_IDLE before StartReadDevice sends its requests and enables the read
                        ' timer, so only one timer drives g_lastReq at a time.
                        Me.StopWriteValues()

                        ' poll False makes this a one-shot configuration read, with its first tick
                        ' 2000 ms later.
                        Me.StartReadDevice(False, 2000)
                    Else
                        Me.sio_writeConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

                Case T_STATE.REQ_WRITE_HOLDING_REGS
                    If (0 = g_lastReq.cntCharsToWrite) Then
                        Me.sio_writeEOGATERX(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    Else
                        ' Es wurde bereits ein Holding-Register gesendet. Jetzt soll der nächste gesendet werden...
                        Me.sio_writeHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

                Case T_STATE.REQ_WRITE_EOGATE_RX_REGS
                    If (0 = g_lastReq.cntCharsToWrite) Then
                        Me.sio_writeCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    Else
                        'Es wurde bereits ein EOGATE_RX_Regs-Block gesendet.
                        'Es wurde ein EOGATE_RX_Regs gesendet. Jetzt soll der nächster gesendet werden...
                        Me.sio_writeEOGATERX(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

                Case T_STATE.REQ_WRITE_COILS
                    If (0 = g_lastReq.cntCharsToWrite) Then
                        'Die Abarbeitung ist beendet.
                        'Es wurde ein Data-Block gesendet.
                        Me.StopWriteValues()
                        ' The same hand-over as after the config coils: the values just written
                        ' are followed by a configuration read.
                        Me.StartReadDevice(False, 2000)

                    Else
                        'Es wurde bereits ein Daten-Block gesendet. Jetzt soll der nächste gesendet werden...
                        Me.sio_writeCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                        frmMain.txtNextAddressDebug.Text = g_lastReq.nextAddrToWrite
                    End If

            End Select

            ' As in PollDevice, a tick without an error clears the resend count.
            g_cntrlTmWriteValues.repeated = 0    ' 28.05.2014

        Else

            ' The limit is the same as in PollDevice: six resends in a row, then a message and
            ' StopWriteValues on the next failing tick.
            If g_cntrlTmWriteValues.repeated <= 5 Then

                ' Es ist ein Fehler bei der Verarbeitung der Message aufgetreten, weil der Slave
                ' einen CRC Fehler gemeldet hat. Der verursachte CRC Fehler durch zu schnell aufeinander
                ' folgende Sendeoperationen wird darauf hin zurück gesetzt und es wird versucht den gleichen Befehl
                ' noch einmal abzusetzen.
                Select Case g_lastReq.sendState
                    Case T_STATE.REQ_WRITE_CONFIG_REGS
                        Me.sio_writeConfigurationRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_WRITE_EOGATE_RX_REGS
                        Me.sio_writeEOGATERX(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_WRITE_HOLDING_REGS
                        Me.sio_writeHoldingRegs(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_WRITE_CONFIG_COILS
                        Me.sio_writeConfigCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                    Case T_STATE.REQ_WRITE_COILS
                        Me.sio_writeCoils(CType(uctlModBusParam1.nudDevAddress.Value, Integer))
                End Select

                g_cntrlTmWriteValues.repeated = g_cntrlTmWriteValues.repeated + 1 ' 23.4.
                ' Clearing the flag lets the next tick take the normal path unless a new CRC error
                ' is flagged.
                g_crcErrorFlag = False
                ' errorCntr only counts up during a write run and is reset to 0 in
                ' StopWriteValues.
                g_cntrlTmWriteValues.errorCntr = g_cntrlTmWriteValues.errorCntr + 1 'evtl. 23.07.2015

            Else
                If g_crcErrorFlag = True Then
                    'Hier sollte der Sendeblock im Fehlerfall genauer untersucht werden
                    MsgBox("TM_WriteValues; CRC")
                    Me.StopWriteValues()
                End If
            End If

        End If

    End Sub

End Class
