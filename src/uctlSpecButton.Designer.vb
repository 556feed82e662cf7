Partial Class uctlSpecButton
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlOutputHeader = New System.Windows.Forms.Panel()
        Me.lblOutputHeader = New System.Windows.Forms.Label()
        Me.lblInputHeader = New System.Windows.Forms.Label()
        Me.pnlInputHeader = New System.Windows.Forms.Panel()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlOutput = New System.Windows.Forms.Panel()
        Me.txtMenuSceneOut = New System.Windows.Forms.TextBox()
        Me.lblSceneCh10 = New System.Windows.Forms.Label()
        Me.lblSceneCh9 = New System.Windows.Forms.Label()
        Me.lblSceneCh8 = New System.Windows.Forms.Label()
        Me.lblSceneCh7 = New System.Windows.Forms.Label()
        Me.lblSceneCh6 = New System.Windows.Forms.Label()
        Me.lblSceneCh5 = New System.Windows.Forms.Label()
        Me.lblSceneCh4 = New System.Windows.Forms.Label()
        Me.lblSceneCh3 = New System.Windows.Forms.Label()
        Me.lblSceneCh2 = New System.Windows.Forms.Label()
        Me.lblSceneCh1 = New System.Windows.Forms.Label()
        Me.lblSceneOut = New System.Windows.Forms.Label()
        Me.txtMenuUniversalDownOut = New System.Windows.Forms.TextBox()
        Me.lblUniDownCh10 = New System.Windows.Forms.Label()
        Me.lblUniDownCh9 = New System.Windows.Forms.Label()
        Me.lblUniDownCh8 = New System.Windows.Forms.Label()
        Me.lblUniDownCh7 = New System.Windows.Forms.Label()
        Me.lblUniDownCh6 = New System.Windows.Forms.Label()
        Me.lblUniDownCh5 = New System.Windows.Forms.Label()
        Me.lblUniDownCh4 = New System.Windows.Forms.Label()
        Me.lblUniDownCh3 = New System.Windows.Forms.Label()
        Me.lblUniDownCh2 = New System.Windows.Forms.Label()
        Me.lblUniDownCh1 = New System.Windows.Forms.Label()
        Me.lblUniDownOut = New System.Windows.Forms.Label()
        Me.txtMenuUniversalUpOut = New System.Windows.Forms.TextBox()
        Me.lblUniUpCh10 = New System.Windows.Forms.Label()
        Me.lblUniUpCh9 = New System.Windows.Forms.Label()
        Me.lblUniUpCh8 = New System.Windows.Forms.Label()
        Me.lblUniUpCh7 = New System.Windows.Forms.Label()
        Me.lblUniUpCh6 = New System.Windows.Forms.Label()
        Me.lblUniUpCh5 = New System.Windows.Forms.Label()
        Me.lblUniUpCh4 = New System.Windows.Forms.Label()
        Me.lblUniUpCh3 = New System.Windows.Forms.Label()
        Me.lblUniUpCh2 = New System.Windows.Forms.Label()
        Me.lblUniUpCh1 = New System.Windows.Forms.Label()
        Me.lblUniUpOut = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh10 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh9 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh8 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh7 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh6 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh5 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh4 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh3 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh2 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinusCh1 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimMinus = New System.Windows.Forms.Label()
        Me.txtShutterDimMinusOut = New System.Windows.Forms.TextBox()
        Me.txtShutterDimPlusOut = New System.Windows.Forms.TextBox()
        Me.lblStateShutterDimPlusCh10 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh9 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh8 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh7 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh6 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh5 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh4 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh3 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh2 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlusCh1 = New System.Windows.Forms.Label()
        Me.lblStateShutterDimPlus = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh10 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh9 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh8 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh7 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh6 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh5 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh4 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh3 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh2 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinusCh1 = New System.Windows.Forms.Label()
        Me.lblStateLightDimMinus = New System.Windows.Forms.Label()
        Me.txtLightDimMinusOut = New System.Windows.Forms.TextBox()
        Me.txtLightDimPlusOut = New System.Windows.Forms.TextBox()
        Me.txtMenuUniversalOut = New System.Windows.Forms.TextBox()
        Me.txtMenuLightOut = New System.Windows.Forms.TextBox()
        Me.lblStateLightDimPlusCh10 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh9 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh8 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh7 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh6 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh5 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh4 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh3 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh2 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlusCh1 = New System.Windows.Forms.Label()
        Me.lblOnUniCh10 = New System.Windows.Forms.Label()
        Me.lblOnUniCh9 = New System.Windows.Forms.Label()
        Me.lblOnUniCh8 = New System.Windows.Forms.Label()
        Me.lblOnUniCh7 = New System.Windows.Forms.Label()
        Me.lblOnUniCh6 = New System.Windows.Forms.Label()
        Me.lblOnUniCh5 = New System.Windows.Forms.Label()
        Me.lblOnUniCh4 = New System.Windows.Forms.Label()
        Me.lblOnUniCh3 = New System.Windows.Forms.Label()
        Me.lblOnUniCh2 = New System.Windows.Forms.Label()
        Me.lblOnUniCh1 = New System.Windows.Forms.Label()
        Me.lblOnLightCh10 = New System.Windows.Forms.Label()
        Me.lblOnLightCh9 = New System.Windows.Forms.Label()
        Me.lblOnLightCh8 = New System.Windows.Forms.Label()
        Me.lblOnLightCh7 = New System.Windows.Forms.Label()
        Me.lblOnLightCh6 = New System.Windows.Forms.Label()
        Me.lblOnLightCh5 = New System.Windows.Forms.Label()
        Me.lblOnLightCh4 = New System.Windows.Forms.Label()
        Me.lblOnLightCh3 = New System.Windows.Forms.Label()
        Me.lblOnLightCh2 = New System.Windows.Forms.Label()
        Me.lblOnLightCh1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblStateLightDimPlus = New System.Windows.Forms.Label()
        Me.lblChannelOut = New System.Windows.Forms.Label()
        Me.lblUniOut = New System.Windows.Forms.Label()
        Me.lblMenuLightOut = New System.Windows.Forms.Label()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.txtMenuUniversal = New System.Windows.Forms.TextBox()
        Me.txtMenuLight = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblChannelIn = New System.Windows.Forms.Label()
        Me.cbxOnUniCh10 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh9 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh8 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh7 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh6 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh5 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh4 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh3 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh2 = New System.Windows.Forms.CheckBox()
        Me.cbxOnUniCh1 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh10 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh9 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh8 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh7 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh6 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh5 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh4 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh3 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh2 = New System.Windows.Forms.CheckBox()
        Me.cbxOnLightCh1 = New System.Windows.Forms.CheckBox()
        Me.lblMenuUniversal = New System.Windows.Forms.Label()
        Me.lblMenuLight = New System.Windows.Forms.Label()
        Me.pnlConfiguration = New System.Windows.Forms.Panel()
        Me.nudClip = New System.Windows.Forms.NumericUpDown()
        Me.nudButton15 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton14 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton13 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton12 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton11 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton10 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton9 = New System.Windows.Forms.NumericUpDown()
        Me.nudButton8 = New System.Windows.Forms.NumericUpDown()
        Me.cbButton15 = New System.Windows.Forms.ComboBox()
        Me.cbButton14 = New System.Windows.Forms.ComboBox()
        Me.cbButton13 = New System.Windows.Forms.ComboBox()
        Me.cbButton12 = New System.Windows.Forms.ComboBox()
        Me.cbButton11 = New System.Windows.Forms.ComboBox()
        Me.cbButton10 = New System.Windows.Forms.ComboBox()
        Me.cbButton9 = New System.Windows.Forms.ComboBox()
        Me.cbButton8 = New System.Windows.Forms.ComboBox()
        Me.cbButton7 = New System.Windows.Forms.ComboBox()
        Me.cbButton6 = New System.Windows.Forms.ComboBox()
        Me.cbButton5 = New System.Windows.Forms.ComboBox()
        Me.cbButton4 = New System.Windows.Forms.ComboBox()
        Me.cbButton1 = New System.Windows.Forms.ComboBox()
        Me.cbClip = New System.Windows.Forms.ComboBox()
        Me.lblButton15 = New System.Windows.Forms.Label()
        Me.lblButton14 = New System.Windows.Forms.Label()
        Me.lblButton7 = New System.Windows.Forms.Label()
        Me.lblButton13 = New System.Windows.Forms.Label()
        Me.lblButton12 = New System.Windows.Forms.Label()
        Me.lblButton11 = New System.Windows.Forms.Label()
        Me.lblButton10 = New System.Windows.Forms.Label()
        Me.lblButton9 = New System.Windows.Forms.Label()
        Me.lblButton8 = New System.Windows.Forms.Label()
        Me.lblButton6 = New System.Windows.Forms.Label()
        Me.lblButton5 = New System.Windows.Forms.Label()
        Me.lblButton4 = New System.Windows.Forms.Label()
        Me.lblButton1 = New System.Windows.Forms.Label()
        Me.lblClip = New System.Windows.Forms.Label()
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel()
        Me.lblConfigurationHeader = New System.Windows.Forms.Label()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblHeaderSpecFunc = New System.Windows.Forms.Label()
        Me.pnlOutputHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.tlp.SuspendLayout()
        Me.pnlOutput.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        CType(Me.nudClip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlOutputHeader
        '
        Me.pnlOutputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlOutputHeader.Controls.Add(Me.lblOutputHeader)
        Me.pnlOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputHeader.Location = New System.Drawing.Point(3, 258)
        Me.pnlOutputHeader.Name = "pnlOutputHeader"
        Me.pnlOutputHeader.Size = New System.Drawing.Size(644, 29)
        Me.pnlOutputHeader.TabIndex = 5
        '
        'lblOutputHeader
        '
        Me.lblOutputHeader.AutoSize = True
        Me.lblOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutputHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblOutputHeader.Name = "lblOutputHeader"
        Me.lblOutputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblOutputHeader.Size = New System.Drawing.Size(151, 21)
        Me.lblOutputHeader.TabIndex = 4
        Me.lblOutputHeader.Text = "++Ausgangsregister"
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
        'pnlInputHeader
        '
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Location = New System.Drawing.Point(3, 43)
        Me.pnlInputHeader.Name = "pnlInputHeader"
        Me.pnlInputHeader.Size = New System.Drawing.Size(644, 29)
        Me.pnlInputHeader.TabIndex = 3
        '
        'tlp
        '
        Me.tlp.ColumnCount = 1
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.pnlOutput, 0, 6)
        Me.tlp.Controls.Add(Me.pnlOutputHeader, 0, 5)
        Me.tlp.Controls.Add(Me.pnlInput, 0, 4)
        Me.tlp.Controls.Add(Me.pnlInputHeader, 0, 3)
        Me.tlp.Controls.Add(Me.pnlConfiguration, 0, 2)
        Me.tlp.Controls.Add(Me.pnlConfigurationHeader, 0, 1)
        Me.tlp.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 7
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 260.0!))
        Me.tlp.Size = New System.Drawing.Size(650, 590)
        Me.tlp.TabIndex = 1
        '
        'pnlOutput
        '
        Me.pnlOutput.Controls.Add(Me.txtMenuSceneOut)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh10)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh9)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh8)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh7)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh6)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh5)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh4)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh3)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh2)
        Me.pnlOutput.Controls.Add(Me.lblSceneCh1)
        Me.pnlOutput.Controls.Add(Me.lblSceneOut)
        Me.pnlOutput.Controls.Add(Me.txtMenuUniversalDownOut)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh10)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh9)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh8)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh7)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh6)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh5)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh4)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh3)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh2)
        Me.pnlOutput.Controls.Add(Me.lblUniDownCh1)
        Me.pnlOutput.Controls.Add(Me.lblUniDownOut)
        Me.pnlOutput.Controls.Add(Me.txtMenuUniversalUpOut)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh10)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh9)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh8)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh7)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh6)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh5)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh4)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh3)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh2)
        Me.pnlOutput.Controls.Add(Me.lblUniUpCh1)
        Me.pnlOutput.Controls.Add(Me.lblUniUpOut)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh10)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh9)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh8)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh7)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh6)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh5)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh4)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh3)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh2)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinusCh1)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimMinus)
        Me.pnlOutput.Controls.Add(Me.txtShutterDimMinusOut)
        Me.pnlOutput.Controls.Add(Me.txtShutterDimPlusOut)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh10)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh9)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh8)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh7)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh6)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh5)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh4)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh3)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh2)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlusCh1)
        Me.pnlOutput.Controls.Add(Me.lblStateShutterDimPlus)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh10)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh9)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh8)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh7)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh6)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh5)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh4)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh3)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh2)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinusCh1)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimMinus)
        Me.pnlOutput.Controls.Add(Me.txtLightDimMinusOut)
        Me.pnlOutput.Controls.Add(Me.txtLightDimPlusOut)
        Me.pnlOutput.Controls.Add(Me.txtMenuUniversalOut)
        Me.pnlOutput.Controls.Add(Me.txtMenuLightOut)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh10)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh9)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh8)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh7)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh6)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh5)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh4)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh3)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh2)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlusCh1)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh10)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh9)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh8)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh7)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh6)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh5)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh4)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh3)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh2)
        Me.pnlOutput.Controls.Add(Me.lblOnUniCh1)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh10)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh9)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh8)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh7)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh6)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh5)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh4)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh3)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh2)
        Me.pnlOutput.Controls.Add(Me.lblOnLightCh1)
        Me.pnlOutput.Controls.Add(Me.Label11)
        Me.pnlOutput.Controls.Add(Me.Label12)
        Me.pnlOutput.Controls.Add(Me.Label13)
        Me.pnlOutput.Controls.Add(Me.Label14)
        Me.pnlOutput.Controls.Add(Me.Label15)
        Me.pnlOutput.Controls.Add(Me.Label16)
        Me.pnlOutput.Controls.Add(Me.Label17)
        Me.pnlOutput.Controls.Add(Me.Label18)
        Me.pnlOutput.Controls.Add(Me.Label19)
        Me.pnlOutput.Controls.Add(Me.Label20)
        Me.pnlOutput.Controls.Add(Me.lblStateLightDimPlus)
        Me.pnlOutput.Controls.Add(Me.lblChannelOut)
        Me.pnlOutput.Controls.Add(Me.lblUniOut)
        Me.pnlOutput.Controls.Add(Me.lblMenuLightOut)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Location = New System.Drawing.Point(3, 293)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(644, 294)
        Me.pnlOutput.TabIndex = 6
        '
        'txtMenuSceneOut
        '
        Me.txtMenuSceneOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuSceneOut.Location = New System.Drawing.Point(619, 76)
        Me.txtMenuSceneOut.Name = "txtMenuSceneOut"
        Me.txtMenuSceneOut.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuSceneOut.TabIndex = 170
        Me.txtMenuSceneOut.Visible = False
        Me.txtMenuSceneOut.WordWrap = False
        '
        'lblSceneCh10
        '
        Me.lblSceneCh10.AutoSize = True
        Me.lblSceneCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh10.Location = New System.Drawing.Point(581, 79)
        Me.lblSceneCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh10.Name = "lblSceneCh10"
        Me.lblSceneCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh10.TabIndex = 169
        '
        'lblSceneCh9
        '
        Me.lblSceneCh9.AutoSize = True
        Me.lblSceneCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh9.Location = New System.Drawing.Point(545, 79)
        Me.lblSceneCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh9.Name = "lblSceneCh9"
        Me.lblSceneCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh9.TabIndex = 168
        '
        'lblSceneCh8
        '
        Me.lblSceneCh8.AutoSize = True
        Me.lblSceneCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh8.Location = New System.Drawing.Point(514, 79)
        Me.lblSceneCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh8.Name = "lblSceneCh8"
        Me.lblSceneCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh8.TabIndex = 167
        '
        'lblSceneCh7
        '
        Me.lblSceneCh7.AutoSize = True
        Me.lblSceneCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh7.Location = New System.Drawing.Point(478, 79)
        Me.lblSceneCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh7.Name = "lblSceneCh7"
        Me.lblSceneCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh7.TabIndex = 166
        '
        'lblSceneCh6
        '
        Me.lblSceneCh6.AutoSize = True
        Me.lblSceneCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh6.Location = New System.Drawing.Point(440, 79)
        Me.lblSceneCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh6.Name = "lblSceneCh6"
        Me.lblSceneCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh6.TabIndex = 165
        '
        'lblSceneCh5
        '
        Me.lblSceneCh5.AutoSize = True
        Me.lblSceneCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh5.Location = New System.Drawing.Point(399, 79)
        Me.lblSceneCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh5.Name = "lblSceneCh5"
        Me.lblSceneCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh5.TabIndex = 164
        '
        'lblSceneCh4
        '
        Me.lblSceneCh4.AutoSize = True
        Me.lblSceneCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh4.Location = New System.Drawing.Point(365, 79)
        Me.lblSceneCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh4.Name = "lblSceneCh4"
        Me.lblSceneCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh4.TabIndex = 163
        '
        'lblSceneCh3
        '
        Me.lblSceneCh3.AutoSize = True
        Me.lblSceneCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh3.Location = New System.Drawing.Point(330, 79)
        Me.lblSceneCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh3.Name = "lblSceneCh3"
        Me.lblSceneCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh3.TabIndex = 162
        '
        'lblSceneCh2
        '
        Me.lblSceneCh2.AutoSize = True
        Me.lblSceneCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh2.Location = New System.Drawing.Point(293, 79)
        Me.lblSceneCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh2.Name = "lblSceneCh2"
        Me.lblSceneCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh2.TabIndex = 161
        '
        'lblSceneCh1
        '
        Me.lblSceneCh1.AutoSize = True
        Me.lblSceneCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSceneCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneCh1.Location = New System.Drawing.Point(255, 79)
        Me.lblSceneCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblSceneCh1.Name = "lblSceneCh1"
        Me.lblSceneCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblSceneCh1.TabIndex = 160
        '
        'lblSceneOut
        '
        Me.lblSceneOut.AutoSize = True
        Me.lblSceneOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSceneOut.Location = New System.Drawing.Point(49, 79)
        Me.lblSceneOut.Name = "lblSceneOut"
        Me.lblSceneOut.Size = New System.Drawing.Size(78, 13)
        Me.lblSceneOut.TabIndex = 159
        Me.lblSceneOut.Text = "Zustand Szene"
        '
        'txtMenuUniversalDownOut
        '
        Me.txtMenuUniversalDownOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuUniversalDownOut.Location = New System.Drawing.Point(620, 139)
        Me.txtMenuUniversalDownOut.Name = "txtMenuUniversalDownOut"
        Me.txtMenuUniversalDownOut.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuUniversalDownOut.TabIndex = 158
        Me.txtMenuUniversalDownOut.Visible = False
        Me.txtMenuUniversalDownOut.WordWrap = False
        '
        'lblUniDownCh10
        '
        Me.lblUniDownCh10.AutoSize = True
        Me.lblUniDownCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh10.Location = New System.Drawing.Point(582, 142)
        Me.lblUniDownCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh10.Name = "lblUniDownCh10"
        Me.lblUniDownCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh10.TabIndex = 157
        '
        'lblUniDownCh9
        '
        Me.lblUniDownCh9.AutoSize = True
        Me.lblUniDownCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh9.Location = New System.Drawing.Point(546, 142)
        Me.lblUniDownCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh9.Name = "lblUniDownCh9"
        Me.lblUniDownCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh9.TabIndex = 156
        '
        'lblUniDownCh8
        '
        Me.lblUniDownCh8.AutoSize = True
        Me.lblUniDownCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh8.Location = New System.Drawing.Point(515, 142)
        Me.lblUniDownCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh8.Name = "lblUniDownCh8"
        Me.lblUniDownCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh8.TabIndex = 155
        '
        'lblUniDownCh7
        '
        Me.lblUniDownCh7.AutoSize = True
        Me.lblUniDownCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh7.Location = New System.Drawing.Point(479, 142)
        Me.lblUniDownCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh7.Name = "lblUniDownCh7"
        Me.lblUniDownCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh7.TabIndex = 154
        '
        'lblUniDownCh6
        '
        Me.lblUniDownCh6.AutoSize = True
        Me.lblUniDownCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh6.Location = New System.Drawing.Point(441, 142)
        Me.lblUniDownCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh6.Name = "lblUniDownCh6"
        Me.lblUniDownCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh6.TabIndex = 153
        '
        'lblUniDownCh5
        '
        Me.lblUniDownCh5.AutoSize = True
        Me.lblUniDownCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh5.Location = New System.Drawing.Point(400, 142)
        Me.lblUniDownCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh5.Name = "lblUniDownCh5"
        Me.lblUniDownCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh5.TabIndex = 152
        '
        'lblUniDownCh4
        '
        Me.lblUniDownCh4.AutoSize = True
        Me.lblUniDownCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh4.Location = New System.Drawing.Point(366, 142)
        Me.lblUniDownCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh4.Name = "lblUniDownCh4"
        Me.lblUniDownCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh4.TabIndex = 151
        '
        'lblUniDownCh3
        '
        Me.lblUniDownCh3.AutoSize = True
        Me.lblUniDownCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh3.Location = New System.Drawing.Point(331, 142)
        Me.lblUniDownCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh3.Name = "lblUniDownCh3"
        Me.lblUniDownCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh3.TabIndex = 150
        '
        'lblUniDownCh2
        '
        Me.lblUniDownCh2.AutoSize = True
        Me.lblUniDownCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh2.Location = New System.Drawing.Point(294, 142)
        Me.lblUniDownCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh2.Name = "lblUniDownCh2"
        Me.lblUniDownCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh2.TabIndex = 149
        '
        'lblUniDownCh1
        '
        Me.lblUniDownCh1.AutoSize = True
        Me.lblUniDownCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniDownCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownCh1.Location = New System.Drawing.Point(256, 142)
        Me.lblUniDownCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh1.Name = "lblUniDownCh1"
        Me.lblUniDownCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblUniDownCh1.TabIndex = 148
        '
        'lblUniDownOut
        '
        Me.lblUniDownOut.AutoSize = True
        Me.lblUniDownOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniDownOut.Location = New System.Drawing.Point(50, 142)
        Me.lblUniDownOut.Name = "lblUniDownOut"
        Me.lblUniDownOut.Size = New System.Drawing.Size(109, 13)
        Me.lblUniDownOut.TabIndex = 147
        Me.lblUniDownOut.Text = "Zustand Universal AB"
        '
        'txtMenuUniversalUpOut
        '
        Me.txtMenuUniversalUpOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuUniversalUpOut.Location = New System.Drawing.Point(620, 119)
        Me.txtMenuUniversalUpOut.Name = "txtMenuUniversalUpOut"
        Me.txtMenuUniversalUpOut.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuUniversalUpOut.TabIndex = 146
        Me.txtMenuUniversalUpOut.Visible = False
        Me.txtMenuUniversalUpOut.WordWrap = False
        '
        'lblUniUpCh10
        '
        Me.lblUniUpCh10.AutoSize = True
        Me.lblUniUpCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh10.Location = New System.Drawing.Point(582, 122)
        Me.lblUniUpCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh10.Name = "lblUniUpCh10"
        Me.lblUniUpCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh10.TabIndex = 145
        '
        'lblUniUpCh9
        '
        Me.lblUniUpCh9.AutoSize = True
        Me.lblUniUpCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh9.Location = New System.Drawing.Point(546, 122)
        Me.lblUniUpCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh9.Name = "lblUniUpCh9"
        Me.lblUniUpCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh9.TabIndex = 144
        '
        'lblUniUpCh8
        '
        Me.lblUniUpCh8.AutoSize = True
        Me.lblUniUpCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh8.Location = New System.Drawing.Point(515, 122)
        Me.lblUniUpCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh8.Name = "lblUniUpCh8"
        Me.lblUniUpCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh8.TabIndex = 143
        '
        'lblUniUpCh7
        '
        Me.lblUniUpCh7.AutoSize = True
        Me.lblUniUpCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh7.Location = New System.Drawing.Point(479, 122)
        Me.lblUniUpCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh7.Name = "lblUniUpCh7"
        Me.lblUniUpCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh7.TabIndex = 142
        '
        'lblUniUpCh6
        '
        Me.lblUniUpCh6.AutoSize = True
        Me.lblUniUpCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh6.Location = New System.Drawing.Point(441, 122)
        Me.lblUniUpCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh6.Name = "lblUniUpCh6"
        Me.lblUniUpCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh6.TabIndex = 141
        '
        'lblUniUpCh5
        '
        Me.lblUniUpCh5.AutoSize = True
        Me.lblUniUpCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh5.Location = New System.Drawing.Point(400, 122)
        Me.lblUniUpCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh5.Name = "lblUniUpCh5"
        Me.lblUniUpCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh5.TabIndex = 140
        '
        'lblUniUpCh4
        '
        Me.lblUniUpCh4.AutoSize = True
        Me.lblUniUpCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh4.Location = New System.Drawing.Point(366, 122)
        Me.lblUniUpCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh4.Name = "lblUniUpCh4"
        Me.lblUniUpCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh4.TabIndex = 139
        '
        'lblUniUpCh3
        '
        Me.lblUniUpCh3.AutoSize = True
        Me.lblUniUpCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh3.Location = New System.Drawing.Point(331, 122)
        Me.lblUniUpCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh3.Name = "lblUniUpCh3"
        Me.lblUniUpCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh3.TabIndex = 138
        '
        'lblUniUpCh2
        '
        Me.lblUniUpCh2.AutoSize = True
        Me.lblUniUpCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh2.Location = New System.Drawing.Point(294, 122)
        Me.lblUniUpCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh2.Name = "lblUniUpCh2"
        Me.lblUniUpCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh2.TabIndex = 137
        '
        'lblUniUpCh1
        '
        Me.lblUniUpCh1.AutoSize = True
        Me.lblUniUpCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUniUpCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpCh1.Location = New System.Drawing.Point(256, 122)
        Me.lblUniUpCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh1.Name = "lblUniUpCh1"
        Me.lblUniUpCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblUniUpCh1.TabIndex = 136
        '
        'lblUniUpOut
        '
        Me.lblUniUpOut.AutoSize = True
        Me.lblUniUpOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniUpOut.Location = New System.Drawing.Point(50, 122)
        Me.lblUniUpOut.Name = "lblUniUpOut"
        Me.lblUniUpOut.Size = New System.Drawing.Size(116, 13)
        Me.lblUniUpOut.TabIndex = 135
        Me.lblUniUpOut.Text = "Zustand Universal AUF"
        '
        'lblStateShutterDimMinusCh10
        '
        Me.lblStateShutterDimMinusCh10.AutoSize = True
        Me.lblStateShutterDimMinusCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh10.Location = New System.Drawing.Point(581, 261)
        Me.lblStateShutterDimMinusCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh10.Name = "lblStateShutterDimMinusCh10"
        Me.lblStateShutterDimMinusCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh10.TabIndex = 134
        '
        'lblStateShutterDimMinusCh9
        '
        Me.lblStateShutterDimMinusCh9.AutoSize = True
        Me.lblStateShutterDimMinusCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh9.Location = New System.Drawing.Point(545, 261)
        Me.lblStateShutterDimMinusCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh9.Name = "lblStateShutterDimMinusCh9"
        Me.lblStateShutterDimMinusCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh9.TabIndex = 133
        '
        'lblStateShutterDimMinusCh8
        '
        Me.lblStateShutterDimMinusCh8.AutoSize = True
        Me.lblStateShutterDimMinusCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh8.Location = New System.Drawing.Point(514, 261)
        Me.lblStateShutterDimMinusCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh8.Name = "lblStateShutterDimMinusCh8"
        Me.lblStateShutterDimMinusCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh8.TabIndex = 132
        '
        'lblStateShutterDimMinusCh7
        '
        Me.lblStateShutterDimMinusCh7.AutoSize = True
        Me.lblStateShutterDimMinusCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh7.Location = New System.Drawing.Point(478, 261)
        Me.lblStateShutterDimMinusCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh7.Name = "lblStateShutterDimMinusCh7"
        Me.lblStateShutterDimMinusCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh7.TabIndex = 131
        '
        'lblStateShutterDimMinusCh6
        '
        Me.lblStateShutterDimMinusCh6.AutoSize = True
        Me.lblStateShutterDimMinusCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh6.Location = New System.Drawing.Point(440, 261)
        Me.lblStateShutterDimMinusCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh6.Name = "lblStateShutterDimMinusCh6"
        Me.lblStateShutterDimMinusCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh6.TabIndex = 130
        '
        'lblStateShutterDimMinusCh5
        '
        Me.lblStateShutterDimMinusCh5.AutoSize = True
        Me.lblStateShutterDimMinusCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh5.Location = New System.Drawing.Point(399, 261)
        Me.lblStateShutterDimMinusCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh5.Name = "lblStateShutterDimMinusCh5"
        Me.lblStateShutterDimMinusCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh5.TabIndex = 129
        '
        'lblStateShutterDimMinusCh4
        '
        Me.lblStateShutterDimMinusCh4.AutoSize = True
        Me.lblStateShutterDimMinusCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh4.Location = New System.Drawing.Point(365, 261)
        Me.lblStateShutterDimMinusCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh4.Name = "lblStateShutterDimMinusCh4"
        Me.lblStateShutterDimMinusCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh4.TabIndex = 128
        '
        'lblStateShutterDimMinusCh3
        '
        Me.lblStateShutterDimMinusCh3.AutoSize = True
        Me.lblStateShutterDimMinusCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh3.Location = New System.Drawing.Point(330, 261)
        Me.lblStateShutterDimMinusCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh3.Name = "lblStateShutterDimMinusCh3"
        Me.lblStateShutterDimMinusCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh3.TabIndex = 127
        '
        'lblStateShutterDimMinusCh2
        '
        Me.lblStateShutterDimMinusCh2.AutoSize = True
        Me.lblStateShutterDimMinusCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh2.Location = New System.Drawing.Point(293, 261)
        Me.lblStateShutterDimMinusCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh2.Name = "lblStateShutterDimMinusCh2"
        Me.lblStateShutterDimMinusCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh2.TabIndex = 126
        '
        'lblStateShutterDimMinusCh1
        '
        Me.lblStateShutterDimMinusCh1.AutoSize = True
        Me.lblStateShutterDimMinusCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimMinusCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinusCh1.Location = New System.Drawing.Point(255, 261)
        Me.lblStateShutterDimMinusCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh1.Name = "lblStateShutterDimMinusCh1"
        Me.lblStateShutterDimMinusCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimMinusCh1.TabIndex = 125
        '
        'lblStateShutterDimMinus
        '
        Me.lblStateShutterDimMinus.AutoSize = True
        Me.lblStateShutterDimMinus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimMinus.Location = New System.Drawing.Point(46, 264)
        Me.lblStateShutterDimMinus.Name = "lblStateShutterDimMinus"
        Me.lblStateShutterDimMinus.Size = New System.Drawing.Size(151, 13)
        Me.lblStateShutterDimMinus.TabIndex = 124
        Me.lblStateShutterDimMinus.Text = "Zustand Jalousietaster MINUS"
        '
        'txtShutterDimMinusOut
        '
        Me.txtShutterDimMinusOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShutterDimMinusOut.Location = New System.Drawing.Point(619, 261)
        Me.txtShutterDimMinusOut.Name = "txtShutterDimMinusOut"
        Me.txtShutterDimMinusOut.Size = New System.Drawing.Size(22, 21)
        Me.txtShutterDimMinusOut.TabIndex = 123
        Me.txtShutterDimMinusOut.Visible = False
        Me.txtShutterDimMinusOut.WordWrap = False
        '
        'txtShutterDimPlusOut
        '
        Me.txtShutterDimPlusOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShutterDimPlusOut.Location = New System.Drawing.Point(619, 241)
        Me.txtShutterDimPlusOut.Name = "txtShutterDimPlusOut"
        Me.txtShutterDimPlusOut.Size = New System.Drawing.Size(22, 21)
        Me.txtShutterDimPlusOut.TabIndex = 122
        Me.txtShutterDimPlusOut.Visible = False
        Me.txtShutterDimPlusOut.WordWrap = False
        '
        'lblStateShutterDimPlusCh10
        '
        Me.lblStateShutterDimPlusCh10.AutoSize = True
        Me.lblStateShutterDimPlusCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh10.Location = New System.Drawing.Point(581, 241)
        Me.lblStateShutterDimPlusCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh10.Name = "lblStateShutterDimPlusCh10"
        Me.lblStateShutterDimPlusCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh10.TabIndex = 121
        '
        'lblStateShutterDimPlusCh9
        '
        Me.lblStateShutterDimPlusCh9.AutoSize = True
        Me.lblStateShutterDimPlusCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh9.Location = New System.Drawing.Point(545, 241)
        Me.lblStateShutterDimPlusCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh9.Name = "lblStateShutterDimPlusCh9"
        Me.lblStateShutterDimPlusCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh9.TabIndex = 120
        '
        'lblStateShutterDimPlusCh8
        '
        Me.lblStateShutterDimPlusCh8.AutoSize = True
        Me.lblStateShutterDimPlusCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh8.Location = New System.Drawing.Point(514, 241)
        Me.lblStateShutterDimPlusCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh8.Name = "lblStateShutterDimPlusCh8"
        Me.lblStateShutterDimPlusCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh8.TabIndex = 119
        '
        'lblStateShutterDimPlusCh7
        '
        Me.lblStateShutterDimPlusCh7.AutoSize = True
        Me.lblStateShutterDimPlusCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh7.Location = New System.Drawing.Point(478, 241)
        Me.lblStateShutterDimPlusCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh7.Name = "lblStateShutterDimPlusCh7"
        Me.lblStateShutterDimPlusCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh7.TabIndex = 118
        '
        'lblStateShutterDimPlusCh6
        '
        Me.lblStateShutterDimPlusCh6.AutoSize = True
        Me.lblStateShutterDimPlusCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh6.Location = New System.Drawing.Point(440, 241)
        Me.lblStateShutterDimPlusCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh6.Name = "lblStateShutterDimPlusCh6"
        Me.lblStateShutterDimPlusCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh6.TabIndex = 117
        '
        'lblStateShutterDimPlusCh5
        '
        Me.lblStateShutterDimPlusCh5.AutoSize = True
        Me.lblStateShutterDimPlusCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh5.Location = New System.Drawing.Point(399, 241)
        Me.lblStateShutterDimPlusCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh5.Name = "lblStateShutterDimPlusCh5"
        Me.lblStateShutterDimPlusCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh5.TabIndex = 116
        '
        'lblStateShutterDimPlusCh4
        '
        Me.lblStateShutterDimPlusCh4.AutoSize = True
        Me.lblStateShutterDimPlusCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh4.Location = New System.Drawing.Point(365, 241)
        Me.lblStateShutterDimPlusCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh4.Name = "lblStateShutterDimPlusCh4"
        Me.lblStateShutterDimPlusCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh4.TabIndex = 115
        '
        'lblStateShutterDimPlusCh3
        '
        Me.lblStateShutterDimPlusCh3.AutoSize = True
        Me.lblStateShutterDimPlusCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh3.Location = New System.Drawing.Point(330, 241)
        Me.lblStateShutterDimPlusCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh3.Name = "lblStateShutterDimPlusCh3"
        Me.lblStateShutterDimPlusCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh3.TabIndex = 114
        '
        'lblStateShutterDimPlusCh2
        '
        Me.lblStateShutterDimPlusCh2.AutoSize = True
        Me.lblStateShutterDimPlusCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh2.Location = New System.Drawing.Point(293, 241)
        Me.lblStateShutterDimPlusCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh2.Name = "lblStateShutterDimPlusCh2"
        Me.lblStateShutterDimPlusCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh2.TabIndex = 113
        '
        'lblStateShutterDimPlusCh1
        '
        Me.lblStateShutterDimPlusCh1.AutoSize = True
        Me.lblStateShutterDimPlusCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateShutterDimPlusCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlusCh1.Location = New System.Drawing.Point(255, 241)
        Me.lblStateShutterDimPlusCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh1.Name = "lblStateShutterDimPlusCh1"
        Me.lblStateShutterDimPlusCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblStateShutterDimPlusCh1.TabIndex = 112
        '
        'lblStateShutterDimPlus
        '
        Me.lblStateShutterDimPlus.AutoSize = True
        Me.lblStateShutterDimPlus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateShutterDimPlus.Location = New System.Drawing.Point(46, 244)
        Me.lblStateShutterDimPlus.Name = "lblStateShutterDimPlus"
        Me.lblStateShutterDimPlus.Size = New System.Drawing.Size(143, 13)
        Me.lblStateShutterDimPlus.TabIndex = 111
        Me.lblStateShutterDimPlus.Text = "Zustand Jalousietaster PLUS"
        '
        'lblStateLightDimMinusCh10
        '
        Me.lblStateLightDimMinusCh10.AutoSize = True
        Me.lblStateLightDimMinusCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh10.Location = New System.Drawing.Point(581, 204)
        Me.lblStateLightDimMinusCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh10.Name = "lblStateLightDimMinusCh10"
        Me.lblStateLightDimMinusCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh10.TabIndex = 110
        '
        'lblStateLightDimMinusCh9
        '
        Me.lblStateLightDimMinusCh9.AutoSize = True
        Me.lblStateLightDimMinusCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh9.Location = New System.Drawing.Point(545, 204)
        Me.lblStateLightDimMinusCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh9.Name = "lblStateLightDimMinusCh9"
        Me.lblStateLightDimMinusCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh9.TabIndex = 109
        '
        'lblStateLightDimMinusCh8
        '
        Me.lblStateLightDimMinusCh8.AutoSize = True
        Me.lblStateLightDimMinusCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh8.Location = New System.Drawing.Point(514, 204)
        Me.lblStateLightDimMinusCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh8.Name = "lblStateLightDimMinusCh8"
        Me.lblStateLightDimMinusCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh8.TabIndex = 108
        '
        'lblStateLightDimMinusCh7
        '
        Me.lblStateLightDimMinusCh7.AutoSize = True
        Me.lblStateLightDimMinusCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh7.Location = New System.Drawing.Point(478, 204)
        Me.lblStateLightDimMinusCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh7.Name = "lblStateLightDimMinusCh7"
        Me.lblStateLightDimMinusCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh7.TabIndex = 107
        '
        'lblStateLightDimMinusCh6
        '
        Me.lblStateLightDimMinusCh6.AutoSize = True
        Me.lblStateLightDimMinusCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh6.Location = New System.Drawing.Point(440, 204)
        Me.lblStateLightDimMinusCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh6.Name = "lblStateLightDimMinusCh6"
        Me.lblStateLightDimMinusCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh6.TabIndex = 106
        '
        'lblStateLightDimMinusCh5
        '
        Me.lblStateLightDimMinusCh5.AutoSize = True
        Me.lblStateLightDimMinusCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh5.Location = New System.Drawing.Point(399, 204)
        Me.lblStateLightDimMinusCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh5.Name = "lblStateLightDimMinusCh5"
        Me.lblStateLightDimMinusCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh5.TabIndex = 105
        '
        'lblStateLightDimMinusCh4
        '
        Me.lblStateLightDimMinusCh4.AutoSize = True
        Me.lblStateLightDimMinusCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh4.Location = New System.Drawing.Point(365, 204)
        Me.lblStateLightDimMinusCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh4.Name = "lblStateLightDimMinusCh4"
        Me.lblStateLightDimMinusCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh4.TabIndex = 104
        '
        'lblStateLightDimMinusCh3
        '
        Me.lblStateLightDimMinusCh3.AutoSize = True
        Me.lblStateLightDimMinusCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh3.Location = New System.Drawing.Point(330, 204)
        Me.lblStateLightDimMinusCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh3.Name = "lblStateLightDimMinusCh3"
        Me.lblStateLightDimMinusCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh3.TabIndex = 103
        '
        'lblStateLightDimMinusCh2
        '
        Me.lblStateLightDimMinusCh2.AutoSize = True
        Me.lblStateLightDimMinusCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh2.Location = New System.Drawing.Point(293, 204)
        Me.lblStateLightDimMinusCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh2.Name = "lblStateLightDimMinusCh2"
        Me.lblStateLightDimMinusCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh2.TabIndex = 102
        '
        'lblStateLightDimMinusCh1
        '
        Me.lblStateLightDimMinusCh1.AutoSize = True
        Me.lblStateLightDimMinusCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimMinusCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinusCh1.Location = New System.Drawing.Point(255, 204)
        Me.lblStateLightDimMinusCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh1.Name = "lblStateLightDimMinusCh1"
        Me.lblStateLightDimMinusCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimMinusCh1.TabIndex = 101
        '
        'lblStateLightDimMinus
        '
        Me.lblStateLightDimMinus.AutoSize = True
        Me.lblStateLightDimMinus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimMinus.Location = New System.Drawing.Point(48, 205)
        Me.lblStateLightDimMinus.Name = "lblStateLightDimMinus"
        Me.lblStateLightDimMinus.Size = New System.Drawing.Size(138, 13)
        Me.lblStateLightDimMinus.TabIndex = 100
        Me.lblStateLightDimMinus.Text = "Zustand Dimmtaster MINUS"
        '
        'txtLightDimMinusOut
        '
        Me.txtLightDimMinusOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLightDimMinusOut.Location = New System.Drawing.Point(619, 197)
        Me.txtLightDimMinusOut.Name = "txtLightDimMinusOut"
        Me.txtLightDimMinusOut.Size = New System.Drawing.Size(22, 21)
        Me.txtLightDimMinusOut.TabIndex = 99
        Me.txtLightDimMinusOut.Visible = False
        Me.txtLightDimMinusOut.WordWrap = False
        '
        'txtLightDimPlusOut
        '
        Me.txtLightDimPlusOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLightDimPlusOut.Location = New System.Drawing.Point(619, 181)
        Me.txtLightDimPlusOut.Name = "txtLightDimPlusOut"
        Me.txtLightDimPlusOut.Size = New System.Drawing.Size(22, 21)
        Me.txtLightDimPlusOut.TabIndex = 98
        Me.txtLightDimPlusOut.Visible = False
        Me.txtLightDimPlusOut.WordWrap = False
        '
        'txtMenuUniversalOut
        '
        Me.txtMenuUniversalOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuUniversalOut.Location = New System.Drawing.Point(619, 56)
        Me.txtMenuUniversalOut.Name = "txtMenuUniversalOut"
        Me.txtMenuUniversalOut.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuUniversalOut.TabIndex = 97
        Me.txtMenuUniversalOut.Visible = False
        Me.txtMenuUniversalOut.WordWrap = False
        '
        'txtMenuLightOut
        '
        Me.txtMenuLightOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuLightOut.Location = New System.Drawing.Point(619, 36)
        Me.txtMenuLightOut.Name = "txtMenuLightOut"
        Me.txtMenuLightOut.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuLightOut.TabIndex = 95
        Me.txtMenuLightOut.Visible = False
        Me.txtMenuLightOut.WordWrap = False
        '
        'lblStateLightDimPlusCh10
        '
        Me.lblStateLightDimPlusCh10.AutoSize = True
        Me.lblStateLightDimPlusCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh10.Location = New System.Drawing.Point(581, 184)
        Me.lblStateLightDimPlusCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh10.Name = "lblStateLightDimPlusCh10"
        Me.lblStateLightDimPlusCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh10.TabIndex = 94
        '
        'lblStateLightDimPlusCh9
        '
        Me.lblStateLightDimPlusCh9.AutoSize = True
        Me.lblStateLightDimPlusCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh9.Location = New System.Drawing.Point(545, 184)
        Me.lblStateLightDimPlusCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh9.Name = "lblStateLightDimPlusCh9"
        Me.lblStateLightDimPlusCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh9.TabIndex = 93
        '
        'lblStateLightDimPlusCh8
        '
        Me.lblStateLightDimPlusCh8.AutoSize = True
        Me.lblStateLightDimPlusCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh8.Location = New System.Drawing.Point(514, 184)
        Me.lblStateLightDimPlusCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh8.Name = "lblStateLightDimPlusCh8"
        Me.lblStateLightDimPlusCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh8.TabIndex = 92
        '
        'lblStateLightDimPlusCh7
        '
        Me.lblStateLightDimPlusCh7.AutoSize = True
        Me.lblStateLightDimPlusCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh7.Location = New System.Drawing.Point(478, 184)
        Me.lblStateLightDimPlusCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh7.Name = "lblStateLightDimPlusCh7"
        Me.lblStateLightDimPlusCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh7.TabIndex = 91
        '
        'lblStateLightDimPlusCh6
        '
        Me.lblStateLightDimPlusCh6.AutoSize = True
        Me.lblStateLightDimPlusCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh6.Location = New System.Drawing.Point(440, 184)
        Me.lblStateLightDimPlusCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh6.Name = "lblStateLightDimPlusCh6"
        Me.lblStateLightDimPlusCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh6.TabIndex = 90
        '
        'lblStateLightDimPlusCh5
        '
        Me.lblStateLightDimPlusCh5.AutoSize = True
        Me.lblStateLightDimPlusCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh5.Location = New System.Drawing.Point(399, 184)
        Me.lblStateLightDimPlusCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh5.Name = "lblStateLightDimPlusCh5"
        Me.lblStateLightDimPlusCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh5.TabIndex = 89
        '
        'lblStateLightDimPlusCh4
        '
        Me.lblStateLightDimPlusCh4.AutoSize = True
        Me.lblStateLightDimPlusCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh4.Location = New System.Drawing.Point(365, 184)
        Me.lblStateLightDimPlusCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh4.Name = "lblStateLightDimPlusCh4"
        Me.lblStateLightDimPlusCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh4.TabIndex = 88
        '
        'lblStateLightDimPlusCh3
        '
        Me.lblStateLightDimPlusCh3.AutoSize = True
        Me.lblStateLightDimPlusCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh3.Location = New System.Drawing.Point(330, 184)
        Me.lblStateLightDimPlusCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh3.Name = "lblStateLightDimPlusCh3"
        Me.lblStateLightDimPlusCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh3.TabIndex = 87
        '
        'lblStateLightDimPlusCh2
        '
        Me.lblStateLightDimPlusCh2.AutoSize = True
        Me.lblStateLightDimPlusCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh2.Location = New System.Drawing.Point(293, 184)
        Me.lblStateLightDimPlusCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh2.Name = "lblStateLightDimPlusCh2"
        Me.lblStateLightDimPlusCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh2.TabIndex = 86
        '
        'lblStateLightDimPlusCh1
        '
        Me.lblStateLightDimPlusCh1.AutoSize = True
        Me.lblStateLightDimPlusCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStateLightDimPlusCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlusCh1.Location = New System.Drawing.Point(255, 184)
        Me.lblStateLightDimPlusCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh1.Name = "lblStateLightDimPlusCh1"
        Me.lblStateLightDimPlusCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblStateLightDimPlusCh1.TabIndex = 85
        '
        'lblOnUniCh10
        '
        Me.lblOnUniCh10.AutoSize = True
        Me.lblOnUniCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh10.Location = New System.Drawing.Point(581, 59)
        Me.lblOnUniCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh10.Name = "lblOnUniCh10"
        Me.lblOnUniCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh10.TabIndex = 84
        '
        'lblOnUniCh9
        '
        Me.lblOnUniCh9.AutoSize = True
        Me.lblOnUniCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh9.Location = New System.Drawing.Point(545, 59)
        Me.lblOnUniCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh9.Name = "lblOnUniCh9"
        Me.lblOnUniCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh9.TabIndex = 83
        '
        'lblOnUniCh8
        '
        Me.lblOnUniCh8.AutoSize = True
        Me.lblOnUniCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh8.Location = New System.Drawing.Point(514, 59)
        Me.lblOnUniCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh8.Name = "lblOnUniCh8"
        Me.lblOnUniCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh8.TabIndex = 82
        '
        'lblOnUniCh7
        '
        Me.lblOnUniCh7.AutoSize = True
        Me.lblOnUniCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh7.Location = New System.Drawing.Point(478, 59)
        Me.lblOnUniCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh7.Name = "lblOnUniCh7"
        Me.lblOnUniCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh7.TabIndex = 81
        '
        'lblOnUniCh6
        '
        Me.lblOnUniCh6.AutoSize = True
        Me.lblOnUniCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh6.Location = New System.Drawing.Point(440, 59)
        Me.lblOnUniCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh6.Name = "lblOnUniCh6"
        Me.lblOnUniCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh6.TabIndex = 80
        '
        'lblOnUniCh5
        '
        Me.lblOnUniCh5.AutoSize = True
        Me.lblOnUniCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh5.Location = New System.Drawing.Point(399, 59)
        Me.lblOnUniCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh5.Name = "lblOnUniCh5"
        Me.lblOnUniCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh5.TabIndex = 79
        '
        'lblOnUniCh4
        '
        Me.lblOnUniCh4.AutoSize = True
        Me.lblOnUniCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh4.Location = New System.Drawing.Point(365, 59)
        Me.lblOnUniCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh4.Name = "lblOnUniCh4"
        Me.lblOnUniCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh4.TabIndex = 78
        '
        'lblOnUniCh3
        '
        Me.lblOnUniCh3.AutoSize = True
        Me.lblOnUniCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh3.Location = New System.Drawing.Point(330, 59)
        Me.lblOnUniCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh3.Name = "lblOnUniCh3"
        Me.lblOnUniCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh3.TabIndex = 77
        '
        'lblOnUniCh2
        '
        Me.lblOnUniCh2.AutoSize = True
        Me.lblOnUniCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh2.Location = New System.Drawing.Point(293, 59)
        Me.lblOnUniCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh2.Name = "lblOnUniCh2"
        Me.lblOnUniCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh2.TabIndex = 76
        '
        'lblOnUniCh1
        '
        Me.lblOnUniCh1.AutoSize = True
        Me.lblOnUniCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnUniCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnUniCh1.Location = New System.Drawing.Point(255, 59)
        Me.lblOnUniCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh1.Name = "lblOnUniCh1"
        Me.lblOnUniCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblOnUniCh1.TabIndex = 75
        '
        'lblOnLightCh10
        '
        Me.lblOnLightCh10.AutoSize = True
        Me.lblOnLightCh10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh10.Location = New System.Drawing.Point(581, 39)
        Me.lblOnLightCh10.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh10.Name = "lblOnLightCh10"
        Me.lblOnLightCh10.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh10.TabIndex = 64
        '
        'lblOnLightCh9
        '
        Me.lblOnLightCh9.AutoSize = True
        Me.lblOnLightCh9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh9.Location = New System.Drawing.Point(545, 39)
        Me.lblOnLightCh9.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh9.Name = "lblOnLightCh9"
        Me.lblOnLightCh9.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh9.TabIndex = 63
        '
        'lblOnLightCh8
        '
        Me.lblOnLightCh8.AutoSize = True
        Me.lblOnLightCh8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh8.Location = New System.Drawing.Point(514, 39)
        Me.lblOnLightCh8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh8.Name = "lblOnLightCh8"
        Me.lblOnLightCh8.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh8.TabIndex = 62
        '
        'lblOnLightCh7
        '
        Me.lblOnLightCh7.AutoSize = True
        Me.lblOnLightCh7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh7.Location = New System.Drawing.Point(478, 39)
        Me.lblOnLightCh7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh7.Name = "lblOnLightCh7"
        Me.lblOnLightCh7.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh7.TabIndex = 61
        '
        'lblOnLightCh6
        '
        Me.lblOnLightCh6.AutoSize = True
        Me.lblOnLightCh6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh6.Location = New System.Drawing.Point(440, 39)
        Me.lblOnLightCh6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh6.Name = "lblOnLightCh6"
        Me.lblOnLightCh6.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh6.TabIndex = 60
        '
        'lblOnLightCh5
        '
        Me.lblOnLightCh5.AutoSize = True
        Me.lblOnLightCh5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh5.Location = New System.Drawing.Point(399, 39)
        Me.lblOnLightCh5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh5.Name = "lblOnLightCh5"
        Me.lblOnLightCh5.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh5.TabIndex = 59
        '
        'lblOnLightCh4
        '
        Me.lblOnLightCh4.AutoSize = True
        Me.lblOnLightCh4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh4.Location = New System.Drawing.Point(365, 39)
        Me.lblOnLightCh4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh4.Name = "lblOnLightCh4"
        Me.lblOnLightCh4.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh4.TabIndex = 58
        '
        'lblOnLightCh3
        '
        Me.lblOnLightCh3.AutoSize = True
        Me.lblOnLightCh3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh3.Location = New System.Drawing.Point(330, 39)
        Me.lblOnLightCh3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh3.Name = "lblOnLightCh3"
        Me.lblOnLightCh3.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh3.TabIndex = 57
        '
        'lblOnLightCh2
        '
        Me.lblOnLightCh2.AutoSize = True
        Me.lblOnLightCh2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh2.Location = New System.Drawing.Point(293, 39)
        Me.lblOnLightCh2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh2.Name = "lblOnLightCh2"
        Me.lblOnLightCh2.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh2.TabIndex = 56
        '
        'lblOnLightCh1
        '
        Me.lblOnLightCh1.AutoSize = True
        Me.lblOnLightCh1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOnLightCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnLightCh1.Location = New System.Drawing.Point(255, 39)
        Me.lblOnLightCh1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh1.Name = "lblOnLightCh1"
        Me.lblOnLightCh1.Size = New System.Drawing.Size(20, 20)
        Me.lblOnLightCh1.TabIndex = 55
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(259, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(585, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "9"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(554, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "8"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(518, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(480, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(439, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(405, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(370, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(333, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(295, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 13)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "1"
        '
        'lblStateLightDimPlus
        '
        Me.lblStateLightDimPlus.AutoSize = True
        Me.lblStateLightDimPlus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStateLightDimPlus.Location = New System.Drawing.Point(49, 184)
        Me.lblStateLightDimPlus.Name = "lblStateLightDimPlus"
        Me.lblStateLightDimPlus.Size = New System.Drawing.Size(130, 13)
        Me.lblStateLightDimPlus.TabIndex = 39
        Me.lblStateLightDimPlus.Text = "Zustand Dimmtaster PLUS"
        '
        'lblChannelOut
        '
        Me.lblChannelOut.AutoSize = True
        Me.lblChannelOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelOut.Location = New System.Drawing.Point(49, 9)
        Me.lblChannelOut.Name = "lblChannelOut"
        Me.lblChannelOut.Size = New System.Drawing.Size(38, 13)
        Me.lblChannelOut.TabIndex = 38
        Me.lblChannelOut.Text = "Kanal"
        '
        'lblUniOut
        '
        Me.lblUniOut.AutoSize = True
        Me.lblUniOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniOut.Location = New System.Drawing.Point(49, 59)
        Me.lblUniOut.Name = "lblUniOut"
        Me.lblUniOut.Size = New System.Drawing.Size(93, 13)
        Me.lblUniOut.TabIndex = 37
        Me.lblUniOut.Text = "Zustand Universal"
        '
        'lblMenuLightOut
        '
        Me.lblMenuLightOut.AutoSize = True
        Me.lblMenuLightOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenuLightOut.Location = New System.Drawing.Point(49, 39)
        Me.lblMenuLightOut.Name = "lblMenuLightOut"
        Me.lblMenuLightOut.Size = New System.Drawing.Size(113, 13)
        Me.lblMenuLightOut.TabIndex = 35
        Me.lblMenuLightOut.Text = "Zustand Lichtfunktion "
        '
        'pnlInput
        '
        Me.pnlInput.Controls.Add(Me.txtMenuUniversal)
        Me.pnlInput.Controls.Add(Me.txtMenuLight)
        Me.pnlInput.Controls.Add(Me.Label10)
        Me.pnlInput.Controls.Add(Me.Label9)
        Me.pnlInput.Controls.Add(Me.Label8)
        Me.pnlInput.Controls.Add(Me.Label7)
        Me.pnlInput.Controls.Add(Me.Label6)
        Me.pnlInput.Controls.Add(Me.Label5)
        Me.pnlInput.Controls.Add(Me.Label4)
        Me.pnlInput.Controls.Add(Me.Label3)
        Me.pnlInput.Controls.Add(Me.Label2)
        Me.pnlInput.Controls.Add(Me.Label1)
        Me.pnlInput.Controls.Add(Me.lblChannelIn)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh10)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh9)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh8)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh7)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh6)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh5)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh4)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh3)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh2)
        Me.pnlInput.Controls.Add(Me.cbxOnUniCh1)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh10)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh9)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh8)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh7)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh6)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh5)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh4)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh3)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh2)
        Me.pnlInput.Controls.Add(Me.cbxOnLightCh1)
        Me.pnlInput.Controls.Add(Me.lblMenuUniversal)
        Me.pnlInput.Controls.Add(Me.lblMenuLight)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Location = New System.Drawing.Point(3, 78)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(644, 174)
        Me.pnlInput.TabIndex = 4
        '
        'txtMenuUniversal
        '
        Me.txtMenuUniversal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuUniversal.Location = New System.Drawing.Point(617, 95)
        Me.txtMenuUniversal.Name = "txtMenuUniversal"
        Me.txtMenuUniversal.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuUniversal.TabIndex = 47
        Me.txtMenuUniversal.Visible = False
        Me.txtMenuUniversal.WordWrap = False
        '
        'txtMenuLight
        '
        Me.txtMenuLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuLight.Location = New System.Drawing.Point(617, 64)
        Me.txtMenuLight.Name = "txtMenuLight"
        Me.txtMenuLight.Size = New System.Drawing.Size(22, 21)
        Me.txtMenuLight.TabIndex = 45
        Me.txtMenuLight.Visible = False
        Me.txtMenuLight.WordWrap = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(254, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(580, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(544, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(508, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(472, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(436, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(400, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(364, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(328, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(292, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "1"
        '
        'lblChannelIn
        '
        Me.lblChannelIn.AutoSize = True
        Me.lblChannelIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannelIn.Location = New System.Drawing.Point(49, 35)
        Me.lblChannelIn.Name = "lblChannelIn"
        Me.lblChannelIn.Size = New System.Drawing.Size(38, 13)
        Me.lblChannelIn.TabIndex = 34
        Me.lblChannelIn.Text = "Kanal"
        '
        'cbxOnUniCh10
        '
        Me.cbxOnUniCh10.AutoSize = True
        Me.cbxOnUniCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh10.Location = New System.Drawing.Point(579, 100)
        Me.cbxOnUniCh10.Name = "cbxOnUniCh10"
        Me.cbxOnUniCh10.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh10.TabIndex = 30
        Me.cbxOnUniCh10.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh9
        '
        Me.cbxOnUniCh9.AutoSize = True
        Me.cbxOnUniCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh9.Location = New System.Drawing.Point(543, 100)
        Me.cbxOnUniCh9.Name = "cbxOnUniCh9"
        Me.cbxOnUniCh9.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh9.TabIndex = 29
        Me.cbxOnUniCh9.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh8
        '
        Me.cbxOnUniCh8.AutoSize = True
        Me.cbxOnUniCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh8.Location = New System.Drawing.Point(507, 100)
        Me.cbxOnUniCh8.Name = "cbxOnUniCh8"
        Me.cbxOnUniCh8.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh8.TabIndex = 28
        Me.cbxOnUniCh8.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh7
        '
        Me.cbxOnUniCh7.AutoSize = True
        Me.cbxOnUniCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh7.Location = New System.Drawing.Point(471, 100)
        Me.cbxOnUniCh7.Name = "cbxOnUniCh7"
        Me.cbxOnUniCh7.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh7.TabIndex = 27
        Me.cbxOnUniCh7.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh6
        '
        Me.cbxOnUniCh6.AutoSize = True
        Me.cbxOnUniCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh6.Location = New System.Drawing.Point(435, 100)
        Me.cbxOnUniCh6.Name = "cbxOnUniCh6"
        Me.cbxOnUniCh6.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh6.TabIndex = 26
        Me.cbxOnUniCh6.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh5
        '
        Me.cbxOnUniCh5.AutoSize = True
        Me.cbxOnUniCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh5.Location = New System.Drawing.Point(399, 100)
        Me.cbxOnUniCh5.Name = "cbxOnUniCh5"
        Me.cbxOnUniCh5.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh5.TabIndex = 25
        Me.cbxOnUniCh5.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh4
        '
        Me.cbxOnUniCh4.AutoSize = True
        Me.cbxOnUniCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh4.Location = New System.Drawing.Point(363, 100)
        Me.cbxOnUniCh4.Name = "cbxOnUniCh4"
        Me.cbxOnUniCh4.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh4.TabIndex = 24
        Me.cbxOnUniCh4.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh3
        '
        Me.cbxOnUniCh3.AutoSize = True
        Me.cbxOnUniCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh3.Location = New System.Drawing.Point(327, 100)
        Me.cbxOnUniCh3.Name = "cbxOnUniCh3"
        Me.cbxOnUniCh3.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh3.TabIndex = 23
        Me.cbxOnUniCh3.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh2
        '
        Me.cbxOnUniCh2.AutoSize = True
        Me.cbxOnUniCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh2.Location = New System.Drawing.Point(291, 100)
        Me.cbxOnUniCh2.Name = "cbxOnUniCh2"
        Me.cbxOnUniCh2.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh2.TabIndex = 22
        Me.cbxOnUniCh2.UseVisualStyleBackColor = True
        '
        'cbxOnUniCh1
        '
        Me.cbxOnUniCh1.AutoSize = True
        Me.cbxOnUniCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnUniCh1.Location = New System.Drawing.Point(253, 100)
        Me.cbxOnUniCh1.Name = "cbxOnUniCh1"
        Me.cbxOnUniCh1.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnUniCh1.TabIndex = 21
        Me.cbxOnUniCh1.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh10
        '
        Me.cbxOnLightCh10.AutoSize = True
        Me.cbxOnLightCh10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh10.Location = New System.Drawing.Point(579, 72)
        Me.cbxOnLightCh10.Name = "cbxOnLightCh10"
        Me.cbxOnLightCh10.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh10.TabIndex = 10
        Me.cbxOnLightCh10.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh9
        '
        Me.cbxOnLightCh9.AutoSize = True
        Me.cbxOnLightCh9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh9.Location = New System.Drawing.Point(543, 72)
        Me.cbxOnLightCh9.Name = "cbxOnLightCh9"
        Me.cbxOnLightCh9.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh9.TabIndex = 9
        Me.cbxOnLightCh9.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh8
        '
        Me.cbxOnLightCh8.AutoSize = True
        Me.cbxOnLightCh8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh8.Location = New System.Drawing.Point(507, 72)
        Me.cbxOnLightCh8.Name = "cbxOnLightCh8"
        Me.cbxOnLightCh8.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh8.TabIndex = 8
        Me.cbxOnLightCh8.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh7
        '
        Me.cbxOnLightCh7.AutoSize = True
        Me.cbxOnLightCh7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh7.Location = New System.Drawing.Point(471, 72)
        Me.cbxOnLightCh7.Name = "cbxOnLightCh7"
        Me.cbxOnLightCh7.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh7.TabIndex = 7
        Me.cbxOnLightCh7.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh6
        '
        Me.cbxOnLightCh6.AutoSize = True
        Me.cbxOnLightCh6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh6.Location = New System.Drawing.Point(435, 72)
        Me.cbxOnLightCh6.Name = "cbxOnLightCh6"
        Me.cbxOnLightCh6.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh6.TabIndex = 6
        Me.cbxOnLightCh6.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh5
        '
        Me.cbxOnLightCh5.AutoSize = True
        Me.cbxOnLightCh5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh5.Location = New System.Drawing.Point(399, 72)
        Me.cbxOnLightCh5.Name = "cbxOnLightCh5"
        Me.cbxOnLightCh5.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh5.TabIndex = 5
        Me.cbxOnLightCh5.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh4
        '
        Me.cbxOnLightCh4.AutoSize = True
        Me.cbxOnLightCh4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh4.Location = New System.Drawing.Point(363, 72)
        Me.cbxOnLightCh4.Name = "cbxOnLightCh4"
        Me.cbxOnLightCh4.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh4.TabIndex = 4
        Me.cbxOnLightCh4.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh3
        '
        Me.cbxOnLightCh3.AutoSize = True
        Me.cbxOnLightCh3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh3.Location = New System.Drawing.Point(327, 72)
        Me.cbxOnLightCh3.Name = "cbxOnLightCh3"
        Me.cbxOnLightCh3.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh3.TabIndex = 3
        Me.cbxOnLightCh3.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh2
        '
        Me.cbxOnLightCh2.AutoSize = True
        Me.cbxOnLightCh2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh2.Location = New System.Drawing.Point(291, 72)
        Me.cbxOnLightCh2.Name = "cbxOnLightCh2"
        Me.cbxOnLightCh2.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh2.TabIndex = 2
        Me.cbxOnLightCh2.UseVisualStyleBackColor = True
        '
        'cbxOnLightCh1
        '
        Me.cbxOnLightCh1.AutoSize = True
        Me.cbxOnLightCh1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOnLightCh1.Location = New System.Drawing.Point(253, 72)
        Me.cbxOnLightCh1.Name = "cbxOnLightCh1"
        Me.cbxOnLightCh1.Size = New System.Drawing.Size(15, 14)
        Me.cbxOnLightCh1.TabIndex = 1
        Me.cbxOnLightCh1.UseVisualStyleBackColor = True
        '
        'lblMenuUniversal
        '
        Me.lblMenuUniversal.AutoSize = True
        Me.lblMenuUniversal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenuUniversal.Location = New System.Drawing.Point(47, 98)
        Me.lblMenuUniversal.Name = "lblMenuUniversal"
        Me.lblMenuUniversal.Size = New System.Drawing.Size(117, 13)
        Me.lblMenuUniversal.TabIndex = 2
        Me.lblMenuUniversal.Text = "Rückmeldung Universal"
        '
        'lblMenuLight
        '
        Me.lblMenuLight.AutoSize = True
        Me.lblMenuLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenuLight.Location = New System.Drawing.Point(47, 71)
        Me.lblMenuLight.Name = "lblMenuLight"
        Me.lblMenuLight.Size = New System.Drawing.Size(137, 13)
        Me.lblMenuLight.TabIndex = 0
        Me.lblMenuLight.Text = "Rückmeldung Lichtfunktion "
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.Controls.Add(Me.nudClip)
        Me.pnlConfiguration.Controls.Add(Me.nudButton15)
        Me.pnlConfiguration.Controls.Add(Me.nudButton14)
        Me.pnlConfiguration.Controls.Add(Me.nudButton13)
        Me.pnlConfiguration.Controls.Add(Me.nudButton12)
        Me.pnlConfiguration.Controls.Add(Me.nudButton11)
        Me.pnlConfiguration.Controls.Add(Me.nudButton10)
        Me.pnlConfiguration.Controls.Add(Me.nudButton9)
        Me.pnlConfiguration.Controls.Add(Me.nudButton8)
        Me.pnlConfiguration.Controls.Add(Me.cbButton15)
        Me.pnlConfiguration.Controls.Add(Me.cbButton14)
        Me.pnlConfiguration.Controls.Add(Me.cbButton13)
        Me.pnlConfiguration.Controls.Add(Me.cbButton12)
        Me.pnlConfiguration.Controls.Add(Me.cbButton11)
        Me.pnlConfiguration.Controls.Add(Me.cbButton10)
        Me.pnlConfiguration.Controls.Add(Me.cbButton9)
        Me.pnlConfiguration.Controls.Add(Me.cbButton8)
        Me.pnlConfiguration.Controls.Add(Me.cbButton7)
        Me.pnlConfiguration.Controls.Add(Me.cbButton6)
        Me.pnlConfiguration.Controls.Add(Me.cbButton5)
        Me.pnlConfiguration.Controls.Add(Me.cbButton4)
        Me.pnlConfiguration.Controls.Add(Me.cbButton1)
        Me.pnlConfiguration.Controls.Add(Me.cbClip)
        Me.pnlConfiguration.Controls.Add(Me.lblButton15)
        Me.pnlConfiguration.Controls.Add(Me.lblButton14)
        Me.pnlConfiguration.Controls.Add(Me.lblButton7)
        Me.pnlConfiguration.Controls.Add(Me.lblButton13)
        Me.pnlConfiguration.Controls.Add(Me.lblButton12)
        Me.pnlConfiguration.Controls.Add(Me.lblButton11)
        Me.pnlConfiguration.Controls.Add(Me.lblButton10)
        Me.pnlConfiguration.Controls.Add(Me.lblButton9)
        Me.pnlConfiguration.Controls.Add(Me.lblButton8)
        Me.pnlConfiguration.Controls.Add(Me.lblButton6)
        Me.pnlConfiguration.Controls.Add(Me.lblButton5)
        Me.pnlConfiguration.Controls.Add(Me.lblButton4)
        Me.pnlConfiguration.Controls.Add(Me.lblButton1)
        Me.pnlConfiguration.Controls.Add(Me.lblClip)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlConfiguration.Location = New System.Drawing.Point(3, 43)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(644, 1)
        Me.pnlConfiguration.TabIndex = 2
        '
        'nudClip
        '
        Me.nudClip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudClip.Location = New System.Drawing.Point(290, 8)
        Me.nudClip.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudClip.Name = "nudClip"
        Me.nudClip.Size = New System.Drawing.Size(32, 21)
        Me.nudClip.TabIndex = 38
        Me.nudClip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton15
        '
        Me.nudButton15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton15.Location = New System.Drawing.Point(592, 196)
        Me.nudButton15.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton15.Name = "nudButton15"
        Me.nudButton15.Size = New System.Drawing.Size(32, 21)
        Me.nudButton15.TabIndex = 37
        Me.nudButton15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton14
        '
        Me.nudButton14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton14.Location = New System.Drawing.Point(592, 169)
        Me.nudButton14.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton14.Name = "nudButton14"
        Me.nudButton14.Size = New System.Drawing.Size(32, 21)
        Me.nudButton14.TabIndex = 36
        Me.nudButton14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton13
        '
        Me.nudButton13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton13.Location = New System.Drawing.Point(592, 142)
        Me.nudButton13.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton13.Name = "nudButton13"
        Me.nudButton13.Size = New System.Drawing.Size(32, 21)
        Me.nudButton13.TabIndex = 35
        Me.nudButton13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton12
        '
        Me.nudButton12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton12.Location = New System.Drawing.Point(592, 115)
        Me.nudButton12.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton12.Name = "nudButton12"
        Me.nudButton12.Size = New System.Drawing.Size(32, 21)
        Me.nudButton12.TabIndex = 34
        Me.nudButton12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton11
        '
        Me.nudButton11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton11.Location = New System.Drawing.Point(592, 88)
        Me.nudButton11.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton11.Name = "nudButton11"
        Me.nudButton11.Size = New System.Drawing.Size(32, 21)
        Me.nudButton11.TabIndex = 33
        Me.nudButton11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton10
        '
        Me.nudButton10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton10.Location = New System.Drawing.Point(592, 61)
        Me.nudButton10.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton10.Name = "nudButton10"
        Me.nudButton10.Size = New System.Drawing.Size(32, 21)
        Me.nudButton10.TabIndex = 32
        Me.nudButton10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton9
        '
        Me.nudButton9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton9.Location = New System.Drawing.Point(592, 34)
        Me.nudButton9.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton9.Name = "nudButton9"
        Me.nudButton9.Size = New System.Drawing.Size(32, 21)
        Me.nudButton9.TabIndex = 31
        Me.nudButton9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudButton8
        '
        Me.nudButton8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButton8.Location = New System.Drawing.Point(592, 7)
        Me.nudButton8.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nudButton8.Name = "nudButton8"
        Me.nudButton8.Size = New System.Drawing.Size(32, 21)
        Me.nudButton8.TabIndex = 30
        Me.nudButton8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbButton15
        '
        Me.cbButton15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton15.FormattingEnabled = True
        Me.cbButton15.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton15.Location = New System.Drawing.Point(447, 197)
        Me.cbButton15.Name = "cbButton15"
        Me.cbButton15.Size = New System.Drawing.Size(129, 21)
        Me.cbButton15.TabIndex = 29
        '
        'cbButton14
        '
        Me.cbButton14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton14.FormattingEnabled = True
        Me.cbButton14.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton14.Location = New System.Drawing.Point(447, 170)
        Me.cbButton14.Name = "cbButton14"
        Me.cbButton14.Size = New System.Drawing.Size(129, 21)
        Me.cbButton14.TabIndex = 28
        '
        'cbButton13
        '
        Me.cbButton13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton13.FormattingEnabled = True
        Me.cbButton13.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton13.Location = New System.Drawing.Point(447, 143)
        Me.cbButton13.Name = "cbButton13"
        Me.cbButton13.Size = New System.Drawing.Size(129, 21)
        Me.cbButton13.TabIndex = 27
        '
        'cbButton12
        '
        Me.cbButton12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton12.FormattingEnabled = True
        Me.cbButton12.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton12.Location = New System.Drawing.Point(447, 116)
        Me.cbButton12.Name = "cbButton12"
        Me.cbButton12.Size = New System.Drawing.Size(129, 21)
        Me.cbButton12.TabIndex = 26
        '
        'cbButton11
        '
        Me.cbButton11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton11.FormattingEnabled = True
        Me.cbButton11.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton11.Location = New System.Drawing.Point(447, 89)
        Me.cbButton11.Name = "cbButton11"
        Me.cbButton11.Size = New System.Drawing.Size(129, 21)
        Me.cbButton11.TabIndex = 25
        '
        'cbButton10
        '
        Me.cbButton10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton10.FormattingEnabled = True
        Me.cbButton10.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton10.Location = New System.Drawing.Point(447, 62)
        Me.cbButton10.Name = "cbButton10"
        Me.cbButton10.Size = New System.Drawing.Size(129, 21)
        Me.cbButton10.TabIndex = 24
        '
        'cbButton9
        '
        Me.cbButton9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton9.FormattingEnabled = True
        Me.cbButton9.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton9.Location = New System.Drawing.Point(447, 35)
        Me.cbButton9.Name = "cbButton9"
        Me.cbButton9.Size = New System.Drawing.Size(129, 21)
        Me.cbButton9.TabIndex = 23
        '
        'cbButton8
        '
        Me.cbButton8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton8.FormattingEnabled = True
        Me.cbButton8.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbButton8.Location = New System.Drawing.Point(447, 8)
        Me.cbButton8.Name = "cbButton8"
        Me.cbButton8.Size = New System.Drawing.Size(129, 21)
        Me.cbButton8.TabIndex = 22
        '
        'cbButton7
        '
        Me.cbButton7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton7.FormattingEnabled = True
        Me.cbButton7.Items.AddRange(New Object() {"keine Sonderfunktion", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht", "Menü Licht Dimmen", "Menü Rolladen/Jalousie", "Menü Universal", "Menü Präsenz", "Untermenü rechts"})
        Me.cbButton7.Location = New System.Drawing.Point(134, 143)
        Me.cbButton7.Name = "cbButton7"
        Me.cbButton7.Size = New System.Drawing.Size(187, 21)
        Me.cbButton7.TabIndex = 20
        '
        'cbButton6
        '
        Me.cbButton6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton6.FormattingEnabled = True
        Me.cbButton6.Items.AddRange(New Object() {"keine Sonderfunktion", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht", "Menü Licht Dimmen", "Menü Rolladen/Jalousie", "Menü Universal", "Menü Präsenz", "Untermenü rechts"})
        Me.cbButton6.Location = New System.Drawing.Point(134, 116)
        Me.cbButton6.Name = "cbButton6"
        Me.cbButton6.Size = New System.Drawing.Size(187, 21)
        Me.cbButton6.TabIndex = 19
        '
        'cbButton5
        '
        Me.cbButton5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton5.FormattingEnabled = True
        Me.cbButton5.Items.AddRange(New Object() {"keine Sonderfunktion", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht", "Menü Licht Dimmen", "Menü Rolladen/Jalousie", "Menü Universal", "Menü Präsenz", "Untermenü rechts"})
        Me.cbButton5.Location = New System.Drawing.Point(134, 89)
        Me.cbButton5.Name = "cbButton5"
        Me.cbButton5.Size = New System.Drawing.Size(187, 21)
        Me.cbButton5.TabIndex = 18
        '
        'cbButton4
        '
        Me.cbButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton4.FormattingEnabled = True
        Me.cbButton4.Items.AddRange(New Object() {"keine Sonderfunktion", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht", "Menü Licht Dimmen", "Menü Rolladen/Jalousie", "Menü Universal", "Menü Präsenz", "Untermenü rechts"})
        Me.cbButton4.Location = New System.Drawing.Point(134, 62)
        Me.cbButton4.Name = "cbButton4"
        Me.cbButton4.Size = New System.Drawing.Size(187, 21)
        Me.cbButton4.TabIndex = 17
        '
        'cbButton1
        '
        Me.cbButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbButton1.FormattingEnabled = True
        Me.cbButton1.Items.AddRange(New Object() {"keine Sonderfunktion", "Menü Sollwert 1 Temp", "Menü Sollwert 1 Feuchte", "Menü Sollwert 1 Wert", "Menü Sollwert 2 Temp", "Menü Sollwert 2 Feuchte", "Menü Sollwert 2 Wert", "Menü Sollwert 3 Temp", "Menü Sollwert 3 Feuchte", "Menü Sollwert 3 Wert", "Menü Sollwert 4 Temp", "Menü Sollwert 4 Feuchte", "Menü Sollwert 4 Wert", "Menü Sollwert 5 Temp", "Menü Sollwert 5 Feuchte", "Menü Sollwert 5 Wert", "Menü Sollwert 6 Temp", "Menü Sollwert 6 Feuchte", "Menü Sollwert 6 Wert", "Menü Lüfterstufe", "Menü Licht", "Menü Licht Dimmen", "Menü Rolladen/Jalousie", "Menü Universal", "Menü Präsenz", "Untermenü rechts"})
        Me.cbButton1.Location = New System.Drawing.Point(134, 35)
        Me.cbButton1.Name = "cbButton1"
        Me.cbButton1.Size = New System.Drawing.Size(187, 21)
        Me.cbButton1.TabIndex = 16
        '
        'cbClip
        '
        Me.cbClip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbClip.FormattingEnabled = True
        Me.cbClip.Items.AddRange(New Object() {"Keine Sonderfunktion", "Licht an", "Licht aus", "Rolladen hoch", "Rolladen runter", "Universal ein", "Universal aus", "Licht toggel", "Universal toggel", "Präsenz toggel"})
        Me.cbClip.Location = New System.Drawing.Point(134, 8)
        Me.cbClip.Name = "cbClip"
        Me.cbClip.Size = New System.Drawing.Size(150, 21)
        Me.cbClip.TabIndex = 15
        '
        'lblButton15
        '
        Me.lblButton15.AutoSize = True
        Me.lblButton15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton15.Location = New System.Drawing.Point(355, 200)
        Me.lblButton15.Name = "lblButton15"
        Me.lblButton15.Size = New System.Drawing.Size(84, 13)
        Me.lblButton15.TabIndex = 14
        Me.lblButton15.Text = "Direkttaste15"
        '
        'lblButton14
        '
        Me.lblButton14.AutoSize = True
        Me.lblButton14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton14.Location = New System.Drawing.Point(355, 173)
        Me.lblButton14.Name = "lblButton14"
        Me.lblButton14.Size = New System.Drawing.Size(84, 13)
        Me.lblButton14.TabIndex = 13
        Me.lblButton14.Text = "Direkttaste14"
        '
        'lblButton7
        '
        Me.lblButton7.AutoSize = True
        Me.lblButton7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton7.Location = New System.Drawing.Point(15, 146)
        Me.lblButton7.Name = "lblButton7"
        Me.lblButton7.Size = New System.Drawing.Size(45, 13)
        Me.lblButton7.TabIndex = 13
        Me.lblButton7.Text = "Taste7"
        '
        'lblButton13
        '
        Me.lblButton13.AutoSize = True
        Me.lblButton13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton13.Location = New System.Drawing.Point(355, 146)
        Me.lblButton13.Name = "lblButton13"
        Me.lblButton13.Size = New System.Drawing.Size(84, 13)
        Me.lblButton13.TabIndex = 12
        Me.lblButton13.Text = "Direkttaste13"
        '
        'lblButton12
        '
        Me.lblButton12.AutoSize = True
        Me.lblButton12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton12.Location = New System.Drawing.Point(355, 119)
        Me.lblButton12.Name = "lblButton12"
        Me.lblButton12.Size = New System.Drawing.Size(84, 13)
        Me.lblButton12.TabIndex = 11
        Me.lblButton12.Text = "Direkttaste12"
        '
        'lblButton11
        '
        Me.lblButton11.AutoSize = True
        Me.lblButton11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton11.Location = New System.Drawing.Point(355, 92)
        Me.lblButton11.Name = "lblButton11"
        Me.lblButton11.Size = New System.Drawing.Size(84, 13)
        Me.lblButton11.TabIndex = 10
        Me.lblButton11.Text = "Direkttaste11"
        '
        'lblButton10
        '
        Me.lblButton10.AutoSize = True
        Me.lblButton10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton10.Location = New System.Drawing.Point(355, 65)
        Me.lblButton10.Name = "lblButton10"
        Me.lblButton10.Size = New System.Drawing.Size(84, 13)
        Me.lblButton10.TabIndex = 9
        Me.lblButton10.Text = "Direkttaste10"
        '
        'lblButton9
        '
        Me.lblButton9.AutoSize = True
        Me.lblButton9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton9.Location = New System.Drawing.Point(355, 38)
        Me.lblButton9.Name = "lblButton9"
        Me.lblButton9.Size = New System.Drawing.Size(77, 13)
        Me.lblButton9.TabIndex = 8
        Me.lblButton9.Text = "Direkttaste9"
        '
        'lblButton8
        '
        Me.lblButton8.AutoSize = True
        Me.lblButton8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton8.Location = New System.Drawing.Point(355, 11)
        Me.lblButton8.Name = "lblButton8"
        Me.lblButton8.Size = New System.Drawing.Size(77, 13)
        Me.lblButton8.TabIndex = 7
        Me.lblButton8.Text = "Direkttaste8"
        '
        'lblButton6
        '
        Me.lblButton6.AutoSize = True
        Me.lblButton6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton6.Location = New System.Drawing.Point(15, 119)
        Me.lblButton6.Name = "lblButton6"
        Me.lblButton6.Size = New System.Drawing.Size(45, 13)
        Me.lblButton6.TabIndex = 6
        Me.lblButton6.Text = "Taste6"
        '
        'lblButton5
        '
        Me.lblButton5.AutoSize = True
        Me.lblButton5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton5.Location = New System.Drawing.Point(15, 92)
        Me.lblButton5.Name = "lblButton5"
        Me.lblButton5.Size = New System.Drawing.Size(45, 13)
        Me.lblButton5.TabIndex = 5
        Me.lblButton5.Text = "Taste5"
        '
        'lblButton4
        '
        Me.lblButton4.AutoSize = True
        Me.lblButton4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton4.Location = New System.Drawing.Point(15, 65)
        Me.lblButton4.Name = "lblButton4"
        Me.lblButton4.Size = New System.Drawing.Size(45, 13)
        Me.lblButton4.TabIndex = 4
        Me.lblButton4.Text = "Taste4"
        '
        'lblButton1
        '
        Me.lblButton1.AutoSize = True
        Me.lblButton1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButton1.Location = New System.Drawing.Point(15, 38)
        Me.lblButton1.Name = "lblButton1"
        Me.lblButton1.Size = New System.Drawing.Size(45, 13)
        Me.lblButton1.TabIndex = 1
        Me.lblButton1.Text = "Taste1"
        '
        'lblClip
        '
        Me.lblClip.AutoSize = True
        Me.lblClip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClip.Location = New System.Drawing.Point(15, 11)
        Me.lblClip.Name = "lblClip"
        Me.lblClip.Size = New System.Drawing.Size(113, 13)
        Me.lblClip.TabIndex = 0
        Me.lblClip.Text = "Kapazitive Spange"
        '
        'pnlConfigurationHeader
        '
        Me.pnlConfigurationHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlConfigurationHeader.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlConfigurationHeader.Controls.Add(Me.lblConfigurationHeader)
        Me.pnlConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfigurationHeader.Location = New System.Drawing.Point(3, 43)
        Me.pnlConfigurationHeader.Name = "pnlConfigurationHeader"
        Me.pnlConfigurationHeader.Size = New System.Drawing.Size(644, 1)
        Me.pnlConfigurationHeader.TabIndex = 1
        '
        'lblConfigurationHeader
        '
        Me.lblConfigurationHeader.AutoSize = True
        Me.lblConfigurationHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblConfigurationHeader.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfigurationHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblConfigurationHeader.Name = "lblConfigurationHeader"
        Me.lblConfigurationHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblConfigurationHeader.Size = New System.Drawing.Size(197, 21)
        Me.lblConfigurationHeader.TabIndex = 2
        Me.lblConfigurationHeader.Text = "++Konfigurationsregister"
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeaderSpecFunc)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(644, 34)
        Me.pnlHeader.TabIndex = 0
        '
        'lblHeaderSpecFunc
        '
        Me.lblHeaderSpecFunc.AutoSize = True
        Me.lblHeaderSpecFunc.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderSpecFunc.ForeColor = System.Drawing.Color.White
        Me.lblHeaderSpecFunc.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderSpecFunc.Name = "lblHeaderSpecFunc"
        Me.lblHeaderSpecFunc.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderSpecFunc.Size = New System.Drawing.Size(174, 16)
        Me.lblHeaderSpecFunc.TabIndex = 1
        Me.lblHeaderSpecFunc.Text = "+Tasten Sonderfunktion"
        '
        'uctlSpecButton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlSpecButton"
        Me.Size = New System.Drawing.Size(650, 590)
        Me.pnlOutputHeader.ResumeLayout(False)
        Me.pnlOutputHeader.PerformLayout()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.tlp.ResumeLayout(False)
        Me.pnlOutput.ResumeLayout(False)
        Me.pnlOutput.PerformLayout()
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        CType(Me.nudClip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButton8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
