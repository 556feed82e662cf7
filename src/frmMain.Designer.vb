<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.tvTopics = New System.Windows.Forms.TreeView()
        Me.pnlCommon = New System.Windows.Forms.Panel()
        Me.uctlModBusButtons1 = New LorraBex.uctlModBusButtons()
        Me.txtNextAddressDebug = New System.Windows.Forms.TextBox()
        Me.utfComStatus = New LorraBex.UserTextField()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Tm_PollDevice = New System.Windows.Forms.Timer(Me.components)
        Me.Tm_WriteValues = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveParams = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLoadParams = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlCommon.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 130)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.tvTopics)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Size = New System.Drawing.Size(984, 532)
        Me.SplitContainer1.SplitterDistance = 220
        Me.SplitContainer1.TabIndex = 1
        '
        'tvTopics
        '
        Me.tvTopics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvTopics.HideSelection = False
        Me.tvTopics.LabelEdit = False
        Me.tvTopics.Location = New System.Drawing.Point(0, 0)
        Me.tvTopics.Name = "tvTopics"
        Me.tvTopics.Size = New System.Drawing.Size(220, 532)
        Me.tvTopics.TabIndex = 0
        '
        'pnlCommon
        '
        Me.pnlCommon.Controls.Add(Me.uctlModBusButtons1)
        Me.pnlCommon.Controls.Add(Me.txtNextAddressDebug)
        Me.pnlCommon.Controls.Add(Me.utfComStatus)
        Me.pnlCommon.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCommon.Location = New System.Drawing.Point(0, 0)
        Me.pnlCommon.Name = "pnlCommon"
        Me.pnlCommon.Size = New System.Drawing.Size(984, 130)
        Me.pnlCommon.TabIndex = 0
        '
        'uctlModBusButtons1
        '
        Me.uctlModBusButtons1.Location = New System.Drawing.Point(620, 0)
        Me.uctlModBusButtons1.Name = "uctlModBusButtons1"
        Me.uctlModBusButtons1.Size = New System.Drawing.Size(203, 126)
        Me.uctlModBusButtons1.TabIndex = 1
        '
        'txtNextAddressDebug
        '
        Me.txtNextAddressDebug.Location = New System.Drawing.Point(840, 8)
        Me.txtNextAddressDebug.Name = "txtNextAddressDebug"
        Me.txtNextAddressDebug.Size = New System.Drawing.Size(60, 20)
        Me.txtNextAddressDebug.TabIndex = 2
        Me.txtNextAddressDebug.Visible = False
        '
        'utfComStatus
        '
        Me.utfComStatus.Location = New System.Drawing.Point(840, 40)
        Me.utfComStatus.Name = "utfComStatus"
        Me.utfComStatus.Size = New System.Drawing.Size(10, 10)
        Me.utfComStatus.TabIndex = 3
        Me.utfComStatus.Visible = False
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        Me.SerialPort1.Parity = System.IO.Ports.Parity.Even
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 2
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveParams, Me.mnuLoadParams})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "Datei"
        '
        'mnuSaveParams
        '
        Me.mnuSaveParams.Name = "mnuSaveParams"
        Me.mnuSaveParams.Text = "Parameter speichern..."
        '
        'mnuLoadParams
        '
        Me.mnuLoadParams.Name = "mnuLoadParams"
        Me.mnuLoadParams.Text = "Parameter laden..."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xml"
        Me.SaveFileDialog1.Filter = "XML-Dateien (*.xml)|*.xml"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "XML-Dateien (*.xml)|*.xml"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.pnlCommon)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "LorraBex"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlCommon.ResumeLayout(False)
        Me.pnlCommon.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tvTopics As System.Windows.Forms.TreeView
    Friend WithEvents pnlCommon As System.Windows.Forms.Panel
    Friend WithEvents uctlModBusButtons1 As LorraBex.uctlModBusButtons
    Friend WithEvents txtNextAddressDebug As System.Windows.Forms.TextBox
    Friend WithEvents utfComStatus As LorraBex.UserTextField
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Tm_PollDevice As System.Windows.Forms.Timer
    Friend WithEvents Tm_WriteValues As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveParams As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLoadParams As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
