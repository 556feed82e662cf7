<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlMessages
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
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.tbMessage1 = New System.Windows.Forms.TextBox()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.tbMessage2 = New System.Windows.Forms.TextBox()
        Me.lblMessage3 = New System.Windows.Forms.Label()
        Me.tbMessage3 = New System.Windows.Forms.TextBox()
        Me.lblMessage4 = New System.Windows.Forms.Label()
        Me.tbMessage4 = New System.Windows.Forms.TextBox()
        Me.lblMessage5 = New System.Windows.Forms.Label()
        Me.tbMessage5 = New System.Windows.Forms.TextBox()
        Me.lblMessage6 = New System.Windows.Forms.Label()
        Me.tbMessage6 = New System.Windows.Forms.TextBox()
        Me.lblMessage7 = New System.Windows.Forms.Label()
        Me.tbMessage7 = New System.Windows.Forms.TextBox()
        Me.lblMessage8 = New System.Windows.Forms.Label()
        Me.tbMessage8 = New System.Windows.Forms.TextBox()
        Me.lblShowMessage = New System.Windows.Forms.Label()
        Me.cbShowMessage = New System.Windows.Forms.ComboBox()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 264.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 428)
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
        Me.lblHeader.Text = "+Meldungen"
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
        Me.pnlConfiguration.Controls.Add(Me.lblMessage1)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage1)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage2)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage2)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage3)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage3)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage4)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage4)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage5)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage5)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage6)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage6)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage7)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage7)
        Me.pnlConfiguration.Controls.Add(Me.lblMessage8)
        Me.pnlConfiguration.Controls.Add(Me.tbMessage8)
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
        Me.pnlInput.Controls.Add(Me.lblShowMessage)
        Me.pnlInput.Controls.Add(Me.cbShowMessage)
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
        Me.pnlOutputHeader.Visible = False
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
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.TabIndex = 0
        Me.pnlOutput.Visible = False
        '
        'lblMessage1
        '
        Me.lblMessage1.AutoSize = True
        Me.lblMessage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(13, 15)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.TabIndex = 1
        Me.lblMessage1.Text = "Meldung 1 (max. 14 Zeichen)"
        '
        'tbMessage1
        '
        Me.tbMessage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage1.Location = New System.Drawing.Point(211, 12)
        Me.tbMessage1.MaxLength = 14
        Me.tbMessage1.Name = "tbMessage1"
        Me.tbMessage1.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage1.TabIndex = 2
        '
        'lblMessage2
        '
        Me.lblMessage2.AutoSize = True
        Me.lblMessage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage2.Location = New System.Drawing.Point(13, 42)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.TabIndex = 3
        Me.lblMessage2.Text = "Meldung 2 (max. 14 Zeichen)"
        '
        'tbMessage2
        '
        Me.tbMessage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage2.Location = New System.Drawing.Point(211, 39)
        Me.tbMessage2.MaxLength = 14
        Me.tbMessage2.Name = "tbMessage2"
        Me.tbMessage2.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage2.TabIndex = 4
        '
        'lblMessage3
        '
        Me.lblMessage3.AutoSize = True
        Me.lblMessage3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage3.Location = New System.Drawing.Point(13, 69)
        Me.lblMessage3.Name = "lblMessage3"
        Me.lblMessage3.TabIndex = 5
        Me.lblMessage3.Text = "Meldung 3 (max. 14 Zeichen)"
        '
        'tbMessage3
        '
        Me.tbMessage3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage3.Location = New System.Drawing.Point(211, 66)
        Me.tbMessage3.MaxLength = 14
        Me.tbMessage3.Name = "tbMessage3"
        Me.tbMessage3.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage3.TabIndex = 6
        '
        'lblMessage4
        '
        Me.lblMessage4.AutoSize = True
        Me.lblMessage4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage4.Location = New System.Drawing.Point(13, 96)
        Me.lblMessage4.Name = "lblMessage4"
        Me.lblMessage4.TabIndex = 7
        Me.lblMessage4.Text = "Meldung 4 (max. 14 Zeichen)"
        '
        'tbMessage4
        '
        Me.tbMessage4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage4.Location = New System.Drawing.Point(211, 93)
        Me.tbMessage4.MaxLength = 14
        Me.tbMessage4.Name = "tbMessage4"
        Me.tbMessage4.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage4.TabIndex = 8
        '
        'lblMessage5
        '
        Me.lblMessage5.AutoSize = True
        Me.lblMessage5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage5.Location = New System.Drawing.Point(13, 123)
        Me.lblMessage5.Name = "lblMessage5"
        Me.lblMessage5.TabIndex = 9
        Me.lblMessage5.Text = "Meldung 5 (max. 14 Zeichen)"
        '
        'tbMessage5
        '
        Me.tbMessage5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage5.Location = New System.Drawing.Point(211, 120)
        Me.tbMessage5.MaxLength = 14
        Me.tbMessage5.Name = "tbMessage5"
        Me.tbMessage5.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage5.TabIndex = 10
        '
        'lblMessage6
        '
        Me.lblMessage6.AutoSize = True
        Me.lblMessage6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage6.Location = New System.Drawing.Point(13, 150)
        Me.lblMessage6.Name = "lblMessage6"
        Me.lblMessage6.TabIndex = 11
        Me.lblMessage6.Text = "Meldung 6 (max. 14 Zeichen)"
        '
        'tbMessage6
        '
        Me.tbMessage6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage6.Location = New System.Drawing.Point(211, 147)
        Me.tbMessage6.MaxLength = 14
        Me.tbMessage6.Name = "tbMessage6"
        Me.tbMessage6.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage6.TabIndex = 12
        '
        'lblMessage7
        '
        Me.lblMessage7.AutoSize = True
        Me.lblMessage7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage7.Location = New System.Drawing.Point(13, 177)
        Me.lblMessage7.Name = "lblMessage7"
        Me.lblMessage7.TabIndex = 13
        Me.lblMessage7.Text = "Meldung 7 (max. 14 Zeichen)"
        '
        'tbMessage7
        '
        Me.tbMessage7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage7.Location = New System.Drawing.Point(211, 174)
        Me.tbMessage7.MaxLength = 14
        Me.tbMessage7.Name = "tbMessage7"
        Me.tbMessage7.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage7.TabIndex = 14
        '
        'lblMessage8
        '
        Me.lblMessage8.AutoSize = True
        Me.lblMessage8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage8.Location = New System.Drawing.Point(13, 204)
        Me.lblMessage8.Name = "lblMessage8"
        Me.lblMessage8.TabIndex = 15
        Me.lblMessage8.Text = "Meldung 8 (max. 14 Zeichen)"
        '
        'tbMessage8
        '
        Me.tbMessage8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMessage8.Location = New System.Drawing.Point(211, 201)
        Me.tbMessage8.MaxLength = 14
        Me.tbMessage8.Name = "tbMessage8"
        Me.tbMessage8.Size = New System.Drawing.Size(133, 21)
        Me.tbMessage8.TabIndex = 16
        '
        'lblShowMessage
        '
        Me.lblShowMessage.AutoSize = True
        Me.lblShowMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowMessage.Location = New System.Drawing.Point(13, 15)
        Me.lblShowMessage.Name = "lblShowMessage"
        Me.lblShowMessage.TabIndex = 17
        Me.lblShowMessage.Text = "Meldung anzeigen"
        '
        'cbShowMessage
        '
        Me.cbShowMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowMessage.FormattingEnabled = True
        Me.cbShowMessage.Items.AddRange(New Object() {"Meldungen ausblenden", "Meldung 1 einblenden", "Meldung 2 einblenden", "Meldung 3 einblenden", "Meldung 4 einblenden", "Meldung 5 einblenden", "Meldung 6 einblenden", "Meldung 7 einblenden", "Meldung 8 einblenden"})
        Me.cbShowMessage.Location = New System.Drawing.Point(211, 12)
        Me.cbShowMessage.Name = "cbShowMessage"
        Me.cbShowMessage.Size = New System.Drawing.Size(133, 21)
        Me.cbShowMessage.TabIndex = 18
        '
        'uctlMessages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlMessages"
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
    Friend WithEvents lblMessage1 As System.Windows.Forms.Label
    Friend WithEvents tbMessage1 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage2 As System.Windows.Forms.Label
    Friend WithEvents tbMessage2 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage3 As System.Windows.Forms.Label
    Friend WithEvents tbMessage3 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage4 As System.Windows.Forms.Label
    Friend WithEvents tbMessage4 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage5 As System.Windows.Forms.Label
    Friend WithEvents tbMessage5 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage6 As System.Windows.Forms.Label
    Friend WithEvents tbMessage6 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage7 As System.Windows.Forms.Label
    Friend WithEvents tbMessage7 As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage8 As System.Windows.Forms.Label
    Friend WithEvents tbMessage8 As System.Windows.Forms.TextBox
    Friend WithEvents lblShowMessage As System.Windows.Forms.Label
    Friend WithEvents cbShowMessage As System.Windows.Forms.ComboBox
End Class
