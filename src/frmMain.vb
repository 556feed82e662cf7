''' <summary>
''' The main window: topic tree left, topic panels right, the file menu, port settings and device
''' buttons on top. The rest of the program talks to its default instance (frmMain.X).
''' </summary>
Public Class frmMain

    ' The device buttons live in uctlModBusButtons1; the callers reach them under these names.
    Friend ReadOnly Property btRead1 As Button
    Friend ReadOnly Property cbMonitor As CheckBox
    Friend ReadOnly Property btWriteParams As Button
    Friend ReadOnly Property btWriteValues As Button
    Friend ReadOnly Property ProgressBar1 As ProgressBar

    ' The running device description; ModBusDevDesc calls back into itself through g_ModBusDevDesc.
    Public g_ModBusDevDesc As ModBusDevDesc
    Private devDesc As IDevDesc

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        btRead1 = uctlModBusButtons1.btRead1
        cbMonitor = uctlModBusButtons1.cbMonitor
        btWriteParams = uctlModBusButtons1.btWriteParams
        btWriteValues = uctlModBusButtons1.btWriteValues
        ProgressBar1 = uctlModBusButtons1.ProgressBar1
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitMBVariables()
        utfComStatus(0) = "Schnittstelle geöffnet"
        utfComStatus(1) = "Schnittstelle geschlossen"
        If g_device = T_DEVICE.ENOCEAN Then
            devDesc = New EnOceanDevDesc()
        Else
            g_ModBusDevDesc = New ModBusDevDesc()
            devDesc = g_ModBusDevDesc
        End If
        devDesc.AddUserControls()
        devDesc.AssembleTreeView(g_intLanguageLCID)
        If g_ModBusDevDesc Is Nothing Then
            ' The SR family has no device link, so no device buttons and no parameter file.
            uctlModBusButtons1.Visible = False
            MenuStrip1.Visible = False
        Else
            g_ModBusDevDesc.InitComPort()
            Try
                pnlCommon.Controls.OfType(Of uctlModBusParam)().First().InitModbusParameters()
            Catch
                ' No port found: InitComPort has said so already.
            End Try
        End If
        HideButtons()
        tvTopics.SelectedNode = tvTopics.Nodes(0)
        LoadLanguage()
    End Sub

    Private Sub tvTopics_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvTopics.AfterSelect
        devDesc.SelectTopic(tvTopics)
    End Sub

    Private Sub Tm_PollDevice_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tm_PollDevice.Tick
        g_ModBusDevDesc.PollDevice()
    End Sub

    Private Sub Tm_WriteValues_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tm_WriteValues.Tick
        g_ModBusDevDesc.WriteValues()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Tm_PollDevice.Stop()
        Tm_WriteValues.Stop()
        SerialPort1.Close()
    End Sub

    Private Sub mnuSaveParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveParams.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not g_ModBusDevDesc.SaveParameters(SaveFileDialog1.FileName) Then
            MsgBox("Die Parameter konnten nicht gespeichert werden!")
        End If
    End Sub

    Private Sub mnuLoadParams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadParams.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not g_ModBusDevDesc.LoadParameters(OpenFileDialog1.FileName) Then
            MsgBox("Die Datei enthält keine Parameter!")
        End If
    End Sub

    Public Sub StopReadDevice()
        g_ModBusDevDesc.StopReadDevice()
    End Sub

    Public Sub HandleParamButton(ByVal b As Boolean)
        btWriteParams.Enabled = b
    End Sub

    Public Sub HandleValueButton(ByVal b As Boolean)
        btWriteValues.Enabled = b
    End Sub

    Public Sub ShowButtons()
        master = Modbus.Device.ModbusSerialMaster.CreateRtu(SerialPort1)
        SetButtonsVisible(True)
    End Sub

    Public Sub HideButtons()
        SetButtonsVisible(False)
    End Sub

    Private Sub SetButtonsVisible(ByVal b As Boolean)
        btRead1.Visible = b
        cbMonitor.Visible = b
        btWriteParams.Visible = b
        btWriteValues.Visible = b
        ProgressBar1.Visible = b
    End Sub

End Class
