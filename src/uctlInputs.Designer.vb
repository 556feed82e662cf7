<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlInputs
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
        Me.lblInputFunction1 = New System.Windows.Forms.Label()
        Me.cbInputFunction1 = New System.Windows.Forms.ComboBox()
        Me.lblInputFunction2 = New System.Windows.Forms.Label()
        Me.cbInputFunction2 = New System.Windows.Forms.ComboBox()
        Me.lblInputFunction3 = New System.Windows.Forms.Label()
        Me.cbInputFunction3 = New System.Windows.Forms.ComboBox()
        Me.lblInputFunction4 = New System.Windows.Forms.Label()
        Me.cbInputFunction4 = New System.Windows.Forms.ComboBox()
        Me.lblInputMode1 = New System.Windows.Forms.Label()
        Me.cbInputMode1 = New System.Windows.Forms.ComboBox()
        Me.lblInputMode2 = New System.Windows.Forms.Label()
        Me.cbInputMode2 = New System.Windows.Forms.ComboBox()
        Me.lblInputMode3 = New System.Windows.Forms.Label()
        Me.cbInputMode3 = New System.Windows.Forms.ComboBox()
        Me.lblInputMode4 = New System.Windows.Forms.Label()
        Me.cbInputMode4 = New System.Windows.Forms.ComboBox()
        Me.lblInput1Out = New System.Windows.Forms.Label()
        Me.lblInput1OutState = New System.Windows.Forms.Label()
        Me.lblInput2Out = New System.Windows.Forms.Label()
        Me.lblInput2OutState = New System.Windows.Forms.Label()
        Me.lblInput3Out = New System.Windows.Forms.Label()
        Me.lblInput3OutState = New System.Windows.Forms.Label()
        Me.lblInput4Out = New System.Windows.Forms.Label()
        Me.lblInput4OutState = New System.Windows.Forms.Label()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 518)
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
        Me.lblHeader.Text = "+Eingänge"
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
        Me.pnlConfiguration.Controls.Add(Me.lblInputFunction1)
        Me.pnlConfiguration.Controls.Add(Me.cbInputFunction1)
        Me.pnlConfiguration.Controls.Add(Me.lblInputFunction2)
        Me.pnlConfiguration.Controls.Add(Me.cbInputFunction2)
        Me.pnlConfiguration.Controls.Add(Me.lblInputFunction3)
        Me.pnlConfiguration.Controls.Add(Me.cbInputFunction3)
        Me.pnlConfiguration.Controls.Add(Me.lblInputFunction4)
        Me.pnlConfiguration.Controls.Add(Me.cbInputFunction4)
        Me.pnlConfiguration.Controls.Add(Me.lblInputMode1)
        Me.pnlConfiguration.Controls.Add(Me.cbInputMode1)
        Me.pnlConfiguration.Controls.Add(Me.lblInputMode2)
        Me.pnlConfiguration.Controls.Add(Me.cbInputMode2)
        Me.pnlConfiguration.Controls.Add(Me.lblInputMode3)
        Me.pnlConfiguration.Controls.Add(Me.cbInputMode3)
        Me.pnlConfiguration.Controls.Add(Me.lblInputMode4)
        Me.pnlConfiguration.Controls.Add(Me.cbInputMode4)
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
        Me.pnlInputHeader.Visible = False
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
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.TabIndex = 0
        Me.pnlInput.Visible = False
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
        Me.pnlOutput.Controls.Add(Me.lblInput1Out)
        Me.pnlOutput.Controls.Add(Me.lblInput1OutState)
        Me.pnlOutput.Controls.Add(Me.lblInput2Out)
        Me.pnlOutput.Controls.Add(Me.lblInput2OutState)
        Me.pnlOutput.Controls.Add(Me.lblInput3Out)
        Me.pnlOutput.Controls.Add(Me.lblInput3OutState)
        Me.pnlOutput.Controls.Add(Me.lblInput4Out)
        Me.pnlOutput.Controls.Add(Me.lblInput4OutState)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.TabIndex = 0
        '
        'lblInputFunction1
        '
        Me.lblInputFunction1.AutoSize = True
        Me.lblInputFunction1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFunction1.Location = New System.Drawing.Point(13, 15)
        Me.lblInputFunction1.Name = "lblInputFunction1"
        Me.lblInputFunction1.TabIndex = 1
        Me.lblInputFunction1.Text = "Funktion Eingang 1"
        '
        'cbInputFunction1
        '
        Me.cbInputFunction1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputFunction1.FormattingEnabled = True
        Me.cbInputFunction1.Items.AddRange(New Object() {"-/-", "Fensterkontakt", "Taupunktwächter", "Störmeldung", "Präsenzmelder", "Umschaltung Heizen/Kühlen"})
        Me.cbInputFunction1.Location = New System.Drawing.Point(211, 12)
        Me.cbInputFunction1.Name = "cbInputFunction1"
        Me.cbInputFunction1.Size = New System.Drawing.Size(133, 21)
        Me.cbInputFunction1.TabIndex = 2
        '
        'lblInputFunction2
        '
        Me.lblInputFunction2.AutoSize = True
        Me.lblInputFunction2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFunction2.Location = New System.Drawing.Point(13, 42)
        Me.lblInputFunction2.Name = "lblInputFunction2"
        Me.lblInputFunction2.TabIndex = 3
        Me.lblInputFunction2.Text = "Funktion Eingang 2"
        '
        'cbInputFunction2
        '
        Me.cbInputFunction2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputFunction2.FormattingEnabled = True
        Me.cbInputFunction2.Items.AddRange(New Object() {"-/-", "Fensterkontakt", "Taupunktwächter", "Störmeldung", "Präsenzmelder", "Umschaltung Heizen/Kühlen"})
        Me.cbInputFunction2.Location = New System.Drawing.Point(211, 39)
        Me.cbInputFunction2.Name = "cbInputFunction2"
        Me.cbInputFunction2.Size = New System.Drawing.Size(133, 21)
        Me.cbInputFunction2.TabIndex = 4
        '
        'lblInputFunction3
        '
        Me.lblInputFunction3.AutoSize = True
        Me.lblInputFunction3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFunction3.Location = New System.Drawing.Point(13, 69)
        Me.lblInputFunction3.Name = "lblInputFunction3"
        Me.lblInputFunction3.TabIndex = 5
        Me.lblInputFunction3.Text = "Funktion Eingang 3"
        '
        'cbInputFunction3
        '
        Me.cbInputFunction3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputFunction3.FormattingEnabled = True
        Me.cbInputFunction3.Items.AddRange(New Object() {"-/-", "Fensterkontakt", "Taupunktwächter", "Störmeldung", "Präsenzmelder", "Umschaltung Heizen/Kühlen"})
        Me.cbInputFunction3.Location = New System.Drawing.Point(211, 66)
        Me.cbInputFunction3.Name = "cbInputFunction3"
        Me.cbInputFunction3.Size = New System.Drawing.Size(133, 21)
        Me.cbInputFunction3.TabIndex = 6
        '
        'lblInputFunction4
        '
        Me.lblInputFunction4.AutoSize = True
        Me.lblInputFunction4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputFunction4.Location = New System.Drawing.Point(13, 96)
        Me.lblInputFunction4.Name = "lblInputFunction4"
        Me.lblInputFunction4.TabIndex = 7
        Me.lblInputFunction4.Text = "Funktion Eingang 4"
        '
        'cbInputFunction4
        '
        Me.cbInputFunction4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputFunction4.FormattingEnabled = True
        Me.cbInputFunction4.Items.AddRange(New Object() {"-/-", "Fensterkontakt", "Taupunktwächter", "Störmeldung", "Präsenzmelder", "Umschaltung Heizen/Kühlen"})
        Me.cbInputFunction4.Location = New System.Drawing.Point(211, 93)
        Me.cbInputFunction4.Name = "cbInputFunction4"
        Me.cbInputFunction4.Size = New System.Drawing.Size(133, 21)
        Me.cbInputFunction4.TabIndex = 8
        '
        'lblInputMode1
        '
        Me.lblInputMode1.AutoSize = True
        Me.lblInputMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMode1.Location = New System.Drawing.Point(13, 123)
        Me.lblInputMode1.Name = "lblInputMode1"
        Me.lblInputMode1.TabIndex = 9
        Me.lblInputMode1.Text = "Modus Eingang 1"
        '
        'cbInputMode1
        '
        Me.cbInputMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputMode1.FormattingEnabled = True
        Me.cbInputMode1.Items.AddRange(New Object() {"Schließer", "Öffner"})
        Me.cbInputMode1.Location = New System.Drawing.Point(211, 120)
        Me.cbInputMode1.Name = "cbInputMode1"
        Me.cbInputMode1.Size = New System.Drawing.Size(133, 21)
        Me.cbInputMode1.TabIndex = 10
        '
        'lblInputMode2
        '
        Me.lblInputMode2.AutoSize = True
        Me.lblInputMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMode2.Location = New System.Drawing.Point(13, 150)
        Me.lblInputMode2.Name = "lblInputMode2"
        Me.lblInputMode2.TabIndex = 11
        Me.lblInputMode2.Text = "Modus Eingang 2"
        '
        'cbInputMode2
        '
        Me.cbInputMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputMode2.FormattingEnabled = True
        Me.cbInputMode2.Items.AddRange(New Object() {"Schließer", "Öffner"})
        Me.cbInputMode2.Location = New System.Drawing.Point(211, 147)
        Me.cbInputMode2.Name = "cbInputMode2"
        Me.cbInputMode2.Size = New System.Drawing.Size(133, 21)
        Me.cbInputMode2.TabIndex = 12
        '
        'lblInputMode3
        '
        Me.lblInputMode3.AutoSize = True
        Me.lblInputMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMode3.Location = New System.Drawing.Point(13, 177)
        Me.lblInputMode3.Name = "lblInputMode3"
        Me.lblInputMode3.TabIndex = 13
        Me.lblInputMode3.Text = "Modus Eingang 3"
        '
        'cbInputMode3
        '
        Me.cbInputMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputMode3.FormattingEnabled = True
        Me.cbInputMode3.Items.AddRange(New Object() {"Schließer", "Öffner"})
        Me.cbInputMode3.Location = New System.Drawing.Point(211, 174)
        Me.cbInputMode3.Name = "cbInputMode3"
        Me.cbInputMode3.Size = New System.Drawing.Size(133, 21)
        Me.cbInputMode3.TabIndex = 14
        '
        'lblInputMode4
        '
        Me.lblInputMode4.AutoSize = True
        Me.lblInputMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMode4.Location = New System.Drawing.Point(13, 204)
        Me.lblInputMode4.Name = "lblInputMode4"
        Me.lblInputMode4.TabIndex = 15
        Me.lblInputMode4.Text = "Modus Eingang 4"
        '
        'cbInputMode4
        '
        Me.cbInputMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInputMode4.FormattingEnabled = True
        Me.cbInputMode4.Items.AddRange(New Object() {"Schließer", "Öffner"})
        Me.cbInputMode4.Location = New System.Drawing.Point(211, 201)
        Me.cbInputMode4.Name = "cbInputMode4"
        Me.cbInputMode4.Size = New System.Drawing.Size(133, 21)
        Me.cbInputMode4.TabIndex = 16
        '
        'lblInput1Out
        '
        Me.lblInput1Out.AutoSize = True
        Me.lblInput1Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput1Out.Location = New System.Drawing.Point(13, 15)
        Me.lblInput1Out.Name = "lblInput1Out"
        Me.lblInput1Out.TabIndex = 17
        Me.lblInput1Out.Text = "Zustand Eingang 1"
        '
        'lblInput1OutState
        '
        Me.lblInput1OutState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput1OutState.AutoSize = True
        Me.lblInput1OutState.Location = New System.Drawing.Point(211, 15)
        Me.lblInput1OutState.Name = "lblInput1OutState"
        Me.lblInput1OutState.TabIndex = 18
        Me.lblInput1OutState.Text = "-"
        '
        'lblInput2Out
        '
        Me.lblInput2Out.AutoSize = True
        Me.lblInput2Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput2Out.Location = New System.Drawing.Point(13, 42)
        Me.lblInput2Out.Name = "lblInput2Out"
        Me.lblInput2Out.TabIndex = 19
        Me.lblInput2Out.Text = "Zustand Eingang 2"
        '
        'lblInput2OutState
        '
        Me.lblInput2OutState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput2OutState.AutoSize = True
        Me.lblInput2OutState.Location = New System.Drawing.Point(211, 42)
        Me.lblInput2OutState.Name = "lblInput2OutState"
        Me.lblInput2OutState.TabIndex = 20
        Me.lblInput2OutState.Text = "-"
        '
        'lblInput3Out
        '
        Me.lblInput3Out.AutoSize = True
        Me.lblInput3Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput3Out.Location = New System.Drawing.Point(13, 69)
        Me.lblInput3Out.Name = "lblInput3Out"
        Me.lblInput3Out.TabIndex = 21
        Me.lblInput3Out.Text = "Zustand Eingang 3"
        '
        'lblInput3OutState
        '
        Me.lblInput3OutState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput3OutState.AutoSize = True
        Me.lblInput3OutState.Location = New System.Drawing.Point(211, 69)
        Me.lblInput3OutState.Name = "lblInput3OutState"
        Me.lblInput3OutState.TabIndex = 22
        Me.lblInput3OutState.Text = "-"
        '
        'lblInput4Out
        '
        Me.lblInput4Out.AutoSize = True
        Me.lblInput4Out.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput4Out.Location = New System.Drawing.Point(13, 96)
        Me.lblInput4Out.Name = "lblInput4Out"
        Me.lblInput4Out.TabIndex = 23
        Me.lblInput4Out.Text = "Zustand Eingang 4"
        '
        'lblInput4OutState
        '
        Me.lblInput4OutState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput4OutState.AutoSize = True
        Me.lblInput4OutState.Location = New System.Drawing.Point(211, 96)
        Me.lblInput4OutState.Name = "lblInput4OutState"
        Me.lblInput4OutState.TabIndex = 24
        Me.lblInput4OutState.Text = "-"
        '
        'uctlInputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlInputs"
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
    Friend WithEvents lblInputFunction1 As System.Windows.Forms.Label
    Friend WithEvents cbInputFunction1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputFunction2 As System.Windows.Forms.Label
    Friend WithEvents cbInputFunction2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputFunction3 As System.Windows.Forms.Label
    Friend WithEvents cbInputFunction3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputFunction4 As System.Windows.Forms.Label
    Friend WithEvents cbInputFunction4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputMode1 As System.Windows.Forms.Label
    Friend WithEvents cbInputMode1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputMode2 As System.Windows.Forms.Label
    Friend WithEvents cbInputMode2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputMode3 As System.Windows.Forms.Label
    Friend WithEvents cbInputMode3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInputMode4 As System.Windows.Forms.Label
    Friend WithEvents cbInputMode4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblInput1Out As System.Windows.Forms.Label
    Friend WithEvents lblInput1OutState As System.Windows.Forms.Label
    Friend WithEvents lblInput2Out As System.Windows.Forms.Label
    Friend WithEvents lblInput2OutState As System.Windows.Forms.Label
    Friend WithEvents lblInput3Out As System.Windows.Forms.Label
    Friend WithEvents lblInput3OutState As System.Windows.Forms.Label
    Friend WithEvents lblInput4Out As System.Windows.Forms.Label
    Friend WithEvents lblInput4OutState As System.Windows.Forms.Label
End Class
