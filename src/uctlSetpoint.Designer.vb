<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlSetpoint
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
        Me.lblIndex = New System.Windows.Forms.Label()
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel()
        Me.lblConfigurationHeader = New System.Windows.Forms.Label()
        Me.pnlConfiguration = New System.Windows.Forms.Panel()
        Me.pnlInputHeader = New System.Windows.Forms.Panel()
        Me.lblInputHeader = New System.Windows.Forms.Label()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.pnlOutputHeader = New System.Windows.Forms.Panel()
        Me.lblOutputHeader = New System.Windows.Forms.Label()
        Me.pnlOutput = New System.Windows.Forms.Panel()
        Me.lblUpperRange = New System.Windows.Forms.Label()
        Me.nudUpperRange = New System.Windows.Forms.NumericUpDown()
        Me.lblLowerRange = New System.Windows.Forms.Label()
        Me.nudLowerRange = New System.Windows.Forms.NumericUpDown()
        Me.lblBase = New System.Windows.Forms.Label()
        Me.nudBase = New System.Windows.Forms.NumericUpDown()
        Me.lblStepSize = New System.Windows.Forms.Label()
        Me.nudStepSize = New System.Windows.Forms.NumericUpDown()
        Me.lblResolutionStp = New System.Windows.Forms.Label()
        Me.cbResolutionStp = New System.Windows.Forms.ComboBox()
        Me.lblModify = New System.Windows.Forms.Label()
        Me.cbModify = New System.Windows.Forms.ComboBox()
        Me.lblShowEffective = New System.Windows.Forms.Label()
        Me.cbShowEffective = New System.Windows.Forms.ComboBox()
        Me.lblShowOffset = New System.Windows.Forms.Label()
        Me.cbShowOffset = New System.Windows.Forms.ComboBox()
        Me.lblUnitChars = New System.Windows.Forms.Label()
        Me.tbUnitChar1 = New System.Windows.Forms.TextBox()
        Me.tbUnitChar2 = New System.Windows.Forms.TextBox()
        Me.tbUnitChar3 = New System.Windows.Forms.TextBox()
        Me.lblSetpointTitle = New System.Windows.Forms.Label()
        Me.tbSetpointTitle1 = New System.Windows.Forms.TextBox()
        Me.tbSetpointTitle2 = New System.Windows.Forms.TextBox()
        Me.tbSetpointTitle3 = New System.Windows.Forms.TextBox()
        Me.tbSetpointTitle4 = New System.Windows.Forms.TextBox()
        Me.lblOffsetInput = New System.Windows.Forms.Label()
        Me.nudOffsetInput = New System.Windows.Forms.NumericUpDown()
        Me.lblBaseInput = New System.Windows.Forms.Label()
        Me.nudBaseInput = New System.Windows.Forms.NumericUpDown()
        Me.lblOffsetOut = New System.Windows.Forms.Label()
        Me.lblOffsetOutValue = New System.Windows.Forms.Label()
        Me.lblEffectiveOut = New System.Windows.Forms.Label()
        Me.lblEffectiveOutValue = New System.Windows.Forms.Label()
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlOutputHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.pnlOutput.SuspendLayout()
        CType(Me.nudUpperRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLowerRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStepSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOffsetInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBaseInput, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 324.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 637)
        Me.tlp.TabIndex = 0
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeader)
        Me.pnlHeader.Controls.Add(Me.lblIndex)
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
        Me.lblHeader.Text = "+Sollwert"
        '
        'lblIndex
        '
        Me.lblIndex.AutoSize = True
        Me.lblIndex.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndex.ForeColor = System.Drawing.Color.White
        Me.lblIndex.Location = New System.Drawing.Point(116, 10)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblIndex.TabIndex = 1
        Me.lblIndex.Text = "Index"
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
        Me.pnlConfiguration.Controls.Add(Me.lblUpperRange)
        Me.pnlConfiguration.Controls.Add(Me.nudUpperRange)
        Me.pnlConfiguration.Controls.Add(Me.lblLowerRange)
        Me.pnlConfiguration.Controls.Add(Me.nudLowerRange)
        Me.pnlConfiguration.Controls.Add(Me.lblBase)
        Me.pnlConfiguration.Controls.Add(Me.nudBase)
        Me.pnlConfiguration.Controls.Add(Me.lblStepSize)
        Me.pnlConfiguration.Controls.Add(Me.nudStepSize)
        Me.pnlConfiguration.Controls.Add(Me.lblResolutionStp)
        Me.pnlConfiguration.Controls.Add(Me.cbResolutionStp)
        Me.pnlConfiguration.Controls.Add(Me.lblModify)
        Me.pnlConfiguration.Controls.Add(Me.cbModify)
        Me.pnlConfiguration.Controls.Add(Me.lblShowEffective)
        Me.pnlConfiguration.Controls.Add(Me.cbShowEffective)
        Me.pnlConfiguration.Controls.Add(Me.lblShowOffset)
        Me.pnlConfiguration.Controls.Add(Me.cbShowOffset)
        Me.pnlConfiguration.Controls.Add(Me.lblUnitChars)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar1)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar2)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar3)
        Me.pnlConfiguration.Controls.Add(Me.lblSetpointTitle)
        Me.pnlConfiguration.Controls.Add(Me.tbSetpointTitle1)
        Me.pnlConfiguration.Controls.Add(Me.tbSetpointTitle2)
        Me.pnlConfiguration.Controls.Add(Me.tbSetpointTitle3)
        Me.pnlConfiguration.Controls.Add(Me.tbSetpointTitle4)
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
        Me.pnlInput.Controls.Add(Me.lblOffsetInput)
        Me.pnlInput.Controls.Add(Me.nudOffsetInput)
        Me.pnlInput.Controls.Add(Me.lblBaseInput)
        Me.pnlInput.Controls.Add(Me.nudBaseInput)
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
        Me.pnlOutput.Controls.Add(Me.lblOffsetOut)
        Me.pnlOutput.Controls.Add(Me.lblOffsetOutValue)
        Me.pnlOutput.Controls.Add(Me.lblEffectiveOut)
        Me.pnlOutput.Controls.Add(Me.lblEffectiveOutValue)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.TabIndex = 0
        '
        'lblUpperRange
        '
        Me.lblUpperRange.AutoSize = True
        Me.lblUpperRange.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpperRange.Location = New System.Drawing.Point(13, 15)
        Me.lblUpperRange.Name = "lblUpperRange"
        Me.lblUpperRange.TabIndex = 1
        Me.lblUpperRange.Text = "Verstellbereich nach oben"
        '
        'nudUpperRange
        '
        Me.nudUpperRange.DecimalPlaces = 1
        Me.nudUpperRange.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUpperRange.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudUpperRange.Location = New System.Drawing.Point(211, 12)
        Me.nudUpperRange.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudUpperRange.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudUpperRange.Name = "nudUpperRange"
        Me.nudUpperRange.Size = New System.Drawing.Size(133, 21)
        Me.nudUpperRange.TabIndex = 2
        Me.nudUpperRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLowerRange
        '
        Me.lblLowerRange.AutoSize = True
        Me.lblLowerRange.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowerRange.Location = New System.Drawing.Point(13, 42)
        Me.lblLowerRange.Name = "lblLowerRange"
        Me.lblLowerRange.TabIndex = 3
        Me.lblLowerRange.Text = "Verstellbereich nach unten"
        '
        'nudLowerRange
        '
        Me.nudLowerRange.DecimalPlaces = 1
        Me.nudLowerRange.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLowerRange.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudLowerRange.Location = New System.Drawing.Point(211, 39)
        Me.nudLowerRange.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudLowerRange.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLowerRange.Name = "nudLowerRange"
        Me.nudLowerRange.Size = New System.Drawing.Size(133, 21)
        Me.nudLowerRange.TabIndex = 4
        Me.nudLowerRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBase
        '
        Me.lblBase.AutoSize = True
        Me.lblBase.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBase.Location = New System.Drawing.Point(13, 69)
        Me.lblBase.Name = "lblBase"
        Me.lblBase.TabIndex = 5
        Me.lblBase.Text = "Basissollwert"
        '
        'nudBase
        '
        Me.nudBase.DecimalPlaces = 1
        Me.nudBase.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBase.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBase.Location = New System.Drawing.Point(211, 66)
        Me.nudBase.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.nudBase.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudBase.Name = "nudBase"
        Me.nudBase.Size = New System.Drawing.Size(133, 21)
        Me.nudBase.TabIndex = 6
        Me.nudBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStepSize
        '
        Me.lblStepSize.AutoSize = True
        Me.lblStepSize.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepSize.Location = New System.Drawing.Point(13, 96)
        Me.lblStepSize.Name = "lblStepSize"
        Me.lblStepSize.TabIndex = 7
        Me.lblStepSize.Text = "Schrittweite"
        '
        'nudStepSize
        '
        Me.nudStepSize.DecimalPlaces = 1
        Me.nudStepSize.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudStepSize.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudStepSize.Location = New System.Drawing.Point(211, 93)
        Me.nudStepSize.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudStepSize.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudStepSize.Name = "nudStepSize"
        Me.nudStepSize.Size = New System.Drawing.Size(133, 21)
        Me.nudStepSize.TabIndex = 8
        Me.nudStepSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblResolutionStp
        '
        Me.lblResolutionStp.AutoSize = True
        Me.lblResolutionStp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResolutionStp.Location = New System.Drawing.Point(13, 123)
        Me.lblResolutionStp.Name = "lblResolutionStp"
        Me.lblResolutionStp.TabIndex = 9
        Me.lblResolutionStp.Text = "Auflösung"
        '
        'cbResolutionStp
        '
        Me.cbResolutionStp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResolutionStp.FormattingEnabled = True
        Me.cbResolutionStp.Items.AddRange(New Object() {"ohne Zehntel", "mit Zehntel"})
        Me.cbResolutionStp.Location = New System.Drawing.Point(211, 120)
        Me.cbResolutionStp.Name = "cbResolutionStp"
        Me.cbResolutionStp.Size = New System.Drawing.Size(133, 21)
        Me.cbResolutionStp.TabIndex = 10
        '
        'lblModify
        '
        Me.lblModify.AutoSize = True
        Me.lblModify.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModify.Location = New System.Drawing.Point(13, 150)
        Me.lblModify.Name = "lblModify"
        Me.lblModify.TabIndex = 11
        Me.lblModify.Text = "Anzeige als Verstellung"
        '
        'cbModify
        '
        Me.cbModify.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModify.FormattingEnabled = True
        Me.cbModify.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbModify.Location = New System.Drawing.Point(211, 147)
        Me.cbModify.Name = "cbModify"
        Me.cbModify.Size = New System.Drawing.Size(133, 21)
        Me.cbModify.TabIndex = 12
        '
        'lblShowEffective
        '
        Me.lblShowEffective.AutoSize = True
        Me.lblShowEffective.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowEffective.Location = New System.Drawing.Point(13, 177)
        Me.lblShowEffective.Name = "lblShowEffective"
        Me.lblShowEffective.TabIndex = 13
        Me.lblShowEffective.Text = "Effektiven Sollwert anzeigen"
        '
        'cbShowEffective
        '
        Me.cbShowEffective.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowEffective.FormattingEnabled = True
        Me.cbShowEffective.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowEffective.Location = New System.Drawing.Point(211, 174)
        Me.cbShowEffective.Name = "cbShowEffective"
        Me.cbShowEffective.Size = New System.Drawing.Size(133, 21)
        Me.cbShowEffective.TabIndex = 14
        '
        'lblShowOffset
        '
        Me.lblShowOffset.AutoSize = True
        Me.lblShowOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowOffset.Location = New System.Drawing.Point(13, 204)
        Me.lblShowOffset.Name = "lblShowOffset"
        Me.lblShowOffset.TabIndex = 15
        Me.lblShowOffset.Text = "Offset anzeigen"
        '
        'cbShowOffset
        '
        Me.cbShowOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowOffset.FormattingEnabled = True
        Me.cbShowOffset.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowOffset.Location = New System.Drawing.Point(211, 201)
        Me.cbShowOffset.Name = "cbShowOffset"
        Me.cbShowOffset.Size = New System.Drawing.Size(133, 21)
        Me.cbShowOffset.TabIndex = 16
        '
        'lblUnitChars
        '
        Me.lblUnitChars.AutoSize = True
        Me.lblUnitChars.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitChars.Location = New System.Drawing.Point(13, 231)
        Me.lblUnitChars.Name = "lblUnitChars"
        Me.lblUnitChars.TabIndex = 17
        Me.lblUnitChars.Text = "Einheit (max. 3 ASCII-Zeichen)"
        '
        'tbUnitChar1
        '
        Me.tbUnitChar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar1.Location = New System.Drawing.Point(211, 228)
        Me.tbUnitChar1.MaxLength = 1
        Me.tbUnitChar1.Name = "tbUnitChar1"
        Me.tbUnitChar1.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar1.TabIndex = 18
        Me.tbUnitChar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbUnitChar2
        '
        Me.tbUnitChar2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar2.Location = New System.Drawing.Point(234, 228)
        Me.tbUnitChar2.MaxLength = 1
        Me.tbUnitChar2.Name = "tbUnitChar2"
        Me.tbUnitChar2.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar2.TabIndex = 19
        Me.tbUnitChar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbUnitChar3
        '
        Me.tbUnitChar3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar3.Location = New System.Drawing.Point(257, 228)
        Me.tbUnitChar3.MaxLength = 1
        Me.tbUnitChar3.Name = "tbUnitChar3"
        Me.tbUnitChar3.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar3.TabIndex = 20
        Me.tbUnitChar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSetpointTitle
        '
        Me.lblSetpointTitle.AutoSize = True
        Me.lblSetpointTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointTitle.Location = New System.Drawing.Point(13, 258)
        Me.lblSetpointTitle.Name = "lblSetpointTitle"
        Me.lblSetpointTitle.TabIndex = 21
        Me.lblSetpointTitle.Text = "Bezeichnung (ASCII-Zeichen 1 bis 4)"
        '
        'tbSetpointTitle1
        '
        Me.tbSetpointTitle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSetpointTitle1.Location = New System.Drawing.Point(211, 255)
        Me.tbSetpointTitle1.MaxLength = 1
        Me.tbSetpointTitle1.Name = "tbSetpointTitle1"
        Me.tbSetpointTitle1.Size = New System.Drawing.Size(20, 21)
        Me.tbSetpointTitle1.TabIndex = 22
        Me.tbSetpointTitle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSetpointTitle2
        '
        Me.tbSetpointTitle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSetpointTitle2.Location = New System.Drawing.Point(234, 255)
        Me.tbSetpointTitle2.MaxLength = 1
        Me.tbSetpointTitle2.Name = "tbSetpointTitle2"
        Me.tbSetpointTitle2.Size = New System.Drawing.Size(20, 21)
        Me.tbSetpointTitle2.TabIndex = 23
        Me.tbSetpointTitle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSetpointTitle3
        '
        Me.tbSetpointTitle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSetpointTitle3.Location = New System.Drawing.Point(257, 255)
        Me.tbSetpointTitle3.MaxLength = 1
        Me.tbSetpointTitle3.Name = "tbSetpointTitle3"
        Me.tbSetpointTitle3.Size = New System.Drawing.Size(20, 21)
        Me.tbSetpointTitle3.TabIndex = 24
        Me.tbSetpointTitle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbSetpointTitle4
        '
        Me.tbSetpointTitle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSetpointTitle4.Location = New System.Drawing.Point(280, 255)
        Me.tbSetpointTitle4.MaxLength = 1
        Me.tbSetpointTitle4.Name = "tbSetpointTitle4"
        Me.tbSetpointTitle4.Size = New System.Drawing.Size(20, 21)
        Me.tbSetpointTitle4.TabIndex = 25
        Me.tbSetpointTitle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOffsetInput
        '
        Me.lblOffsetInput.AutoSize = True
        Me.lblOffsetInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffsetInput.Location = New System.Drawing.Point(13, 15)
        Me.lblOffsetInput.Name = "lblOffsetInput"
        Me.lblOffsetInput.TabIndex = 26
        Me.lblOffsetInput.Text = "Vorgabe Offset"
        '
        'nudOffsetInput
        '
        Me.nudOffsetInput.DecimalPlaces = 1
        Me.nudOffsetInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudOffsetInput.Location = New System.Drawing.Point(211, 12)
        Me.nudOffsetInput.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudOffsetInput.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.nudOffsetInput.Name = "nudOffsetInput"
        Me.nudOffsetInput.Size = New System.Drawing.Size(133, 21)
        Me.nudOffsetInput.TabIndex = 27
        Me.nudOffsetInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBaseInput
        '
        Me.lblBaseInput.AutoSize = True
        Me.lblBaseInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseInput.Location = New System.Drawing.Point(13, 42)
        Me.lblBaseInput.Name = "lblBaseInput"
        Me.lblBaseInput.TabIndex = 28
        Me.lblBaseInput.Text = "Vorgabe Basissollwert"
        '
        'nudBaseInput
        '
        Me.nudBaseInput.DecimalPlaces = 1
        Me.nudBaseInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBaseInput.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBaseInput.Location = New System.Drawing.Point(211, 39)
        Me.nudBaseInput.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.nudBaseInput.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudBaseInput.Name = "nudBaseInput"
        Me.nudBaseInput.Size = New System.Drawing.Size(133, 21)
        Me.nudBaseInput.TabIndex = 29
        Me.nudBaseInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOffsetOut
        '
        Me.lblOffsetOut.AutoSize = True
        Me.lblOffsetOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffsetOut.Location = New System.Drawing.Point(13, 15)
        Me.lblOffsetOut.Name = "lblOffsetOut"
        Me.lblOffsetOut.TabIndex = 30
        Me.lblOffsetOut.Text = "Offset"
        '
        'lblOffsetOutValue
        '
        Me.lblOffsetOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffsetOutValue.AutoSize = True
        Me.lblOffsetOutValue.Location = New System.Drawing.Point(211, 15)
        Me.lblOffsetOutValue.Name = "lblOffsetOutValue"
        Me.lblOffsetOutValue.TabIndex = 31
        Me.lblOffsetOutValue.Text = "-"
        '
        'lblEffectiveOut
        '
        Me.lblEffectiveOut.AutoSize = True
        Me.lblEffectiveOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffectiveOut.Location = New System.Drawing.Point(13, 42)
        Me.lblEffectiveOut.Name = "lblEffectiveOut"
        Me.lblEffectiveOut.TabIndex = 32
        Me.lblEffectiveOut.Text = "Effektiver Sollwert"
        '
        'lblEffectiveOutValue
        '
        Me.lblEffectiveOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffectiveOutValue.AutoSize = True
        Me.lblEffectiveOutValue.Location = New System.Drawing.Point(211, 42)
        Me.lblEffectiveOutValue.Name = "lblEffectiveOutValue"
        Me.lblEffectiveOutValue.TabIndex = 33
        Me.lblEffectiveOutValue.Text = "-"
        '
        'uctlSetpoint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlSetpoint"
        Me.Size = New System.Drawing.Size(654, 637)
        CType(Me.nudUpperRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLowerRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStepSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOffsetInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBaseInput, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents pnlInputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblInputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents pnlOutputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblOutputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents lblUpperRange As System.Windows.Forms.Label
    Friend WithEvents nudUpperRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLowerRange As System.Windows.Forms.Label
    Friend WithEvents nudLowerRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBase As System.Windows.Forms.Label
    Friend WithEvents nudBase As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblStepSize As System.Windows.Forms.Label
    Friend WithEvents nudStepSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblResolutionStp As System.Windows.Forms.Label
    Friend WithEvents cbResolutionStp As System.Windows.Forms.ComboBox
    Friend WithEvents lblModify As System.Windows.Forms.Label
    Friend WithEvents cbModify As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowEffective As System.Windows.Forms.Label
    Friend WithEvents cbShowEffective As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowOffset As System.Windows.Forms.Label
    Friend WithEvents cbShowOffset As System.Windows.Forms.ComboBox
    Friend WithEvents lblUnitChars As System.Windows.Forms.Label
    Friend WithEvents tbUnitChar1 As System.Windows.Forms.TextBox
    Friend WithEvents tbUnitChar2 As System.Windows.Forms.TextBox
    Friend WithEvents tbUnitChar3 As System.Windows.Forms.TextBox
    Friend WithEvents lblSetpointTitle As System.Windows.Forms.Label
    Friend WithEvents tbSetpointTitle1 As System.Windows.Forms.TextBox
    Friend WithEvents tbSetpointTitle2 As System.Windows.Forms.TextBox
    Friend WithEvents tbSetpointTitle3 As System.Windows.Forms.TextBox
    Friend WithEvents tbSetpointTitle4 As System.Windows.Forms.TextBox
    Friend WithEvents lblOffsetInput As System.Windows.Forms.Label
    Friend WithEvents nudOffsetInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBaseInput As System.Windows.Forms.Label
    Friend WithEvents nudBaseInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOffsetOut As System.Windows.Forms.Label
    Friend WithEvents lblOffsetOutValue As System.Windows.Forms.Label
    Friend WithEvents lblEffectiveOut As System.Windows.Forms.Label
    Friend WithEvents lblEffectiveOutValue As System.Windows.Forms.Label
End Class
