<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlOccupancy
    Inherits System.Windows.Forms.UserControl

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
        Me.tlp = New System.Windows.Forms.TableLayoutPanel
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblHeaderOccup = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.nudOccupBypass = New System.Windows.Forms.NumericUpDown
        Me.lblOccupBypass = New System.Windows.Forms.Label
        Me.cbOccupReset = New System.Windows.Forms.ComboBox
        Me.lblOccupReset = New System.Windows.Forms.Label
        Me.cbShowOccup = New System.Windows.Forms.ComboBox
        Me.lblShowOccup = New System.Windows.Forms.Label
        Me.nudOccupLoweringValue = New System.Windows.Forms.NumericUpDown
        Me.lblOccupLoweringValue = New System.Windows.Forms.Label
        Me.cbUseSetpOffsAtUnoccupiedMode = New System.Windows.Forms.ComboBox
        Me.lblUseSetpOffsAtUnoccupiedMode = New System.Windows.Forms.Label
        Me.pnlInputHeader = New System.Windows.Forms.Panel
        Me.lblInputHeader = New System.Windows.Forms.Label
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.cbOccupIn = New System.Windows.Forms.ComboBox
        Me.lblOccupIn = New System.Windows.Forms.Label
        Me.nudTriggerLoweringDelay = New System.Windows.Forms.NumericUpDown
        Me.lblTriggerLoweringDelay = New System.Windows.Forms.Label
        Me.cbLockOccup = New System.Windows.Forms.ComboBox
        Me.lblLockOccup = New System.Windows.Forms.Label
        Me.pnlOutputHeader = New System.Windows.Forms.Panel
        Me.lblOutputHeader = New System.Windows.Forms.Label
        Me.pnlOutput = New System.Windows.Forms.Panel
        Me.lblOccupOutValue = New System.Windows.Forms.Label
        Me.lblOccupOut = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        CType(Me.nudOccupBypass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOccupLoweringValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.nudTriggerLoweringDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputHeader.SuspendLayout()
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
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 7
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 481)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblHeaderOccup)
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblHeaderOccup
        '
        Me.lblHeaderOccup.AutoSize = True
        Me.lblHeaderOccup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderOccup.ForeColor = System.Drawing.Color.White
        Me.lblHeaderOccup.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderOccup.Name = "lblHeaderOccup"
        Me.lblHeaderOccup.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderOccup.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderOccup.Text = "+Präsenz"
        '
        'pnlConfigurationHeader
        '
        Me.pnlConfigurationHeader.Controls.Add(Me.lblConfigurationHeader)
        Me.pnlConfigurationHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfigurationHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfigurationHeader.Name = "pnlConfigurationHeader"
        Me.pnlConfigurationHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblConfigurationHeader
        '
        Me.lblConfigurationHeader.AutoSize = True
        Me.lblConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblConfigurationHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigurationHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblConfigurationHeader.Name = "lblConfigurationHeader"
        Me.lblConfigurationHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblConfigurationHeader.Size = New System.Drawing.Size(181, 21)
        Me.lblConfigurationHeader.Text = "++Konfigurationsregister"
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.Controls.Add(Me.nudOccupBypass)
        Me.pnlConfiguration.Controls.Add(Me.lblOccupBypass)
        Me.pnlConfiguration.Controls.Add(Me.cbOccupReset)
        Me.pnlConfiguration.Controls.Add(Me.lblOccupReset)
        Me.pnlConfiguration.Controls.Add(Me.cbShowOccup)
        Me.pnlConfiguration.Controls.Add(Me.lblShowOccup)
        Me.pnlConfiguration.Controls.Add(Me.nudOccupLoweringValue)
        Me.pnlConfiguration.Controls.Add(Me.lblOccupLoweringValue)
        Me.pnlConfiguration.Controls.Add(Me.cbUseSetpOffsAtUnoccupiedMode)
        Me.pnlConfiguration.Controls.Add(Me.lblUseSetpOffsAtUnoccupiedMode)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 100)
        '
        'nudOccupBypass
        '
        Me.nudOccupBypass.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOccupBypass.Location = New System.Drawing.Point(211, 12)
        Me.nudOccupBypass.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudOccupBypass.Name = "nudOccupBypass"
        Me.nudOccupBypass.Size = New System.Drawing.Size(65, 21)
        Me.nudOccupBypass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOccupBypass
        '
        Me.lblOccupBypass.AutoSize = True
        Me.lblOccupBypass.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupBypass.Location = New System.Drawing.Point(13, 15)
        Me.lblOccupBypass.Name = "lblOccupBypass"
        Me.lblOccupBypass.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupBypass.Text = "Präsenz-Bypass"
        '
        'cbOccupReset
        '
        Me.cbOccupReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOccupReset.FormattingEnabled = True
        Me.cbOccupReset.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbOccupReset.Location = New System.Drawing.Point(211, 39)
        Me.cbOccupReset.Name = "cbOccupReset"
        Me.cbOccupReset.Size = New System.Drawing.Size(133, 21)
        '
        'lblOccupReset
        '
        Me.lblOccupReset.AutoSize = True
        Me.lblOccupReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupReset.Location = New System.Drawing.Point(13, 42)
        Me.lblOccupReset.Name = "lblOccupReset"
        Me.lblOccupReset.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupReset.Text = "Präsenz zurücksetzen"
        '
        'cbShowOccup
        '
        Me.cbShowOccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowOccup.FormattingEnabled = True
        Me.cbShowOccup.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowOccup.Location = New System.Drawing.Point(211, 66)
        Me.cbShowOccup.Name = "cbShowOccup"
        Me.cbShowOccup.Size = New System.Drawing.Size(133, 21)
        '
        'lblShowOccup
        '
        Me.lblShowOccup.AutoSize = True
        Me.lblShowOccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowOccup.Location = New System.Drawing.Point(13, 69)
        Me.lblShowOccup.Name = "lblShowOccup"
        Me.lblShowOccup.Size = New System.Drawing.Size(190, 13)
        Me.lblShowOccup.Text = "Anzeige im Display"
        '
        'nudOccupLoweringValue
        '
        Me.nudOccupLoweringValue.DecimalPlaces = 1
        Me.nudOccupLoweringValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOccupLoweringValue.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudOccupLoweringValue.Location = New System.Drawing.Point(211, 93)
        Me.nudOccupLoweringValue.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.nudOccupLoweringValue.Name = "nudOccupLoweringValue"
        Me.nudOccupLoweringValue.Size = New System.Drawing.Size(65, 21)
        Me.nudOccupLoweringValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOccupLoweringValue
        '
        Me.lblOccupLoweringValue.AutoSize = True
        Me.lblOccupLoweringValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupLoweringValue.Location = New System.Drawing.Point(13, 96)
        Me.lblOccupLoweringValue.Name = "lblOccupLoweringValue"
        Me.lblOccupLoweringValue.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupLoweringValue.Text = "Absenkwert"
        '
        'cbUseSetpOffsAtUnoccupiedMode
        '
        Me.cbUseSetpOffsAtUnoccupiedMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUseSetpOffsAtUnoccupiedMode.FormattingEnabled = True
        Me.cbUseSetpOffsAtUnoccupiedMode.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbUseSetpOffsAtUnoccupiedMode.Location = New System.Drawing.Point(211, 120)
        Me.cbUseSetpOffsAtUnoccupiedMode.Name = "cbUseSetpOffsAtUnoccupiedMode"
        Me.cbUseSetpOffsAtUnoccupiedMode.Size = New System.Drawing.Size(133, 21)
        '
        'lblUseSetpOffsAtUnoccupiedMode
        '
        Me.lblUseSetpOffsAtUnoccupiedMode.AutoSize = True
        Me.lblUseSetpOffsAtUnoccupiedMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUseSetpOffsAtUnoccupiedMode.Location = New System.Drawing.Point(13, 123)
        Me.lblUseSetpOffsAtUnoccupiedMode.Name = "lblUseSetpOffsAtUnoccupiedMode"
        Me.lblUseSetpOffsAtUnoccupiedMode.Size = New System.Drawing.Size(190, 13)
        Me.lblUseSetpOffsAtUnoccupiedMode.Text = "Sollwertverschiebung bei Abwesenheit"
        '
        'pnlInputHeader
        '
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlInputHeader.Name = "pnlInputHeader"
        Me.pnlInputHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblInputHeader
        '
        Me.lblInputHeader.AutoSize = True
        Me.lblInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblInputHeader.Name = "lblInputHeader"
        Me.lblInputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblInputHeader.Size = New System.Drawing.Size(181, 21)
        Me.lblInputHeader.Text = "++Eingangsregister"
        '
        'pnlInput
        '
        Me.pnlInput.Controls.Add(Me.cbOccupIn)
        Me.pnlInput.Controls.Add(Me.lblOccupIn)
        Me.pnlInput.Controls.Add(Me.nudTriggerLoweringDelay)
        Me.pnlInput.Controls.Add(Me.lblTriggerLoweringDelay)
        Me.pnlInput.Controls.Add(Me.cbLockOccup)
        Me.pnlInput.Controls.Add(Me.lblLockOccup)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(648, 100)
        '
        'cbOccupIn
        '
        Me.cbOccupIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOccupIn.FormattingEnabled = True
        Me.cbOccupIn.Items.AddRange(New Object() {"Abwesend", "Anwesend"})
        Me.cbOccupIn.Location = New System.Drawing.Point(211, 12)
        Me.cbOccupIn.Name = "cbOccupIn"
        Me.cbOccupIn.Size = New System.Drawing.Size(133, 21)
        '
        'lblOccupIn
        '
        Me.lblOccupIn.AutoSize = True
        Me.lblOccupIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupIn.Location = New System.Drawing.Point(13, 15)
        Me.lblOccupIn.Name = "lblOccupIn"
        Me.lblOccupIn.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupIn.Text = "Präsenz"
        '
        'nudTriggerLoweringDelay
        '
        Me.nudTriggerLoweringDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTriggerLoweringDelay.Location = New System.Drawing.Point(211, 39)
        Me.nudTriggerLoweringDelay.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudTriggerLoweringDelay.Name = "nudTriggerLoweringDelay"
        Me.nudTriggerLoweringDelay.Size = New System.Drawing.Size(65, 21)
        Me.nudTriggerLoweringDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTriggerLoweringDelay
        '
        Me.lblTriggerLoweringDelay.AutoSize = True
        Me.lblTriggerLoweringDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriggerLoweringDelay.Location = New System.Drawing.Point(13, 42)
        Me.lblTriggerLoweringDelay.Name = "lblTriggerLoweringDelay"
        Me.lblTriggerLoweringDelay.Size = New System.Drawing.Size(190, 13)
        Me.lblTriggerLoweringDelay.Text = "Verzögerung Absenkung"
        '
        'cbLockOccup
        '
        Me.cbLockOccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLockOccup.FormattingEnabled = True
        Me.cbLockOccup.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbLockOccup.Location = New System.Drawing.Point(211, 66)
        Me.cbLockOccup.Name = "cbLockOccup"
        Me.cbLockOccup.Size = New System.Drawing.Size(133, 21)
        '
        'lblLockOccup
        '
        Me.lblLockOccup.AutoSize = True
        Me.lblLockOccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockOccup.Location = New System.Drawing.Point(13, 69)
        Me.lblLockOccup.Name = "lblLockOccup"
        Me.lblLockOccup.Size = New System.Drawing.Size(190, 13)
        Me.lblLockOccup.Text = "Sperre Präsenz"
        '
        'pnlOutputHeader
        '
        Me.pnlOutputHeader.Controls.Add(Me.lblOutputHeader)
        Me.pnlOutputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlOutputHeader.Name = "pnlOutputHeader"
        Me.pnlOutputHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblOutputHeader
        '
        Me.lblOutputHeader.AutoSize = True
        Me.lblOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblOutputHeader.Name = "lblOutputHeader"
        Me.lblOutputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblOutputHeader.Size = New System.Drawing.Size(181, 21)
        Me.lblOutputHeader.Text = "++Ausgangsregister"
        '
        'pnlOutput
        '
        Me.pnlOutput.Controls.Add(Me.lblOccupOutValue)
        Me.pnlOutput.Controls.Add(Me.lblOccupOut)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Location = New System.Drawing.Point(0, 0)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(648, 100)
        '
        'lblOccupOutValue
        '
        Me.lblOccupOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupOutValue.Location = New System.Drawing.Point(211, 15)
        Me.lblOccupOutValue.Name = "lblOccupOutValue"
        Me.lblOccupOutValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblOccupOut
        '
        Me.lblOccupOut.AutoSize = True
        Me.lblOccupOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupOut.Location = New System.Drawing.Point(13, 15)
        Me.lblOccupOut.Name = "lblOccupOut"
        Me.lblOccupOut.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupOut.Text = "Präsenz"
        '
        'uctlOccupancy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlOccupancy"
        Me.Size = New System.Drawing.Size(654, 481)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        CType(Me.nudOccupBypass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOccupLoweringValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        CType(Me.nudTriggerLoweringDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputHeader.ResumeLayout(False)
        Me.pnlOutputHeader.PerformLayout()
        Me.pnlOutput.ResumeLayout(False)
        Me.pnlOutput.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeaderOccup As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents nudOccupBypass As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOccupBypass As System.Windows.Forms.Label
    Friend WithEvents cbOccupReset As System.Windows.Forms.ComboBox
    Friend WithEvents lblOccupReset As System.Windows.Forms.Label
    Friend WithEvents cbShowOccup As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowOccup As System.Windows.Forms.Label
    Friend WithEvents nudOccupLoweringValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOccupLoweringValue As System.Windows.Forms.Label
    Friend WithEvents cbUseSetpOffsAtUnoccupiedMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblUseSetpOffsAtUnoccupiedMode As System.Windows.Forms.Label
    Friend WithEvents pnlInputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblInputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents cbOccupIn As System.Windows.Forms.ComboBox
    Friend WithEvents lblOccupIn As System.Windows.Forms.Label
    Friend WithEvents nudTriggerLoweringDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTriggerLoweringDelay As System.Windows.Forms.Label
    Friend WithEvents cbLockOccup As System.Windows.Forms.ComboBox
    Friend WithEvents lblLockOccup As System.Windows.Forms.Label
    Friend WithEvents pnlOutputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblOutputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents lblOccupOutValue As System.Windows.Forms.Label
    Friend WithEvents lblOccupOut As System.Windows.Forms.Label

End Class
