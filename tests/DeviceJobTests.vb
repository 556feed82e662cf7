Imports LorraBex
Imports LorraBex.ModBusDevDesc

' The device jobs of the main window (Auslesen, Monitor, Parameter schreiben, Werte schreiben),
' clicked as a user would, against the room controller stand-in over an in-memory line; the
' port, and the key-assignment window of the Buttons panel.
Public Class DeviceJobTests

    ''' <summary>
    ''' Answers as slave 1 from in-memory tables; each test presets it before opening and reads it
    ''' afterwards to see what the window wrote.
    ''' </summary>
    Private ReadOnly device As New RoomDevice.Slave(1)
    ''' <summary>
    ''' Filled in order by the Wire answer in Open, so a test can check which blocks were read or
    ''' written and in what sequence.
    ''' </summary>
    Private ReadOnly requests As New List(Of String)   ' "function:start+count" per request
    ''' <summary>
    ''' Filled by the closer in Run with each modal form's message text, or with its title where
    ''' that text can't be read.
    ''' </summary>
    Private ReadOnly shown As New List(Of String)      ' message boxes, closed as they come up
    Private main As frmMain

    ''' <summary>
    ''' The firmware register is set before the window starts, so the first read sees it;
    ''' WriteParams passes 6934 to get the shorter configuration block.
    ''' </summary>
    Private Sub Open(Optional ByVal firmware As UShort = 6935)
        device.Holding(T_ADDRESS_CONFIGREG.MB_FIRMWARE_CR) = firmware
        Start()
        main.ShowButtons()
        master = New Modbus.Device.ModbusSerialMaster(New Wire With {.Answer = Function(f)
                                                                                  requests.Add(f(1) & ":" & (f(2) * 256 + f(3)) & "+" & (f(4) * 256 + f(5)))
                                                                                  Return device.Answer(f)
                                                                              End Function})
    End Sub

    ''' <summary>
    ''' Clicks the German Modbus start on the login window, then shows the default instance of
    ''' frmMain.
    ''' </summary>
    Private Sub Start()
        Dim login As New frmLogin()
        login.Show()
        login.btGermanModbus.PerformClick()
        main = LorraBex.My.MyProject.Forms.frmMain
        main.Show()
    End Sub

    ''' <summary>
    ''' The i-th control of type T in the right-hand panel, in Controls order, so index 5 is the
    ''' sixth ext values panel.
    ''' </summary>
    Private Function Panel(Of T As Control)(Optional ByVal i As Integer = 0) As T
        Return main.SplitContainer1.Panel2.Controls.OfType(Of T)()(i)
    End Function

    ' "3:0+16" is followed in the same run by "3:16+...".
    Private Shared Function Following(ByVal request As String) As String
        ' Splits on both separators into function, start and count; for 1:48+4 the continuation
        ' would begin 1:52+.
        Dim p = request.Split(":"c, "+"c)
        Return p(0) & ":" & (CInt(p(1)) + CInt(p(2))) & "+"
    End Function

    ''' <summary>
    ''' True once neither the polling timer nor the value-writing timer runs, which is when a job
    ''' counts as finished.
    ''' </summary>
    Private Function Idle() As Boolean
        Return Not main.Tm_PollDevice.Enabled AndAlso Not main.Tm_WriteValues.Enabled
    End Function

    ' Does the user's action, then pumps the window's timers until done (at most 20 s). A message
    ' box runs its own loop on this thread; the closer's ticks in that loop note and close it.
    Private Sub Run(ByVal action As Action, ByVal done As Func(Of Boolean))
        ' Looks up the private text field of the runtime's message-box form by reflection; if the
        ' type or field is absent, text stays Nothing and the closer records the form's title
        ' instead.
        Dim text = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic)?.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        ' ToList takes a snapshot first, because closing a form
                                        ' changes OpenForms while it is being enumerated.
                                        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                            shown.Add(If(text?.GetValue(f), f.Text))
                                            f.Close()
                                        Next
                                    End Sub
            closer.Start()
            ' action may be Nothing, to pump only; a message box opened by the action runs its
            ' loop inside this call, where the closer still ticks.
            action?.Invoke()
            Dim sw = Stopwatch.StartNew()
            ' Reaching 20 s does not fail the test by itself; the asserts after Run then see the
            ' unfinished state.
            While Not done() AndAlso sw.ElapsedMilliseconds < 20000
                Application.DoEvents()
                Threading.Thread.Sleep(1)
            End While
        End Using
    End Sub

    ' Needs /dev/ttyUSB9 (a pseudo-terminal) and, under Mono, stubs/ptyshim.c preloaded.
    <Fact>
    Public Sub PortOpensAndClosesThroughThePortSettings()
        Start()
        Dim param = main.pnlCommon.Controls.OfType(Of uctlModBusParam)().First()
        Dim settings As Control() = {param.cbChooseComPort, param.cbParity, param.cbBaudRate, param.cbMode, param.nudDevAddress}
        param.cbChooseComPort.SelectedItem = "/dev/ttyUSB9"
        ' Cleared so that the NotNull check below shows that opening the port created a master.
        master = Nothing
        ' done is True at once, so the asserts follow straight after the change; any message box
        ' it raised has already been closed by then.
        Run(Sub() param.cbOpenComPort.SelectedIndex = 1, Function() True)
        Assert.Empty(shown)
        Assert.Equal("Schnittstelle geöffnet", param.lblComStatus.Text)
        Assert.True(main.SerialPort1.IsOpen AndAlso main.btRead1.Visible AndAlso main.btWriteValues.Visible)
        Assert.All(settings, Sub(c) Assert.False(c.Enabled))
        Assert.NotNull(master)
        param.cbOpenComPort.SelectedIndex = 0
        Assert.Equal("Schnittstelle geschlossen", param.lblComStatus.Text)
        Assert.False(main.SerialPort1.IsOpen OrElse main.btRead1.Visible OrElse main.btWriteValues.Visible)
        Assert.All(settings, Sub(c) Assert.True(c.Enabled))

        ' This name is only added to the list; the asserts show that its open fails with a message
        ' and the selector falls back to closed.
        param.cbChooseComPort.Items.Add("/dev/ttyUSB98")
        param.cbChooseComPort.SelectedItem = "/dev/ttyUSB98"
        Run(Sub() param.cbOpenComPort.SelectedIndex = 1, Function() True)
        Assert.Equal({"Schnittstelle konnte nicht geöffnet werden!"}, shown)
        Assert.Equal(0, param.cbOpenComPort.SelectedIndex)
        Assert.False(main.SerialPort1.IsOpen OrElse main.btRead1.Visible)

        ' Address 0 is refused, and the selector goes back to closed as well.
        param.cbChooseComPort.SelectedItem = "/dev/ttyUSB9"
        param.nudDevAddress.Value = 0
        shown.Clear()
        Run(Sub() param.cbOpenComPort.SelectedIndex = 1, Function() True)
        Assert.Equal({"Bitte eine gültige Adresse eingeben (1-127)"}, shown)
        Assert.Equal(0, param.cbOpenComPort.SelectedIndex)
        Assert.False(main.SerialPort1.IsOpen)
        main.Close()
    End Sub

    <Fact>
    Public Sub ButtonsPanelShowsAndClosesTheKeyAssignment()
        Start()
        ' Selecting this node shows the Buttons panel, whose info button opens exactly one
        ' key-assignment window.
        main.tvTopics.SelectedNode = main.tvTopics.Nodes("Buttons")
        Panel(Of uctlButtons)().btShowButtonInfo.PerformClick()
        Dim info = Application.OpenForms.OfType(Of frmButtonInfo)().Single()
        Assert.StartsWith("Tastenzuordnung", info.tbInfo.Text)
        info.btClose.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of frmButtonInfo)())
        main.Close()
    End Sub

    <Fact>
    Public Sub ReadFillsThePanelsBlockByBlock()
        ' Presets one value in each kind of block: holding register, input register, coil, config
        ' coil and gateway register.
        device.Holding(T_ADDRESS_HOLDINGREG.MB_HOURS_IR) = 13
        device.Inputs(T_ADDRESS_INPUTREG.MB_TEMPERATURE_OR) = 215
        device.Coils(T_ADDRESS_Coils.MB_SYMB_HEAT_IC) = True
        device.Coils(T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE6_CC) = True
        device.Holding(MB_EOGATE_ORG_RX1) = 165
        Open()
        Run(AddressOf main.btRead1.PerformClick, AddressOf Idle)
        Dim common = Panel(Of uctlCommon)()
        Assert.Equal("6935", common.tbFirmware.Text)
        Assert.Equal(13D, common.nudHour.Value)
        ' 215 tenths shows as 21.5; CStr builds the expected text with the current culture's
        ' decimal separator.
        Assert.Equal(CStr(21.5), common.lblTempValue.Text)
        Assert.Equal(1, Panel(Of uctlLCD)().cbSymbHeat.SelectedIndex)
        Assert.Equal(1, Panel(Of uctlExtValues)(5).cbShowDisplay.SelectedIndex)
        Assert.Equal("165", Panel(Of uctlEOGateRX)().tbORG.Text)
        Assert.Empty(shown)
        Assert.True(main.btRead1.Enabled AndAlso main.btWriteParams.Enabled)
        ' The last request of each run of blocks of at most 16: config, messages, holding, gateway
        ' RX (jumping from 1552 to the TX channels at 1792), gateway TX, inputs, config coils, coils.
        Dim ends = requests.Where(Function(r, i) i = requests.Count - 1 OrElse Not requests(i + 1).StartsWith(Following(r)))
        Assert.Equal({"3:1280+16", "3:480+16", "3:560+8", "3:1104+9", "3:1536+16", "3:1888+14", "4:832+13", "1:48+4", "1:256+10"}, ends)
        main.Close()
    End Sub

    <Fact>
    Public Sub WriteParamsPutsThePanelsIntoTheDeviceUpToTheFirmwareEnd()
        ' Build 6934 selects the shorter configuration block, which is checked on both the read
        ' and the write.
        Open(6934)
        Run(AddressOf main.btRead1.PerformClick, AddressOf Idle)
        Panel(Of uctlCommon)().nudPassCode.Value = 1234
        Panel(Of uctlMessages)().tbMessage1.Text = "Hallo"
        Panel(Of uctlExtValues)(5).cbShowDisplay.SelectedIndex = 1
        ' Below build 6935 the configuration registers read in block 0 end at 372.
        Assert.Contains("3:368+4", requests)
        Assert.DoesNotContain(requests, Function(r) r.StartsWith("3:372+"))
        requests.Clear()
        Run(AddressOf main.btWriteParams.PerformClick, AddressOf Idle)
        Assert.Equal(1234, CInt(device.Holding(T_ADDRESS_CONFIGREG.MB_PASS_CODE_CR)))
        ' The first characters of tbMessage1: H in the high byte and a in the low one, 72*256+97 =
        ' 18529.
        Assert.Equal(Asc("H") * 256 + Asc("a"), CInt(device.Holding(START_MESSAGES)))
        Assert.True(device.Coils(T_ADDRESS_CONFIGCOILS.MB_SHOW_EXT_VALUE6_CC))
        ' Below build 6935 the configuration registers end at 372; writing starts at 4.
        Assert.Equal("16:4+16", requests.First())
        ' 356+16 reaches 372, so it is the last configuration block written.
        Assert.Contains("16:356+16", requests)
        Assert.DoesNotContain(requests, Function(r) r.StartsWith("16:372+"))
        Assert.Empty(shown)
        Assert.True(main.btWriteParams.Enabled)          ' the read-back has ended too
        main.Close()
    End Sub

    <Fact>
    Public Sub WriteValuesPutsThePanelsIntoTheDevice()
        Open()
        Run(AddressOf main.btRead1.PerformClick, AddressOf Idle)
        Panel(Of uctlCommon)().nudHour.Value = 17
        Panel(Of uctlEOGateRX)().tbORG.Text = "246"
        Panel(Of uctlLCD)().cbSymbHeat.SelectedIndex = 1
        Dim ext = Panel(Of uctlExtValues)()
        ' The largest value this control allows reaches the device as 32767.
        ext.nudBExtValIn.Value = ext.nudBExtValIn.Maximum
        Run(AddressOf main.btWriteValues.PerformClick, AddressOf Idle)
        Assert.Equal(32767, CInt(device.Holding(T_ADDRESS_HOLDINGREG.MB_VALUE1_IR)))
        Assert.Equal(17, CInt(device.Holding(T_ADDRESS_HOLDINGREG.MB_HOURS_IR)))
        Assert.Equal(246, CInt(device.Holding(MB_EOGATE_ORG_RX1)))
        Assert.True(device.Coils(T_ADDRESS_Coils.MB_SYMB_HEAT_IC))
        Assert.Empty(shown)
        Assert.True(main.btWriteValues.Enabled)
        main.Close()
    End Sub

    <Fact>
    Public Sub MonitorPollsAgainUntilUnchecked()
        device.Inputs(T_ADDRESS_INPUTREG.MB_TEMPERATURE_OR) = 215
        Open()
        Dim temp = Panel(Of uctlCommon)().lblTempValue
        ' Checking the box starts polling; the run is done once a poll shows 21.5.
        Run(Sub() main.cbMonitor.Checked = True, Function() temp.Text = CStr(21.5))
        device.Inputs(T_ADDRESS_INPUTREG.MB_TEMPERATURE_OR) = 230
        ' With no action this only pumps until a later poll picks up the new 230, shown as 23.
        Run(Nothing, Function() temp.Text = CStr(23))
        Assert.Equal(CStr(23), temp.Text)
        Assert.True(main.Tm_PollDevice.Enabled)
        ' Unchecking stops the timer at once, so Idle holds without any pumping.
        main.cbMonitor.Checked = False
        Assert.True(Idle() AndAlso main.btRead1.Enabled)
        Assert.DoesNotContain("3:0+16", requests)                       ' no configuration reads
        Assert.Empty(shown)
        main.Close()
    End Sub

    <Fact>
    Public Sub SilentDeviceEndsTheReadWithATimeoutMessage()
        Open()
        master = New Modbus.Device.ModbusSerialMaster(New Wire With {.Answer = Function(f) New Byte() {}})
        Run(AddressOf main.btRead1.PerformClick, AddressOf Idle)
        Assert.NotEmpty(shown)
        ' The read may raise more than one message, and each must be a timeout.
        Assert.All(shown, Sub(s) Assert.StartsWith("Timeout", s))
        Assert.True(main.btRead1.Enabled AndAlso main.cbMonitor.Enabled AndAlso main.btWriteParams.Enabled)
        main.Close()
    End Sub

End Class
