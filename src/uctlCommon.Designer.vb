<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlCommon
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
        Me.lblFirmware = New System.Windows.Forms.Label()
        Me.tbFirmware = New System.Windows.Forms.TextBox()
        Me.lblParaVersionIn = New System.Windows.Forms.Label()
        Me.tbParaVersionIn = New System.Windows.Forms.TextBox()
        Me.lblParaVersionOut = New System.Windows.Forms.Label()
        Me.tbParaVersionOut = New System.Windows.Forms.TextBox()
        Me.lblDeviceType = New System.Windows.Forms.Label()
        Me.tbDeviceType = New System.Windows.Forms.TextBox()
        Me.lblIoVersion = New System.Windows.Forms.Label()
        Me.cbIoVersion = New System.Windows.Forms.ComboBox()
        Me.lblEnableDevice = New System.Windows.Forms.Label()
        Me.cbEnableDevice = New System.Windows.Forms.ComboBox()
        Me.lblShowIndex = New System.Windows.Forms.Label()
        Me.cbShowIndex = New System.Windows.Forms.ComboBox()
        Me.lblShowIndex0 = New System.Windows.Forms.Label()
        Me.cbShowIndex0 = New System.Windows.Forms.ComboBox()
        Me.lblDateDisplay = New System.Windows.Forms.Label()
        Me.cbDateDisplay = New System.Windows.Forms.ComboBox()
        Me.lblTimeDisplay = New System.Windows.Forms.Label()
        Me.cbTimeDisplay = New System.Windows.Forms.ComboBox()
        Me.lblTimeMode = New System.Windows.Forms.Label()
        Me.cbTimeMode = New System.Windows.Forms.ComboBox()
        Me.lblDevRotation = New System.Windows.Forms.Label()
        Me.cbDevRotation = New System.Windows.Forms.ComboBox()
        Me.lblShowTemp = New System.Windows.Forms.Label()
        Me.cbShowTemp = New System.Windows.Forms.ComboBox()
        Me.lblTempResolution = New System.Windows.Forms.Label()
        Me.cbTempResolution = New System.Windows.Forms.ComboBox()
        Me.lblUnitTemperature = New System.Windows.Forms.Label()
        Me.cbUnitTemperature = New System.Windows.Forms.ComboBox()
        Me.lblShowHumid = New System.Windows.Forms.Label()
        Me.cbShowHumid = New System.Windows.Forms.ComboBox()
        Me.lblHumidResolution = New System.Windows.Forms.Label()
        Me.cbHumidResolution = New System.Windows.Forms.ComboBox()
        Me.lblTempOffset = New System.Windows.Forms.Label()
        Me.nudTempOffset = New System.Windows.Forms.NumericUpDown()
        Me.lblHumidOffset = New System.Windows.Forms.Label()
        Me.nudHumidOffset = New System.Windows.Forms.NumericUpDown()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.nudLocation = New System.Windows.Forms.NumericUpDown()
        Me.lblMinRespTime = New System.Windows.Forms.Label()
        Me.nudMinRespTime = New System.Windows.Forms.NumericUpDown()
        Me.lblLockExt = New System.Windows.Forms.Label()
        Me.nudLockExt = New System.Windows.Forms.NumericUpDown()
        Me.lblButtonVolume = New System.Windows.Forms.Label()
        Me.nudButtonVolume = New System.Windows.Forms.NumericUpDown()
        Me.lblPassCode = New System.Windows.Forms.Label()
        Me.nudPassCode = New System.Windows.Forms.NumericUpDown()
        Me.lblOperationModeMenu = New System.Windows.Forms.Label()
        Me.cbOperationModeMenu = New System.Windows.Forms.ComboBox()
        Me.lblOperationModeReset = New System.Windows.Forms.Label()
        Me.cbOperationModeReset = New System.Windows.Forms.ComboBox()
        Me.lblSecond = New System.Windows.Forms.Label()
        Me.nudSecond = New System.Windows.Forms.NumericUpDown()
        Me.lblMinute = New System.Windows.Forms.Label()
        Me.nudMinute = New System.Windows.Forms.NumericUpDown()
        Me.lblHour = New System.Windows.Forms.Label()
        Me.nudHour = New System.Windows.Forms.NumericUpDown()
        Me.lblDay = New System.Windows.Forms.Label()
        Me.nudDay = New System.Windows.Forms.NumericUpDown()
        Me.lblMonth = New System.Windows.Forms.Label()
        Me.nudMonth = New System.Windows.Forms.NumericUpDown()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.nudYear = New System.Windows.Forms.NumericUpDown()
        Me.lblExtTemp = New System.Windows.Forms.Label()
        Me.nudExtTemp = New System.Windows.Forms.NumericUpDown()
        Me.lblExtHumid = New System.Windows.Forms.Label()
        Me.nudExtHumid = New System.Windows.Forms.NumericUpDown()
        Me.lblLockSetpoint = New System.Windows.Forms.Label()
        Me.cbLockSetpoint = New System.Windows.Forms.ComboBox()
        Me.lblOperationModeIR = New System.Windows.Forms.Label()
        Me.cbOperationModeIR = New System.Windows.Forms.ComboBox()
        Me.lblTempOut = New System.Windows.Forms.Label()
        Me.lblTempValue = New System.Windows.Forms.Label()
        Me.lblHumiOut = New System.Windows.Forms.Label()
        Me.lblHumiValue = New System.Windows.Forms.Label()
        Me.lblOperationModeOut = New System.Windows.Forms.Label()
        Me.cbOperationModeOR = New System.Windows.Forms.ComboBox()
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlInputHeader.SuspendLayout()
        Me.pnlOutputHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        Me.pnlOutput.SuspendLayout()
        CType(Me.nudTempOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHumidOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinRespTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLockExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudButtonVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudExtTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudExtHumid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 804.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 324.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 1387)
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
        Me.lblHeader.Text = "+Allgemein"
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
        Me.pnlConfiguration.Controls.Add(Me.lblFirmware)
        Me.pnlConfiguration.Controls.Add(Me.tbFirmware)
        Me.pnlConfiguration.Controls.Add(Me.lblParaVersionIn)
        Me.pnlConfiguration.Controls.Add(Me.tbParaVersionIn)
        Me.pnlConfiguration.Controls.Add(Me.lblParaVersionOut)
        Me.pnlConfiguration.Controls.Add(Me.tbParaVersionOut)
        Me.pnlConfiguration.Controls.Add(Me.lblDeviceType)
        Me.pnlConfiguration.Controls.Add(Me.tbDeviceType)
        Me.pnlConfiguration.Controls.Add(Me.lblIoVersion)
        Me.pnlConfiguration.Controls.Add(Me.cbIoVersion)
        Me.pnlConfiguration.Controls.Add(Me.lblEnableDevice)
        Me.pnlConfiguration.Controls.Add(Me.cbEnableDevice)
        Me.pnlConfiguration.Controls.Add(Me.lblShowIndex)
        Me.pnlConfiguration.Controls.Add(Me.cbShowIndex)
        Me.pnlConfiguration.Controls.Add(Me.lblShowIndex0)
        Me.pnlConfiguration.Controls.Add(Me.cbShowIndex0)
        Me.pnlConfiguration.Controls.Add(Me.lblDateDisplay)
        Me.pnlConfiguration.Controls.Add(Me.cbDateDisplay)
        Me.pnlConfiguration.Controls.Add(Me.lblTimeDisplay)
        Me.pnlConfiguration.Controls.Add(Me.cbTimeDisplay)
        Me.pnlConfiguration.Controls.Add(Me.lblTimeMode)
        Me.pnlConfiguration.Controls.Add(Me.cbTimeMode)
        Me.pnlConfiguration.Controls.Add(Me.lblDevRotation)
        Me.pnlConfiguration.Controls.Add(Me.cbDevRotation)
        Me.pnlConfiguration.Controls.Add(Me.lblShowTemp)
        Me.pnlConfiguration.Controls.Add(Me.cbShowTemp)
        Me.pnlConfiguration.Controls.Add(Me.lblTempResolution)
        Me.pnlConfiguration.Controls.Add(Me.cbTempResolution)
        Me.pnlConfiguration.Controls.Add(Me.lblUnitTemperature)
        Me.pnlConfiguration.Controls.Add(Me.cbUnitTemperature)
        Me.pnlConfiguration.Controls.Add(Me.lblShowHumid)
        Me.pnlConfiguration.Controls.Add(Me.cbShowHumid)
        Me.pnlConfiguration.Controls.Add(Me.lblHumidResolution)
        Me.pnlConfiguration.Controls.Add(Me.cbHumidResolution)
        Me.pnlConfiguration.Controls.Add(Me.lblTempOffset)
        Me.pnlConfiguration.Controls.Add(Me.nudTempOffset)
        Me.pnlConfiguration.Controls.Add(Me.lblHumidOffset)
        Me.pnlConfiguration.Controls.Add(Me.nudHumidOffset)
        Me.pnlConfiguration.Controls.Add(Me.lblLocation)
        Me.pnlConfiguration.Controls.Add(Me.nudLocation)
        Me.pnlConfiguration.Controls.Add(Me.lblMinRespTime)
        Me.pnlConfiguration.Controls.Add(Me.nudMinRespTime)
        Me.pnlConfiguration.Controls.Add(Me.lblLockExt)
        Me.pnlConfiguration.Controls.Add(Me.nudLockExt)
        Me.pnlConfiguration.Controls.Add(Me.lblButtonVolume)
        Me.pnlConfiguration.Controls.Add(Me.nudButtonVolume)
        Me.pnlConfiguration.Controls.Add(Me.lblPassCode)
        Me.pnlConfiguration.Controls.Add(Me.nudPassCode)
        Me.pnlConfiguration.Controls.Add(Me.lblOperationModeMenu)
        Me.pnlConfiguration.Controls.Add(Me.cbOperationModeMenu)
        Me.pnlConfiguration.Controls.Add(Me.lblOperationModeReset)
        Me.pnlConfiguration.Controls.Add(Me.cbOperationModeReset)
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
        Me.pnlInput.Controls.Add(Me.lblSecond)
        Me.pnlInput.Controls.Add(Me.nudSecond)
        Me.pnlInput.Controls.Add(Me.lblMinute)
        Me.pnlInput.Controls.Add(Me.nudMinute)
        Me.pnlInput.Controls.Add(Me.lblHour)
        Me.pnlInput.Controls.Add(Me.nudHour)
        Me.pnlInput.Controls.Add(Me.lblDay)
        Me.pnlInput.Controls.Add(Me.nudDay)
        Me.pnlInput.Controls.Add(Me.lblMonth)
        Me.pnlInput.Controls.Add(Me.nudMonth)
        Me.pnlInput.Controls.Add(Me.lblYear)
        Me.pnlInput.Controls.Add(Me.nudYear)
        Me.pnlInput.Controls.Add(Me.lblExtTemp)
        Me.pnlInput.Controls.Add(Me.nudExtTemp)
        Me.pnlInput.Controls.Add(Me.lblExtHumid)
        Me.pnlInput.Controls.Add(Me.nudExtHumid)
        Me.pnlInput.Controls.Add(Me.lblLockSetpoint)
        Me.pnlInput.Controls.Add(Me.cbLockSetpoint)
        Me.pnlInput.Controls.Add(Me.lblOperationModeIR)
        Me.pnlInput.Controls.Add(Me.cbOperationModeIR)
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
        Me.pnlOutput.Controls.Add(Me.lblTempOut)
        Me.pnlOutput.Controls.Add(Me.lblTempValue)
        Me.pnlOutput.Controls.Add(Me.lblHumiOut)
        Me.pnlOutput.Controls.Add(Me.lblHumiValue)
        Me.pnlOutput.Controls.Add(Me.lblOperationModeOut)
        Me.pnlOutput.Controls.Add(Me.cbOperationModeOR)
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.TabIndex = 0
        '
        'lblFirmware
        '
        Me.lblFirmware.AutoSize = True
        Me.lblFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirmware.Location = New System.Drawing.Point(13, 15)
        Me.lblFirmware.Name = "lblFirmware"
        Me.lblFirmware.TabIndex = 1
        Me.lblFirmware.Text = "Firmware (Build)"
        '
        'tbFirmware
        '
        Me.tbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFirmware.Location = New System.Drawing.Point(211, 12)
        Me.tbFirmware.Name = "tbFirmware"
        Me.tbFirmware.ReadOnly = True
        Me.tbFirmware.Size = New System.Drawing.Size(133, 21)
        Me.tbFirmware.TabIndex = 2
        '
        'lblParaVersionIn
        '
        Me.lblParaVersionIn.AutoSize = True
        Me.lblParaVersionIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParaVersionIn.Location = New System.Drawing.Point(13, 42)
        Me.lblParaVersionIn.Name = "lblParaVersionIn"
        Me.lblParaVersionIn.TabIndex = 3
        Me.lblParaVersionIn.Text = "Parameterversion (gelesen)"
        '
        'tbParaVersionIn
        '
        Me.tbParaVersionIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbParaVersionIn.Location = New System.Drawing.Point(211, 39)
        Me.tbParaVersionIn.Name = "tbParaVersionIn"
        Me.tbParaVersionIn.ReadOnly = True
        Me.tbParaVersionIn.Size = New System.Drawing.Size(133, 21)
        Me.tbParaVersionIn.TabIndex = 4
        '
        'lblParaVersionOut
        '
        Me.lblParaVersionOut.AutoSize = True
        Me.lblParaVersionOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParaVersionOut.Location = New System.Drawing.Point(13, 69)
        Me.lblParaVersionOut.Name = "lblParaVersionOut"
        Me.lblParaVersionOut.TabIndex = 5
        Me.lblParaVersionOut.Text = "Parameterversion (neu)"
        '
        'tbParaVersionOut
        '
        Me.tbParaVersionOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbParaVersionOut.Location = New System.Drawing.Point(211, 66)
        Me.tbParaVersionOut.Name = "tbParaVersionOut"
        Me.tbParaVersionOut.Size = New System.Drawing.Size(133, 21)
        Me.tbParaVersionOut.TabIndex = 6
        '
        'lblDeviceType
        '
        Me.lblDeviceType.AutoSize = True
        Me.lblDeviceType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeviceType.Location = New System.Drawing.Point(13, 96)
        Me.lblDeviceType.Name = "lblDeviceType"
        Me.lblDeviceType.TabIndex = 7
        Me.lblDeviceType.Text = "Gerätetyp (S/L)"
        '
        'tbDeviceType
        '
        Me.tbDeviceType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDeviceType.Location = New System.Drawing.Point(211, 93)
        Me.tbDeviceType.Name = "tbDeviceType"
        Me.tbDeviceType.ReadOnly = True
        Me.tbDeviceType.Size = New System.Drawing.Size(133, 21)
        Me.tbDeviceType.TabIndex = 8
        '
        'lblIoVersion
        '
        Me.lblIoVersion.AutoSize = True
        Me.lblIoVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIoVersion.Location = New System.Drawing.Point(13, 123)
        Me.lblIoVersion.Name = "lblIoVersion"
        Me.lblIoVersion.TabIndex = 9
        Me.lblIoVersion.Text = "IO-Version"
        '
        'cbIoVersion
        '
        Me.cbIoVersion.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbIoVersion.FormattingEnabled = True
        Me.cbIoVersion.Items.AddRange(New Object() {"Version 0", "Version 1", "Version 2", "Version 3"})
        Me.cbIoVersion.Location = New System.Drawing.Point(211, 120)
        Me.cbIoVersion.Name = "cbIoVersion"
        Me.cbIoVersion.Size = New System.Drawing.Size(133, 21)
        Me.cbIoVersion.TabIndex = 10
        '
        'lblEnableDevice
        '
        Me.lblEnableDevice.AutoSize = True
        Me.lblEnableDevice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnableDevice.Location = New System.Drawing.Point(13, 150)
        Me.lblEnableDevice.Name = "lblEnableDevice"
        Me.lblEnableDevice.TabIndex = 11
        Me.lblEnableDevice.Text = "Bedienung freigeben"
        '
        'cbEnableDevice
        '
        Me.cbEnableDevice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbEnableDevice.FormattingEnabled = True
        Me.cbEnableDevice.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbEnableDevice.Location = New System.Drawing.Point(211, 147)
        Me.cbEnableDevice.Name = "cbEnableDevice"
        Me.cbEnableDevice.Size = New System.Drawing.Size(133, 21)
        Me.cbEnableDevice.TabIndex = 12
        '
        'lblShowIndex
        '
        Me.lblShowIndex.AutoSize = True
        Me.lblShowIndex.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowIndex.Location = New System.Drawing.Point(13, 177)
        Me.lblShowIndex.Name = "lblShowIndex"
        Me.lblShowIndex.TabIndex = 13
        Me.lblShowIndex.Text = "Index anzeigen"
        '
        'cbShowIndex
        '
        Me.cbShowIndex.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowIndex.FormattingEnabled = True
        Me.cbShowIndex.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowIndex.Location = New System.Drawing.Point(211, 174)
        Me.cbShowIndex.Name = "cbShowIndex"
        Me.cbShowIndex.Size = New System.Drawing.Size(133, 21)
        Me.cbShowIndex.TabIndex = 14
        '
        'lblShowIndex0
        '
        Me.lblShowIndex0.AutoSize = True
        Me.lblShowIndex0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowIndex0.Location = New System.Drawing.Point(13, 204)
        Me.lblShowIndex0.Name = "lblShowIndex0"
        Me.lblShowIndex0.TabIndex = 15
        Me.lblShowIndex0.Text = "Index 0 anzeigen"
        '
        'cbShowIndex0
        '
        Me.cbShowIndex0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowIndex0.FormattingEnabled = True
        Me.cbShowIndex0.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowIndex0.Location = New System.Drawing.Point(211, 201)
        Me.cbShowIndex0.Name = "cbShowIndex0"
        Me.cbShowIndex0.Size = New System.Drawing.Size(133, 21)
        Me.cbShowIndex0.TabIndex = 16
        '
        'lblDateDisplay
        '
        Me.lblDateDisplay.AutoSize = True
        Me.lblDateDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateDisplay.Location = New System.Drawing.Point(13, 231)
        Me.lblDateDisplay.Name = "lblDateDisplay"
        Me.lblDateDisplay.TabIndex = 17
        Me.lblDateDisplay.Text = "Datumsanzeige"
        '
        'cbDateDisplay
        '
        Me.cbDateDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDateDisplay.FormattingEnabled = True
        Me.cbDateDisplay.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbDateDisplay.Location = New System.Drawing.Point(211, 228)
        Me.cbDateDisplay.Name = "cbDateDisplay"
        Me.cbDateDisplay.Size = New System.Drawing.Size(133, 21)
        Me.cbDateDisplay.TabIndex = 18
        '
        'lblTimeDisplay
        '
        Me.lblTimeDisplay.AutoSize = True
        Me.lblTimeDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeDisplay.Location = New System.Drawing.Point(13, 258)
        Me.lblTimeDisplay.Name = "lblTimeDisplay"
        Me.lblTimeDisplay.TabIndex = 19
        Me.lblTimeDisplay.Text = "Uhrzeitanzeige"
        '
        'cbTimeDisplay
        '
        Me.cbTimeDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTimeDisplay.FormattingEnabled = True
        Me.cbTimeDisplay.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbTimeDisplay.Location = New System.Drawing.Point(211, 255)
        Me.cbTimeDisplay.Name = "cbTimeDisplay"
        Me.cbTimeDisplay.Size = New System.Drawing.Size(133, 21)
        Me.cbTimeDisplay.TabIndex = 20
        '
        'lblTimeMode
        '
        Me.lblTimeMode.AutoSize = True
        Me.lblTimeMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeMode.Location = New System.Drawing.Point(13, 285)
        Me.lblTimeMode.Name = "lblTimeMode"
        Me.lblTimeMode.TabIndex = 21
        Me.lblTimeMode.Text = "Uhrzeitformat"
        '
        'cbTimeMode
        '
        Me.cbTimeMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTimeMode.FormattingEnabled = True
        Me.cbTimeMode.Items.AddRange(New Object() {"24 Stunden", "12 Stunden (a.m./p.m.)"})
        Me.cbTimeMode.Location = New System.Drawing.Point(211, 282)
        Me.cbTimeMode.Name = "cbTimeMode"
        Me.cbTimeMode.Size = New System.Drawing.Size(133, 21)
        Me.cbTimeMode.TabIndex = 22
        '
        'lblDevRotation
        '
        Me.lblDevRotation.AutoSize = True
        Me.lblDevRotation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevRotation.Location = New System.Drawing.Point(13, 312)
        Me.lblDevRotation.Name = "lblDevRotation"
        Me.lblDevRotation.TabIndex = 23
        Me.lblDevRotation.Text = "Gerätedrehung"
        '
        'cbDevRotation
        '
        Me.cbDevRotation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDevRotation.FormattingEnabled = True
        Me.cbDevRotation.Items.AddRange(New Object() {"0°", "90°", "180°", "270°"})
        Me.cbDevRotation.Location = New System.Drawing.Point(211, 309)
        Me.cbDevRotation.Name = "cbDevRotation"
        Me.cbDevRotation.Size = New System.Drawing.Size(133, 21)
        Me.cbDevRotation.TabIndex = 24
        '
        'lblShowTemp
        '
        Me.lblShowTemp.AutoSize = True
        Me.lblShowTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowTemp.Location = New System.Drawing.Point(13, 339)
        Me.lblShowTemp.Name = "lblShowTemp"
        Me.lblShowTemp.TabIndex = 25
        Me.lblShowTemp.Text = "Temperatur anzeigen"
        '
        'cbShowTemp
        '
        Me.cbShowTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowTemp.FormattingEnabled = True
        Me.cbShowTemp.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowTemp.Location = New System.Drawing.Point(211, 336)
        Me.cbShowTemp.Name = "cbShowTemp"
        Me.cbShowTemp.Size = New System.Drawing.Size(133, 21)
        Me.cbShowTemp.TabIndex = 26
        '
        'lblTempResolution
        '
        Me.lblTempResolution.AutoSize = True
        Me.lblTempResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempResolution.Location = New System.Drawing.Point(13, 366)
        Me.lblTempResolution.Name = "lblTempResolution"
        Me.lblTempResolution.TabIndex = 27
        Me.lblTempResolution.Text = "Auflösung Temperatur"
        '
        'cbTempResolution
        '
        Me.cbTempResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTempResolution.FormattingEnabled = True
        Me.cbTempResolution.Items.AddRange(New Object() {"ohne Zehntel", "mit Zehntel"})
        Me.cbTempResolution.Location = New System.Drawing.Point(211, 363)
        Me.cbTempResolution.Name = "cbTempResolution"
        Me.cbTempResolution.Size = New System.Drawing.Size(133, 21)
        Me.cbTempResolution.TabIndex = 28
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.AutoSize = True
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(13, 393)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.TabIndex = 29
        Me.lblUnitTemperature.Text = "Temperatureinheit"
        '
        'cbUnitTemperature
        '
        Me.cbUnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUnitTemperature.FormattingEnabled = True
        Me.cbUnitTemperature.Items.AddRange(New Object() {"°C", "°F"})
        Me.cbUnitTemperature.Location = New System.Drawing.Point(211, 390)
        Me.cbUnitTemperature.Name = "cbUnitTemperature"
        Me.cbUnitTemperature.Size = New System.Drawing.Size(133, 21)
        Me.cbUnitTemperature.TabIndex = 30
        '
        'lblShowHumid
        '
        Me.lblShowHumid.AutoSize = True
        Me.lblShowHumid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowHumid.Location = New System.Drawing.Point(13, 420)
        Me.lblShowHumid.Name = "lblShowHumid"
        Me.lblShowHumid.TabIndex = 31
        Me.lblShowHumid.Text = "Feuchte anzeigen"
        '
        'cbShowHumid
        '
        Me.cbShowHumid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowHumid.FormattingEnabled = True
        Me.cbShowHumid.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowHumid.Location = New System.Drawing.Point(211, 417)
        Me.cbShowHumid.Name = "cbShowHumid"
        Me.cbShowHumid.Size = New System.Drawing.Size(133, 21)
        Me.cbShowHumid.TabIndex = 32
        '
        'lblHumidResolution
        '
        Me.lblHumidResolution.AutoSize = True
        Me.lblHumidResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidResolution.Location = New System.Drawing.Point(13, 447)
        Me.lblHumidResolution.Name = "lblHumidResolution"
        Me.lblHumidResolution.TabIndex = 33
        Me.lblHumidResolution.Text = "Auflösung Feuchte"
        '
        'cbHumidResolution
        '
        Me.cbHumidResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbHumidResolution.FormattingEnabled = True
        Me.cbHumidResolution.Items.AddRange(New Object() {"ohne Zehntel", "mit Zehntel"})
        Me.cbHumidResolution.Location = New System.Drawing.Point(211, 444)
        Me.cbHumidResolution.Name = "cbHumidResolution"
        Me.cbHumidResolution.Size = New System.Drawing.Size(133, 21)
        Me.cbHumidResolution.TabIndex = 34
        '
        'lblTempOffset
        '
        Me.lblTempOffset.AutoSize = True
        Me.lblTempOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempOffset.Location = New System.Drawing.Point(13, 474)
        Me.lblTempOffset.Name = "lblTempOffset"
        Me.lblTempOffset.TabIndex = 35
        Me.lblTempOffset.Text = "Temperatur-Offset [K]"
        '
        'nudTempOffset
        '
        Me.nudTempOffset.DecimalPlaces = 1
        Me.nudTempOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudTempOffset.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudTempOffset.Location = New System.Drawing.Point(211, 471)
        Me.nudTempOffset.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudTempOffset.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudTempOffset.Name = "nudTempOffset"
        Me.nudTempOffset.Size = New System.Drawing.Size(133, 21)
        Me.nudTempOffset.TabIndex = 36
        Me.nudTempOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHumidOffset
        '
        Me.lblHumidOffset.AutoSize = True
        Me.lblHumidOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidOffset.Location = New System.Drawing.Point(13, 501)
        Me.lblHumidOffset.Name = "lblHumidOffset"
        Me.lblHumidOffset.TabIndex = 37
        Me.lblHumidOffset.Text = "Feuchte-Offset [%]"
        '
        'nudHumidOffset
        '
        Me.nudHumidOffset.DecimalPlaces = 1
        Me.nudHumidOffset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudHumidOffset.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudHumidOffset.Location = New System.Drawing.Point(211, 498)
        Me.nudHumidOffset.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudHumidOffset.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudHumidOffset.Name = "nudHumidOffset"
        Me.nudHumidOffset.Size = New System.Drawing.Size(133, 21)
        Me.nudHumidOffset.TabIndex = 38
        Me.nudHumidOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLocation
        '
        Me.lblLocation.AutoSize = True
        Me.lblLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(13, 528)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.TabIndex = 39
        Me.lblLocation.Text = "Standort"
        '
        'nudLocation
        '
        Me.nudLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLocation.Location = New System.Drawing.Point(211, 525)
        Me.nudLocation.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudLocation.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLocation.Name = "nudLocation"
        Me.nudLocation.Size = New System.Drawing.Size(133, 21)
        Me.nudLocation.TabIndex = 40
        Me.nudLocation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinRespTime
        '
        Me.lblMinRespTime.AutoSize = True
        Me.lblMinRespTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinRespTime.Location = New System.Drawing.Point(13, 555)
        Me.lblMinRespTime.Name = "lblMinRespTime"
        Me.lblMinRespTime.TabIndex = 41
        Me.lblMinRespTime.Text = "Min. Antwortzeit"
        '
        'nudMinRespTime
        '
        Me.nudMinRespTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMinRespTime.Location = New System.Drawing.Point(211, 552)
        Me.nudMinRespTime.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudMinRespTime.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMinRespTime.Name = "nudMinRespTime"
        Me.nudMinRespTime.Size = New System.Drawing.Size(133, 21)
        Me.nudMinRespTime.TabIndex = 42
        Me.nudMinRespTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLockExt
        '
        Me.lblLockExt.AutoSize = True
        Me.lblLockExt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockExt.Location = New System.Drawing.Point(13, 582)
        Me.lblLockExt.Name = "lblLockExt"
        Me.lblLockExt.TabIndex = 43
        Me.lblLockExt.Text = "Externe Sperre"
        '
        'nudLockExt
        '
        Me.nudLockExt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLockExt.Location = New System.Drawing.Point(211, 579)
        Me.nudLockExt.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudLockExt.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLockExt.Name = "nudLockExt"
        Me.nudLockExt.Size = New System.Drawing.Size(133, 21)
        Me.nudLockExt.TabIndex = 44
        Me.nudLockExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblButtonVolume
        '
        Me.lblButtonVolume.AutoSize = True
        Me.lblButtonVolume.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblButtonVolume.Location = New System.Drawing.Point(13, 609)
        Me.lblButtonVolume.Name = "lblButtonVolume"
        Me.lblButtonVolume.TabIndex = 45
        Me.lblButtonVolume.Text = "Tastenlautstärke"
        '
        'nudButtonVolume
        '
        Me.nudButtonVolume.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudButtonVolume.Location = New System.Drawing.Point(211, 606)
        Me.nudButtonVolume.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudButtonVolume.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudButtonVolume.Name = "nudButtonVolume"
        Me.nudButtonVolume.Size = New System.Drawing.Size(133, 21)
        Me.nudButtonVolume.TabIndex = 46
        Me.nudButtonVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPassCode
        '
        Me.lblPassCode.AutoSize = True
        Me.lblPassCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassCode.Location = New System.Drawing.Point(13, 636)
        Me.lblPassCode.Name = "lblPassCode"
        Me.lblPassCode.TabIndex = 47
        Me.lblPassCode.Text = "Passcode"
        '
        'nudPassCode
        '
        Me.nudPassCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudPassCode.Location = New System.Drawing.Point(211, 633)
        Me.nudPassCode.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPassCode.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudPassCode.Name = "nudPassCode"
        Me.nudPassCode.Size = New System.Drawing.Size(133, 21)
        Me.nudPassCode.TabIndex = 48
        Me.nudPassCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOperationModeMenu
        '
        Me.lblOperationModeMenu.AutoSize = True
        Me.lblOperationModeMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationModeMenu.Location = New System.Drawing.Point(13, 663)
        Me.lblOperationModeMenu.Name = "lblOperationModeMenu"
        Me.lblOperationModeMenu.TabIndex = 49
        Me.lblOperationModeMenu.Text = "Menü Betriebsart"
        '
        'cbOperationModeMenu
        '
        Me.cbOperationModeMenu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOperationModeMenu.FormattingEnabled = True
        Me.cbOperationModeMenu.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbOperationModeMenu.Location = New System.Drawing.Point(211, 660)
        Me.cbOperationModeMenu.Name = "cbOperationModeMenu"
        Me.cbOperationModeMenu.Size = New System.Drawing.Size(133, 21)
        Me.cbOperationModeMenu.TabIndex = 50
        '
        'lblOperationModeReset
        '
        Me.lblOperationModeReset.AutoSize = True
        Me.lblOperationModeReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationModeReset.Location = New System.Drawing.Point(13, 690)
        Me.lblOperationModeReset.Name = "lblOperationModeReset"
        Me.lblOperationModeReset.TabIndex = 51
        Me.lblOperationModeReset.Text = "Betriebsart nach Reset"
        '
        'cbOperationModeReset
        '
        Me.cbOperationModeReset.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOperationModeReset.FormattingEnabled = True
        Me.cbOperationModeReset.Items.AddRange(New Object() {"Aus", "Heizen", "Kühlen", "Auto Heizen", "Auto Kühlen"})
        Me.cbOperationModeReset.Location = New System.Drawing.Point(211, 687)
        Me.cbOperationModeReset.Name = "cbOperationModeReset"
        Me.cbOperationModeReset.Size = New System.Drawing.Size(133, 21)
        Me.cbOperationModeReset.TabIndex = 52
        '
        'lblSecond
        '
        Me.lblSecond.AutoSize = True
        Me.lblSecond.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecond.Location = New System.Drawing.Point(13, 15)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.TabIndex = 53
        Me.lblSecond.Text = "Sekunde"
        '
        'nudSecond
        '
        Me.nudSecond.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSecond.Location = New System.Drawing.Point(211, 12)
        Me.nudSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudSecond.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSecond.Name = "nudSecond"
        Me.nudSecond.Size = New System.Drawing.Size(133, 21)
        Me.nudSecond.TabIndex = 54
        Me.nudSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinute
        '
        Me.lblMinute.AutoSize = True
        Me.lblMinute.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinute.Location = New System.Drawing.Point(13, 42)
        Me.lblMinute.Name = "lblMinute"
        Me.lblMinute.TabIndex = 55
        Me.lblMinute.Text = "Minute"
        '
        'nudMinute
        '
        Me.nudMinute.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMinute.Location = New System.Drawing.Point(211, 39)
        Me.nudMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nudMinute.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMinute.Name = "nudMinute"
        Me.nudMinute.Size = New System.Drawing.Size(133, 21)
        Me.nudMinute.TabIndex = 56
        Me.nudMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblHour
        '
        Me.lblHour.AutoSize = True
        Me.lblHour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHour.Location = New System.Drawing.Point(13, 69)
        Me.lblHour.Name = "lblHour"
        Me.lblHour.TabIndex = 57
        Me.lblHour.Text = "Stunde"
        '
        'nudHour
        '
        Me.nudHour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudHour.Location = New System.Drawing.Point(211, 66)
        Me.nudHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudHour.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudHour.Name = "nudHour"
        Me.nudHour.Size = New System.Drawing.Size(133, 21)
        Me.nudHour.TabIndex = 58
        Me.nudHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay.Location = New System.Drawing.Point(13, 96)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.TabIndex = 59
        Me.lblDay.Text = "Tag"
        '
        'nudDay
        '
        Me.nudDay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudDay.Location = New System.Drawing.Point(211, 93)
        Me.nudDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDay.Name = "nudDay"
        Me.nudDay.Size = New System.Drawing.Size(133, 21)
        Me.nudDay.TabIndex = 60
        Me.nudDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMonth
        '
        Me.lblMonth.AutoSize = True
        Me.lblMonth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(13, 123)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.TabIndex = 61
        Me.lblMonth.Text = "Monat"
        '
        'nudMonth
        '
        Me.nudMonth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMonth.Location = New System.Drawing.Point(211, 120)
        Me.nudMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMonth.Name = "nudMonth"
        Me.nudMonth.Size = New System.Drawing.Size(133, 21)
        Me.nudMonth.TabIndex = 62
        Me.nudMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYear.Location = New System.Drawing.Point(13, 150)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.TabIndex = 63
        Me.lblYear.Text = "Jahr"
        '
        'nudYear
        '
        Me.nudYear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudYear.Location = New System.Drawing.Point(211, 147)
        Me.nudYear.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudYear.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudYear.Name = "nudYear"
        Me.nudYear.Size = New System.Drawing.Size(133, 21)
        Me.nudYear.TabIndex = 64
        Me.nudYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblExtTemp
        '
        Me.lblExtTemp.AutoSize = True
        Me.lblExtTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtTemp.Location = New System.Drawing.Point(13, 177)
        Me.lblExtTemp.Name = "lblExtTemp"
        Me.lblExtTemp.TabIndex = 65
        Me.lblExtTemp.Text = "Vorgabe Temperatur extern"
        '
        'nudExtTemp
        '
        Me.nudExtTemp.DecimalPlaces = 1
        Me.nudExtTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudExtTemp.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudExtTemp.Location = New System.Drawing.Point(211, 174)
        Me.nudExtTemp.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.nudExtTemp.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.nudExtTemp.Name = "nudExtTemp"
        Me.nudExtTemp.Size = New System.Drawing.Size(133, 21)
        Me.nudExtTemp.TabIndex = 66
        Me.nudExtTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblExtHumid
        '
        Me.lblExtHumid.AutoSize = True
        Me.lblExtHumid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtHumid.Location = New System.Drawing.Point(13, 204)
        Me.lblExtHumid.Name = "lblExtHumid"
        Me.lblExtHumid.TabIndex = 67
        Me.lblExtHumid.Text = "Vorgabe Feuchte extern [%]"
        '
        'nudExtHumid
        '
        Me.nudExtHumid.DecimalPlaces = 1
        Me.nudExtHumid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudExtHumid.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudExtHumid.Location = New System.Drawing.Point(211, 201)
        Me.nudExtHumid.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudExtHumid.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudExtHumid.Name = "nudExtHumid"
        Me.nudExtHumid.Size = New System.Drawing.Size(133, 21)
        Me.nudExtHumid.TabIndex = 68
        Me.nudExtHumid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLockSetpoint
        '
        Me.lblLockSetpoint.AutoSize = True
        Me.lblLockSetpoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockSetpoint.Location = New System.Drawing.Point(13, 231)
        Me.lblLockSetpoint.Name = "lblLockSetpoint"
        Me.lblLockSetpoint.TabIndex = 69
        Me.lblLockSetpoint.Text = "Sollwertsperre"
        '
        'cbLockSetpoint
        '
        Me.cbLockSetpoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLockSetpoint.FormattingEnabled = True
        Me.cbLockSetpoint.Items.AddRange(New Object() {"Nein", "Ja"})
        Me.cbLockSetpoint.Location = New System.Drawing.Point(211, 228)
        Me.cbLockSetpoint.Name = "cbLockSetpoint"
        Me.cbLockSetpoint.Size = New System.Drawing.Size(133, 21)
        Me.cbLockSetpoint.TabIndex = 70
        '
        'lblOperationModeIR
        '
        Me.lblOperationModeIR.AutoSize = True
        Me.lblOperationModeIR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationModeIR.Location = New System.Drawing.Point(13, 258)
        Me.lblOperationModeIR.Name = "lblOperationModeIR"
        Me.lblOperationModeIR.TabIndex = 71
        Me.lblOperationModeIR.Text = "Vorgabe Betriebsart"
        '
        'cbOperationModeIR
        '
        Me.cbOperationModeIR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOperationModeIR.FormattingEnabled = True
        Me.cbOperationModeIR.Items.AddRange(New Object() {"Aus", "Heizen", "Kühlen", "Auto Heizen", "Auto Kühlen"})
        Me.cbOperationModeIR.Location = New System.Drawing.Point(211, 255)
        Me.cbOperationModeIR.Name = "cbOperationModeIR"
        Me.cbOperationModeIR.Size = New System.Drawing.Size(133, 21)
        Me.cbOperationModeIR.TabIndex = 72
        '
        'lblTempOut
        '
        Me.lblTempOut.AutoSize = True
        Me.lblTempOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempOut.Location = New System.Drawing.Point(13, 15)
        Me.lblTempOut.Name = "lblTempOut"
        Me.lblTempOut.TabIndex = 73
        Me.lblTempOut.Text = "Temperatur"
        '
        'lblTempValue
        '
        Me.lblTempValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempValue.AutoSize = True
        Me.lblTempValue.Location = New System.Drawing.Point(211, 15)
        Me.lblTempValue.Name = "lblTempValue"
        Me.lblTempValue.TabIndex = 74
        Me.lblTempValue.Text = "-"
        '
        'lblHumiOut
        '
        Me.lblHumiOut.AutoSize = True
        Me.lblHumiOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumiOut.Location = New System.Drawing.Point(13, 42)
        Me.lblHumiOut.Name = "lblHumiOut"
        Me.lblHumiOut.TabIndex = 75
        Me.lblHumiOut.Text = "Feuchte"
        '
        'lblHumiValue
        '
        Me.lblHumiValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumiValue.AutoSize = True
        Me.lblHumiValue.Location = New System.Drawing.Point(211, 42)
        Me.lblHumiValue.Name = "lblHumiValue"
        Me.lblHumiValue.TabIndex = 76
        Me.lblHumiValue.Text = "-"
        '
        'lblOperationModeOut
        '
        Me.lblOperationModeOut.AutoSize = True
        Me.lblOperationModeOut.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationModeOut.Location = New System.Drawing.Point(13, 69)
        Me.lblOperationModeOut.Name = "lblOperationModeOut"
        Me.lblOperationModeOut.TabIndex = 77
        Me.lblOperationModeOut.Text = "Betriebsart"
        '
        'cbOperationModeOR
        '
        Me.cbOperationModeOR.Enabled = False
        Me.cbOperationModeOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOperationModeOR.FormattingEnabled = True
        Me.cbOperationModeOR.Items.AddRange(New Object() {"Aus", "Heizen", "Kühlen", "Auto Heizen", "Auto Kühlen"})
        Me.cbOperationModeOR.Location = New System.Drawing.Point(211, 66)
        Me.cbOperationModeOR.Name = "cbOperationModeOR"
        Me.cbOperationModeOR.Size = New System.Drawing.Size(133, 21)
        Me.cbOperationModeOR.TabIndex = 78
        '
        'uctlCommon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlCommon"
        Me.Size = New System.Drawing.Size(654, 1387)
        CType(Me.nudTempOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHumidOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinRespTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLockExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudButtonVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSecond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudExtTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudExtHumid, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblFirmware As System.Windows.Forms.Label
    Friend WithEvents tbFirmware As System.Windows.Forms.TextBox
    Friend WithEvents lblParaVersionIn As System.Windows.Forms.Label
    Friend WithEvents tbParaVersionIn As System.Windows.Forms.TextBox
    Friend WithEvents lblParaVersionOut As System.Windows.Forms.Label
    Friend WithEvents tbParaVersionOut As System.Windows.Forms.TextBox
    Friend WithEvents lblDeviceType As System.Windows.Forms.Label
    Friend WithEvents tbDeviceType As System.Windows.Forms.TextBox
    Friend WithEvents lblIoVersion As System.Windows.Forms.Label
    Friend WithEvents cbIoVersion As System.Windows.Forms.ComboBox
    Friend WithEvents lblEnableDevice As System.Windows.Forms.Label
    Friend WithEvents cbEnableDevice As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowIndex As System.Windows.Forms.Label
    Friend WithEvents cbShowIndex As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowIndex0 As System.Windows.Forms.Label
    Friend WithEvents cbShowIndex0 As System.Windows.Forms.ComboBox
    Friend WithEvents lblDateDisplay As System.Windows.Forms.Label
    Friend WithEvents cbDateDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents lblTimeDisplay As System.Windows.Forms.Label
    Friend WithEvents cbTimeDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents lblTimeMode As System.Windows.Forms.Label
    Friend WithEvents cbTimeMode As System.Windows.Forms.ComboBox
    Friend WithEvents lblDevRotation As System.Windows.Forms.Label
    Friend WithEvents cbDevRotation As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowTemp As System.Windows.Forms.Label
    Friend WithEvents cbShowTemp As System.Windows.Forms.ComboBox
    Friend WithEvents lblTempResolution As System.Windows.Forms.Label
    Friend WithEvents cbTempResolution As System.Windows.Forms.ComboBox
    Friend WithEvents lblUnitTemperature As System.Windows.Forms.Label
    Friend WithEvents cbUnitTemperature As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowHumid As System.Windows.Forms.Label
    Friend WithEvents cbShowHumid As System.Windows.Forms.ComboBox
    Friend WithEvents lblHumidResolution As System.Windows.Forms.Label
    Friend WithEvents cbHumidResolution As System.Windows.Forms.ComboBox
    Friend WithEvents lblTempOffset As System.Windows.Forms.Label
    Friend WithEvents nudTempOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHumidOffset As System.Windows.Forms.Label
    Friend WithEvents nudHumidOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents nudLocation As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinRespTime As System.Windows.Forms.Label
    Friend WithEvents nudMinRespTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLockExt As System.Windows.Forms.Label
    Friend WithEvents nudLockExt As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblButtonVolume As System.Windows.Forms.Label
    Friend WithEvents nudButtonVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPassCode As System.Windows.Forms.Label
    Friend WithEvents nudPassCode As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOperationModeMenu As System.Windows.Forms.Label
    Friend WithEvents cbOperationModeMenu As System.Windows.Forms.ComboBox
    Friend WithEvents lblOperationModeReset As System.Windows.Forms.Label
    Friend WithEvents cbOperationModeReset As System.Windows.Forms.ComboBox
    Friend WithEvents lblSecond As System.Windows.Forms.Label
    Friend WithEvents nudSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinute As System.Windows.Forms.Label
    Friend WithEvents nudMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHour As System.Windows.Forms.Label
    Friend WithEvents nudHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDay As System.Windows.Forms.Label
    Friend WithEvents nudDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMonth As System.Windows.Forms.Label
    Friend WithEvents nudMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents nudYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblExtTemp As System.Windows.Forms.Label
    Friend WithEvents nudExtTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblExtHumid As System.Windows.Forms.Label
    Friend WithEvents nudExtHumid As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLockSetpoint As System.Windows.Forms.Label
    Friend WithEvents cbLockSetpoint As System.Windows.Forms.ComboBox
    Friend WithEvents lblOperationModeIR As System.Windows.Forms.Label
    Friend WithEvents cbOperationModeIR As System.Windows.Forms.ComboBox
    Friend WithEvents lblTempOut As System.Windows.Forms.Label
    Friend WithEvents lblTempValue As System.Windows.Forms.Label
    Friend WithEvents lblHumiOut As System.Windows.Forms.Label
    Friend WithEvents lblHumiValue As System.Windows.Forms.Label
    Friend WithEvents lblOperationModeOut As System.Windows.Forms.Label
    Friend WithEvents cbOperationModeOR As System.Windows.Forms.ComboBox
End Class
