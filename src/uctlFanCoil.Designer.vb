<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlFanCoil
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel()
        Me.lblConfigurationHeader = New System.Windows.Forms.Label()
        Me.pnlConfiguration = New System.Windows.Forms.Panel()
        Me.pnlInputHeader = New System.Windows.Forms.Panel()
        Me.lblInputHeader = New System.Windows.Forms.Label()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.pnlOutputHeader = New System.Windows.Forms.Panel()
        Me.lblOutputHeader = New System.Windows.Forms.Label()
        Me.pnlOutput = New System.Windows.Forms.Panel()
        Me.lblFanStages = New System.Windows.Forms.Label()
        Me.cbFanStages = New System.Windows.Forms.ComboBox()
        Me.lblLowestFanStage = New System.Windows.Forms.Label()
        Me.cbLowestFanStage = New System.Windows.Forms.ComboBox()
        Me.lblStageReset = New System.Windows.Forms.Label()
        Me.cbStageReset = New System.Windows.Forms.ComboBox()
        Me.lblShowFan = New System.Windows.Forms.Label()
        Me.cbShowFan = New System.Windows.Forms.ComboBox()
        Me.lblShowStageAuto = New System.Windows.Forms.Label()
        Me.cbShowStageAuto = New System.Windows.Forms.ComboBox()
        Me.lblStageIn = New System.Windows.Forms.Label()
        Me.cbStageIn = New System.Windows.Forms.ComboBox()
        Me.lblLockFanIn = New System.Windows.Forms.Label()
        Me.cbLockFanIn = New System.Windows.Forms.ComboBox()
        Me.lblStageOut = New System.Windows.Forms.Label()
        Me.lblStageOutValue = New System.Windows.Forms.Label()
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlOutputHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.pnlOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 1
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlp.Controls.Add(Me.pnlConfigurationHeader, 0, 1)
        Me.tlp.Controls.Add(Me.pnlConfiguration, 0, 2)
        Me.tlp.Controls.Add(Me.pnlInputHeader, 0, 3)
        Me.tlp.Controls.Add(Me.pnlInput, 0, 4)
        Me.tlp.Controls.Add(Me.pnlOutputHeader, 0, 5)
        Me.tlp.Controls.Add(Me.pnlOutput, 0, 6)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlp.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 7
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 457)
        Me.tlp.TabIndex = 0
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeader)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(3, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "+Lüfter"
        '
        'pnlConfigurationHeader
        '
        Me.pnlConfigurationHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlConfigurationHeader.Controls.Add(Me.lblConfigurationHeader)
        Me.pnlConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfigurationHeader.Name = "pnlConfigurationHeader"
        Me.pnlConfigurationHeader.TabIndex = 0
        '
        'lblConfigurationHeader
        '
        Me.lblConfigurationHeader.AutoSize = True
        Me.lblConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblConfigurationHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigurationHeader.Name = "lblConfigurationHeader"
        Me.lblConfigurationHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblConfigurationHeader.TabIndex = 0
        Me.lblConfigurationHeader.Text = "++Konfigurationsregister"
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.Controls.Add(Me.lblFanStages)
        Me.pnlConfiguration.Controls.Add(Me.cbFanStages)
        Me.pnlConfiguration.Controls.Add(Me.lblLowestFanStage)
        Me.pnlConfiguration.Controls.Add(Me.cbLowestFanStage)
        Me.pnlConfiguration.Controls.Add(Me.lblStageReset)
        Me.pnlConfiguration.Controls.Add(Me.cbStageReset)
        Me.pnlConfiguration.Controls.Add(Me.lblShowFan)
        Me.pnlConfiguration.Controls.Add(Me.cbShowFan)
        Me.pnlConfiguration.Controls.Add(Me.lblShowStageAuto)
        Me.pnlConfiguration.Controls.Add(Me.cbShowStageAuto)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.TabIndex = 0
        '
        'pnlInputHeader
        '
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Name = "pnlInputHeader"
        Me.pnlInputHeader.TabIndex = 0
        '
        'lblInputHeader
        '
        Me.lblInputHeader.AutoSize = True
        Me.lblInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputHeader.Name = "lblInputHeader"
        Me.lblInputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblInputHeader.TabIndex = 0
        Me.lblInputHeader.Text = "++Eingangsregister"
        '
        'pnlInput
        '
        Me.pnlInput.Controls.Add(Me.lblStageIn)
        Me.pnlInput.Controls.Add(Me.cbStageIn)
        Me.pnlInput.Controls.Add(Me.lblLockFanIn)
        Me.pnlInput.Controls.Add(Me.cbLockFanIn)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.TabIndex = 0
        '
        'pnlOutputHeader
        '
        Me.pnlOutputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlOutputHeader.Controls.Add(Me.lblOutputHeader)
        Me.pnlOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputHeader.Name = "pnlOutputHeader"
        Me.pnlOutputHeader.TabIndex = 0
        '
        'lblOutputHeader
        '
        Me.lblOutputHeader.AutoSize = True
        Me.lblOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputHeader.Name = "lblOutputHeader"
        Me.lblOutputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblOutputHeader.TabIndex = 0
        Me.lblOutputHeader.Text = "++Ausgangsregister"
        '
        'pnlOutput
        '
        Me.pnlOutput.Controls.Add(Me.lblStageOut)
        Me.pnlOutput.Controls.Add(Me.lblStageOutValue)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.TabIndex = 0
        '
        'lblFanStages
        '
        Me.lblFanStages.AutoSize = True
        Me.lblFanStages.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStages.Location = New System.Drawing.Point(13, 15)
        Me.lblFanStages.Name = "lblFanStages"
        Me.lblFanStages.TabIndex = 1
        Me.lblFanStages.Text = "Anzahl Lüfterstufen"
        '
        'cbFanStages
        '
        Me.cbFanStages.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFanStages.FormattingEnabled = True
        Me.cbFanStages.Items.AddRange(New Object() {"keine", "1 Stufe", "2 Stufen", "3 Stufen"})
        Me.cbFanStages.Location = New System.Drawing.Point(211, 12)
        Me.cbFanStages.Name = "cbFanStages"
        Me.cbFanStages.Size = New System.Drawing.Size(133, 21)
        Me.cbFanStages.TabIndex = 2
        '
        'lblLowestFanStage
        '
        Me.lblLowestFanStage.AutoSize = True
        Me.lblLowestFanStage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowestFanStage.Location = New System.Drawing.Point(13, 42)
        Me.lblLowestFanStage.Name = "lblLowestFanStage"
        Me.lblLowestFanStage.TabIndex = 3
        Me.lblLowestFanStage.Text = "Niedrigste Lüfterstufe"
        '
        'cbLowestFanStage
        '
        Me.cbLowestFanStage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLowestFanStage.FormattingEnabled = True
        Me.cbLowestFanStage.Items.AddRange(New Object() {"Aus", "Stufe 1", "Stufe 2", "Stufe 3"})
        Me.cbLowestFanStage.Location = New System.Drawing.Point(211, 39)
        Me.cbLowestFanStage.Name = "cbLowestFanStage"
        Me.cbLowestFanStage.Size = New System.Drawing.Size(133, 21)
        Me.cbLowestFanStage.TabIndex = 4
        '
        'lblStageReset
        '
        Me.lblStageReset.AutoSize = True
        Me.lblStageReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStageReset.Location = New System.Drawing.Point(13, 69)
        Me.lblStageReset.Name = "lblStageReset"
        Me.lblStageReset.TabIndex = 5
        Me.lblStageReset.Text = "Lüfterstufe nach Reset"
        '
        'cbStageReset
        '
        Me.cbStageReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStageReset.FormattingEnabled = True
        Me.cbStageReset.Items.AddRange(New Object() {"Aus", "Stufe 1", "Stufe 2", "Stufe 3", "Auto"})
        Me.cbStageReset.Location = New System.Drawing.Point(211, 66)
        Me.cbStageReset.Name = "cbStageReset"
        Me.cbStageReset.Size = New System.Drawing.Size(133, 21)
        Me.cbStageReset.TabIndex = 6
        '
        'lblShowFan
        '
        Me.lblShowFan.AutoSize = True
        Me.lblShowFan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowFan.Location = New System.Drawing.Point(13, 96)
        Me.lblShowFan.Name = "lblShowFan"
        Me.lblShowFan.TabIndex = 7
        Me.lblShowFan.Text = "Lüfterstufe anzeigen"
        '
        'cbShowFan
        '
        Me.cbShowFan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowFan.FormattingEnabled = True
        Me.cbShowFan.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowFan.Location = New System.Drawing.Point(211, 93)
        Me.cbShowFan.Name = "cbShowFan"
        Me.cbShowFan.Size = New System.Drawing.Size(133, 21)
        Me.cbShowFan.TabIndex = 8
        '
        'lblShowStageAuto
        '
        Me.lblShowStageAuto.AutoSize = True
        Me.lblShowStageAuto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowStageAuto.Location = New System.Drawing.Point(13, 123)
        Me.lblShowStageAuto.Name = "lblShowStageAuto"
        Me.lblShowStageAuto.TabIndex = 9
        Me.lblShowStageAuto.Text = "Auto-Stufe anzeigen"
        '
        'cbShowStageAuto
        '
        Me.cbShowStageAuto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowStageAuto.FormattingEnabled = True
        Me.cbShowStageAuto.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowStageAuto.Location = New System.Drawing.Point(211, 120)
        Me.cbShowStageAuto.Name = "cbShowStageAuto"
        Me.cbShowStageAuto.Size = New System.Drawing.Size(133, 21)
        Me.cbShowStageAuto.TabIndex = 10
        '
        'lblStageIn
        '
        Me.lblStageIn.AutoSize = True
        Me.lblStageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStageIn.Location = New System.Drawing.Point(13, 15)
        Me.lblStageIn.Name = "lblStageIn"
        Me.lblStageIn.TabIndex = 11
        Me.lblStageIn.Text = "Vorgabe Lüfterstufe"
        '
        'cbStageIn
        '
        Me.cbStageIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStageIn.FormattingEnabled = True
        Me.cbStageIn.Items.AddRange(New Object() {"Aus", "Stufe 1", "Stufe 2", "Stufe 3", "Auto"})
        Me.cbStageIn.Location = New System.Drawing.Point(211, 12)
        Me.cbStageIn.Name = "cbStageIn"
        Me.cbStageIn.Size = New System.Drawing.Size(133, 21)
        Me.cbStageIn.TabIndex = 12
        '
        'lblLockFanIn
        '
        Me.lblLockFanIn.AutoSize = True
        Me.lblLockFanIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockFanIn.Location = New System.Drawing.Point(13, 42)
        Me.lblLockFanIn.Name = "lblLockFanIn"
        Me.lblLockFanIn.TabIndex = 13
        Me.lblLockFanIn.Text = "Lüftersperre"
        '
        'cbLockFanIn
        '
        Me.cbLockFanIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLockFanIn.FormattingEnabled = True
        Me.cbLockFanIn.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbLockFanIn.Location = New System.Drawing.Point(211, 39)
        Me.cbLockFanIn.Name = "cbLockFanIn"
        Me.cbLockFanIn.Size = New System.Drawing.Size(133, 21)
        Me.cbLockFanIn.TabIndex = 14
        '
        'lblStageOut
        '
        Me.lblStageOut.AutoSize = True
        Me.lblStageOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStageOut.Location = New System.Drawing.Point(13, 15)
        Me.lblStageOut.Name = "lblStageOut"
        Me.lblStageOut.TabIndex = 15
        Me.lblStageOut.Text = "Lüfterstufe"
        '
        'lblStageOutValue
        '
        Me.lblStageOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStageOutValue.AutoSize = True
        Me.lblStageOutValue.Location = New System.Drawing.Point(211, 15)
        Me.lblStageOutValue.Name = "lblStageOutValue"
        Me.lblStageOutValue.TabIndex = 16
        Me.lblStageOutValue.Text = "-"
        '
        'uctlFanCoil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlFanCoil"
        Me.Size = New System.Drawing.Size(654, 590)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.pnlOutputHeader.ResumeLayout(False)
        Me.pnlOutputHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.pnlOutput.ResumeLayout(False)
        Me.pnlOutput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents pnlInputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblInputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents pnlOutputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblOutputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents lblFanStages As System.Windows.Forms.Label
    Friend WithEvents cbFanStages As System.Windows.Forms.ComboBox
    Friend WithEvents lblLowestFanStage As System.Windows.Forms.Label
    Friend WithEvents cbLowestFanStage As System.Windows.Forms.ComboBox
    Friend WithEvents lblStageReset As System.Windows.Forms.Label
    Friend WithEvents cbStageReset As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowFan As System.Windows.Forms.Label
    Friend WithEvents cbShowFan As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowStageAuto As System.Windows.Forms.Label
    Friend WithEvents cbShowStageAuto As System.Windows.Forms.ComboBox
    Friend WithEvents lblStageIn As System.Windows.Forms.Label
    Friend WithEvents cbStageIn As System.Windows.Forms.ComboBox
    Friend WithEvents lblLockFanIn As System.Windows.Forms.Label
    Friend WithEvents cbLockFanIn As System.Windows.Forms.ComboBox
    Friend WithEvents lblStageOut As System.Windows.Forms.Label
    Friend WithEvents lblStageOutValue As System.Windows.Forms.Label
End Class
