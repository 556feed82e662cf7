''' <summary>
''' The main window: topic tree left, topic panels right, port settings and device buttons on top.
''' The rest of the program talks to its default instance (frmMain.X).
''' </summary>
Public Class frmMain

    ' The device buttons live in uctlModBusButtons1; the callers reach them under these names.
    Friend ReadOnly Property btRead1 As Button
    Friend ReadOnly Property cbMonitor As CheckBox
    Friend ReadOnly Property btWriteParams As Button
    Friend ReadOnly Property btWriteValues As Button
    Friend ReadOnly Property ProgressBar1 As ProgressBar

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
        HideButtons()
    End Sub

    Public Sub HandleParamButton(ByVal b As Boolean)
        btWriteParams.Enabled = b
    End Sub

    Public Sub HandleValueButton(ByVal b As Boolean)
        btWriteValues.Enabled = b
    End Sub

    Public Sub ShowButtons()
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
