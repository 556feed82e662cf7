<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlLCD
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlOutput = New System.Windows.Forms.Panel()
        Me.pnlInput = New System.Windows.Forms.Panel()
        Me.cbTopBMP = New System.Windows.Forms.ComboBox()
        Me.lblTopBMP = New System.Windows.Forms.Label()
        Me.lblSymbEco = New System.Windows.Forms.Label()
        Me.cbSymbEco = New System.Windows.Forms.ComboBox()
        Me.cbSymbDewPoint = New System.Windows.Forms.ComboBox()
        Me.lblSymbDewPoint = New System.Windows.Forms.Label()
        Me.cbSymbCool = New System.Windows.Forms.ComboBox()
        Me.lblSymbCool = New System.Windows.Forms.Label()
        Me.cbSymbHeat = New System.Windows.Forms.ComboBox()
        Me.lblSymbHeat = New System.Windows.Forms.Label()
        Me.cbSymbWindow = New System.Windows.Forms.ComboBox()
        Me.lblSymbWindow = New System.Windows.Forms.Label()
        Me.cbSymbFailure = New System.Windows.Forms.ComboBox()
        Me.lblSymbFailure = New System.Windows.Forms.Label()
        Me.cbSetBgLight = New System.Windows.Forms.ComboBox()
        Me.lblSetBgLight = New System.Windows.Forms.Label()
        Me.pnlConfiguration = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStandardScreen = New System.Windows.Forms.Label()
        Me.cbStandardScreen = New System.Windows.Forms.ComboBox()
        Me.nudCleanTime = New System.Windows.Forms.NumericUpDown()
        Me.lblCleanTime = New System.Windows.Forms.Label()
        Me.nudNrSubMenu = New System.Windows.Forms.NumericUpDown()
        Me.nudTimeSubMenu = New System.Windows.Forms.NumericUpDown()
        Me.nudDirectModeTime = New System.Windows.Forms.NumericUpDown()
        Me.nudMenuModeTime = New System.Windows.Forms.NumericUpDown()
        Me.nudStandbyTime = New System.Windows.Forms.NumericUpDown()
        Me.nudIdleTime = New System.Windows.Forms.NumericUpDown()
        Me.nudUpdateDisplay = New System.Windows.Forms.NumericUpDown()
        Me.nudFontBgStandby = New System.Windows.Forms.NumericUpDown()
        Me.nudFontBgStandard = New System.Windows.Forms.NumericUpDown()
        Me.nudFontBgIdle = New System.Windows.Forms.NumericUpDown()
        Me.nudLcdBgStandby = New System.Windows.Forms.NumericUpDown()
        Me.nudLcdBgIdle = New System.Windows.Forms.NumericUpDown()
        Me.nudLcdBgStandard = New System.Windows.Forms.NumericUpDown()
        Me.nudContrast = New System.Windows.Forms.NumericUpDown()
        Me.cbShowLineE = New System.Windows.Forms.ComboBox()
        Me.cbShowLineC = New System.Windows.Forms.ComboBox()
        Me.cbShowLineD = New System.Windows.Forms.ComboBox()
        Me.cbShowLineB = New System.Windows.Forms.ComboBox()
        Me.cbShowLineA = New System.Windows.Forms.ComboBox()
        Me.cbBgColor = New System.Windows.Forms.ComboBox()
        Me.lblShowLineE = New System.Windows.Forms.Label()
        Me.lblShowLineD = New System.Windows.Forms.Label()
        Me.lblShowLineC = New System.Windows.Forms.Label()
        Me.lblShowLineB = New System.Windows.Forms.Label()
        Me.lblShowLineA = New System.Windows.Forms.Label()
        Me.lblTimeSubMenu = New System.Windows.Forms.Label()
        Me.lblUpdateDisplay = New System.Windows.Forms.Label()
        Me.lblNrSubMenu = New System.Windows.Forms.Label()
        Me.lblDirectModeTime = New System.Windows.Forms.Label()
        Me.lblMenuModeTime = New System.Windows.Forms.Label()
        Me.lblStandbyTime = New System.Windows.Forms.Label()
        Me.lblIdleTime = New System.Windows.Forms.Label()
        Me.lblFontBgStandby = New System.Windows.Forms.Label()
        Me.lblFontBgIdle = New System.Windows.Forms.Label()
        Me.lblFontBgStandard = New System.Windows.Forms.Label()
        Me.lblLcdBgStandby = New System.Windows.Forms.Label()
        Me.lblLcdBgIdle = New System.Windows.Forms.Label()
        Me.lblLcdBgStandard = New System.Windows.Forms.Label()
        Me.lblContrast = New System.Windows.Forms.Label()
        Me.lblBgColor = New System.Windows.Forms.Label()
        Me.pnlOutputHeader = New System.Windows.Forms.Panel()
        Me.lblOutputHeader = New System.Windows.Forms.Label()
        Me.pnlInputHeader = New System.Windows.Forms.Panel()
        Me.lblInputHeader = New System.Windows.Forms.Label()
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel()
        Me.lblConfigurationHeader = New System.Windows.Forms.Label()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblHeaderLCD = New System.Windows.Forms.Label()
        Me.tlp.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.nudCleanTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNrSubMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeSubMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectModeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMenuModeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStandbyTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudIdleTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUpdateDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontBgStandby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontBgStandard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFontBgIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLcdBgStandby, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLcdBgIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLcdBgStandard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudContrast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 1
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.pnlOutput, 0, 6)
        Me.tlp.Controls.Add(Me.pnlInput, 0, 4)
        Me.tlp.Controls.Add(Me.pnlConfiguration, 0, 2)
        Me.tlp.Controls.Add(Me.pnlOutputHeader, 0, 5)
        Me.tlp.Controls.Add(Me.pnlInputHeader, 0, 3)
        Me.tlp.Controls.Add(Me.pnlConfigurationHeader, 0, 1)
        Me.tlp.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 7
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 270.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 590)
        Me.tlp.TabIndex = 1
        '
        'pnlOutput
        '
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Location = New System.Drawing.Point(3, 573)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(648, 14)
        Me.pnlOutput.TabIndex = 11
        '
        'pnlInput
        '
        Me.pnlInput.Controls.Add(Me.cbTopBMP)
        Me.pnlInput.Controls.Add(Me.lblTopBMP)
        Me.pnlInput.Controls.Add(Me.lblSymbEco)
        Me.pnlInput.Controls.Add(Me.cbSymbEco)
        Me.pnlInput.Controls.Add(Me.cbSymbDewPoint)
        Me.pnlInput.Controls.Add(Me.lblSymbDewPoint)
        Me.pnlInput.Controls.Add(Me.cbSymbCool)
        Me.pnlInput.Controls.Add(Me.lblSymbCool)
        Me.pnlInput.Controls.Add(Me.cbSymbHeat)
        Me.pnlInput.Controls.Add(Me.lblSymbHeat)
        Me.pnlInput.Controls.Add(Me.cbSymbWindow)
        Me.pnlInput.Controls.Add(Me.lblSymbWindow)
        Me.pnlInput.Controls.Add(Me.cbSymbFailure)
        Me.pnlInput.Controls.Add(Me.lblSymbFailure)
        Me.pnlInput.Controls.Add(Me.cbSetBgLight)
        Me.pnlInput.Controls.Add(Me.lblSetBgLight)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlInput.Location = New System.Drawing.Point(3, 383)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(648, 184)
        Me.pnlInput.TabIndex = 10
        '
        'cbTopBMP
        '
        Me.cbTopBMP.FormattingEnabled = True
        Me.cbTopBMP.Items.AddRange(New Object() {"topimgXX.bmp ausblenden", "topimg01.bmp einblenden", "topimg02.bmp einblenden", "topimg03.bmp einblenden", "topimg04.bmp einblenden", "topimg05.bmp einblenden", "topimg06.bmp einblenden", "topimg07.bmp einblenden", "topimg08.bmp einblenden"})
        Me.cbTopBMP.Location = New System.Drawing.Point(440, 12)
        Me.cbTopBMP.Name = "cbTopBMP"
        Me.cbTopBMP.Size = New System.Drawing.Size(175, 21)
        Me.cbTopBMP.TabIndex = 35
        '
        'lblTopBMP
        '
        Me.lblTopBMP.AutoSize = True
        Me.lblTopBMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopBMP.Location = New System.Drawing.Point(338, 15)
        Me.lblTopBMP.Name = "lblTopBMP"
        Me.lblTopBMP.Size = New System.Drawing.Size(70, 13)
        Me.lblTopBMP.TabIndex = 34
        Me.lblTopBMP.Text = "Bitmap Grafik"
        '
        'lblSymbEco
        '
        Me.lblSymbEco.AutoSize = True
        Me.lblSymbEco.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbEco.Location = New System.Drawing.Point(16, 149)
        Me.lblSymbEco.Name = "lblSymbEco"
        Me.lblSymbEco.Size = New System.Drawing.Size(65, 13)
        Me.lblSymbEco.TabIndex = 33
        Me.lblSymbEco.Text = "Symbol ECO"
        '
        'cbSymbEco
        '
        Me.cbSymbEco.FormattingEnabled = True
        Me.cbSymbEco.Items.AddRange(New Object() {"Aus", "grün", "hellgrün", "gelb", "orange", "rot"})
        Me.cbSymbEco.Location = New System.Drawing.Point(222, 146)
        Me.cbSymbEco.Name = "cbSymbEco"
        Me.cbSymbEco.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbEco.TabIndex = 32
        '
        'cbSymbDewPoint
        '
        Me.cbSymbDewPoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbDewPoint.FormattingEnabled = True
        Me.cbSymbDewPoint.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbDewPoint.Location = New System.Drawing.Point(222, 119)
        Me.cbSymbDewPoint.Name = "cbSymbDewPoint"
        Me.cbSymbDewPoint.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbDewPoint.TabIndex = 27
        '
        'lblSymbDewPoint
        '
        Me.lblSymbDewPoint.AutoSize = True
        Me.lblSymbDewPoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbDewPoint.Location = New System.Drawing.Point(16, 122)
        Me.lblSymbDewPoint.Name = "lblSymbDewPoint"
        Me.lblSymbDewPoint.Size = New System.Drawing.Size(89, 13)
        Me.lblSymbDewPoint.TabIndex = 31
        Me.lblSymbDewPoint.Text = "Symbol Taupunkt"
        '
        'cbSymbCool
        '
        Me.cbSymbCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbCool.FormattingEnabled = True
        Me.cbSymbCool.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbCool.Location = New System.Drawing.Point(222, 93)
        Me.cbSymbCool.Name = "cbSymbCool"
        Me.cbSymbCool.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbCool.TabIndex = 26
        '
        'lblSymbCool
        '
        Me.lblSymbCool.AutoSize = True
        Me.lblSymbCool.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbCool.Location = New System.Drawing.Point(16, 96)
        Me.lblSymbCool.Name = "lblSymbCool"
        Me.lblSymbCool.Size = New System.Drawing.Size(76, 13)
        Me.lblSymbCool.TabIndex = 29
        Me.lblSymbCool.Text = "Symbol Kühlen"
        '
        'cbSymbHeat
        '
        Me.cbSymbHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbHeat.FormattingEnabled = True
        Me.cbSymbHeat.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbHeat.Location = New System.Drawing.Point(222, 66)
        Me.cbSymbHeat.Name = "cbSymbHeat"
        Me.cbSymbHeat.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbHeat.TabIndex = 25
        '
        'lblSymbHeat
        '
        Me.lblSymbHeat.AutoSize = True
        Me.lblSymbHeat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbHeat.Location = New System.Drawing.Point(16, 69)
        Me.lblSymbHeat.Name = "lblSymbHeat"
        Me.lblSymbHeat.Size = New System.Drawing.Size(76, 13)
        Me.lblSymbHeat.TabIndex = 27
        Me.lblSymbHeat.Text = "Symbol Heizen"
        '
        'cbSymbWindow
        '
        Me.cbSymbWindow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbWindow.FormattingEnabled = True
        Me.cbSymbWindow.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbWindow.Location = New System.Drawing.Point(222, 39)
        Me.cbSymbWindow.Name = "cbSymbWindow"
        Me.cbSymbWindow.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbWindow.TabIndex = 24
        '
        'lblSymbWindow
        '
        Me.lblSymbWindow.AutoSize = True
        Me.lblSymbWindow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbWindow.Location = New System.Drawing.Point(16, 42)
        Me.lblSymbWindow.Name = "lblSymbWindow"
        Me.lblSymbWindow.Size = New System.Drawing.Size(81, 13)
        Me.lblSymbWindow.TabIndex = 25
        Me.lblSymbWindow.Text = "Symbol Fenster"
        '
        'cbSymbFailure
        '
        Me.cbSymbFailure.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSymbFailure.FormattingEnabled = True
        Me.cbSymbFailure.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbSymbFailure.Location = New System.Drawing.Point(222, 12)
        Me.cbSymbFailure.Name = "cbSymbFailure"
        Me.cbSymbFailure.Size = New System.Drawing.Size(97, 21)
        Me.cbSymbFailure.TabIndex = 23
        '
        'lblSymbFailure
        '
        Me.lblSymbFailure.AutoSize = True
        Me.lblSymbFailure.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbFailure.Location = New System.Drawing.Point(16, 15)
        Me.lblSymbFailure.Name = "lblSymbFailure"
        Me.lblSymbFailure.Size = New System.Drawing.Size(82, 13)
        Me.lblSymbFailure.TabIndex = 23
        Me.lblSymbFailure.Text = "Symbol Störung"
        '
        'cbSetBgLight
        '
        Me.cbSetBgLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSetBgLight.FormattingEnabled = True
        Me.cbSetBgLight.Items.AddRange(New Object() {"akt. Zustand", "Ein (Standard)"})
        Me.cbSetBgLight.Location = New System.Drawing.Point(501, 146)
        Me.cbSetBgLight.Name = "cbSetBgLight"
        Me.cbSetBgLight.Size = New System.Drawing.Size(114, 21)
        Me.cbSetBgLight.TabIndex = 22
        '
        'lblSetBgLight
        '
        Me.lblSetBgLight.AutoSize = True
        Me.lblSetBgLight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetBgLight.Location = New System.Drawing.Point(338, 149)
        Me.lblSetBgLight.Name = "lblSetBgLight"
        Me.lblSetBgLight.Size = New System.Drawing.Size(157, 13)
        Me.lblSetBgLight.TabIndex = 21
        Me.lblSetBgLight.Text = "Aktivierung Displaybeleuchtung"
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.Controls.Add(Me.Panel1)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(3, 78)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 264)
        Me.pnlConfiguration.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblStandardScreen)
        Me.Panel1.Controls.Add(Me.cbStandardScreen)
        Me.Panel1.Controls.Add(Me.nudCleanTime)
        Me.Panel1.Controls.Add(Me.lblCleanTime)
        Me.Panel1.Controls.Add(Me.nudNrSubMenu)
        Me.Panel1.Controls.Add(Me.nudTimeSubMenu)
        Me.Panel1.Controls.Add(Me.nudDirectModeTime)
        Me.Panel1.Controls.Add(Me.nudMenuModeTime)
        Me.Panel1.Controls.Add(Me.nudStandbyTime)
        Me.Panel1.Controls.Add(Me.nudIdleTime)
        Me.Panel1.Controls.Add(Me.nudUpdateDisplay)
        Me.Panel1.Controls.Add(Me.nudFontBgStandby)
        Me.Panel1.Controls.Add(Me.nudFontBgStandard)
        Me.Panel1.Controls.Add(Me.nudFontBgIdle)
        Me.Panel1.Controls.Add(Me.nudLcdBgStandby)
        Me.Panel1.Controls.Add(Me.nudLcdBgIdle)
        Me.Panel1.Controls.Add(Me.nudLcdBgStandard)
        Me.Panel1.Controls.Add(Me.nudContrast)
        Me.Panel1.Controls.Add(Me.cbShowLineE)
        Me.Panel1.Controls.Add(Me.cbShowLineC)
        Me.Panel1.Controls.Add(Me.cbShowLineD)
        Me.Panel1.Controls.Add(Me.cbShowLineB)
        Me.Panel1.Controls.Add(Me.cbShowLineA)
        Me.Panel1.Controls.Add(Me.cbBgColor)
        Me.Panel1.Controls.Add(Me.lblShowLineE)
        Me.Panel1.Controls.Add(Me.lblShowLineD)
        Me.Panel1.Controls.Add(Me.lblShowLineC)
        Me.Panel1.Controls.Add(Me.lblShowLineB)
        Me.Panel1.Controls.Add(Me.lblShowLineA)
        Me.Panel1.Controls.Add(Me.lblTimeSubMenu)
        Me.Panel1.Controls.Add(Me.lblUpdateDisplay)
        Me.Panel1.Controls.Add(Me.lblNrSubMenu)
        Me.Panel1.Controls.Add(Me.lblDirectModeTime)
        Me.Panel1.Controls.Add(Me.lblMenuModeTime)
        Me.Panel1.Controls.Add(Me.lblStandbyTime)
        Me.Panel1.Controls.Add(Me.lblIdleTime)
        Me.Panel1.Controls.Add(Me.lblFontBgStandby)
        Me.Panel1.Controls.Add(Me.lblFontBgIdle)
        Me.Panel1.Controls.Add(Me.lblFontBgStandard)
        Me.Panel1.Controls.Add(Me.lblLcdBgStandby)
        Me.Panel1.Controls.Add(Me.lblLcdBgIdle)
        Me.Panel1.Controls.Add(Me.lblLcdBgStandard)
        Me.Panel1.Controls.Add(Me.lblContrast)
        Me.Panel1.Controls.Add(Me.lblBgColor)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 264)
        Me.Panel1.TabIndex = 10
        '
        'lblStandardScreen
        '
        Me.lblStandardScreen.AutoSize = True
        Me.lblStandardScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardScreen.Location = New System.Drawing.Point(338, 241)
        Me.lblStandardScreen.Name = "lblStandardScreen"
        Me.lblStandardScreen.Size = New System.Drawing.Size(128, 13)
        Me.lblStandardScreen.TabIndex = 44
        Me.lblStandardScreen.Text = "Hauptbildschirm anzeigen"
        '
        'cbStandardScreen
        '
        Me.cbStandardScreen.AutoCompleteCustomSource.AddRange(New String() {"Ein", "Aus"})
        Me.cbStandardScreen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbStandardScreen.FormattingEnabled = True
        Me.cbStandardScreen.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbStandardScreen.Location = New System.Drawing.Point(552, 238)
        Me.cbStandardScreen.Name = "cbStandardScreen"
        Me.cbStandardScreen.Size = New System.Drawing.Size(63, 21)
        Me.cbStandardScreen.TabIndex = 43
        '
        'nudCleanTime
        '
        Me.nudCleanTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCleanTime.Location = New System.Drawing.Point(222, 239)
        Me.nudCleanTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudCleanTime.Name = "nudCleanTime"
        Me.nudCleanTime.Size = New System.Drawing.Size(97, 21)
        Me.nudCleanTime.TabIndex = 11
        Me.nudCleanTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCleanTime
        '
        Me.lblCleanTime.AutoSize = True
        Me.lblCleanTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCleanTime.Location = New System.Drawing.Point(16, 241)
        Me.lblCleanTime.Name = "lblCleanTime"
        Me.lblCleanTime.Size = New System.Drawing.Size(135, 13)
        Me.lblCleanTime.TabIndex = 42
        Me.lblCleanTime.Text = "Zeit Reinigungsfunktion [s]"
        '
        'nudNrSubMenu
        '
        Me.nudNrSubMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNrSubMenu.Location = New System.Drawing.Point(222, 192)
        Me.nudNrSubMenu.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.nudNrSubMenu.Name = "nudNrSubMenu"
        Me.nudNrSubMenu.Size = New System.Drawing.Size(97, 21)
        Me.nudNrSubMenu.TabIndex = 9
        Me.nudNrSubMenu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudTimeSubMenu
        '
        Me.nudTimeSubMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTimeSubMenu.Location = New System.Drawing.Point(552, 103)
        Me.nudTimeSubMenu.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudTimeSubMenu.Name = "nudTimeSubMenu"
        Me.nudTimeSubMenu.Size = New System.Drawing.Size(63, 21)
        Me.nudTimeSubMenu.TabIndex = 16
        Me.nudTimeSubMenu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudDirectModeTime
        '
        Me.nudDirectModeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudDirectModeTime.Location = New System.Drawing.Point(552, 81)
        Me.nudDirectModeTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudDirectModeTime.Name = "nudDirectModeTime"
        Me.nudDirectModeTime.Size = New System.Drawing.Size(63, 21)
        Me.nudDirectModeTime.TabIndex = 15
        Me.nudDirectModeTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudMenuModeTime
        '
        Me.nudMenuModeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMenuModeTime.Location = New System.Drawing.Point(552, 58)
        Me.nudMenuModeTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudMenuModeTime.Name = "nudMenuModeTime"
        Me.nudMenuModeTime.Size = New System.Drawing.Size(63, 21)
        Me.nudMenuModeTime.TabIndex = 14
        Me.nudMenuModeTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudStandbyTime
        '
        Me.nudStandbyTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudStandbyTime.Location = New System.Drawing.Point(552, 36)
        Me.nudStandbyTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudStandbyTime.Name = "nudStandbyTime"
        Me.nudStandbyTime.Size = New System.Drawing.Size(63, 21)
        Me.nudStandbyTime.TabIndex = 13
        Me.nudStandbyTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudIdleTime
        '
        Me.nudIdleTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudIdleTime.Location = New System.Drawing.Point(552, 13)
        Me.nudIdleTime.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudIdleTime.Name = "nudIdleTime"
        Me.nudIdleTime.Size = New System.Drawing.Size(63, 21)
        Me.nudIdleTime.TabIndex = 12
        Me.nudIdleTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudUpdateDisplay
        '
        Me.nudUpdateDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudUpdateDisplay.Location = New System.Drawing.Point(222, 215)
        Me.nudUpdateDisplay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudUpdateDisplay.Name = "nudUpdateDisplay"
        Me.nudUpdateDisplay.Size = New System.Drawing.Size(97, 21)
        Me.nudUpdateDisplay.TabIndex = 10
        Me.nudUpdateDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFontBgStandby
        '
        Me.nudFontBgStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFontBgStandby.Location = New System.Drawing.Point(222, 169)
        Me.nudFontBgStandby.Name = "nudFontBgStandby"
        Me.nudFontBgStandby.Size = New System.Drawing.Size(97, 21)
        Me.nudFontBgStandby.TabIndex = 8
        Me.nudFontBgStandby.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFontBgStandard
        '
        Me.nudFontBgStandard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFontBgStandard.Location = New System.Drawing.Point(222, 125)
        Me.nudFontBgStandard.Name = "nudFontBgStandard"
        Me.nudFontBgStandard.Size = New System.Drawing.Size(97, 21)
        Me.nudFontBgStandard.TabIndex = 6
        Me.nudFontBgStandard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFontBgIdle
        '
        Me.nudFontBgIdle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudFontBgIdle.Location = New System.Drawing.Point(222, 147)
        Me.nudFontBgIdle.Name = "nudFontBgIdle"
        Me.nudFontBgIdle.Size = New System.Drawing.Size(97, 21)
        Me.nudFontBgIdle.TabIndex = 7
        Me.nudFontBgIdle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudLcdBgStandby
        '
        Me.nudLcdBgStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLcdBgStandby.Location = New System.Drawing.Point(222, 103)
        Me.nudLcdBgStandby.Name = "nudLcdBgStandby"
        Me.nudLcdBgStandby.Size = New System.Drawing.Size(97, 21)
        Me.nudLcdBgStandby.TabIndex = 5
        Me.nudLcdBgStandby.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudLcdBgIdle
        '
        Me.nudLcdBgIdle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLcdBgIdle.Location = New System.Drawing.Point(222, 81)
        Me.nudLcdBgIdle.Name = "nudLcdBgIdle"
        Me.nudLcdBgIdle.Size = New System.Drawing.Size(97, 21)
        Me.nudLcdBgIdle.TabIndex = 4
        Me.nudLcdBgIdle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudLcdBgStandard
        '
        Me.nudLcdBgStandard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLcdBgStandard.Location = New System.Drawing.Point(222, 58)
        Me.nudLcdBgStandard.Name = "nudLcdBgStandard"
        Me.nudLcdBgStandard.Size = New System.Drawing.Size(97, 21)
        Me.nudLcdBgStandard.TabIndex = 3
        Me.nudLcdBgStandard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudContrast
        '
        Me.nudContrast.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudContrast.Location = New System.Drawing.Point(222, 36)
        Me.nudContrast.Name = "nudContrast"
        Me.nudContrast.Size = New System.Drawing.Size(97, 21)
        Me.nudContrast.TabIndex = 2
        Me.nudContrast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudContrast.Visible = False
        '
        'cbShowLineE
        '
        Me.cbShowLineE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowLineE.FormattingEnabled = True
        Me.cbShowLineE.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowLineE.Location = New System.Drawing.Point(552, 214)
        Me.cbShowLineE.Name = "cbShowLineE"
        Me.cbShowLineE.Size = New System.Drawing.Size(63, 21)
        Me.cbShowLineE.TabIndex = 21
        '
        'cbShowLineC
        '
        Me.cbShowLineC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowLineC.FormattingEnabled = True
        Me.cbShowLineC.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowLineC.Location = New System.Drawing.Point(552, 168)
        Me.cbShowLineC.Name = "cbShowLineC"
        Me.cbShowLineC.Size = New System.Drawing.Size(63, 21)
        Me.cbShowLineC.TabIndex = 19
        '
        'cbShowLineD
        '
        Me.cbShowLineD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowLineD.FormattingEnabled = True
        Me.cbShowLineD.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowLineD.Location = New System.Drawing.Point(552, 191)
        Me.cbShowLineD.Name = "cbShowLineD"
        Me.cbShowLineD.Size = New System.Drawing.Size(63, 21)
        Me.cbShowLineD.TabIndex = 20
        '
        'cbShowLineB
        '
        Me.cbShowLineB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowLineB.FormattingEnabled = True
        Me.cbShowLineB.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowLineB.Location = New System.Drawing.Point(552, 146)
        Me.cbShowLineB.Name = "cbShowLineB"
        Me.cbShowLineB.Size = New System.Drawing.Size(63, 21)
        Me.cbShowLineB.TabIndex = 18
        '
        'cbShowLineA
        '
        Me.cbShowLineA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowLineA.FormattingEnabled = True
        Me.cbShowLineA.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowLineA.Location = New System.Drawing.Point(552, 124)
        Me.cbShowLineA.Name = "cbShowLineA"
        Me.cbShowLineA.Size = New System.Drawing.Size(63, 21)
        Me.cbShowLineA.TabIndex = 17
        '
        'cbBgColor
        '
        Me.cbBgColor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBgColor.FormattingEnabled = True
        Me.cbBgColor.Items.AddRange(New Object() {"schwarz", "weiss"})
        Me.cbBgColor.Location = New System.Drawing.Point(222, 13)
        Me.cbBgColor.Name = "cbBgColor"
        Me.cbBgColor.Size = New System.Drawing.Size(97, 21)
        Me.cbBgColor.TabIndex = 1
        '
        'lblShowLineE
        '
        Me.lblShowLineE.AutoSize = True
        Me.lblShowLineE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowLineE.Location = New System.Drawing.Point(338, 217)
        Me.lblShowLineE.Name = "lblShowLineE"
        Me.lblShowLineE.Size = New System.Drawing.Size(60, 13)
        Me.lblShowLineE.TabIndex = 19
        Me.lblShowLineE.Text = "Menülinie 5"
        '
        'lblShowLineD
        '
        Me.lblShowLineD.AutoSize = True
        Me.lblShowLineD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowLineD.Location = New System.Drawing.Point(338, 194)
        Me.lblShowLineD.Name = "lblShowLineD"
        Me.lblShowLineD.Size = New System.Drawing.Size(60, 13)
        Me.lblShowLineD.TabIndex = 18
        Me.lblShowLineD.Text = "Menülinie 4"
        '
        'lblShowLineC
        '
        Me.lblShowLineC.AutoSize = True
        Me.lblShowLineC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowLineC.Location = New System.Drawing.Point(338, 171)
        Me.lblShowLineC.Name = "lblShowLineC"
        Me.lblShowLineC.Size = New System.Drawing.Size(60, 13)
        Me.lblShowLineC.TabIndex = 17
        Me.lblShowLineC.Text = "Menülinie 3"
        '
        'lblShowLineB
        '
        Me.lblShowLineB.AutoSize = True
        Me.lblShowLineB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowLineB.Location = New System.Drawing.Point(338, 149)
        Me.lblShowLineB.Name = "lblShowLineB"
        Me.lblShowLineB.Size = New System.Drawing.Size(60, 13)
        Me.lblShowLineB.TabIndex = 16
        Me.lblShowLineB.Text = "Menülinie 2"
        '
        'lblShowLineA
        '
        Me.lblShowLineA.AutoSize = True
        Me.lblShowLineA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowLineA.Location = New System.Drawing.Point(338, 127)
        Me.lblShowLineA.Name = "lblShowLineA"
        Me.lblShowLineA.Size = New System.Drawing.Size(60, 13)
        Me.lblShowLineA.TabIndex = 15
        Me.lblShowLineA.Text = "Menülinie 1"
        '
        'lblTimeSubMenu
        '
        Me.lblTimeSubMenu.AutoSize = True
        Me.lblTimeSubMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeSubMenu.Location = New System.Drawing.Point(338, 105)
        Me.lblTimeSubMenu.Name = "lblTimeSubMenu"
        Me.lblTimeSubMenu.Size = New System.Drawing.Size(145, 13)
        Me.lblTimeSubMenu.TabIndex = 14
        Me.lblTimeSubMenu.Text = "Anzeigedauer Untermenü [s]"
        '
        'lblUpdateDisplay
        '
        Me.lblUpdateDisplay.AutoSize = True
        Me.lblUpdateDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateDisplay.Location = New System.Drawing.Point(16, 217)
        Me.lblUpdateDisplay.Name = "lblUpdateDisplay"
        Me.lblUpdateDisplay.Size = New System.Drawing.Size(133, 13)
        Me.lblUpdateDisplay.TabIndex = 13
        Me.lblUpdateDisplay.Text = "Aktualisierungsintervall [s]"
        '
        'lblNrSubMenu
        '
        Me.lblNrSubMenu.AutoSize = True
        Me.lblNrSubMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNrSubMenu.Location = New System.Drawing.Point(16, 194)
        Me.lblNrSubMenu.Name = "lblNrSubMenu"
        Me.lblNrSubMenu.Size = New System.Drawing.Size(100, 13)
        Me.lblNrSubMenu.TabIndex = 12
        Me.lblNrSubMenu.Text = "Anzahl Untermenüs"
        '
        'lblDirectModeTime
        '
        Me.lblDirectModeTime.AutoSize = True
        Me.lblDirectModeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirectModeTime.Location = New System.Drawing.Point(338, 83)
        Me.lblDirectModeTime.Name = "lblDirectModeTime"
        Me.lblDirectModeTime.Size = New System.Drawing.Size(122, 13)
        Me.lblDirectModeTime.TabIndex = 11
        Me.lblDirectModeTime.Text = "Anzeigedauer Aktion [s]"
        '
        'lblMenuModeTime
        '
        Me.lblMenuModeTime.AutoSize = True
        Me.lblMenuModeTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenuModeTime.Location = New System.Drawing.Point(338, 60)
        Me.lblMenuModeTime.Name = "lblMenuModeTime"
        Me.lblMenuModeTime.Size = New System.Drawing.Size(118, 13)
        Me.lblMenuModeTime.TabIndex = 10
        Me.lblMenuModeTime.Text = "Anzeigedauer Menü [s]"
        '
        'lblStandbyTime
        '
        Me.lblStandbyTime.AutoSize = True
        Me.lblStandbyTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandbyTime.Location = New System.Drawing.Point(338, 38)
        Me.lblStandbyTime.Name = "lblStandbyTime"
        Me.lblStandbyTime.Size = New System.Drawing.Size(163, 13)
        Me.lblStandbyTime.TabIndex = 9
        Me.lblStandbyTime.Text = "Umschaltung Idle -> Standby [s]"
        '
        'lblIdleTime
        '
        Me.lblIdleTime.AutoSize = True
        Me.lblIdleTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdleTime.Location = New System.Drawing.Point(338, 15)
        Me.lblIdleTime.Name = "lblIdleTime"
        Me.lblIdleTime.Size = New System.Drawing.Size(167, 13)
        Me.lblIdleTime.TabIndex = 8
        Me.lblIdleTime.Text = "Umschaltung Standard -> Idle [s]"
        '
        'lblFontBgStandby
        '
        Me.lblFontBgStandby.AutoSize = True
        Me.lblFontBgStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFontBgStandby.Location = New System.Drawing.Point(16, 171)
        Me.lblFontBgStandby.Name = "lblFontBgStandby"
        Me.lblFontBgStandby.Size = New System.Drawing.Size(168, 13)
        Me.lblFontBgStandby.TabIndex = 7
        Me.lblFontBgStandby.Text = "Helligkeit Tastenfeld Standby [%]"
        '
        'lblFontBgIdle
        '
        Me.lblFontBgIdle.AutoSize = True
        Me.lblFontBgIdle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFontBgIdle.Location = New System.Drawing.Point(16, 149)
        Me.lblFontBgIdle.Name = "lblFontBgIdle"
        Me.lblFontBgIdle.Size = New System.Drawing.Size(146, 13)
        Me.lblFontBgIdle.TabIndex = 6
        Me.lblFontBgIdle.Text = "Helligkeit Tastenfeld Idle [%]"
        '
        'lblFontBgStandard
        '
        Me.lblFontBgStandard.AutoSize = True
        Me.lblFontBgStandard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFontBgStandard.Location = New System.Drawing.Point(16, 127)
        Me.lblFontBgStandard.Name = "lblFontBgStandard"
        Me.lblFontBgStandard.Size = New System.Drawing.Size(172, 13)
        Me.lblFontBgStandard.TabIndex = 5
        Me.lblFontBgStandard.Text = "Helligkeit Tastenfeld Standard [%]"
        '
        'lblLcdBgStandby
        '
        Me.lblLcdBgStandby.AutoSize = True
        Me.lblLcdBgStandby.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLcdBgStandby.Location = New System.Drawing.Point(16, 105)
        Me.lblLcdBgStandby.Name = "lblLcdBgStandby"
        Me.lblLcdBgStandby.Size = New System.Drawing.Size(136, 13)
        Me.lblLcdBgStandby.TabIndex = 4
        Me.lblLcdBgStandby.Text = "Helligkeit LCD Standby [%]"
        '
        'lblLcdBgIdle
        '
        Me.lblLcdBgIdle.AutoSize = True
        Me.lblLcdBgIdle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLcdBgIdle.Location = New System.Drawing.Point(16, 83)
        Me.lblLcdBgIdle.Name = "lblLcdBgIdle"
        Me.lblLcdBgIdle.Size = New System.Drawing.Size(114, 13)
        Me.lblLcdBgIdle.TabIndex = 3
        Me.lblLcdBgIdle.Text = "Helligkeit LCD Idle [%]"
        '
        'lblLcdBgStandard
        '
        Me.lblLcdBgStandard.AutoSize = True
        Me.lblLcdBgStandard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLcdBgStandard.Location = New System.Drawing.Point(16, 60)
        Me.lblLcdBgStandard.Name = "lblLcdBgStandard"
        Me.lblLcdBgStandard.Size = New System.Drawing.Size(140, 13)
        Me.lblLcdBgStandard.TabIndex = 2
        Me.lblLcdBgStandard.Text = "Helligkeit LCD Standard [%]"
        '
        'lblContrast
        '
        Me.lblContrast.AutoSize = True
        Me.lblContrast.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContrast.Location = New System.Drawing.Point(16, 38)
        Me.lblContrast.Name = "lblContrast"
        Me.lblContrast.Size = New System.Drawing.Size(48, 13)
        Me.lblContrast.TabIndex = 1
        Me.lblContrast.Text = "Kontrast"
        Me.lblContrast.Visible = False
        '
        'lblBgColor
        '
        Me.lblBgColor.AutoSize = True
        Me.lblBgColor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBgColor.Location = New System.Drawing.Point(16, 16)
        Me.lblBgColor.Name = "lblBgColor"
        Me.lblBgColor.Size = New System.Drawing.Size(112, 13)
        Me.lblBgColor.TabIndex = 0
        Me.lblBgColor.Text = "Hintergrundfarbe LCD"
        '
        'pnlOutputHeader
        '
        Me.pnlOutputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlOutputHeader.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlOutputHeader.Controls.Add(Me.lblOutputHeader)
        Me.pnlOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputHeader.Location = New System.Drawing.Point(3, 573)
        Me.pnlOutputHeader.Name = "pnlOutputHeader"
        Me.pnlOutputHeader.Size = New System.Drawing.Size(648, 1)
        Me.pnlOutputHeader.TabIndex = 8
        '
        'lblOutputHeader
        '
        Me.lblOutputHeader.AutoSize = True
        Me.lblOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOutputHeader.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblOutputHeader.Name = "lblOutputHeader"
        Me.lblOutputHeader.Padding = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.lblOutputHeader.Size = New System.Drawing.Size(163, 21)
        Me.lblOutputHeader.TabIndex = 4
        Me.lblOutputHeader.Text = "++Ausgangsregister"
        '
        'pnlInputHeader
        '
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Location = New System.Drawing.Point(3, 348)
        Me.pnlInputHeader.Name = "pnlInputHeader"
        Me.pnlInputHeader.Size = New System.Drawing.Size(648, 29)
        Me.pnlInputHeader.TabIndex = 7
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
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeaderLCD)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 34)
        Me.pnlHeader.TabIndex = 0
        '
        'lblHeaderLCD
        '
        Me.lblHeaderLCD.AutoSize = True
        Me.lblHeaderLCD.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderLCD.ForeColor = System.Drawing.Color.White
        Me.lblHeaderLCD.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderLCD.Name = "lblHeaderLCD"
        Me.lblHeaderLCD.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderLCD.Size = New System.Drawing.Size(51, 16)
        Me.lblHeaderLCD.TabIndex = 2
        Me.lblHeaderLCD.Text = "+LCD"
        '
        'uctlLCD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlLCD"
        Me.Size = New System.Drawing.Size(654, 590)
        Me.tlp.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.nudCleanTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNrSubMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimeSubMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDirectModeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMenuModeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStandbyTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudIdleTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUpdateDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontBgStandby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontBgStandard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFontBgIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLcdBgStandby, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLcdBgIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLcdBgStandard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudContrast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputHeader.ResumeLayout(False)
        Me.pnlOutputHeader.PerformLayout()
        Me.pnlInputHeader.ResumeLayout(False)
        Me.pnlInputHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents pnlInput As System.Windows.Forms.Panel
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents pnlOutputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblOutputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlInputHeader As System.Windows.Forms.Panel
    Friend WithEvents lblInputHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeaderLCD As System.Windows.Forms.Label
    Friend WithEvents lblSetBgLight As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents nudTimeSubMenu As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDirectModeTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMenuModeTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudStandbyTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudIdleTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUpdateDisplay As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFontBgStandby As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFontBgStandard As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFontBgIdle As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLcdBgStandby As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLcdBgIdle As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLcdBgStandard As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudContrast As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbShowLineE As System.Windows.Forms.ComboBox
    Friend WithEvents cbShowLineC As System.Windows.Forms.ComboBox
    Friend WithEvents cbShowLineD As System.Windows.Forms.ComboBox
    Friend WithEvents cbShowLineB As System.Windows.Forms.ComboBox
    Friend WithEvents cbShowLineA As System.Windows.Forms.ComboBox
    Friend WithEvents cbBgColor As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowLineE As System.Windows.Forms.Label
    Friend WithEvents lblShowLineD As System.Windows.Forms.Label
    Friend WithEvents lblShowLineC As System.Windows.Forms.Label
    Friend WithEvents lblShowLineB As System.Windows.Forms.Label
    Friend WithEvents lblShowLineA As System.Windows.Forms.Label
    Friend WithEvents lblTimeSubMenu As System.Windows.Forms.Label
    Friend WithEvents lblUpdateDisplay As System.Windows.Forms.Label
    Friend WithEvents lblDirectModeTime As System.Windows.Forms.Label
    Friend WithEvents lblMenuModeTime As System.Windows.Forms.Label
    Friend WithEvents lblStandbyTime As System.Windows.Forms.Label
    Friend WithEvents lblIdleTime As System.Windows.Forms.Label
    Friend WithEvents lblFontBgStandby As System.Windows.Forms.Label
    Friend WithEvents lblFontBgIdle As System.Windows.Forms.Label
    Friend WithEvents lblFontBgStandard As System.Windows.Forms.Label
    Friend WithEvents lblLcdBgStandby As System.Windows.Forms.Label
    Friend WithEvents lblLcdBgIdle As System.Windows.Forms.Label
    Friend WithEvents lblLcdBgStandard As System.Windows.Forms.Label
    Friend WithEvents lblContrast As System.Windows.Forms.Label
    Friend WithEvents lblBgColor As System.Windows.Forms.Label
    Friend WithEvents cbSetBgLight As System.Windows.Forms.ComboBox
    Friend WithEvents cbSymbCool As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbCool As System.Windows.Forms.Label
    Friend WithEvents cbSymbHeat As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbHeat As System.Windows.Forms.Label
    Friend WithEvents cbSymbWindow As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbWindow As System.Windows.Forms.Label
    Friend WithEvents cbSymbFailure As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbFailure As System.Windows.Forms.Label
    Friend WithEvents nudCleanTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCleanTime As System.Windows.Forms.Label
    Friend WithEvents cbSymbDewPoint As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbDewPoint As System.Windows.Forms.Label
    Friend WithEvents nudNrSubMenu As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNrSubMenu As System.Windows.Forms.Label
    Friend WithEvents lblStandardScreen As System.Windows.Forms.Label
    Friend WithEvents cbStandardScreen As System.Windows.Forms.ComboBox
    Friend WithEvents lblSymbEco As System.Windows.Forms.Label
    Friend WithEvents cbSymbEco As System.Windows.Forms.ComboBox
    Friend WithEvents lblTopBMP As System.Windows.Forms.Label
    Friend WithEvents cbTopBMP As System.Windows.Forms.ComboBox
End Class
