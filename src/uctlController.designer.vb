Partial Class uctlController
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlOutputHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlInputHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents lblHeaderCtr As System.Windows.Forms.Label
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents lblInputHeader As System.Windows.Forms.Label
    Friend WithEvents lblOutputHeader As System.Windows.Forms.Label
    Friend WithEvents lblBaseSetpointReset As System.Windows.Forms.Label
    Friend WithEvents lblLoweringStandby As System.Windows.Forms.Label
    Friend WithEvents lblDeadBand As System.Windows.Forms.Label
    Friend WithEvents lblLoweringUnoccup As System.Windows.Forms.Label
    Friend WithEvents lblControllerMode As System.Windows.Forms.Label
    Friend WithEvents lblSetpointSelection As System.Windows.Forms.Label
    Friend WithEvents lblValueSelection As System.Windows.Forms.Label
    Friend WithEvents lblHoldOffSelection As System.Windows.Forms.Label
    Friend WithEvents lblAntiFreeze As System.Windows.Forms.Label
    Friend WithEvents lblOccupSelection As System.Windows.Forms.Label
    Friend WithEvents lblMinMaxMode As System.Windows.Forms.Label
    Friend WithEvents lblSymbolHeatCool As System.Windows.Forms.Label
    Friend WithEvents lblPWMCycle As System.Windows.Forms.Label
    Friend WithEvents lblFanStagesCtr As System.Windows.Forms.Label
    Friend WithEvents lblFanIsMain As System.Windows.Forms.Label
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblMinOnTime As System.Windows.Forms.Label
    Friend WithEvents lblLoweringDelay As System.Windows.Forms.Label
    Friend WithEvents lblShowDewpoint As System.Windows.Forms.Label
    Friend WithEvents lblHoldOff As System.Windows.Forms.Label
    Friend WithEvents lblOccupInCtr As System.Windows.Forms.Label
    Friend WithEvents lblDewpointIn As System.Windows.Forms.Label
    Friend WithEvents lblBaseIn As System.Windows.Forms.Label
    Friend WithEvents lblModeIn As System.Windows.Forms.Label
    Friend WithEvents lblTriggerLoweringDelayCtr As System.Windows.Forms.Label
    Friend WithEvents lblYHeat As System.Windows.Forms.Label
    Friend WithEvents lblOffsetIn As System.Windows.Forms.Label
    Friend WithEvents lblModeOut As System.Windows.Forms.Label
    Friend WithEvents lblPWMCool As System.Windows.Forms.Label
    Friend WithEvents lblPWMHeat As System.Windows.Forms.Label
    Friend WithEvents lblYCool As System.Windows.Forms.Label
    Friend WithEvents lblFanOut As System.Windows.Forms.Label
    Friend WithEvents lblXpHeat As System.Windows.Forms.Label
    Friend WithEvents lblFanStageHeat As System.Windows.Forms.Label
    Friend WithEvents lblYMaxHeat As System.Windows.Forms.Label
    Friend WithEvents lblYMinHeat As System.Windows.Forms.Label
    Friend WithEvents lblTnHeat As System.Windows.Forms.Label
    Friend WithEvents lblFanStageCool As System.Windows.Forms.Label
    Friend WithEvents lblYMaxCool As System.Windows.Forms.Label
    Friend WithEvents lblYMinCool As System.Windows.Forms.Label
    Friend WithEvents lblTnCool As System.Windows.Forms.Label
    Friend WithEvents lblXpCool As System.Windows.Forms.Label
    Friend WithEvents nudFanStage1Cool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudYMaxCool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudYMinCool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTnCool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudXpCool As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFanStage1Heat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudYMaxHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudYMinHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTnHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudXpHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbFanIsMain As System.Windows.Forms.ComboBox
    Friend WithEvents cbFanStagesCtr As System.Windows.Forms.ComboBox
    Friend WithEvents cbShowDewpoint As System.Windows.Forms.ComboBox
    Friend WithEvents cbSymbolHeatCool As System.Windows.Forms.ComboBox
    Friend WithEvents cbMinMaxMode As System.Windows.Forms.ComboBox
    Friend WithEvents cbHoldOffSelection As System.Windows.Forms.ComboBox
    Friend WithEvents cbSetpointSelection As System.Windows.Forms.ComboBox
    Friend WithEvents cbValueSelection As System.Windows.Forms.ComboBox
    Friend WithEvents cbOccupSelection As System.Windows.Forms.ComboBox
    Friend WithEvents cbControllerMode As System.Windows.Forms.ComboBox
    Friend WithEvents nudLoweringDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMinOnTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPWMCycle As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAntiFreeze As System.Windows.Forms.NumericUpDown

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblIndex = New System.Windows.Forms.Label
        Me.lblHeaderCtr = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.tcCtrl = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cbControllerMode = New System.Windows.Forms.ComboBox
        Me.lblControllerMode = New System.Windows.Forms.Label
        Me.cbSetpointSelection = New System.Windows.Forms.ComboBox
        Me.lblSetpointSelection = New System.Windows.Forms.Label
        Me.cbValueSelection = New System.Windows.Forms.ComboBox
        Me.lblValueSelection = New System.Windows.Forms.Label
        Me.cbHoldOffSelection = New System.Windows.Forms.ComboBox
        Me.lblHoldOffSelection = New System.Windows.Forms.Label
        Me.cbOccupSelection = New System.Windows.Forms.ComboBox
        Me.lblOccupSelection = New System.Windows.Forms.Label
        Me.cbMinMaxMode = New System.Windows.Forms.ComboBox
        Me.lblMinMaxMode = New System.Windows.Forms.Label
        Me.cbSymbolHeatCool = New System.Windows.Forms.ComboBox
        Me.lblSymbolHeatCool = New System.Windows.Forms.Label
        Me.cbShowDewpoint = New System.Windows.Forms.ComboBox
        Me.lblShowDewpoint = New System.Windows.Forms.Label
        Me.cbFanStagesCtr = New System.Windows.Forms.ComboBox
        Me.lblFanStagesCtr = New System.Windows.Forms.Label
        Me.cbFanIsMain = New System.Windows.Forms.ComboBox
        Me.lblFanIsMain = New System.Windows.Forms.Label
        Me.nudBaseSetpointReset = New System.Windows.Forms.NumericUpDown
        Me.lblBaseSetpointReset = New System.Windows.Forms.Label
        Me.nudLoweringStandby = New System.Windows.Forms.NumericUpDown
        Me.lblLoweringStandby = New System.Windows.Forms.Label
        Me.nudLoweringUnoccup = New System.Windows.Forms.NumericUpDown
        Me.lblLoweringUnoccup = New System.Windows.Forms.Label
        Me.nudDeadBand = New System.Windows.Forms.NumericUpDown
        Me.lblDeadBand = New System.Windows.Forms.Label
        Me.nudAntiFreeze = New System.Windows.Forms.NumericUpDown
        Me.lblAntiFreeze = New System.Windows.Forms.Label
        Me.nudPWMCycle = New System.Windows.Forms.NumericUpDown
        Me.lblPWMCycle = New System.Windows.Forms.Label
        Me.nudMinOnTime = New System.Windows.Forms.NumericUpDown
        Me.lblMinOnTime = New System.Windows.Forms.Label
        Me.nudLoweringDelay = New System.Windows.Forms.NumericUpDown
        Me.lblLoweringDelay = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.nudXpHeat = New System.Windows.Forms.NumericUpDown
        Me.lblXpHeat = New System.Windows.Forms.Label
        Me.nudTnHeat = New System.Windows.Forms.NumericUpDown
        Me.lblTnHeat = New System.Windows.Forms.Label
        Me.nudYMinHeat = New System.Windows.Forms.NumericUpDown
        Me.lblYMinHeat = New System.Windows.Forms.Label
        Me.nudYMaxHeat = New System.Windows.Forms.NumericUpDown
        Me.lblYMaxHeat = New System.Windows.Forms.Label
        Me.lblFanStageHeat = New System.Windows.Forms.Label
        Me.nudFanStage1Heat = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage1Heat = New System.Windows.Forms.Label
        Me.nudFanStage2Heat = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage2Heat = New System.Windows.Forms.Label
        Me.nudFanStage3Heat = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage3Heat = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.nudXpCool = New System.Windows.Forms.NumericUpDown
        Me.lblXpCool = New System.Windows.Forms.Label
        Me.nudTnCool = New System.Windows.Forms.NumericUpDown
        Me.lblTnCool = New System.Windows.Forms.Label
        Me.nudYMinCool = New System.Windows.Forms.NumericUpDown
        Me.lblYMinCool = New System.Windows.Forms.Label
        Me.nudYMaxCool = New System.Windows.Forms.NumericUpDown
        Me.lblYMaxCool = New System.Windows.Forms.Label
        Me.lblFanStageCool = New System.Windows.Forms.Label
        Me.nudFanStage1Cool = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage1Cool = New System.Windows.Forms.Label
        Me.nudFanStage2Cool = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage2Cool = New System.Windows.Forms.Label
        Me.nudFanStage3Cool = New System.Windows.Forms.NumericUpDown
        Me.lblFanStage3Cool = New System.Windows.Forms.Label
        Me.pnlInputHeader = New System.Windows.Forms.Panel
        Me.lblInputHeader = New System.Windows.Forms.Label
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.nudValue = New System.Windows.Forms.NumericUpDown
        Me.lblValue = New System.Windows.Forms.Label
        Me.nudBaseIn = New System.Windows.Forms.NumericUpDown
        Me.lblBaseIn = New System.Windows.Forms.Label
        Me.nudOffsetIn = New System.Windows.Forms.NumericUpDown
        Me.lblOffsetIn = New System.Windows.Forms.Label
        Me.nudTriggerLoweringDelayCtr = New System.Windows.Forms.NumericUpDown
        Me.lblTriggerLoweringDelayCtr = New System.Windows.Forms.Label
        Me.cbModeIn = New System.Windows.Forms.ComboBox
        Me.lblModeIn = New System.Windows.Forms.Label
        Me.cbOccupInCtr = New System.Windows.Forms.ComboBox
        Me.lblOccupInCtr = New System.Windows.Forms.Label
        Me.cbHoldOffIn = New System.Windows.Forms.ComboBox
        Me.lblHoldOff = New System.Windows.Forms.Label
        Me.cbDewpointIn = New System.Windows.Forms.ComboBox
        Me.lblDewpointIn = New System.Windows.Forms.Label
        Me.pnlOutputHeader = New System.Windows.Forms.Panel
        Me.lblOutputHeader = New System.Windows.Forms.Label
        Me.pnlOutput = New System.Windows.Forms.Panel
        Me.lblYHeatValue = New System.Windows.Forms.Label
        Me.lblYHeat = New System.Windows.Forms.Label
        Me.lblYCoolValue = New System.Windows.Forms.Label
        Me.lblYCool = New System.Windows.Forms.Label
        Me.lblPWMHeatValue = New System.Windows.Forms.Label
        Me.lblPWMHeat = New System.Windows.Forms.Label
        Me.lblPWMCoolValue = New System.Windows.Forms.Label
        Me.lblPWMCool = New System.Windows.Forms.Label
        Me.lblModeOutValue = New System.Windows.Forms.Label
        Me.lblModeOut = New System.Windows.Forms.Label
        Me.lblFanOutValue = New System.Windows.Forms.Label
        Me.lblFanOut = New System.Windows.Forms.Label
        Me.lblEffSetpointOutVal = New System.Windows.Forms.Label
        Me.lblEffSetpointOut = New System.Windows.Forms.Label
        Me.utfPWMOutput = New LorraBex.UserTextField
        Me.utfCtrMode = New LorraBex.UserTextField
        Me.utfCtrFanState = New LorraBex.UserTextField
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.tcCtrl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.nudBaseSetpointReset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLoweringStandby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLoweringUnoccup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDeadBand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAntiFreeze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPWMCycle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLoweringDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.nudXpHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTnHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYMinHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYMaxHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage1Heat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage2Heat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage3Heat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.nudXpCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTnCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYMinCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYMaxCool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage1Cool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage2Cool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFanStage3Cool, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.nudValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBaseIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOffsetIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTriggerLoweringDelayCtr, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 356.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 787)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblIndex)
        Me.pnlHeader.Controls.Add(Me.lblHeaderCtr)
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblIndex
        '
        Me.lblIndex.AutoSize = True
        Me.lblIndex.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndex.ForeColor = System.Drawing.Color.White
        Me.lblIndex.Location = New System.Drawing.Point(80, 10)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblIndex.Size = New System.Drawing.Size(52, 16)
        Me.lblIndex.Text = "Index"
        '
        'lblHeaderCtr
        '
        Me.lblHeaderCtr.AutoSize = True
        Me.lblHeaderCtr.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderCtr.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCtr.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderCtr.Name = "lblHeaderCtr"
        Me.lblHeaderCtr.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderCtr.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderCtr.Text = "+Regler"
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
        Me.pnlConfiguration.Controls.Add(Me.tcCtrl)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 100)
        '
        'tcCtrl
        '
        Me.tcCtrl.Controls.Add(Me.TabPage1)
        Me.tcCtrl.Controls.Add(Me.TabPage2)
        Me.tcCtrl.Controls.Add(Me.TabPage3)
        Me.tcCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcCtrl.Location = New System.Drawing.Point(0, 0)
        Me.tcCtrl.Name = "tcCtrl"
        Me.tcCtrl.SelectedIndex = 0
        Me.tcCtrl.Size = New System.Drawing.Size(648, 350)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cbControllerMode)
        Me.TabPage1.Controls.Add(Me.lblControllerMode)
        Me.TabPage1.Controls.Add(Me.cbSetpointSelection)
        Me.TabPage1.Controls.Add(Me.lblSetpointSelection)
        Me.TabPage1.Controls.Add(Me.cbValueSelection)
        Me.TabPage1.Controls.Add(Me.lblValueSelection)
        Me.TabPage1.Controls.Add(Me.cbHoldOffSelection)
        Me.TabPage1.Controls.Add(Me.lblHoldOffSelection)
        Me.TabPage1.Controls.Add(Me.cbOccupSelection)
        Me.TabPage1.Controls.Add(Me.lblOccupSelection)
        Me.TabPage1.Controls.Add(Me.cbMinMaxMode)
        Me.TabPage1.Controls.Add(Me.lblMinMaxMode)
        Me.TabPage1.Controls.Add(Me.cbSymbolHeatCool)
        Me.TabPage1.Controls.Add(Me.lblSymbolHeatCool)
        Me.TabPage1.Controls.Add(Me.cbShowDewpoint)
        Me.TabPage1.Controls.Add(Me.lblShowDewpoint)
        Me.TabPage1.Controls.Add(Me.cbFanStagesCtr)
        Me.TabPage1.Controls.Add(Me.lblFanStagesCtr)
        Me.TabPage1.Controls.Add(Me.cbFanIsMain)
        Me.TabPage1.Controls.Add(Me.lblFanIsMain)
        Me.TabPage1.Controls.Add(Me.nudBaseSetpointReset)
        Me.TabPage1.Controls.Add(Me.lblBaseSetpointReset)
        Me.TabPage1.Controls.Add(Me.nudLoweringStandby)
        Me.TabPage1.Controls.Add(Me.lblLoweringStandby)
        Me.TabPage1.Controls.Add(Me.nudLoweringUnoccup)
        Me.TabPage1.Controls.Add(Me.lblLoweringUnoccup)
        Me.TabPage1.Controls.Add(Me.nudDeadBand)
        Me.TabPage1.Controls.Add(Me.lblDeadBand)
        Me.TabPage1.Controls.Add(Me.nudAntiFreeze)
        Me.TabPage1.Controls.Add(Me.lblAntiFreeze)
        Me.TabPage1.Controls.Add(Me.nudPWMCycle)
        Me.TabPage1.Controls.Add(Me.lblPWMCycle)
        Me.TabPage1.Controls.Add(Me.nudMinOnTime)
        Me.TabPage1.Controls.Add(Me.lblMinOnTime)
        Me.TabPage1.Controls.Add(Me.nudLoweringDelay)
        Me.TabPage1.Controls.Add(Me.lblLoweringDelay)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(640, 324)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Allgemein"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cbControllerMode
        '
        Me.cbControllerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbControllerMode.FormattingEnabled = True
        Me.cbControllerMode.Items.AddRange(New Object() {"Aus", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbControllerMode.Location = New System.Drawing.Point(160, 12)
        Me.cbControllerMode.Name = "cbControllerMode"
        Me.cbControllerMode.Size = New System.Drawing.Size(133, 21)
        '
        'lblControllerMode
        '
        Me.lblControllerMode.AutoSize = True
        Me.lblControllerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblControllerMode.Location = New System.Drawing.Point(10, 15)
        Me.lblControllerMode.Name = "lblControllerMode"
        Me.lblControllerMode.Size = New System.Drawing.Size(190, 13)
        Me.lblControllerMode.Text = "Reglerbetriebsart"
        '
        'cbSetpointSelection
        '
        Me.cbSetpointSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSetpointSelection.FormattingEnabled = True
        Me.cbSetpointSelection.Items.AddRange(New Object() {"Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbSetpointSelection.Location = New System.Drawing.Point(160, 39)
        Me.cbSetpointSelection.Name = "cbSetpointSelection"
        Me.cbSetpointSelection.Size = New System.Drawing.Size(133, 21)
        '
        'lblSetpointSelection
        '
        Me.lblSetpointSelection.AutoSize = True
        Me.lblSetpointSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetpointSelection.Location = New System.Drawing.Point(10, 42)
        Me.lblSetpointSelection.Name = "lblSetpointSelection"
        Me.lblSetpointSelection.Size = New System.Drawing.Size(190, 13)
        Me.lblSetpointSelection.Text = "Sollwertauswahl"
        '
        'cbValueSelection
        '
        Me.cbValueSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbValueSelection.FormattingEnabled = True
        Me.cbValueSelection.Items.AddRange(New Object() {"Temperatur", "Feuchte", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbValueSelection.Location = New System.Drawing.Point(160, 66)
        Me.cbValueSelection.Name = "cbValueSelection"
        Me.cbValueSelection.Size = New System.Drawing.Size(133, 21)
        '
        'lblValueSelection
        '
        Me.lblValueSelection.AutoSize = True
        Me.lblValueSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValueSelection.Location = New System.Drawing.Point(10, 69)
        Me.lblValueSelection.Name = "lblValueSelection"
        Me.lblValueSelection.Size = New System.Drawing.Size(190, 13)
        Me.lblValueSelection.Text = "Istwertauswahl"
        '
        'cbHoldOffSelection
        '
        Me.cbHoldOffSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbHoldOffSelection.FormattingEnabled = True
        Me.cbHoldOffSelection.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbHoldOffSelection.Location = New System.Drawing.Point(160, 93)
        Me.cbHoldOffSelection.Name = "cbHoldOffSelection"
        Me.cbHoldOffSelection.Size = New System.Drawing.Size(133, 21)
        '
        'lblHoldOffSelection
        '
        Me.lblHoldOffSelection.AutoSize = True
        Me.lblHoldOffSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoldOffSelection.Location = New System.Drawing.Point(10, 96)
        Me.lblHoldOffSelection.Name = "lblHoldOffSelection"
        Me.lblHoldOffSelection.Size = New System.Drawing.Size(190, 13)
        Me.lblHoldOffSelection.Text = "Sperrkontakt"
        '
        'cbOccupSelection
        '
        Me.cbOccupSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOccupSelection.FormattingEnabled = True
        Me.cbOccupSelection.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbOccupSelection.Location = New System.Drawing.Point(160, 120)
        Me.cbOccupSelection.Name = "cbOccupSelection"
        Me.cbOccupSelection.Size = New System.Drawing.Size(133, 21)
        '
        'lblOccupSelection
        '
        Me.lblOccupSelection.AutoSize = True
        Me.lblOccupSelection.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupSelection.Location = New System.Drawing.Point(10, 123)
        Me.lblOccupSelection.Name = "lblOccupSelection"
        Me.lblOccupSelection.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupSelection.Text = "Präsenzauswahl"
        '
        'cbMinMaxMode
        '
        Me.cbMinMaxMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMinMaxMode.FormattingEnabled = True
        Me.cbMinMaxMode.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbMinMaxMode.Location = New System.Drawing.Point(160, 147)
        Me.cbMinMaxMode.Name = "cbMinMaxMode"
        Me.cbMinMaxMode.Size = New System.Drawing.Size(133, 21)
        '
        'lblMinMaxMode
        '
        Me.lblMinMaxMode.AutoSize = True
        Me.lblMinMaxMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinMaxMode.Location = New System.Drawing.Point(10, 150)
        Me.lblMinMaxMode.Name = "lblMinMaxMode"
        Me.lblMinMaxMode.Size = New System.Drawing.Size(190, 13)
        Me.lblMinMaxMode.Text = "Min/Max-Modus"
        '
        'cbSymbolHeatCool
        '
        Me.cbSymbolHeatCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbolHeatCool.FormattingEnabled = True
        Me.cbSymbolHeatCool.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbolHeatCool.Location = New System.Drawing.Point(160, 174)
        Me.cbSymbolHeatCool.Name = "cbSymbolHeatCool"
        Me.cbSymbolHeatCool.Size = New System.Drawing.Size(133, 21)
        '
        'lblSymbolHeatCool
        '
        Me.lblSymbolHeatCool.AutoSize = True
        Me.lblSymbolHeatCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbolHeatCool.Location = New System.Drawing.Point(10, 177)
        Me.lblSymbolHeatCool.Name = "lblSymbolHeatCool"
        Me.lblSymbolHeatCool.Size = New System.Drawing.Size(190, 13)
        Me.lblSymbolHeatCool.Text = "Symbol Heizen/Kühlen"
        '
        'cbShowDewpoint
        '
        Me.cbShowDewpoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowDewpoint.FormattingEnabled = True
        Me.cbShowDewpoint.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowDewpoint.Location = New System.Drawing.Point(160, 201)
        Me.cbShowDewpoint.Name = "cbShowDewpoint"
        Me.cbShowDewpoint.Size = New System.Drawing.Size(133, 21)
        '
        'lblShowDewpoint
        '
        Me.lblShowDewpoint.AutoSize = True
        Me.lblShowDewpoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowDewpoint.Location = New System.Drawing.Point(10, 204)
        Me.lblShowDewpoint.Name = "lblShowDewpoint"
        Me.lblShowDewpoint.Size = New System.Drawing.Size(190, 13)
        Me.lblShowDewpoint.Text = "Anzeige Taupunkt"
        '
        'cbFanStagesCtr
        '
        Me.cbFanStagesCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFanStagesCtr.FormattingEnabled = True
        Me.cbFanStagesCtr.Items.AddRange(New Object() {"Keine", "1 Stufe", "2 Stufen", "3 Stufen"})
        Me.cbFanStagesCtr.Location = New System.Drawing.Point(160, 228)
        Me.cbFanStagesCtr.Name = "cbFanStagesCtr"
        Me.cbFanStagesCtr.Size = New System.Drawing.Size(133, 21)
        '
        'lblFanStagesCtr
        '
        Me.lblFanStagesCtr.AutoSize = True
        Me.lblFanStagesCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStagesCtr.Location = New System.Drawing.Point(10, 231)
        Me.lblFanStagesCtr.Name = "lblFanStagesCtr"
        Me.lblFanStagesCtr.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStagesCtr.Text = "Anzahl Lüfterstufen"
        '
        'cbFanIsMain
        '
        Me.cbFanIsMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFanIsMain.FormattingEnabled = True
        Me.cbFanIsMain.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbFanIsMain.Location = New System.Drawing.Point(160, 255)
        Me.cbFanIsMain.Name = "cbFanIsMain"
        Me.cbFanIsMain.Size = New System.Drawing.Size(133, 21)
        '
        'lblFanIsMain
        '
        Me.lblFanIsMain.AutoSize = True
        Me.lblFanIsMain.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanIsMain.Location = New System.Drawing.Point(10, 258)
        Me.lblFanIsMain.Name = "lblFanIsMain"
        Me.lblFanIsMain.Size = New System.Drawing.Size(190, 13)
        Me.lblFanIsMain.Text = "Lüfter als Hauptstufe"
        '
        'nudBaseSetpointReset
        '
        Me.nudBaseSetpointReset.DecimalPlaces = 1
        Me.nudBaseSetpointReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBaseSetpointReset.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBaseSetpointReset.Location = New System.Drawing.Point(450, 12)
        Me.nudBaseSetpointReset.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudBaseSetpointReset.Name = "nudBaseSetpointReset"
        Me.nudBaseSetpointReset.Size = New System.Drawing.Size(65, 21)
        Me.nudBaseSetpointReset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBaseSetpointReset
        '
        Me.lblBaseSetpointReset.AutoSize = True
        Me.lblBaseSetpointReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseSetpointReset.Location = New System.Drawing.Point(310, 15)
        Me.lblBaseSetpointReset.Name = "lblBaseSetpointReset"
        Me.lblBaseSetpointReset.Size = New System.Drawing.Size(190, 13)
        Me.lblBaseSetpointReset.Text = "Grundsollwert nach Reset"
        '
        'nudLoweringStandby
        '
        Me.nudLoweringStandby.DecimalPlaces = 1
        Me.nudLoweringStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLoweringStandby.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudLoweringStandby.Location = New System.Drawing.Point(450, 39)
        Me.nudLoweringStandby.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudLoweringStandby.Name = "nudLoweringStandby"
        Me.nudLoweringStandby.Size = New System.Drawing.Size(65, 21)
        Me.nudLoweringStandby.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLoweringStandby
        '
        Me.lblLoweringStandby.AutoSize = True
        Me.lblLoweringStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoweringStandby.Location = New System.Drawing.Point(310, 42)
        Me.lblLoweringStandby.Name = "lblLoweringStandby"
        Me.lblLoweringStandby.Size = New System.Drawing.Size(190, 13)
        Me.lblLoweringStandby.Text = "Absenkung Standby"
        '
        'nudLoweringUnoccup
        '
        Me.nudLoweringUnoccup.DecimalPlaces = 1
        Me.nudLoweringUnoccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLoweringUnoccup.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudLoweringUnoccup.Location = New System.Drawing.Point(450, 66)
        Me.nudLoweringUnoccup.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudLoweringUnoccup.Name = "nudLoweringUnoccup"
        Me.nudLoweringUnoccup.Size = New System.Drawing.Size(65, 21)
        Me.nudLoweringUnoccup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLoweringUnoccup
        '
        Me.lblLoweringUnoccup.AutoSize = True
        Me.lblLoweringUnoccup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoweringUnoccup.Location = New System.Drawing.Point(310, 69)
        Me.lblLoweringUnoccup.Name = "lblLoweringUnoccup"
        Me.lblLoweringUnoccup.Size = New System.Drawing.Size(190, 13)
        Me.lblLoweringUnoccup.Text = "Absenkung Abwesenheit"
        '
        'nudDeadBand
        '
        Me.nudDeadBand.DecimalPlaces = 1
        Me.nudDeadBand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudDeadBand.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDeadBand.Location = New System.Drawing.Point(450, 93)
        Me.nudDeadBand.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudDeadBand.Name = "nudDeadBand"
        Me.nudDeadBand.Size = New System.Drawing.Size(65, 21)
        Me.nudDeadBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDeadBand
        '
        Me.lblDeadBand.AutoSize = True
        Me.lblDeadBand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeadBand.Location = New System.Drawing.Point(310, 96)
        Me.lblDeadBand.Name = "lblDeadBand"
        Me.lblDeadBand.Size = New System.Drawing.Size(190, 13)
        Me.lblDeadBand.Text = "Totzone"
        '
        'nudAntiFreeze
        '
        Me.nudAntiFreeze.DecimalPlaces = 1
        Me.nudAntiFreeze.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAntiFreeze.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudAntiFreeze.Location = New System.Drawing.Point(450, 120)
        Me.nudAntiFreeze.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudAntiFreeze.Name = "nudAntiFreeze"
        Me.nudAntiFreeze.Size = New System.Drawing.Size(65, 21)
        Me.nudAntiFreeze.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAntiFreeze
        '
        Me.lblAntiFreeze.AutoSize = True
        Me.lblAntiFreeze.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAntiFreeze.Location = New System.Drawing.Point(310, 123)
        Me.lblAntiFreeze.Name = "lblAntiFreeze"
        Me.lblAntiFreeze.Size = New System.Drawing.Size(190, 13)
        Me.lblAntiFreeze.Text = "Frostschutz"
        '
        'nudPWMCycle
        '
        Me.nudPWMCycle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPWMCycle.Location = New System.Drawing.Point(450, 147)
        Me.nudPWMCycle.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPWMCycle.Name = "nudPWMCycle"
        Me.nudPWMCycle.Size = New System.Drawing.Size(65, 21)
        Me.nudPWMCycle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPWMCycle
        '
        Me.lblPWMCycle.AutoSize = True
        Me.lblPWMCycle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWMCycle.Location = New System.Drawing.Point(310, 150)
        Me.lblPWMCycle.Name = "lblPWMCycle"
        Me.lblPWMCycle.Size = New System.Drawing.Size(190, 13)
        Me.lblPWMCycle.Text = "PWM-Zykluszeit"
        '
        'nudMinOnTime
        '
        Me.nudMinOnTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMinOnTime.Location = New System.Drawing.Point(450, 174)
        Me.nudMinOnTime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudMinOnTime.Name = "nudMinOnTime"
        Me.nudMinOnTime.Size = New System.Drawing.Size(65, 21)
        Me.nudMinOnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinOnTime
        '
        Me.lblMinOnTime.AutoSize = True
        Me.lblMinOnTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinOnTime.Location = New System.Drawing.Point(310, 177)
        Me.lblMinOnTime.Name = "lblMinOnTime"
        Me.lblMinOnTime.Size = New System.Drawing.Size(190, 13)
        Me.lblMinOnTime.Text = "Mindesteinschaltzeit"
        '
        'nudLoweringDelay
        '
        Me.nudLoweringDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLoweringDelay.Location = New System.Drawing.Point(450, 201)
        Me.nudLoweringDelay.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudLoweringDelay.Name = "nudLoweringDelay"
        Me.nudLoweringDelay.Size = New System.Drawing.Size(65, 21)
        Me.nudLoweringDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLoweringDelay
        '
        Me.lblLoweringDelay.AutoSize = True
        Me.lblLoweringDelay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoweringDelay.Location = New System.Drawing.Point(310, 204)
        Me.lblLoweringDelay.Name = "lblLoweringDelay"
        Me.lblLoweringDelay.Size = New System.Drawing.Size(190, 13)
        Me.lblLoweringDelay.Text = "Verzögerung Absenkung"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.nudXpHeat)
        Me.TabPage2.Controls.Add(Me.lblXpHeat)
        Me.TabPage2.Controls.Add(Me.nudTnHeat)
        Me.TabPage2.Controls.Add(Me.lblTnHeat)
        Me.TabPage2.Controls.Add(Me.nudYMinHeat)
        Me.TabPage2.Controls.Add(Me.lblYMinHeat)
        Me.TabPage2.Controls.Add(Me.nudYMaxHeat)
        Me.TabPage2.Controls.Add(Me.lblYMaxHeat)
        Me.TabPage2.Controls.Add(Me.lblFanStageHeat)
        Me.TabPage2.Controls.Add(Me.nudFanStage1Heat)
        Me.TabPage2.Controls.Add(Me.lblFanStage1Heat)
        Me.TabPage2.Controls.Add(Me.nudFanStage2Heat)
        Me.TabPage2.Controls.Add(Me.lblFanStage2Heat)
        Me.TabPage2.Controls.Add(Me.nudFanStage3Heat)
        Me.TabPage2.Controls.Add(Me.lblFanStage3Heat)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(640, 324)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Heizen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'nudXpHeat
        '
        Me.nudXpHeat.DecimalPlaces = 1
        Me.nudXpHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudXpHeat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudXpHeat.Location = New System.Drawing.Point(160, 12)
        Me.nudXpHeat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudXpHeat.Name = "nudXpHeat"
        Me.nudXpHeat.Size = New System.Drawing.Size(65, 21)
        Me.nudXpHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblXpHeat
        '
        Me.lblXpHeat.AutoSize = True
        Me.lblXpHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXpHeat.Location = New System.Drawing.Point(10, 15)
        Me.lblXpHeat.Name = "lblXpHeat"
        Me.lblXpHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblXpHeat.Text = "Proportionalband Xp"
        '
        'nudTnHeat
        '
        Me.nudTnHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTnHeat.Location = New System.Drawing.Point(160, 39)
        Me.nudTnHeat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudTnHeat.Name = "nudTnHeat"
        Me.nudTnHeat.Size = New System.Drawing.Size(65, 21)
        Me.nudTnHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTnHeat
        '
        Me.lblTnHeat.AutoSize = True
        Me.lblTnHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTnHeat.Location = New System.Drawing.Point(10, 42)
        Me.lblTnHeat.Name = "lblTnHeat"
        Me.lblTnHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblTnHeat.Text = "Nachstellzeit Tn"
        '
        'nudYMinHeat
        '
        Me.nudYMinHeat.DecimalPlaces = 1
        Me.nudYMinHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudYMinHeat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudYMinHeat.Location = New System.Drawing.Point(160, 66)
        Me.nudYMinHeat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudYMinHeat.Name = "nudYMinHeat"
        Me.nudYMinHeat.Size = New System.Drawing.Size(65, 21)
        Me.nudYMinHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYMinHeat
        '
        Me.lblYMinHeat.AutoSize = True
        Me.lblYMinHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYMinHeat.Location = New System.Drawing.Point(10, 69)
        Me.lblYMinHeat.Name = "lblYMinHeat"
        Me.lblYMinHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblYMinHeat.Text = "Stellgröße min."
        '
        'nudYMaxHeat
        '
        Me.nudYMaxHeat.DecimalPlaces = 1
        Me.nudYMaxHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudYMaxHeat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudYMaxHeat.Location = New System.Drawing.Point(160, 93)
        Me.nudYMaxHeat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudYMaxHeat.Name = "nudYMaxHeat"
        Me.nudYMaxHeat.Size = New System.Drawing.Size(65, 21)
        Me.nudYMaxHeat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYMaxHeat
        '
        Me.lblYMaxHeat.AutoSize = True
        Me.lblYMaxHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYMaxHeat.Location = New System.Drawing.Point(10, 96)
        Me.lblYMaxHeat.Name = "lblYMaxHeat"
        Me.lblYMaxHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblYMaxHeat.Text = "Stellgröße max."
        '
        'lblFanStageHeat
        '
        Me.lblFanStageHeat.AutoSize = True
        Me.lblFanStageHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStageHeat.Location = New System.Drawing.Point(320, 15)
        Me.lblFanStageHeat.Name = "lblFanStageHeat"
        Me.lblFanStageHeat.Size = New System.Drawing.Size(150, 13)
        Me.lblFanStageHeat.Text = "Lüfterstufen"
        '
        'nudFanStage1Heat
        '
        Me.nudFanStage1Heat.DecimalPlaces = 1
        Me.nudFanStage1Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage1Heat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage1Heat.Location = New System.Drawing.Point(450, 39)
        Me.nudFanStage1Heat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage1Heat.Name = "nudFanStage1Heat"
        Me.nudFanStage1Heat.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage1Heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage1Heat
        '
        Me.lblFanStage1Heat.AutoSize = True
        Me.lblFanStage1Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage1Heat.Location = New System.Drawing.Point(310, 42)
        Me.lblFanStage1Heat.Name = "lblFanStage1Heat"
        Me.lblFanStage1Heat.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage1Heat.Text = "Stufe 1"
        '
        'nudFanStage2Heat
        '
        Me.nudFanStage2Heat.DecimalPlaces = 1
        Me.nudFanStage2Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage2Heat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage2Heat.Location = New System.Drawing.Point(450, 66)
        Me.nudFanStage2Heat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage2Heat.Name = "nudFanStage2Heat"
        Me.nudFanStage2Heat.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage2Heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage2Heat
        '
        Me.lblFanStage2Heat.AutoSize = True
        Me.lblFanStage2Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage2Heat.Location = New System.Drawing.Point(310, 69)
        Me.lblFanStage2Heat.Name = "lblFanStage2Heat"
        Me.lblFanStage2Heat.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage2Heat.Text = "Stufe 2"
        '
        'nudFanStage3Heat
        '
        Me.nudFanStage3Heat.DecimalPlaces = 1
        Me.nudFanStage3Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage3Heat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage3Heat.Location = New System.Drawing.Point(450, 93)
        Me.nudFanStage3Heat.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage3Heat.Name = "nudFanStage3Heat"
        Me.nudFanStage3Heat.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage3Heat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage3Heat
        '
        Me.lblFanStage3Heat.AutoSize = True
        Me.lblFanStage3Heat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage3Heat.Location = New System.Drawing.Point(310, 96)
        Me.lblFanStage3Heat.Name = "lblFanStage3Heat"
        Me.lblFanStage3Heat.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage3Heat.Text = "Stufe 3"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.nudXpCool)
        Me.TabPage3.Controls.Add(Me.lblXpCool)
        Me.TabPage3.Controls.Add(Me.nudTnCool)
        Me.TabPage3.Controls.Add(Me.lblTnCool)
        Me.TabPage3.Controls.Add(Me.nudYMinCool)
        Me.TabPage3.Controls.Add(Me.lblYMinCool)
        Me.TabPage3.Controls.Add(Me.nudYMaxCool)
        Me.TabPage3.Controls.Add(Me.lblYMaxCool)
        Me.TabPage3.Controls.Add(Me.lblFanStageCool)
        Me.TabPage3.Controls.Add(Me.nudFanStage1Cool)
        Me.TabPage3.Controls.Add(Me.lblFanStage1Cool)
        Me.TabPage3.Controls.Add(Me.nudFanStage2Cool)
        Me.TabPage3.Controls.Add(Me.lblFanStage2Cool)
        Me.TabPage3.Controls.Add(Me.nudFanStage3Cool)
        Me.TabPage3.Controls.Add(Me.lblFanStage3Cool)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(640, 324)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Kühlen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'nudXpCool
        '
        Me.nudXpCool.DecimalPlaces = 1
        Me.nudXpCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudXpCool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudXpCool.Location = New System.Drawing.Point(160, 12)
        Me.nudXpCool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudXpCool.Name = "nudXpCool"
        Me.nudXpCool.Size = New System.Drawing.Size(65, 21)
        Me.nudXpCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblXpCool
        '
        Me.lblXpCool.AutoSize = True
        Me.lblXpCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXpCool.Location = New System.Drawing.Point(10, 15)
        Me.lblXpCool.Name = "lblXpCool"
        Me.lblXpCool.Size = New System.Drawing.Size(190, 13)
        Me.lblXpCool.Text = "Proportionalband Xp"
        '
        'nudTnCool
        '
        Me.nudTnCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTnCool.Location = New System.Drawing.Point(160, 39)
        Me.nudTnCool.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudTnCool.Name = "nudTnCool"
        Me.nudTnCool.Size = New System.Drawing.Size(65, 21)
        Me.nudTnCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTnCool
        '
        Me.lblTnCool.AutoSize = True
        Me.lblTnCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTnCool.Location = New System.Drawing.Point(10, 42)
        Me.lblTnCool.Name = "lblTnCool"
        Me.lblTnCool.Size = New System.Drawing.Size(190, 13)
        Me.lblTnCool.Text = "Nachstellzeit Tn"
        '
        'nudYMinCool
        '
        Me.nudYMinCool.DecimalPlaces = 1
        Me.nudYMinCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudYMinCool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudYMinCool.Location = New System.Drawing.Point(160, 66)
        Me.nudYMinCool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudYMinCool.Name = "nudYMinCool"
        Me.nudYMinCool.Size = New System.Drawing.Size(65, 21)
        Me.nudYMinCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYMinCool
        '
        Me.lblYMinCool.AutoSize = True
        Me.lblYMinCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYMinCool.Location = New System.Drawing.Point(10, 69)
        Me.lblYMinCool.Name = "lblYMinCool"
        Me.lblYMinCool.Size = New System.Drawing.Size(190, 13)
        Me.lblYMinCool.Text = "Stellgröße min."
        '
        'nudYMaxCool
        '
        Me.nudYMaxCool.DecimalPlaces = 1
        Me.nudYMaxCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudYMaxCool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudYMaxCool.Location = New System.Drawing.Point(160, 93)
        Me.nudYMaxCool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudYMaxCool.Name = "nudYMaxCool"
        Me.nudYMaxCool.Size = New System.Drawing.Size(65, 21)
        Me.nudYMaxCool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYMaxCool
        '
        Me.lblYMaxCool.AutoSize = True
        Me.lblYMaxCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYMaxCool.Location = New System.Drawing.Point(10, 96)
        Me.lblYMaxCool.Name = "lblYMaxCool"
        Me.lblYMaxCool.Size = New System.Drawing.Size(190, 13)
        Me.lblYMaxCool.Text = "Stellgröße max."
        '
        'lblFanStageCool
        '
        Me.lblFanStageCool.AutoSize = True
        Me.lblFanStageCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStageCool.Location = New System.Drawing.Point(320, 15)
        Me.lblFanStageCool.Name = "lblFanStageCool"
        Me.lblFanStageCool.Size = New System.Drawing.Size(150, 13)
        Me.lblFanStageCool.Text = "Lüfterstufen"
        '
        'nudFanStage1Cool
        '
        Me.nudFanStage1Cool.DecimalPlaces = 1
        Me.nudFanStage1Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage1Cool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage1Cool.Location = New System.Drawing.Point(450, 39)
        Me.nudFanStage1Cool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage1Cool.Name = "nudFanStage1Cool"
        Me.nudFanStage1Cool.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage1Cool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage1Cool
        '
        Me.lblFanStage1Cool.AutoSize = True
        Me.lblFanStage1Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage1Cool.Location = New System.Drawing.Point(310, 42)
        Me.lblFanStage1Cool.Name = "lblFanStage1Cool"
        Me.lblFanStage1Cool.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage1Cool.Text = "Stufe 1"
        '
        'nudFanStage2Cool
        '
        Me.nudFanStage2Cool.DecimalPlaces = 1
        Me.nudFanStage2Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage2Cool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage2Cool.Location = New System.Drawing.Point(450, 66)
        Me.nudFanStage2Cool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage2Cool.Name = "nudFanStage2Cool"
        Me.nudFanStage2Cool.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage2Cool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage2Cool
        '
        Me.lblFanStage2Cool.AutoSize = True
        Me.lblFanStage2Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage2Cool.Location = New System.Drawing.Point(310, 69)
        Me.lblFanStage2Cool.Name = "lblFanStage2Cool"
        Me.lblFanStage2Cool.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage2Cool.Text = "Stufe 2"
        '
        'nudFanStage3Cool
        '
        Me.nudFanStage3Cool.DecimalPlaces = 1
        Me.nudFanStage3Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFanStage3Cool.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFanStage3Cool.Location = New System.Drawing.Point(450, 93)
        Me.nudFanStage3Cool.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFanStage3Cool.Name = "nudFanStage3Cool"
        Me.nudFanStage3Cool.Size = New System.Drawing.Size(65, 21)
        Me.nudFanStage3Cool.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFanStage3Cool
        '
        Me.lblFanStage3Cool.AutoSize = True
        Me.lblFanStage3Cool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanStage3Cool.Location = New System.Drawing.Point(310, 96)
        Me.lblFanStage3Cool.Name = "lblFanStage3Cool"
        Me.lblFanStage3Cool.Size = New System.Drawing.Size(190, 13)
        Me.lblFanStage3Cool.Text = "Stufe 3"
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
        Me.pnlInput.Controls.Add(Me.nudValue)
        Me.pnlInput.Controls.Add(Me.lblValue)
        Me.pnlInput.Controls.Add(Me.nudBaseIn)
        Me.pnlInput.Controls.Add(Me.lblBaseIn)
        Me.pnlInput.Controls.Add(Me.nudOffsetIn)
        Me.pnlInput.Controls.Add(Me.lblOffsetIn)
        Me.pnlInput.Controls.Add(Me.nudTriggerLoweringDelayCtr)
        Me.pnlInput.Controls.Add(Me.lblTriggerLoweringDelayCtr)
        Me.pnlInput.Controls.Add(Me.cbModeIn)
        Me.pnlInput.Controls.Add(Me.lblModeIn)
        Me.pnlInput.Controls.Add(Me.cbOccupInCtr)
        Me.pnlInput.Controls.Add(Me.lblOccupInCtr)
        Me.pnlInput.Controls.Add(Me.cbHoldOffIn)
        Me.pnlInput.Controls.Add(Me.lblHoldOff)
        Me.pnlInput.Controls.Add(Me.cbDewpointIn)
        Me.pnlInput.Controls.Add(Me.lblDewpointIn)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(648, 100)
        '
        'nudValue
        '
        Me.nudValue.DecimalPlaces = 1
        Me.nudValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudValue.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudValue.Location = New System.Drawing.Point(160, 12)
        Me.nudValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudValue.Name = "nudValue"
        Me.nudValue.Size = New System.Drawing.Size(65, 21)
        Me.nudValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.Location = New System.Drawing.Point(10, 15)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(190, 13)
        Me.lblValue.Text = "Wert"
        '
        'nudBaseIn
        '
        Me.nudBaseIn.DecimalPlaces = 1
        Me.nudBaseIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBaseIn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBaseIn.Location = New System.Drawing.Point(160, 39)
        Me.nudBaseIn.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudBaseIn.Name = "nudBaseIn"
        Me.nudBaseIn.Size = New System.Drawing.Size(65, 21)
        Me.nudBaseIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBaseIn
        '
        Me.lblBaseIn.AutoSize = True
        Me.lblBaseIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseIn.Location = New System.Drawing.Point(10, 42)
        Me.lblBaseIn.Name = "lblBaseIn"
        Me.lblBaseIn.Size = New System.Drawing.Size(190, 13)
        Me.lblBaseIn.Text = "Grundsollwert"
        '
        'nudOffsetIn
        '
        Me.nudOffsetIn.DecimalPlaces = 1
        Me.nudOffsetIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOffsetIn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudOffsetIn.Location = New System.Drawing.Point(160, 66)
        Me.nudOffsetIn.Maximum = New Decimal(New Integer() {32767, 0, 0, 65536})
        Me.nudOffsetIn.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147418112})
        Me.nudOffsetIn.Name = "nudOffsetIn"
        Me.nudOffsetIn.Size = New System.Drawing.Size(65, 21)
        Me.nudOffsetIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOffsetIn
        '
        Me.lblOffsetIn.AutoSize = True
        Me.lblOffsetIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffsetIn.Location = New System.Drawing.Point(10, 69)
        Me.lblOffsetIn.Name = "lblOffsetIn"
        Me.lblOffsetIn.Size = New System.Drawing.Size(190, 13)
        Me.lblOffsetIn.Text = "Sollwertverschiebung"
        '
        'nudTriggerLoweringDelayCtr
        '
        Me.nudTriggerLoweringDelayCtr.DecimalPlaces = 1
        Me.nudTriggerLoweringDelayCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTriggerLoweringDelayCtr.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudTriggerLoweringDelayCtr.Location = New System.Drawing.Point(160, 93)
        Me.nudTriggerLoweringDelayCtr.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudTriggerLoweringDelayCtr.Name = "nudTriggerLoweringDelayCtr"
        Me.nudTriggerLoweringDelayCtr.Size = New System.Drawing.Size(65, 21)
        Me.nudTriggerLoweringDelayCtr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTriggerLoweringDelayCtr
        '
        Me.lblTriggerLoweringDelayCtr.AutoSize = True
        Me.lblTriggerLoweringDelayCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTriggerLoweringDelayCtr.Location = New System.Drawing.Point(10, 96)
        Me.lblTriggerLoweringDelayCtr.Name = "lblTriggerLoweringDelayCtr"
        Me.lblTriggerLoweringDelayCtr.Size = New System.Drawing.Size(190, 13)
        Me.lblTriggerLoweringDelayCtr.Text = "Verzögerung Absenkung"
        '
        'cbModeIn
        '
        Me.cbModeIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbModeIn.FormattingEnabled = True
        Me.cbModeIn.Items.AddRange(New Object() {"Aus", "Heizen", "Kühlen", "Auto"})
        Me.cbModeIn.Location = New System.Drawing.Point(450, 12)
        Me.cbModeIn.Name = "cbModeIn"
        Me.cbModeIn.Size = New System.Drawing.Size(100, 21)
        '
        'lblModeIn
        '
        Me.lblModeIn.AutoSize = True
        Me.lblModeIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeIn.Location = New System.Drawing.Point(310, 15)
        Me.lblModeIn.Name = "lblModeIn"
        Me.lblModeIn.Size = New System.Drawing.Size(190, 13)
        Me.lblModeIn.Text = "Betriebsart"
        '
        'cbOccupInCtr
        '
        Me.cbOccupInCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOccupInCtr.FormattingEnabled = True
        Me.cbOccupInCtr.Items.AddRange(New Object() {"Abwesend", "Anwesend"})
        Me.cbOccupInCtr.Location = New System.Drawing.Point(450, 39)
        Me.cbOccupInCtr.Name = "cbOccupInCtr"
        Me.cbOccupInCtr.Size = New System.Drawing.Size(100, 21)
        '
        'lblOccupInCtr
        '
        Me.lblOccupInCtr.AutoSize = True
        Me.lblOccupInCtr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupInCtr.Location = New System.Drawing.Point(310, 42)
        Me.lblOccupInCtr.Name = "lblOccupInCtr"
        Me.lblOccupInCtr.Size = New System.Drawing.Size(190, 13)
        Me.lblOccupInCtr.Text = "Präsenz"
        '
        'cbHoldOffIn
        '
        Me.cbHoldOffIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbHoldOffIn.FormattingEnabled = True
        Me.cbHoldOffIn.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbHoldOffIn.Location = New System.Drawing.Point(450, 66)
        Me.cbHoldOffIn.Name = "cbHoldOffIn"
        Me.cbHoldOffIn.Size = New System.Drawing.Size(100, 21)
        '
        'lblHoldOff
        '
        Me.lblHoldOff.AutoSize = True
        Me.lblHoldOff.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoldOff.Location = New System.Drawing.Point(310, 69)
        Me.lblHoldOff.Name = "lblHoldOff"
        Me.lblHoldOff.Size = New System.Drawing.Size(190, 13)
        Me.lblHoldOff.Text = "Sperrkontakt"
        '
        'cbDewpointIn
        '
        Me.cbDewpointIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDewpointIn.FormattingEnabled = True
        Me.cbDewpointIn.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbDewpointIn.Location = New System.Drawing.Point(450, 93)
        Me.cbDewpointIn.Name = "cbDewpointIn"
        Me.cbDewpointIn.Size = New System.Drawing.Size(100, 21)
        '
        'lblDewpointIn
        '
        Me.lblDewpointIn.AutoSize = True
        Me.lblDewpointIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDewpointIn.Location = New System.Drawing.Point(310, 96)
        Me.lblDewpointIn.Name = "lblDewpointIn"
        Me.lblDewpointIn.Size = New System.Drawing.Size(190, 13)
        Me.lblDewpointIn.Text = "Taupunkt"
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
        Me.pnlOutput.Controls.Add(Me.lblYHeatValue)
        Me.pnlOutput.Controls.Add(Me.lblYHeat)
        Me.pnlOutput.Controls.Add(Me.lblYCoolValue)
        Me.pnlOutput.Controls.Add(Me.lblYCool)
        Me.pnlOutput.Controls.Add(Me.lblPWMHeatValue)
        Me.pnlOutput.Controls.Add(Me.lblPWMHeat)
        Me.pnlOutput.Controls.Add(Me.lblPWMCoolValue)
        Me.pnlOutput.Controls.Add(Me.lblPWMCool)
        Me.pnlOutput.Controls.Add(Me.lblModeOutValue)
        Me.pnlOutput.Controls.Add(Me.lblModeOut)
        Me.pnlOutput.Controls.Add(Me.lblFanOutValue)
        Me.pnlOutput.Controls.Add(Me.lblFanOut)
        Me.pnlOutput.Controls.Add(Me.lblEffSetpointOutVal)
        Me.pnlOutput.Controls.Add(Me.lblEffSetpointOut)
        Me.pnlOutput.Controls.Add(Me.utfPWMOutput)
        Me.pnlOutput.Controls.Add(Me.utfCtrMode)
        Me.pnlOutput.Controls.Add(Me.utfCtrFanState)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Location = New System.Drawing.Point(0, 0)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(648, 100)
        '
        'lblYHeatValue
        '
        Me.lblYHeatValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYHeatValue.Location = New System.Drawing.Point(160, 15)
        Me.lblYHeatValue.Name = "lblYHeatValue"
        Me.lblYHeatValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblYHeat
        '
        Me.lblYHeat.AutoSize = True
        Me.lblYHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYHeat.Location = New System.Drawing.Point(10, 15)
        Me.lblYHeat.Name = "lblYHeat"
        Me.lblYHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblYHeat.Text = "Stellgröße Heizen"
        '
        'lblYCoolValue
        '
        Me.lblYCoolValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYCoolValue.Location = New System.Drawing.Point(160, 42)
        Me.lblYCoolValue.Name = "lblYCoolValue"
        Me.lblYCoolValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblYCool
        '
        Me.lblYCool.AutoSize = True
        Me.lblYCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYCool.Location = New System.Drawing.Point(10, 42)
        Me.lblYCool.Name = "lblYCool"
        Me.lblYCool.Size = New System.Drawing.Size(190, 13)
        Me.lblYCool.Text = "Stellgröße Kühlen"
        '
        'lblPWMHeatValue
        '
        Me.lblPWMHeatValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWMHeatValue.Location = New System.Drawing.Point(160, 69)
        Me.lblPWMHeatValue.Name = "lblPWMHeatValue"
        Me.lblPWMHeatValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblPWMHeat
        '
        Me.lblPWMHeat.AutoSize = True
        Me.lblPWMHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWMHeat.Location = New System.Drawing.Point(10, 69)
        Me.lblPWMHeat.Name = "lblPWMHeat"
        Me.lblPWMHeat.Size = New System.Drawing.Size(190, 13)
        Me.lblPWMHeat.Text = "PWM Heizen"
        '
        'lblPWMCoolValue
        '
        Me.lblPWMCoolValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWMCoolValue.Location = New System.Drawing.Point(160, 96)
        Me.lblPWMCoolValue.Name = "lblPWMCoolValue"
        Me.lblPWMCoolValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblPWMCool
        '
        Me.lblPWMCool.AutoSize = True
        Me.lblPWMCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWMCool.Location = New System.Drawing.Point(10, 96)
        Me.lblPWMCool.Name = "lblPWMCool"
        Me.lblPWMCool.Size = New System.Drawing.Size(190, 13)
        Me.lblPWMCool.Text = "PWM Kühlen"
        '
        'lblModeOutValue
        '
        Me.lblModeOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeOutValue.Location = New System.Drawing.Point(450, 15)
        Me.lblModeOutValue.Name = "lblModeOutValue"
        Me.lblModeOutValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblModeOut
        '
        Me.lblModeOut.AutoSize = True
        Me.lblModeOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModeOut.Location = New System.Drawing.Point(310, 15)
        Me.lblModeOut.Name = "lblModeOut"
        Me.lblModeOut.Size = New System.Drawing.Size(190, 13)
        Me.lblModeOut.Text = "Betriebsart"
        '
        'lblFanOutValue
        '
        Me.lblFanOutValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanOutValue.Location = New System.Drawing.Point(450, 42)
        Me.lblFanOutValue.Name = "lblFanOutValue"
        Me.lblFanOutValue.Size = New System.Drawing.Size(133, 13)
        '
        'lblFanOut
        '
        Me.lblFanOut.AutoSize = True
        Me.lblFanOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanOut.Location = New System.Drawing.Point(310, 42)
        Me.lblFanOut.Name = "lblFanOut"
        Me.lblFanOut.Size = New System.Drawing.Size(190, 13)
        Me.lblFanOut.Text = "Lüfterstufe"
        '
        'lblEffSetpointOutVal
        '
        Me.lblEffSetpointOutVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffSetpointOutVal.Location = New System.Drawing.Point(450, 69)
        Me.lblEffSetpointOutVal.Name = "lblEffSetpointOutVal"
        Me.lblEffSetpointOutVal.Size = New System.Drawing.Size(133, 13)
        '
        'lblEffSetpointOut
        '
        Me.lblEffSetpointOut.AutoSize = True
        Me.lblEffSetpointOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffSetpointOut.Location = New System.Drawing.Point(310, 69)
        Me.lblEffSetpointOut.Name = "lblEffSetpointOut"
        Me.lblEffSetpointOut.Size = New System.Drawing.Size(190, 13)
        Me.lblEffSetpointOut.Text = "Effektiver Sollwert"
        '
        'utfPWMOutput
        '
        Me.utfPWMOutput.Location = New System.Drawing.Point(10, 115)
        Me.utfPWMOutput.Name = "utfPWMOutput"
        Me.utfPWMOutput.Size = New System.Drawing.Size(20, 20)
        Me.utfPWMOutput.Visible = False
        '
        'utfCtrMode
        '
        Me.utfCtrMode.Location = New System.Drawing.Point(40, 115)
        Me.utfCtrMode.Name = "utfCtrMode"
        Me.utfCtrMode.Size = New System.Drawing.Size(20, 20)
        Me.utfCtrMode.Visible = False
        '
        'utfCtrFanState
        '
        Me.utfCtrFanState.Location = New System.Drawing.Point(70, 115)
        Me.utfCtrFanState.Name = "utfCtrFanState"
        Me.utfCtrFanState.Size = New System.Drawing.Size(20, 20)
        Me.utfCtrFanState.Visible = False
        '
        'uctlController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlController"
        Me.Size = New System.Drawing.Size(654, 787)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        Me.tcCtrl.ResumeLayout(False)
        Me.tcCtrl.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.nudBaseSetpointReset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLoweringStandby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLoweringUnoccup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDeadBand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAntiFreeze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPWMCycle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinOnTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLoweringDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.nudXpHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTnHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYMinHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYMaxHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage1Heat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage2Heat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage3Heat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.nudXpCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTnCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYMinCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYMaxCool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage1Cool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage2Cool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFanStage3Cool, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        CType(Me.nudValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBaseIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOffsetIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTriggerLoweringDelayCtr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputHeader.ResumeLayout(False)
        Me.pnlOutputHeader.PerformLayout()
        Me.pnlOutput.ResumeLayout(False)
        Me.pnlOutput.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
