Partial Class uctlButtons
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblHeaderBut = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.gbDirectButtons = New System.Windows.Forms.GroupBox
        Me.cbButton8 = New System.Windows.Forms.ComboBox
        Me.nudButton13 = New System.Windows.Forms.NumericUpDown
        Me.nudButton12 = New System.Windows.Forms.NumericUpDown
        Me.nudButton11 = New System.Windows.Forms.NumericUpDown
        Me.cbButton12 = New System.Windows.Forms.ComboBox
        Me.cbButton31 = New System.Windows.Forms.ComboBox
        Me.nudButton31 = New System.Windows.Forms.NumericUpDown
        Me.cbButton11 = New System.Windows.Forms.ComboBox
        Me.lblButton31 = New System.Windows.Forms.Label
        Me.cbButton24 = New System.Windows.Forms.ComboBox
        Me.lblButton30 = New System.Windows.Forms.Label
        Me.lblButton13 = New System.Windows.Forms.Label
        Me.cbButton30 = New System.Windows.Forms.ComboBox
        Me.nudButton8 = New System.Windows.Forms.NumericUpDown
        Me.lblButton20 = New System.Windows.Forms.Label
        Me.nudButton30 = New System.Windows.Forms.NumericUpDown
        Me.lblButton12 = New System.Windows.Forms.Label
        Me.cbButton29 = New System.Windows.Forms.ComboBox
        Me.lblButton11 = New System.Windows.Forms.Label
        Me.nudButton29 = New System.Windows.Forms.NumericUpDown
        Me.lblButton15 = New System.Windows.Forms.Label
        Me.lblButton28 = New System.Windows.Forms.Label
        Me.cbButton13 = New System.Windows.Forms.ComboBox
        Me.cbButton28 = New System.Windows.Forms.ComboBox
        Me.lblButton29 = New System.Windows.Forms.Label
        Me.nudButton10 = New System.Windows.Forms.NumericUpDown
        Me.nudButton28 = New System.Windows.Forms.NumericUpDown
        Me.cbButton20 = New System.Windows.Forms.ComboBox
        Me.nudButton9 = New System.Windows.Forms.NumericUpDown
        Me.cbButton9 = New System.Windows.Forms.ComboBox
        Me.cbButton10 = New System.Windows.Forms.ComboBox
        Me.cbButton27 = New System.Windows.Forms.ComboBox
        Me.nudButton20 = New System.Windows.Forms.NumericUpDown
        Me.nudButton27 = New System.Windows.Forms.NumericUpDown
        Me.lblButton10 = New System.Windows.Forms.Label
        Me.nudButton25 = New System.Windows.Forms.NumericUpDown
        Me.lblButton8 = New System.Windows.Forms.Label
        Me.lblButton26 = New System.Windows.Forms.Label
        Me.lblButton14 = New System.Windows.Forms.Label
        Me.cbButton26 = New System.Windows.Forms.ComboBox
        Me.lblButton9 = New System.Windows.Forms.Label
        Me.lblButton27 = New System.Windows.Forms.Label
        Me.cbButton14 = New System.Windows.Forms.ComboBox
        Me.nudButton26 = New System.Windows.Forms.NumericUpDown
        Me.lblButton21 = New System.Windows.Forms.Label
        Me.cbButton25 = New System.Windows.Forms.ComboBox
        Me.nudButton19 = New System.Windows.Forms.NumericUpDown
        Me.lblButton25 = New System.Windows.Forms.Label
        Me.cbButton19 = New System.Windows.Forms.ComboBox
        Me.nudButton24 = New System.Windows.Forms.NumericUpDown
        Me.lblButton19 = New System.Windows.Forms.Label
        Me.lblButton23 = New System.Windows.Forms.Label
        Me.cbButton21 = New System.Windows.Forms.ComboBox
        Me.cbButton23 = New System.Windows.Forms.ComboBox
        Me.lblButton24 = New System.Windows.Forms.Label
        Me.nudButton18 = New System.Windows.Forms.NumericUpDown
        Me.nudButton23 = New System.Windows.Forms.NumericUpDown
        Me.cbButton18 = New System.Windows.Forms.ComboBox
        Me.lblButton18 = New System.Windows.Forms.Label
        Me.nudButton17 = New System.Windows.Forms.NumericUpDown
        Me.nudButton21 = New System.Windows.Forms.NumericUpDown
        Me.cbButton17 = New System.Windows.Forms.ComboBox
        Me.lblButton17 = New System.Windows.Forms.Label
        Me.nudButton16 = New System.Windows.Forms.NumericUpDown
        Me.cbButton16 = New System.Windows.Forms.ComboBox
        Me.lblButton16 = New System.Windows.Forms.Label
        Me.cbButton15 = New System.Windows.Forms.ComboBox
        Me.nudButton22 = New System.Windows.Forms.NumericUpDown
        Me.nudButton15 = New System.Windows.Forms.NumericUpDown
        Me.cbButton22 = New System.Windows.Forms.ComboBox
        Me.lblButton22 = New System.Windows.Forms.Label
        Me.nudButton14 = New System.Windows.Forms.NumericUpDown
        Me.gbClip = New System.Windows.Forms.GroupBox
        Me.cbClip = New System.Windows.Forms.ComboBox
        Me.nudClip = New System.Windows.Forms.NumericUpDown
        Me.lblClip = New System.Windows.Forms.Label
        Me.gbMenuButtons = New System.Windows.Forms.GroupBox
        Me.lblButton23notconfig = New System.Windows.Forms.Label
        Me.cbButton7 = New System.Windows.Forms.ComboBox
        Me.cbButton6 = New System.Windows.Forms.ComboBox
        Me.cbButton5 = New System.Windows.Forms.ComboBox
        Me.cbButton4 = New System.Windows.Forms.ComboBox
        Me.cbButton1 = New System.Windows.Forms.ComboBox
        Me.nudButton1 = New System.Windows.Forms.NumericUpDown
        Me.lblButton7 = New System.Windows.Forms.Label
        Me.nudButton4 = New System.Windows.Forms.NumericUpDown
        Me.lblButton6 = New System.Windows.Forms.Label
        Me.nudButton5 = New System.Windows.Forms.NumericUpDown
        Me.nudButton6 = New System.Windows.Forms.NumericUpDown
        Me.lblButton4 = New System.Windows.Forms.Label
        Me.nudButton7 = New System.Windows.Forms.NumericUpDown
        Me.lblButton5 = New System.Windows.Forms.Label
        Me.lblButton1 = New System.Windows.Forms.Label
        Me.gbInvert = New System.Windows.Forms.GroupBox
        Me.cbInvertScene = New System.Windows.Forms.ComboBox
        Me.lblInvertScene = New System.Windows.Forms.Label
        Me.lblInvertValue = New System.Windows.Forms.Label
        Me.cbInvertValue = New System.Windows.Forms.ComboBox
        Me.cbInvertUniversal = New System.Windows.Forms.ComboBox
        Me.lblInvertUniversal = New System.Windows.Forms.Label
        Me.cbInvertLight = New System.Windows.Forms.ComboBox
        Me.lblInvertLight = New System.Windows.Forms.Label
        Me.lblInvertShutter = New System.Windows.Forms.Label
        Me.cbInvertLightDimm = New System.Windows.Forms.ComboBox
        Me.cbInvertShutter = New System.Windows.Forms.ComboBox
        Me.lblInvertLightDimm = New System.Windows.Forms.Label
        Me.btShowButtonInfo = New System.Windows.Forms.Button
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlInputHeader = New System.Windows.Forms.Panel
        Me.lblInputHeader = New System.Windows.Forms.Label
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.cbLockButtons = New System.Windows.Forms.ComboBox
        Me.lblLockButtons = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.gbDirectButtons.SuspendLayout()
        CType(Me.nudButton13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbClip.SuspendLayout()
        CType(Me.nudClip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbMenuButtons.SuspendLayout()
        CType(Me.nudButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbInvert.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 1
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlp.Controls.Add(Me.pnlConfiguration, 0, 2)
        Me.tlp.Controls.Add(Me.pnlConfigurationHeader, 0, 1)
        Me.tlp.Controls.Add(Me.pnlInputHeader, 0, 3)
        Me.tlp.Controls.Add(Me.pnlInput, 0, 4)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 6
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 440.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 594)
        Me.tlp.TabIndex = 0
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeaderBut)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 34)
        Me.pnlHeader.TabIndex = 0
        '
        'lblHeaderBut
        '
        Me.lblHeaderBut.AutoSize = True
        Me.lblHeaderBut.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderBut.ForeColor = System.Drawing.Color.White
        Me.lblHeaderBut.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderBut.Name = "lblHeaderBut"
        Me.lblHeaderBut.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderBut.Size = New System.Drawing.Size(71, 16)
        Me.lblHeaderBut.TabIndex = 1
        Me.lblHeaderBut.Text = "+Tasten"
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.AutoScroll = True
        Me.pnlConfiguration.BackColor = System.Drawing.Color.White
        Me.pnlConfiguration.Controls.Add(Me.gbDirectButtons)
        Me.pnlConfiguration.Controls.Add(Me.gbClip)
        Me.pnlConfiguration.Controls.Add(Me.gbMenuButtons)
        Me.pnlConfiguration.Controls.Add(Me.gbInvert)
        Me.pnlConfiguration.Controls.Add(Me.btShowButtonInfo)
        Me.pnlConfiguration.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlConfiguration.Location = New System.Drawing.Point(3, 78)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 434)
        Me.pnlConfiguration.TabIndex = 2
        '
        'gbDirectButtons
        '
        Me.gbDirectButtons.Controls.Add(Me.cbButton8)
        Me.gbDirectButtons.Controls.Add(Me.nudButton13)
        Me.gbDirectButtons.Controls.Add(Me.nudButton12)
        Me.gbDirectButtons.Controls.Add(Me.nudButton11)
        Me.gbDirectButtons.Controls.Add(Me.cbButton12)
        Me.gbDirectButtons.Controls.Add(Me.cbButton31)
        Me.gbDirectButtons.Controls.Add(Me.nudButton31)
        Me.gbDirectButtons.Controls.Add(Me.cbButton11)
        Me.gbDirectButtons.Controls.Add(Me.lblButton31)
        Me.gbDirectButtons.Controls.Add(Me.cbButton24)
        Me.gbDirectButtons.Controls.Add(Me.lblButton30)
        Me.gbDirectButtons.Controls.Add(Me.lblButton13)
        Me.gbDirectButtons.Controls.Add(Me.cbButton30)
        Me.gbDirectButtons.Controls.Add(Me.nudButton8)
        Me.gbDirectButtons.Controls.Add(Me.lblButton20)
        Me.gbDirectButtons.Controls.Add(Me.nudButton30)
        Me.gbDirectButtons.Controls.Add(Me.lblButton12)
        Me.gbDirectButtons.Controls.Add(Me.cbButton29)
        Me.gbDirectButtons.Controls.Add(Me.lblButton11)
        Me.gbDirectButtons.Controls.Add(Me.nudButton29)
        Me.gbDirectButtons.Controls.Add(Me.lblButton15)
        Me.gbDirectButtons.Controls.Add(Me.lblButton28)
        Me.gbDirectButtons.Controls.Add(Me.cbButton13)
        Me.gbDirectButtons.Controls.Add(Me.cbButton28)
        Me.gbDirectButtons.Controls.Add(Me.lblButton29)
        Me.gbDirectButtons.Controls.Add(Me.nudButton10)
        Me.gbDirectButtons.Controls.Add(Me.nudButton28)
        Me.gbDirectButtons.Controls.Add(Me.cbButton20)
        Me.gbDirectButtons.Controls.Add(Me.nudButton9)
        Me.gbDirectButtons.Controls.Add(Me.cbButton9)
        Me.gbDirectButtons.Controls.Add(Me.cbButton10)
        Me.gbDirectButtons.Controls.Add(Me.cbButton27)
        Me.gbDirectButtons.Controls.Add(Me.nudButton20)
        Me.gbDirectButtons.Controls.Add(Me.nudButton27)
        Me.gbDirectButtons.Controls.Add(Me.lblButton10)
        Me.gbDirectButtons.Controls.Add(Me.nudButton25)
        Me.gbDirectButtons.Controls.Add(Me.lblButton8)
        Me.gbDirectButtons.Controls.Add(Me.lblButton26)
        Me.gbDirectButtons.Controls.Add(Me.lblButton14)
        Me.gbDirectButtons.Controls.Add(Me.cbButton26)
        Me.gbDirectButtons.Controls.Add(Me.lblButton9)
        Me.gbDirectButtons.Controls.Add(Me.lblButton27)
        Me.gbDirectButtons.Controls.Add(Me.cbButton14)
        Me.gbDirectButtons.Controls.Add(Me.nudButton26)
        Me.gbDirectButtons.Controls.Add(Me.lblButton21)
        Me.gbDirectButtons.Controls.Add(Me.cbButton25)
        Me.gbDirectButtons.Controls.Add(Me.nudButton19)
        Me.gbDirectButtons.Controls.Add(Me.lblButton25)
        Me.gbDirectButtons.Controls.Add(Me.cbButton19)
        Me.gbDirectButtons.Controls.Add(Me.nudButton24)
        Me.gbDirectButtons.Controls.Add(Me.lblButton19)
        Me.gbDirectButtons.Controls.Add(Me.lblButton23)
        Me.gbDirectButtons.Controls.Add(Me.cbButton21)
        Me.gbDirectButtons.Controls.Add(Me.cbButton23)
        Me.gbDirectButtons.Controls.Add(Me.lblButton24)
        Me.gbDirectButtons.Controls.Add(Me.nudButton18)
        Me.gbDirectButtons.Controls.Add(Me.nudButton23)
        Me.gbDirectButtons.Controls.Add(Me.cbButton18)
        Me.gbDirectButtons.Controls.Add(Me.lblButton18)
        Me.gbDirectButtons.Controls.Add(Me.nudButton17)
        Me.gbDirectButtons.Controls.Add(Me.nudButton21)
        Me.gbDirectButtons.Controls.Add(Me.cbButton17)
        Me.gbDirectButtons.Controls.Add(Me.lblButton17)
        Me.gbDirectButtons.Controls.Add(Me.nudButton16)
        Me.gbDirectButtons.Controls.Add(Me.cbButton16)
        Me.gbDirectButtons.Controls.Add(Me.lblButton16)
        Me.gbDirectButtons.Controls.Add(Me.cbButton15)
        Me.gbDirectButtons.Controls.Add(Me.nudButton22)
        Me.gbDirectButtons.Controls.Add(Me.nudButton15)
        Me.gbDirectButtons.Controls.Add(Me.cbButton22)
        Me.gbDirectButtons.Controls.Add(Me.lblButton22)
        Me.gbDirectButtons.Controls.Add(Me.nudButton14)
        Me.gbDirectButtons.Location = New System.Drawing.Point(339, 11)
        Me.gbDirectButtons.Name = "gbDirectButtons"
        Me.gbDirectButtons.Size = New System.Drawing.Size(278, 587)
        Me.gbDirectButtons.TabIndex = 89
        Me.gbDirectButtons.TabStop = False
        Me.gbDirectButtons.Text = "Direkttasten"
        '
        'cbButton8
        '
        Me.cbButton8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton8.FormattingEnabled = True
        Me.cbButton8.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton8.Location = New System.Drawing.Point(75, 20)
        Me.cbButton8.Name = "cbButton8"
        Me.cbButton8.Size = New System.Drawing.Size(150, 21)
        Me.cbButton8.TabIndex = 13
        '
        'nudButton13
        '
        Me.nudButton13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton13.Location = New System.Drawing.Point(227, 135)
        Me.nudButton13.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton13.Name = "nudButton13"
        Me.nudButton13.Size = New System.Drawing.Size(32, 21)
        Me.nudButton13.TabIndex = 24
        Me.nudButton13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton12
        '
        Me.nudButton12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton12.Location = New System.Drawing.Point(227, 112)
        Me.nudButton12.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton12.Name = "nudButton12"
        Me.nudButton12.Size = New System.Drawing.Size(32, 21)
        Me.nudButton12.TabIndex = 22
        Me.nudButton12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton11
        '
        Me.nudButton11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton11.Location = New System.Drawing.Point(227, 89)
        Me.nudButton11.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton11.Name = "nudButton11"
        Me.nudButton11.Size = New System.Drawing.Size(32, 21)
        Me.nudButton11.TabIndex = 20
        Me.nudButton11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton12
        '
        Me.cbButton12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton12.FormattingEnabled = True
        Me.cbButton12.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton12.Location = New System.Drawing.Point(75, 112)
        Me.cbButton12.Name = "cbButton12"
        Me.cbButton12.Size = New System.Drawing.Size(150, 21)
        Me.cbButton12.TabIndex = 21
        '
        'cbButton31
        '
        Me.cbButton31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton31.FormattingEnabled = True
        Me.cbButton31.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton31.Location = New System.Drawing.Point(75, 551)
        Me.cbButton31.Name = "cbButton31"
        Me.cbButton31.Size = New System.Drawing.Size(150, 21)
        Me.cbButton31.TabIndex = 75
        '
        'nudButton31
        '
        Me.nudButton31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton31.Location = New System.Drawing.Point(227, 551)
        Me.nudButton31.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton31.Name = "nudButton31"
        Me.nudButton31.Size = New System.Drawing.Size(32, 21)
        Me.nudButton31.TabIndex = 76
        Me.nudButton31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton11
        '
        Me.cbButton11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton11.FormattingEnabled = True
        Me.cbButton11.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton11.Location = New System.Drawing.Point(75, 89)
        Me.cbButton11.Name = "cbButton11"
        Me.cbButton11.Size = New System.Drawing.Size(150, 21)
        Me.cbButton11.TabIndex = 19
        '
        'lblButton31
        '
        Me.lblButton31.AutoSize = True
        Me.lblButton31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton31.Location = New System.Drawing.Point(13, 555)
        Me.lblButton31.Name = "lblButton31"
        Me.lblButton31.Size = New System.Drawing.Size(49, 13)
        Me.lblButton31.TabIndex = 74
        Me.lblButton31.Text = "Taste 31"
        '
        'cbButton24
        '
        Me.cbButton24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton24.FormattingEnabled = True
        Me.cbButton24.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton24.Location = New System.Drawing.Point(75, 391)
        Me.cbButton24.Name = "cbButton24"
        Me.cbButton24.Size = New System.Drawing.Size(150, 21)
        Me.cbButton24.TabIndex = 54
        '
        'lblButton30
        '
        Me.lblButton30.AutoSize = True
        Me.lblButton30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton30.Location = New System.Drawing.Point(13, 532)
        Me.lblButton30.Name = "lblButton30"
        Me.lblButton30.Size = New System.Drawing.Size(49, 13)
        Me.lblButton30.TabIndex = 71
        Me.lblButton30.Text = "Taste 30"
        '
        'lblButton13
        '
        Me.lblButton13.AutoSize = True
        Me.lblButton13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton13.Location = New System.Drawing.Point(13, 139)
        Me.lblButton13.Name = "lblButton13"
        Me.lblButton13.Size = New System.Drawing.Size(49, 13)
        Me.lblButton13.TabIndex = 12
        Me.lblButton13.Text = "Taste 13"
        '
        'cbButton30
        '
        Me.cbButton30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton30.FormattingEnabled = True
        Me.cbButton30.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton30.Location = New System.Drawing.Point(75, 528)
        Me.cbButton30.Name = "cbButton30"
        Me.cbButton30.Size = New System.Drawing.Size(150, 21)
        Me.cbButton30.TabIndex = 72
        '
        'nudButton8
        '
        Me.nudButton8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton8.Location = New System.Drawing.Point(227, 20)
        Me.nudButton8.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton8.Name = "nudButton8"
        Me.nudButton8.Size = New System.Drawing.Size(32, 21)
        Me.nudButton8.TabIndex = 14
        Me.nudButton8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton20
        '
        Me.lblButton20.AutoSize = True
        Me.lblButton20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton20.Location = New System.Drawing.Point(13, 305)
        Me.lblButton20.Name = "lblButton20"
        Me.lblButton20.Size = New System.Drawing.Size(49, 13)
        Me.lblButton20.TabIndex = 41
        Me.lblButton20.Text = "Taste 20"
        '
        'nudButton30
        '
        Me.nudButton30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton30.Location = New System.Drawing.Point(227, 528)
        Me.nudButton30.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton30.Name = "nudButton30"
        Me.nudButton30.Size = New System.Drawing.Size(32, 21)
        Me.nudButton30.TabIndex = 73
        Me.nudButton30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton12
        '
        Me.lblButton12.AutoSize = True
        Me.lblButton12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton12.Location = New System.Drawing.Point(13, 116)
        Me.lblButton12.Name = "lblButton12"
        Me.lblButton12.Size = New System.Drawing.Size(49, 13)
        Me.lblButton12.TabIndex = 11
        Me.lblButton12.Text = "Taste 12"
        '
        'cbButton29
        '
        Me.cbButton29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton29.FormattingEnabled = True
        Me.cbButton29.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton29.Location = New System.Drawing.Point(75, 504)
        Me.cbButton29.Name = "cbButton29"
        Me.cbButton29.Size = New System.Drawing.Size(150, 21)
        Me.cbButton29.TabIndex = 69
        '
        'lblButton11
        '
        Me.lblButton11.AutoSize = True
        Me.lblButton11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton11.Location = New System.Drawing.Point(13, 93)
        Me.lblButton11.Name = "lblButton11"
        Me.lblButton11.Size = New System.Drawing.Size(49, 13)
        Me.lblButton11.TabIndex = 10
        Me.lblButton11.Text = "Taste 11"
        '
        'nudButton29
        '
        Me.nudButton29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton29.Location = New System.Drawing.Point(227, 504)
        Me.nudButton29.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton29.Name = "nudButton29"
        Me.nudButton29.Size = New System.Drawing.Size(32, 21)
        Me.nudButton29.TabIndex = 70
        Me.nudButton29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton15
        '
        Me.lblButton15.AutoSize = True
        Me.lblButton15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton15.Location = New System.Drawing.Point(13, 187)
        Me.lblButton15.Name = "lblButton15"
        Me.lblButton15.Size = New System.Drawing.Size(49, 13)
        Me.lblButton15.TabIndex = 14
        Me.lblButton15.Text = "Taste 15"
        '
        'lblButton28
        '
        Me.lblButton28.AutoSize = True
        Me.lblButton28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton28.Location = New System.Drawing.Point(13, 485)
        Me.lblButton28.Name = "lblButton28"
        Me.lblButton28.Size = New System.Drawing.Size(49, 13)
        Me.lblButton28.TabIndex = 65
        Me.lblButton28.Text = "Taste 28"
        '
        'cbButton13
        '
        Me.cbButton13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton13.FormattingEnabled = True
        Me.cbButton13.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton13.Location = New System.Drawing.Point(75, 135)
        Me.cbButton13.Name = "cbButton13"
        Me.cbButton13.Size = New System.Drawing.Size(150, 21)
        Me.cbButton13.TabIndex = 23
        '
        'cbButton28
        '
        Me.cbButton28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton28.FormattingEnabled = True
        Me.cbButton28.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton28.Location = New System.Drawing.Point(75, 481)
        Me.cbButton28.Name = "cbButton28"
        Me.cbButton28.Size = New System.Drawing.Size(150, 21)
        Me.cbButton28.TabIndex = 66
        '
        'lblButton29
        '
        Me.lblButton29.AutoSize = True
        Me.lblButton29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton29.Location = New System.Drawing.Point(13, 508)
        Me.lblButton29.Name = "lblButton29"
        Me.lblButton29.Size = New System.Drawing.Size(49, 13)
        Me.lblButton29.TabIndex = 68
        Me.lblButton29.Text = "Taste 29"
        '
        'nudButton10
        '
        Me.nudButton10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton10.Location = New System.Drawing.Point(227, 66)
        Me.nudButton10.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton10.Name = "nudButton10"
        Me.nudButton10.Size = New System.Drawing.Size(32, 21)
        Me.nudButton10.TabIndex = 18
        Me.nudButton10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton28
        '
        Me.nudButton28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton28.Location = New System.Drawing.Point(227, 481)
        Me.nudButton28.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton28.Name = "nudButton28"
        Me.nudButton28.Size = New System.Drawing.Size(32, 21)
        Me.nudButton28.TabIndex = 67
        Me.nudButton28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton20
        '
        Me.cbButton20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton20.FormattingEnabled = True
        Me.cbButton20.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton20.Location = New System.Drawing.Point(75, 301)
        Me.cbButton20.Name = "cbButton20"
        Me.cbButton20.Size = New System.Drawing.Size(150, 21)
        Me.cbButton20.TabIndex = 42
        '
        'nudButton9
        '
        Me.nudButton9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton9.Location = New System.Drawing.Point(227, 42)
        Me.nudButton9.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton9.Name = "nudButton9"
        Me.nudButton9.Size = New System.Drawing.Size(32, 21)
        Me.nudButton9.TabIndex = 16
        Me.nudButton9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton9
        '
        Me.cbButton9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton9.FormattingEnabled = True
        Me.cbButton9.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton9.Location = New System.Drawing.Point(75, 43)
        Me.cbButton9.Name = "cbButton9"
        Me.cbButton9.Size = New System.Drawing.Size(150, 21)
        Me.cbButton9.TabIndex = 15
        '
        'cbButton10
        '
        Me.cbButton10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton10.FormattingEnabled = True
        Me.cbButton10.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton10.Location = New System.Drawing.Point(75, 66)
        Me.cbButton10.Name = "cbButton10"
        Me.cbButton10.Size = New System.Drawing.Size(150, 21)
        Me.cbButton10.TabIndex = 17
        '
        'cbButton27
        '
        Me.cbButton27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton27.FormattingEnabled = True
        Me.cbButton27.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton27.Location = New System.Drawing.Point(75, 459)
        Me.cbButton27.Name = "cbButton27"
        Me.cbButton27.Size = New System.Drawing.Size(150, 21)
        Me.cbButton27.TabIndex = 63
        '
        'nudButton20
        '
        Me.nudButton20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton20.Location = New System.Drawing.Point(227, 301)
        Me.nudButton20.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton20.Name = "nudButton20"
        Me.nudButton20.Size = New System.Drawing.Size(32, 21)
        Me.nudButton20.TabIndex = 43
        Me.nudButton20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton27
        '
        Me.nudButton27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton27.Location = New System.Drawing.Point(227, 459)
        Me.nudButton27.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton27.Name = "nudButton27"
        Me.nudButton27.Size = New System.Drawing.Size(32, 21)
        Me.nudButton27.TabIndex = 64
        Me.nudButton27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton10
        '
        Me.lblButton10.AutoSize = True
        Me.lblButton10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton10.Location = New System.Drawing.Point(13, 70)
        Me.lblButton10.Name = "lblButton10"
        Me.lblButton10.Size = New System.Drawing.Size(49, 13)
        Me.lblButton10.TabIndex = 9
        Me.lblButton10.Text = "Taste 10"
        '
        'nudButton25
        '
        Me.nudButton25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton25.Location = New System.Drawing.Point(227, 413)
        Me.nudButton25.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton25.Name = "nudButton25"
        Me.nudButton25.Size = New System.Drawing.Size(32, 21)
        Me.nudButton25.TabIndex = 58
        Me.nudButton25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton8
        '
        Me.lblButton8.AutoSize = True
        Me.lblButton8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton8.Location = New System.Drawing.Point(13, 25)
        Me.lblButton8.Name = "lblButton8"
        Me.lblButton8.Size = New System.Drawing.Size(43, 13)
        Me.lblButton8.TabIndex = 7
        Me.lblButton8.Text = "Taste 8"
        '
        'lblButton26
        '
        Me.lblButton26.AutoSize = True
        Me.lblButton26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton26.Location = New System.Drawing.Point(13, 440)
        Me.lblButton26.Name = "lblButton26"
        Me.lblButton26.Size = New System.Drawing.Size(49, 13)
        Me.lblButton26.TabIndex = 59
        Me.lblButton26.Text = "Taste 26"
        '
        'lblButton14
        '
        Me.lblButton14.AutoSize = True
        Me.lblButton14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton14.Location = New System.Drawing.Point(13, 163)
        Me.lblButton14.Name = "lblButton14"
        Me.lblButton14.Size = New System.Drawing.Size(49, 13)
        Me.lblButton14.TabIndex = 13
        Me.lblButton14.Text = "Taste 14"
        '
        'cbButton26
        '
        Me.cbButton26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton26.FormattingEnabled = True
        Me.cbButton26.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton26.Location = New System.Drawing.Point(75, 436)
        Me.cbButton26.Name = "cbButton26"
        Me.cbButton26.Size = New System.Drawing.Size(150, 21)
        Me.cbButton26.TabIndex = 60
        '
        'lblButton9
        '
        Me.lblButton9.AutoSize = True
        Me.lblButton9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton9.Location = New System.Drawing.Point(13, 47)
        Me.lblButton9.Name = "lblButton9"
        Me.lblButton9.Size = New System.Drawing.Size(43, 13)
        Me.lblButton9.TabIndex = 8
        Me.lblButton9.Text = "Taste 9"
        '
        'lblButton27
        '
        Me.lblButton27.AutoSize = True
        Me.lblButton27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton27.Location = New System.Drawing.Point(13, 463)
        Me.lblButton27.Name = "lblButton27"
        Me.lblButton27.Size = New System.Drawing.Size(49, 13)
        Me.lblButton27.TabIndex = 62
        Me.lblButton27.Text = "Taste 27"
        '
        'cbButton14
        '
        Me.cbButton14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton14.FormattingEnabled = True
        Me.cbButton14.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton14.Location = New System.Drawing.Point(75, 159)
        Me.cbButton14.Name = "cbButton14"
        Me.cbButton14.Size = New System.Drawing.Size(150, 21)
        Me.cbButton14.TabIndex = 25
        '
        'nudButton26
        '
        Me.nudButton26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton26.Location = New System.Drawing.Point(227, 436)
        Me.nudButton26.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton26.Name = "nudButton26"
        Me.nudButton26.Size = New System.Drawing.Size(32, 21)
        Me.nudButton26.TabIndex = 61
        Me.nudButton26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton21
        '
        Me.lblButton21.AutoSize = True
        Me.lblButton21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton21.Location = New System.Drawing.Point(13, 328)
        Me.lblButton21.Name = "lblButton21"
        Me.lblButton21.Size = New System.Drawing.Size(49, 13)
        Me.lblButton21.TabIndex = 44
        Me.lblButton21.Text = "Taste 21"
        '
        'cbButton25
        '
        Me.cbButton25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton25.FormattingEnabled = True
        Me.cbButton25.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton25.Location = New System.Drawing.Point(75, 413)
        Me.cbButton25.Name = "cbButton25"
        Me.cbButton25.Size = New System.Drawing.Size(150, 21)
        Me.cbButton25.TabIndex = 57
        '
        'nudButton19
        '
        Me.nudButton19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton19.Location = New System.Drawing.Point(227, 278)
        Me.nudButton19.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton19.Name = "nudButton19"
        Me.nudButton19.Size = New System.Drawing.Size(32, 21)
        Me.nudButton19.TabIndex = 40
        Me.nudButton19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton25
        '
        Me.lblButton25.AutoSize = True
        Me.lblButton25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton25.Location = New System.Drawing.Point(13, 417)
        Me.lblButton25.Name = "lblButton25"
        Me.lblButton25.Size = New System.Drawing.Size(49, 13)
        Me.lblButton25.TabIndex = 56
        Me.lblButton25.Text = "Taste 25"
        '
        'cbButton19
        '
        Me.cbButton19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton19.FormattingEnabled = True
        Me.cbButton19.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton19.Location = New System.Drawing.Point(75, 278)
        Me.cbButton19.Name = "cbButton19"
        Me.cbButton19.Size = New System.Drawing.Size(150, 21)
        Me.cbButton19.TabIndex = 39
        '
        'nudButton24
        '
        Me.nudButton24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton24.Location = New System.Drawing.Point(227, 391)
        Me.nudButton24.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton24.Name = "nudButton24"
        Me.nudButton24.Size = New System.Drawing.Size(32, 21)
        Me.nudButton24.TabIndex = 55
        Me.nudButton24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton19
        '
        Me.lblButton19.AutoSize = True
        Me.lblButton19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton19.Location = New System.Drawing.Point(13, 282)
        Me.lblButton19.Name = "lblButton19"
        Me.lblButton19.Size = New System.Drawing.Size(49, 13)
        Me.lblButton19.TabIndex = 38
        Me.lblButton19.Text = "Taste 19"
        '
        'lblButton23
        '
        Me.lblButton23.AutoSize = True
        Me.lblButton23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton23.Location = New System.Drawing.Point(13, 372)
        Me.lblButton23.Name = "lblButton23"
        Me.lblButton23.Size = New System.Drawing.Size(49, 13)
        Me.lblButton23.TabIndex = 50
        Me.lblButton23.Text = "Taste 23"
        '
        'cbButton21
        '
        Me.cbButton21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton21.FormattingEnabled = True
        Me.cbButton21.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton21.Location = New System.Drawing.Point(75, 324)
        Me.cbButton21.Name = "cbButton21"
        Me.cbButton21.Size = New System.Drawing.Size(150, 21)
        Me.cbButton21.TabIndex = 45
        '
        'cbButton23
        '
        Me.cbButton23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton23.FormattingEnabled = True
        Me.cbButton23.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton23.Location = New System.Drawing.Point(75, 368)
        Me.cbButton23.Name = "cbButton23"
        Me.cbButton23.Size = New System.Drawing.Size(150, 21)
        Me.cbButton23.TabIndex = 51
        '
        'lblButton24
        '
        Me.lblButton24.AutoSize = True
        Me.lblButton24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton24.Location = New System.Drawing.Point(13, 395)
        Me.lblButton24.Name = "lblButton24"
        Me.lblButton24.Size = New System.Drawing.Size(49, 13)
        Me.lblButton24.TabIndex = 53
        Me.lblButton24.Text = "Taste 24"
        '
        'nudButton18
        '
        Me.nudButton18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton18.Location = New System.Drawing.Point(227, 255)
        Me.nudButton18.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton18.Name = "nudButton18"
        Me.nudButton18.Size = New System.Drawing.Size(32, 21)
        Me.nudButton18.TabIndex = 37
        Me.nudButton18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton23
        '
        Me.nudButton23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton23.Location = New System.Drawing.Point(227, 368)
        Me.nudButton23.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton23.Name = "nudButton23"
        Me.nudButton23.Size = New System.Drawing.Size(32, 21)
        Me.nudButton23.TabIndex = 52
        Me.nudButton23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton18
        '
        Me.cbButton18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton18.FormattingEnabled = True
        Me.cbButton18.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton18.Location = New System.Drawing.Point(75, 255)
        Me.cbButton18.Name = "cbButton18"
        Me.cbButton18.Size = New System.Drawing.Size(150, 21)
        Me.cbButton18.TabIndex = 36
        '
        'lblButton18
        '
        Me.lblButton18.AutoSize = True
        Me.lblButton18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton18.Location = New System.Drawing.Point(13, 259)
        Me.lblButton18.Name = "lblButton18"
        Me.lblButton18.Size = New System.Drawing.Size(49, 13)
        Me.lblButton18.TabIndex = 35
        Me.lblButton18.Text = "Taste 18"
        '
        'nudButton17
        '
        Me.nudButton17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton17.Location = New System.Drawing.Point(227, 231)
        Me.nudButton17.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton17.Name = "nudButton17"
        Me.nudButton17.Size = New System.Drawing.Size(32, 21)
        Me.nudButton17.TabIndex = 34
        Me.nudButton17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton21
        '
        Me.nudButton21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton21.Location = New System.Drawing.Point(227, 324)
        Me.nudButton21.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton21.Name = "nudButton21"
        Me.nudButton21.Size = New System.Drawing.Size(32, 21)
        Me.nudButton21.TabIndex = 46
        Me.nudButton21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton17
        '
        Me.cbButton17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton17.FormattingEnabled = True
        Me.cbButton17.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton17.Location = New System.Drawing.Point(75, 231)
        Me.cbButton17.Name = "cbButton17"
        Me.cbButton17.Size = New System.Drawing.Size(150, 21)
        Me.cbButton17.TabIndex = 33
        '
        'lblButton17
        '
        Me.lblButton17.AutoSize = True
        Me.lblButton17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton17.Location = New System.Drawing.Point(13, 235)
        Me.lblButton17.Name = "lblButton17"
        Me.lblButton17.Size = New System.Drawing.Size(49, 13)
        Me.lblButton17.TabIndex = 32
        Me.lblButton17.Text = "Taste 17"
        '
        'nudButton16
        '
        Me.nudButton16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton16.Location = New System.Drawing.Point(227, 207)
        Me.nudButton16.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton16.Name = "nudButton16"
        Me.nudButton16.Size = New System.Drawing.Size(32, 21)
        Me.nudButton16.TabIndex = 31
        Me.nudButton16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton16
        '
        Me.cbButton16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton16.FormattingEnabled = True
        Me.cbButton16.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton16.Location = New System.Drawing.Point(75, 207)
        Me.cbButton16.Name = "cbButton16"
        Me.cbButton16.Size = New System.Drawing.Size(150, 21)
        Me.cbButton16.TabIndex = 30
        '
        'lblButton16
        '
        Me.lblButton16.AutoSize = True
        Me.lblButton16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton16.Location = New System.Drawing.Point(13, 211)
        Me.lblButton16.Name = "lblButton16"
        Me.lblButton16.Size = New System.Drawing.Size(49, 13)
        Me.lblButton16.TabIndex = 29
        Me.lblButton16.Text = "Taste 16"
        '
        'cbButton15
        '
        Me.cbButton15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton15.FormattingEnabled = True
        Me.cbButton15.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton15.Location = New System.Drawing.Point(75, 183)
        Me.cbButton15.Name = "cbButton15"
        Me.cbButton15.Size = New System.Drawing.Size(150, 21)
        Me.cbButton15.TabIndex = 27
        '
        'nudButton22
        '
        Me.nudButton22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton22.Location = New System.Drawing.Point(227, 346)
        Me.nudButton22.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton22.Name = "nudButton22"
        Me.nudButton22.Size = New System.Drawing.Size(32, 21)
        Me.nudButton22.TabIndex = 49
        Me.nudButton22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton15
        '
        Me.nudButton15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton15.Location = New System.Drawing.Point(227, 183)
        Me.nudButton15.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton15.Name = "nudButton15"
        Me.nudButton15.Size = New System.Drawing.Size(32, 21)
        Me.nudButton15.TabIndex = 28
        Me.nudButton15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton22
        '
        Me.cbButton22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton22.FormattingEnabled = True
        Me.cbButton22.Items.AddRange(New Object() {"-/-", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -", "Universal AUF", "Universal AB", "Szene"})
        Me.cbButton22.Location = New System.Drawing.Point(75, 346)
        Me.cbButton22.Name = "cbButton22"
        Me.cbButton22.Size = New System.Drawing.Size(150, 21)
        Me.cbButton22.TabIndex = 48
        '
        'lblButton22
        '
        Me.lblButton22.AutoSize = True
        Me.lblButton22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton22.Location = New System.Drawing.Point(13, 350)
        Me.lblButton22.Name = "lblButton22"
        Me.lblButton22.Size = New System.Drawing.Size(49, 13)
        Me.lblButton22.TabIndex = 47
        Me.lblButton22.Text = "Taste 22"
        '
        'nudButton14
        '
        Me.nudButton14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton14.Location = New System.Drawing.Point(227, 159)
        Me.nudButton14.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton14.Name = "nudButton14"
        Me.nudButton14.Size = New System.Drawing.Size(32, 21)
        Me.nudButton14.TabIndex = 26
        Me.nudButton14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbClip
        '
        Me.gbClip.Controls.Add(Me.cbClip)
        Me.gbClip.Controls.Add(Me.nudClip)
        Me.gbClip.Controls.Add(Me.lblClip)
        Me.gbClip.Location = New System.Drawing.Point(10, 53)
        Me.gbClip.Name = "gbClip"
        Me.gbClip.Size = New System.Drawing.Size(321, 55)
        Me.gbClip.TabIndex = 88
        Me.gbClip.TabStop = False
        Me.gbClip.Text = "Kapazitive Spange"
        '
        'cbClip
        '
        Me.cbClip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClip.FormattingEnabled = True
        Me.cbClip.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel", "Licht dimmen +", "Licht dimmen -"})
        Me.cbClip.Location = New System.Drawing.Point(106, 19)
        Me.cbClip.Name = "cbClip"
        Me.cbClip.Size = New System.Drawing.Size(150, 21)
        Me.cbClip.TabIndex = 1
        '
        'nudClip
        '
        Me.nudClip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudClip.Location = New System.Drawing.Point(263, 19)
        Me.nudClip.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudClip.Name = "nudClip"
        Me.nudClip.Size = New System.Drawing.Size(32, 21)
        Me.nudClip.TabIndex = 2
        Me.nudClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblClip
        '
        Me.lblClip.AutoSize = True
        Me.lblClip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClip.Location = New System.Drawing.Point(6, 22)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(95, 13)
        Me.lblClip.TabIndex = 0
        Me.lblClip.Text = "Kapazitive Spange"
        '
        'gbMenuButtons
        '
        Me.gbMenuButtons.Controls.Add(Me.lblButton23notconfig)
        Me.gbMenuButtons.Controls.Add(Me.cbButton7)
        Me.gbMenuButtons.Controls.Add(Me.cbButton6)
        Me.gbMenuButtons.Controls.Add(Me.cbButton5)
        Me.gbMenuButtons.Controls.Add(Me.cbButton4)
        Me.gbMenuButtons.Controls.Add(Me.cbButton1)
        Me.gbMenuButtons.Controls.Add(Me.nudButton1)
        Me.gbMenuButtons.Controls.Add(Me.lblButton7)
        Me.gbMenuButtons.Controls.Add(Me.nudButton4)
        Me.gbMenuButtons.Controls.Add(Me.lblButton6)
        Me.gbMenuButtons.Controls.Add(Me.nudButton5)
        Me.gbMenuButtons.Controls.Add(Me.nudButton6)
        Me.gbMenuButtons.Controls.Add(Me.lblButton4)
        Me.gbMenuButtons.Controls.Add(Me.nudButton7)
        Me.gbMenuButtons.Controls.Add(Me.lblButton5)
        Me.gbMenuButtons.Controls.Add(Me.lblButton1)
        Me.gbMenuButtons.Location = New System.Drawing.Point(10, 127)
        Me.gbMenuButtons.Name = "gbMenuButtons"
        Me.gbMenuButtons.Size = New System.Drawing.Size(321, 176)
        Me.gbMenuButtons.TabIndex = 87
        Me.gbMenuButtons.TabStop = False
        Me.gbMenuButtons.Text = "Menütasten"
        '
        'lblButton23notconfig
        '
        Me.lblButton23notconfig.AutoSize = True
        Me.lblButton23notconfig.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton23notconfig.Location = New System.Drawing.Point(6, 48)
        Me.lblButton23notconfig.Name = "lblButton23notconfig"
        Me.lblButton23notconfig.Size = New System.Drawing.Size(169, 13)
        Me.lblButton23notconfig.TabIndex = 14
        Me.lblButton23notconfig.Text = "Taste 2 und 3 nicht konfigurierbar"
        '
        'cbButton7
        '
        Me.cbButton7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton7.FormattingEnabled = True
        Me.cbButton7.Items.AddRange(New Object() {"-/-", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht Ein/Aus", "Menü Licht Dimmen +/-", "Menü Rolladen/Jalousie Auf/Ab", "Menü Universal Ein/Aus", "Menü Präsenz", "Untermenü rechts", "Menü Universal Auf/Ab", "Menü Szene", "Menü Betriebsart"})
        Me.cbButton7.Location = New System.Drawing.Point(107, 138)
        Me.cbButton7.Name = "cbButton7"
        Me.cbButton7.Size = New System.Drawing.Size(150, 21)
        Me.cbButton7.TabIndex = 11
        '
        'cbButton6
        '
        Me.cbButton6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton6.FormattingEnabled = True
        Me.cbButton6.Items.AddRange(New Object() {"-/-", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht Ein/Aus", "Menü Licht Dimmen +/-", "Menü Rolladen/Jalousie Auf/Ab", "Menü Universal Ein/Aus", "Menü Präsenz", "Untermenü rechts", "Menü Universal Auf/Ab", "Menü Szene", "Menü Betriebsart"})
        Me.cbButton6.Location = New System.Drawing.Point(107, 114)
        Me.cbButton6.Name = "cbButton6"
        Me.cbButton6.Size = New System.Drawing.Size(150, 21)
        Me.cbButton6.TabIndex = 9
        '
        'cbButton5
        '
        Me.cbButton5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton5.FormattingEnabled = True
        Me.cbButton5.Items.AddRange(New Object() {"-/-", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht Ein/Aus", "Menü Licht Dimmen +/-", "Menü Rolladen/Jalousie Auf/Ab", "Menü Universal Ein/Aus", "Menü Präsenz", "Untermenü rechts", "Menü Universal Auf/Ab", "Menü Szene", "Menü Betriebsart"})
        Me.cbButton5.Location = New System.Drawing.Point(107, 91)
        Me.cbButton5.Name = "cbButton5"
        Me.cbButton5.Size = New System.Drawing.Size(150, 21)
        Me.cbButton5.TabIndex = 7
        '
        'cbButton4
        '
        Me.cbButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton4.FormattingEnabled = True
        Me.cbButton4.Items.AddRange(New Object() {"-/-", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht Ein/Aus", "Menü Licht Dimmen +/-", "Menü Rolladen/Jalousie Auf/Ab", "Menü Universal Ein/Aus", "Menü Präsenz", "Untermenü rechts", "Menü Universal Auf/Ab", "Menü Szene", "Menü Betriebsart"})
        Me.cbButton4.Location = New System.Drawing.Point(107, 67)
        Me.cbButton4.Name = "cbButton4"
        Me.cbButton4.Size = New System.Drawing.Size(150, 21)
        Me.cbButton4.TabIndex = 5
        '
        'cbButton1
        '
        Me.cbButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton1.FormattingEnabled = True
        Me.cbButton1.Items.AddRange(New Object() {"-/-", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht Ein/Aus", "Menü Licht Dimmen +/-", "Menü Rolladen/Jalousie Auf/Ab", "Menü Universal Ein/Aus", "Menü Präsenz", "Untermenü rechts", "Menü Universal Auf/Ab", "Menü Szene", "Menü Betriebsart"})
        Me.cbButton1.Location = New System.Drawing.Point(107, 21)
        Me.cbButton1.Name = "cbButton1"
        Me.cbButton1.Size = New System.Drawing.Size(150, 21)
        Me.cbButton1.TabIndex = 3
        '
        'nudButton1
        '
        Me.nudButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton1.Location = New System.Drawing.Point(264, 21)
        Me.nudButton1.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton1.Name = "nudButton1"
        Me.nudButton1.Size = New System.Drawing.Size(32, 21)
        Me.nudButton1.TabIndex = 4
        Me.nudButton1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton7
        '
        Me.lblButton7.AutoSize = True
        Me.lblButton7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton7.Location = New System.Drawing.Point(7, 142)
        Me.lblButton7.Name = "lblButton7"
        Me.lblButton7.Size = New System.Drawing.Size(43, 13)
        Me.lblButton7.TabIndex = 13
        Me.lblButton7.Text = "Taste 7"
        '
        'nudButton4
        '
        Me.nudButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton4.Location = New System.Drawing.Point(264, 67)
        Me.nudButton4.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton4.Name = "nudButton4"
        Me.nudButton4.Size = New System.Drawing.Size(32, 21)
        Me.nudButton4.TabIndex = 6
        Me.nudButton4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton6
        '
        Me.lblButton6.AutoSize = True
        Me.lblButton6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton6.Location = New System.Drawing.Point(7, 116)
        Me.lblButton6.Name = "lblButton6"
        Me.lblButton6.Size = New System.Drawing.Size(43, 13)
        Me.lblButton6.TabIndex = 6
        Me.lblButton6.Text = "Taste 6"
        '
        'nudButton5
        '
        Me.nudButton5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton5.Location = New System.Drawing.Point(264, 91)
        Me.nudButton5.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton5.Name = "nudButton5"
        Me.nudButton5.Size = New System.Drawing.Size(32, 21)
        Me.nudButton5.TabIndex = 8
        Me.nudButton5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton6
        '
        Me.nudButton6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton6.Location = New System.Drawing.Point(264, 114)
        Me.nudButton6.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton6.Name = "nudButton6"
        Me.nudButton6.Size = New System.Drawing.Size(32, 21)
        Me.nudButton6.TabIndex = 10
        Me.nudButton6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton4
        '
        Me.lblButton4.AutoSize = True
        Me.lblButton4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton4.Location = New System.Drawing.Point(7, 70)
        Me.lblButton4.Name = "lblButton4"
        Me.lblButton4.Size = New System.Drawing.Size(43, 13)
        Me.lblButton4.TabIndex = 4
        Me.lblButton4.Text = "Taste 4"
        '
        'nudButton7
        '
        Me.nudButton7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton7.Location = New System.Drawing.Point(264, 138)
        Me.nudButton7.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton7.Name = "nudButton7"
        Me.nudButton7.Size = New System.Drawing.Size(32, 21)
        Me.nudButton7.TabIndex = 12
        Me.nudButton7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButton5
        '
        Me.lblButton5.AutoSize = True
        Me.lblButton5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton5.Location = New System.Drawing.Point(7, 94)
        Me.lblButton5.Name = "lblButton5"
        Me.lblButton5.Size = New System.Drawing.Size(43, 13)
        Me.lblButton5.TabIndex = 5
        Me.lblButton5.Text = "Taste 5"
        '
        'lblButton1
        '
        Me.lblButton1.AutoSize = True
        Me.lblButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton1.Location = New System.Drawing.Point(7, 24)
        Me.lblButton1.Name = "lblButton1"
        Me.lblButton1.Size = New System.Drawing.Size(43, 13)
        Me.lblButton1.TabIndex = 1
        Me.lblButton1.Text = "Taste 1"
        '
        'gbInvert
        '
        Me.gbInvert.Controls.Add(Me.cbInvertScene)
        Me.gbInvert.Controls.Add(Me.lblInvertScene)
        Me.gbInvert.Controls.Add(Me.lblInvertValue)
        Me.gbInvert.Controls.Add(Me.cbInvertValue)
        Me.gbInvert.Controls.Add(Me.cbInvertUniversal)
        Me.gbInvert.Controls.Add(Me.lblInvertUniversal)
        Me.gbInvert.Controls.Add(Me.cbInvertLight)
        Me.gbInvert.Controls.Add(Me.lblInvertLight)
        Me.gbInvert.Controls.Add(Me.lblInvertShutter)
        Me.gbInvert.Controls.Add(Me.cbInvertLightDimm)
        Me.gbInvert.Controls.Add(Me.cbInvertShutter)
        Me.gbInvert.Controls.Add(Me.lblInvertLightDimm)
        Me.gbInvert.Location = New System.Drawing.Point(10, 323)
        Me.gbInvert.Name = "gbInvert"
        Me.gbInvert.Size = New System.Drawing.Size(321, 168)
        Me.gbInvert.TabIndex = 86
        Me.gbInvert.TabStop = False
        Me.gbInvert.Text = "Funktionen Invertieren"
        '
        'cbInvertScene
        '
        Me.cbInvertScene.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertScene.FormattingEnabled = True
        Me.cbInvertScene.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertScene.Location = New System.Drawing.Point(107, 136)
        Me.cbInvertScene.Name = "cbInvertScene"
        Me.cbInvertScene.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertScene.TabIndex = 88
        '
        'lblInvertScene
        '
        Me.lblInvertScene.AutoSize = True
        Me.lblInvertScene.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertScene.Location = New System.Drawing.Point(3, 140)
        Me.lblInvertScene.Name = "lblInvertScene"
        Me.lblInvertScene.Size = New System.Drawing.Size(36, 13)
        Me.lblInvertScene.TabIndex = 89
        Me.lblInvertScene.Text = "Szene"
        '
        'lblInvertValue
        '
        Me.lblInvertValue.AutoSize = True
        Me.lblInvertValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertValue.Location = New System.Drawing.Point(3, 117)
        Me.lblInvertValue.Name = "lblInvertValue"
        Me.lblInvertValue.Size = New System.Drawing.Size(86, 13)
        Me.lblInvertValue.TabIndex = 87
        Me.lblInvertValue.Text = "Universal auf/ab"
        '
        'cbInvertValue
        '
        Me.cbInvertValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertValue.FormattingEnabled = True
        Me.cbInvertValue.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertValue.Location = New System.Drawing.Point(107, 113)
        Me.cbInvertValue.Name = "cbInvertValue"
        Me.cbInvertValue.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertValue.TabIndex = 86
        '
        'cbInvertUniversal
        '
        Me.cbInvertUniversal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertUniversal.FormattingEnabled = True
        Me.cbInvertUniversal.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertUniversal.Location = New System.Drawing.Point(107, 90)
        Me.cbInvertUniversal.Name = "cbInvertUniversal"
        Me.cbInvertUniversal.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertUniversal.TabIndex = 84
        '
        'lblInvertUniversal
        '
        Me.lblInvertUniversal.AutoSize = True
        Me.lblInvertUniversal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertUniversal.Location = New System.Drawing.Point(3, 94)
        Me.lblInvertUniversal.Name = "lblInvertUniversal"
        Me.lblInvertUniversal.Size = New System.Drawing.Size(89, 13)
        Me.lblInvertUniversal.TabIndex = 85
        Me.lblInvertUniversal.Text = "Universal ein/aus"
        '
        'cbInvertLight
        '
        Me.cbInvertLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertLight.FormattingEnabled = True
        Me.cbInvertLight.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertLight.Location = New System.Drawing.Point(107, 20)
        Me.cbInvertLight.Name = "cbInvertLight"
        Me.cbInvertLight.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertLight.TabIndex = 78
        '
        'lblInvertLight
        '
        Me.lblInvertLight.AutoSize = True
        Me.lblInvertLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertLight.Location = New System.Drawing.Point(3, 24)
        Me.lblInvertLight.Name = "lblInvertLight"
        Me.lblInvertLight.Size = New System.Drawing.Size(67, 13)
        Me.lblInvertLight.TabIndex = 79
        Me.lblInvertLight.Text = "Licht ein/aus"
        '
        'lblInvertShutter
        '
        Me.lblInvertShutter.AutoSize = True
        Me.lblInvertShutter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertShutter.Location = New System.Drawing.Point(3, 71)
        Me.lblInvertShutter.Name = "lblInvertShutter"
        Me.lblInvertShutter.Size = New System.Drawing.Size(98, 13)
        Me.lblInvertShutter.TabIndex = 83
        Me.lblInvertShutter.Text = "Rollladen / Jalousie"
        '
        'cbInvertLightDimm
        '
        Me.cbInvertLightDimm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertLightDimm.FormattingEnabled = True
        Me.cbInvertLightDimm.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertLightDimm.Location = New System.Drawing.Point(107, 44)
        Me.cbInvertLightDimm.Name = "cbInvertLightDimm"
        Me.cbInvertLightDimm.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertLightDimm.TabIndex = 80
        '
        'cbInvertShutter
        '
        Me.cbInvertShutter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbInvertShutter.FormattingEnabled = True
        Me.cbInvertShutter.Items.AddRange(New Object() {"nicht invertieren", "invertieren"})
        Me.cbInvertShutter.Location = New System.Drawing.Point(107, 67)
        Me.cbInvertShutter.Name = "cbInvertShutter"
        Me.cbInvertShutter.Size = New System.Drawing.Size(150, 21)
        Me.cbInvertShutter.TabIndex = 82
        '
        'lblInvertLightDimm
        '
        Me.lblInvertLightDimm.AutoSize = True
        Me.lblInvertLightDimm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvertLightDimm.Location = New System.Drawing.Point(3, 48)
        Me.lblInvertLightDimm.Name = "lblInvertLightDimm"
        Me.lblInvertLightDimm.Size = New System.Drawing.Size(68, 13)
        Me.lblInvertLightDimm.TabIndex = 81
        Me.lblInvertLightDimm.Text = "Licht dimmen"
        '
        'btShowButtonInfo
        '
        Me.btShowButtonInfo.Location = New System.Drawing.Point(10, 17)
        Me.btShowButtonInfo.Name = "btShowButtonInfo"
        Me.btShowButtonInfo.Size = New System.Drawing.Size(323, 27)
        Me.btShowButtonInfo.TabIndex = 77
        Me.btShowButtonInfo.Text = "INFO: Zeige Tastenzuordnung"
        Me.btShowButtonInfo.UseVisualStyleBackColor = True
        '
        'pnlConfigurationHeader
        '
        Me.pnlConfigurationHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlConfigurationHeader.Controls.Add(Me.lblConfigurationHeader)
        Me.pnlConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfigurationHeader.Location = New System.Drawing.Point(3, 43)
        Me.pnlConfigurationHeader.Name = "pnlConfigurationHeader"
        Me.pnlConfigurationHeader.Size = New System.Drawing.Size(648, 29)
        Me.pnlConfigurationHeader.TabIndex = 1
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
        Me.lblConfigurationHeader.TabIndex = 2
        Me.lblConfigurationHeader.Text = "++Konfigurationsregister"
        '
        'pnlInputHeader
        '
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Location = New System.Drawing.Point(3, 518)
        Me.pnlInputHeader.Name = "pnlInputHeader"
        Me.pnlInputHeader.Size = New System.Drawing.Size(648, 29)
        Me.pnlInputHeader.TabIndex = 3
        '
        'lblInputHeader
        '
        Me.lblInputHeader.AutoSize = True
        Me.lblInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblInputHeader.Name = "lblInputHeader"
        Me.lblInputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblInputHeader.Size = New System.Drawing.Size(144, 21)
        Me.lblInputHeader.TabIndex = 3
        Me.lblInputHeader.Text = "++Eingangsregister"
        '
        'pnlInput
        '
        Me.pnlInput.BackColor = System.Drawing.Color.White
        Me.pnlInput.Controls.Add(Me.cbLockButtons)
        Me.pnlInput.Controls.Add(Me.lblLockButtons)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Location = New System.Drawing.Point(3, 553)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(648, 34)
        Me.pnlInput.TabIndex = 4
        '
        'cbLockButtons
        '
        Me.cbLockButtons.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLockButtons.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLockButtons.FormattingEnabled = True
        Me.cbLockButtons.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbLockButtons.Location = New System.Drawing.Point(134, 7)
        Me.cbLockButtons.Name = "cbLockButtons"
        Me.cbLockButtons.Size = New System.Drawing.Size(53, 21)
        Me.cbLockButtons.TabIndex = 29
        '
        'lblLockButtons
        '
        Me.lblLockButtons.AutoSize = True
        Me.lblLockButtons.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockButtons.Location = New System.Drawing.Point(15, 10)
        Me.lblLockButtons.Name = "lblLockButtons"
        Me.lblLockButtons.Size = New System.Drawing.Size(75, 13)
        Me.lblLockButtons.TabIndex = 15
        Me.lblLockButtons.Text = "Sperre Tasten"
        '
        'uctlButtons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlButtons"
        Me.Size = New System.Drawing.Size(654, 594)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.gbDirectButtons.ResumeLayout(False)
        Me.gbDirectButtons.PerformLayout()
        CType(Me.nudButton13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbClip.ResumeLayout(False)
        Me.gbClip.PerformLayout()
        CType(Me.nudClip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbMenuButtons.ResumeLayout(False)
        Me.gbMenuButtons.PerformLayout()
        CType(Me.nudButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbInvert.ResumeLayout(False)
        Me.gbInvert.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
