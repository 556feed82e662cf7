<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlValveActuator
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
        Me.lblHeaderVA = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.lblVAChannel = New System.Windows.Forms.Label
        Me.lblVASetPoint = New System.Windows.Forms.Label
        Me.lblVATemp = New System.Windows.Forms.Label
        Me.lblVAWindow = New System.Windows.Forms.Label
        Me.lblVAMode = New System.Windows.Forms.Label
        Me.cbVASetPointSelection1 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection1 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection1 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection1 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel1 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection2 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection2 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection2 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection2 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel2 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection3 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection3 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection3 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection3 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel3 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection4 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection4 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection4 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection4 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel4 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection5 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection5 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection5 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection5 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel5 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection6 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection6 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection6 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection6 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel6 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection7 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection7 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection7 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection7 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel7 = New System.Windows.Forms.Label
        Me.cbVASetPointSelection8 = New System.Windows.Forms.ComboBox
        Me.cbVATempSelection8 = New System.Windows.Forms.ComboBox
        Me.cbVAWindowSelection8 = New System.Windows.Forms.ComboBox
        Me.cbVAModeSelection8 = New System.Windows.Forms.ComboBox
        Me.lblVAChannel8 = New System.Windows.Forms.Label
        Me.cbVAAlarmBattery = New System.Windows.Forms.ComboBox
        Me.lblVAAlarmBattery = New System.Windows.Forms.Label
        Me.cbVAAlarmError = New System.Windows.Forms.ComboBox
        Me.lblVAAlarmError = New System.Windows.Forms.Label
        Me.cbVAAlarmCommunication = New System.Windows.Forms.ComboBox
        Me.lblVAAlarmCommunication = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 1
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.pnlHeader, 0, 0)
        Me.tlp.Controls.Add(Me.pnlConfigurationHeader, 0, 1)
        Me.tlp.Controls.Add(Me.pnlConfiguration, 0, 2)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 3
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 441)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblHeaderVA)
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblHeaderVA
        '
        Me.lblHeaderVA.AutoSize = True
        Me.lblHeaderVA.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderVA.ForeColor = System.Drawing.Color.White
        Me.lblHeaderVA.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderVA.Name = "lblHeaderVA"
        Me.lblHeaderVA.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderVA.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderVA.Text = "+Stellantrieb"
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
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel)
        Me.pnlConfiguration.Controls.Add(Me.lblVASetPoint)
        Me.pnlConfiguration.Controls.Add(Me.lblVATemp)
        Me.pnlConfiguration.Controls.Add(Me.lblVAWindow)
        Me.pnlConfiguration.Controls.Add(Me.lblVAMode)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection1)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection1)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection1)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection1)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel1)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection2)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection2)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection2)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection2)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel2)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection3)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection3)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection3)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection3)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel3)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection4)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection4)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection4)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection4)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel4)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection5)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection5)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection5)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection5)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel5)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection6)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection6)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection6)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection6)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel6)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection7)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection7)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection7)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection7)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel7)
        Me.pnlConfiguration.Controls.Add(Me.cbVASetPointSelection8)
        Me.pnlConfiguration.Controls.Add(Me.cbVATempSelection8)
        Me.pnlConfiguration.Controls.Add(Me.cbVAWindowSelection8)
        Me.pnlConfiguration.Controls.Add(Me.cbVAModeSelection8)
        Me.pnlConfiguration.Controls.Add(Me.lblVAChannel8)
        Me.pnlConfiguration.Controls.Add(Me.cbVAAlarmBattery)
        Me.pnlConfiguration.Controls.Add(Me.lblVAAlarmBattery)
        Me.pnlConfiguration.Controls.Add(Me.cbVAAlarmError)
        Me.pnlConfiguration.Controls.Add(Me.lblVAAlarmError)
        Me.pnlConfiguration.Controls.Add(Me.cbVAAlarmCommunication)
        Me.pnlConfiguration.Controls.Add(Me.lblVAAlarmCommunication)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 100)
        '
        'lblVAChannel
        '
        Me.lblVAChannel.AutoSize = True
        Me.lblVAChannel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel.Location = New System.Drawing.Point(13, 15)
        Me.lblVAChannel.Name = "lblVAChannel"
        Me.lblVAChannel.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel.Text = "Kanal"
        '
        'lblVASetPoint
        '
        Me.lblVASetPoint.AutoSize = True
        Me.lblVASetPoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVASetPoint.Location = New System.Drawing.Point(75, 15)
        Me.lblVASetPoint.Name = "lblVASetPoint"
        Me.lblVASetPoint.Size = New System.Drawing.Size(105, 13)
        Me.lblVASetPoint.Text = "Sollwert"
        '
        'lblVATemp
        '
        Me.lblVATemp.AutoSize = True
        Me.lblVATemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVATemp.Location = New System.Drawing.Point(190, 15)
        Me.lblVATemp.Name = "lblVATemp"
        Me.lblVATemp.Size = New System.Drawing.Size(105, 13)
        Me.lblVATemp.Text = "Temperatur"
        '
        'lblVAWindow
        '
        Me.lblVAWindow.AutoSize = True
        Me.lblVAWindow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAWindow.Location = New System.Drawing.Point(305, 15)
        Me.lblVAWindow.Name = "lblVAWindow"
        Me.lblVAWindow.Size = New System.Drawing.Size(105, 13)
        Me.lblVAWindow.Text = "Fenster"
        '
        'lblVAMode
        '
        Me.lblVAMode.AutoSize = True
        Me.lblVAMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAMode.Location = New System.Drawing.Point(420, 15)
        Me.lblVAMode.Name = "lblVAMode"
        Me.lblVAMode.Size = New System.Drawing.Size(105, 13)
        Me.lblVAMode.Text = "Betriebsart"
        '
        'cbVASetPointSelection1
        '
        Me.cbVASetPointSelection1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection1.FormattingEnabled = True
        Me.cbVASetPointSelection1.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection1.Location = New System.Drawing.Point(75, 39)
        Me.cbVASetPointSelection1.Name = "cbVASetPointSelection1"
        Me.cbVASetPointSelection1.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection1
        '
        Me.cbVATempSelection1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection1.FormattingEnabled = True
        Me.cbVATempSelection1.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection1.Location = New System.Drawing.Point(190, 39)
        Me.cbVATempSelection1.Name = "cbVATempSelection1"
        Me.cbVATempSelection1.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection1
        '
        Me.cbVAWindowSelection1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection1.FormattingEnabled = True
        Me.cbVAWindowSelection1.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection1.Location = New System.Drawing.Point(305, 39)
        Me.cbVAWindowSelection1.Name = "cbVAWindowSelection1"
        Me.cbVAWindowSelection1.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection1
        '
        Me.cbVAModeSelection1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection1.FormattingEnabled = True
        Me.cbVAModeSelection1.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection1.Location = New System.Drawing.Point(420, 39)
        Me.cbVAModeSelection1.Name = "cbVAModeSelection1"
        Me.cbVAModeSelection1.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel1
        '
        Me.lblVAChannel1.AutoSize = True
        Me.lblVAChannel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel1.Location = New System.Drawing.Point(13, 42)
        Me.lblVAChannel1.Name = "lblVAChannel1"
        Me.lblVAChannel1.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel1.Text = "Kanal 1"
        '
        'cbVASetPointSelection2
        '
        Me.cbVASetPointSelection2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection2.FormattingEnabled = True
        Me.cbVASetPointSelection2.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection2.Location = New System.Drawing.Point(75, 66)
        Me.cbVASetPointSelection2.Name = "cbVASetPointSelection2"
        Me.cbVASetPointSelection2.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection2
        '
        Me.cbVATempSelection2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection2.FormattingEnabled = True
        Me.cbVATempSelection2.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection2.Location = New System.Drawing.Point(190, 66)
        Me.cbVATempSelection2.Name = "cbVATempSelection2"
        Me.cbVATempSelection2.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection2
        '
        Me.cbVAWindowSelection2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection2.FormattingEnabled = True
        Me.cbVAWindowSelection2.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection2.Location = New System.Drawing.Point(305, 66)
        Me.cbVAWindowSelection2.Name = "cbVAWindowSelection2"
        Me.cbVAWindowSelection2.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection2
        '
        Me.cbVAModeSelection2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection2.FormattingEnabled = True
        Me.cbVAModeSelection2.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection2.Location = New System.Drawing.Point(420, 66)
        Me.cbVAModeSelection2.Name = "cbVAModeSelection2"
        Me.cbVAModeSelection2.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel2
        '
        Me.lblVAChannel2.AutoSize = True
        Me.lblVAChannel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel2.Location = New System.Drawing.Point(13, 69)
        Me.lblVAChannel2.Name = "lblVAChannel2"
        Me.lblVAChannel2.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel2.Text = "Kanal 2"
        '
        'cbVASetPointSelection3
        '
        Me.cbVASetPointSelection3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection3.FormattingEnabled = True
        Me.cbVASetPointSelection3.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection3.Location = New System.Drawing.Point(75, 93)
        Me.cbVASetPointSelection3.Name = "cbVASetPointSelection3"
        Me.cbVASetPointSelection3.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection3
        '
        Me.cbVATempSelection3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection3.FormattingEnabled = True
        Me.cbVATempSelection3.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection3.Location = New System.Drawing.Point(190, 93)
        Me.cbVATempSelection3.Name = "cbVATempSelection3"
        Me.cbVATempSelection3.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection3
        '
        Me.cbVAWindowSelection3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection3.FormattingEnabled = True
        Me.cbVAWindowSelection3.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection3.Location = New System.Drawing.Point(305, 93)
        Me.cbVAWindowSelection3.Name = "cbVAWindowSelection3"
        Me.cbVAWindowSelection3.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection3
        '
        Me.cbVAModeSelection3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection3.FormattingEnabled = True
        Me.cbVAModeSelection3.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection3.Location = New System.Drawing.Point(420, 93)
        Me.cbVAModeSelection3.Name = "cbVAModeSelection3"
        Me.cbVAModeSelection3.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel3
        '
        Me.lblVAChannel3.AutoSize = True
        Me.lblVAChannel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel3.Location = New System.Drawing.Point(13, 96)
        Me.lblVAChannel3.Name = "lblVAChannel3"
        Me.lblVAChannel3.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel3.Text = "Kanal 3"
        '
        'cbVASetPointSelection4
        '
        Me.cbVASetPointSelection4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection4.FormattingEnabled = True
        Me.cbVASetPointSelection4.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection4.Location = New System.Drawing.Point(75, 120)
        Me.cbVASetPointSelection4.Name = "cbVASetPointSelection4"
        Me.cbVASetPointSelection4.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection4
        '
        Me.cbVATempSelection4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection4.FormattingEnabled = True
        Me.cbVATempSelection4.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection4.Location = New System.Drawing.Point(190, 120)
        Me.cbVATempSelection4.Name = "cbVATempSelection4"
        Me.cbVATempSelection4.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection4
        '
        Me.cbVAWindowSelection4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection4.FormattingEnabled = True
        Me.cbVAWindowSelection4.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection4.Location = New System.Drawing.Point(305, 120)
        Me.cbVAWindowSelection4.Name = "cbVAWindowSelection4"
        Me.cbVAWindowSelection4.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection4
        '
        Me.cbVAModeSelection4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection4.FormattingEnabled = True
        Me.cbVAModeSelection4.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection4.Location = New System.Drawing.Point(420, 120)
        Me.cbVAModeSelection4.Name = "cbVAModeSelection4"
        Me.cbVAModeSelection4.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel4
        '
        Me.lblVAChannel4.AutoSize = True
        Me.lblVAChannel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel4.Location = New System.Drawing.Point(13, 123)
        Me.lblVAChannel4.Name = "lblVAChannel4"
        Me.lblVAChannel4.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel4.Text = "Kanal 4"
        '
        'cbVASetPointSelection5
        '
        Me.cbVASetPointSelection5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection5.FormattingEnabled = True
        Me.cbVASetPointSelection5.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection5.Location = New System.Drawing.Point(75, 147)
        Me.cbVASetPointSelection5.Name = "cbVASetPointSelection5"
        Me.cbVASetPointSelection5.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection5
        '
        Me.cbVATempSelection5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection5.FormattingEnabled = True
        Me.cbVATempSelection5.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection5.Location = New System.Drawing.Point(190, 147)
        Me.cbVATempSelection5.Name = "cbVATempSelection5"
        Me.cbVATempSelection5.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection5
        '
        Me.cbVAWindowSelection5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection5.FormattingEnabled = True
        Me.cbVAWindowSelection5.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection5.Location = New System.Drawing.Point(305, 147)
        Me.cbVAWindowSelection5.Name = "cbVAWindowSelection5"
        Me.cbVAWindowSelection5.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection5
        '
        Me.cbVAModeSelection5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection5.FormattingEnabled = True
        Me.cbVAModeSelection5.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection5.Location = New System.Drawing.Point(420, 147)
        Me.cbVAModeSelection5.Name = "cbVAModeSelection5"
        Me.cbVAModeSelection5.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel5
        '
        Me.lblVAChannel5.AutoSize = True
        Me.lblVAChannel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel5.Location = New System.Drawing.Point(13, 150)
        Me.lblVAChannel5.Name = "lblVAChannel5"
        Me.lblVAChannel5.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel5.Text = "Kanal 5"
        '
        'cbVASetPointSelection6
        '
        Me.cbVASetPointSelection6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection6.FormattingEnabled = True
        Me.cbVASetPointSelection6.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection6.Location = New System.Drawing.Point(75, 174)
        Me.cbVASetPointSelection6.Name = "cbVASetPointSelection6"
        Me.cbVASetPointSelection6.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection6
        '
        Me.cbVATempSelection6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection6.FormattingEnabled = True
        Me.cbVATempSelection6.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection6.Location = New System.Drawing.Point(190, 174)
        Me.cbVATempSelection6.Name = "cbVATempSelection6"
        Me.cbVATempSelection6.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection6
        '
        Me.cbVAWindowSelection6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection6.FormattingEnabled = True
        Me.cbVAWindowSelection6.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection6.Location = New System.Drawing.Point(305, 174)
        Me.cbVAWindowSelection6.Name = "cbVAWindowSelection6"
        Me.cbVAWindowSelection6.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection6
        '
        Me.cbVAModeSelection6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection6.FormattingEnabled = True
        Me.cbVAModeSelection6.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection6.Location = New System.Drawing.Point(420, 174)
        Me.cbVAModeSelection6.Name = "cbVAModeSelection6"
        Me.cbVAModeSelection6.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel6
        '
        Me.lblVAChannel6.AutoSize = True
        Me.lblVAChannel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel6.Location = New System.Drawing.Point(13, 177)
        Me.lblVAChannel6.Name = "lblVAChannel6"
        Me.lblVAChannel6.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel6.Text = "Kanal 6"
        '
        'cbVASetPointSelection7
        '
        Me.cbVASetPointSelection7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection7.FormattingEnabled = True
        Me.cbVASetPointSelection7.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection7.Location = New System.Drawing.Point(75, 201)
        Me.cbVASetPointSelection7.Name = "cbVASetPointSelection7"
        Me.cbVASetPointSelection7.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection7
        '
        Me.cbVATempSelection7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection7.FormattingEnabled = True
        Me.cbVATempSelection7.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection7.Location = New System.Drawing.Point(190, 201)
        Me.cbVATempSelection7.Name = "cbVATempSelection7"
        Me.cbVATempSelection7.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection7
        '
        Me.cbVAWindowSelection7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection7.FormattingEnabled = True
        Me.cbVAWindowSelection7.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection7.Location = New System.Drawing.Point(305, 201)
        Me.cbVAWindowSelection7.Name = "cbVAWindowSelection7"
        Me.cbVAWindowSelection7.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection7
        '
        Me.cbVAModeSelection7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection7.FormattingEnabled = True
        Me.cbVAModeSelection7.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection7.Location = New System.Drawing.Point(420, 201)
        Me.cbVAModeSelection7.Name = "cbVAModeSelection7"
        Me.cbVAModeSelection7.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel7
        '
        Me.lblVAChannel7.AutoSize = True
        Me.lblVAChannel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel7.Location = New System.Drawing.Point(13, 204)
        Me.lblVAChannel7.Name = "lblVAChannel7"
        Me.lblVAChannel7.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel7.Text = "Kanal 7"
        '
        'cbVASetPointSelection8
        '
        Me.cbVASetPointSelection8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVASetPointSelection8.FormattingEnabled = True
        Me.cbVASetPointSelection8.Items.AddRange(New Object() {"-/-", "Sollwert 1", "Sollwert 2", "Sollwert 3", "Sollwert 4", "Sollwert 5", "Sollwert 6"})
        Me.cbVASetPointSelection8.Location = New System.Drawing.Point(75, 228)
        Me.cbVASetPointSelection8.Name = "cbVASetPointSelection8"
        Me.cbVASetPointSelection8.Size = New System.Drawing.Size(105, 21)
        '
        'cbVATempSelection8
        '
        Me.cbVATempSelection8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVATempSelection8.FormattingEnabled = True
        Me.cbVATempSelection8.Items.AddRange(New Object() {"-/-", "Raumtemperatur", "Externer Wert 1", "Externer Wert 2", "Externer Wert 3", "Externer Wert 4", "Externer Wert 5", "Externer Wert 6"})
        Me.cbVATempSelection8.Location = New System.Drawing.Point(190, 228)
        Me.cbVATempSelection8.Name = "cbVATempSelection8"
        Me.cbVATempSelection8.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAWindowSelection8
        '
        Me.cbVAWindowSelection8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAWindowSelection8.FormattingEnabled = True
        Me.cbVAWindowSelection8.Items.AddRange(New Object() {"-/-", "Eingang 1", "Eingang 2", "Eingang 3", "Eingang 4"})
        Me.cbVAWindowSelection8.Location = New System.Drawing.Point(305, 228)
        Me.cbVAWindowSelection8.Name = "cbVAWindowSelection8"
        Me.cbVAWindowSelection8.Size = New System.Drawing.Size(105, 21)
        '
        'cbVAModeSelection8
        '
        Me.cbVAModeSelection8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAModeSelection8.FormattingEnabled = True
        Me.cbVAModeSelection8.Items.AddRange(New Object() {"-/-", "Heizen", "Kühlen", "Heizen und Kühlen"})
        Me.cbVAModeSelection8.Location = New System.Drawing.Point(420, 228)
        Me.cbVAModeSelection8.Name = "cbVAModeSelection8"
        Me.cbVAModeSelection8.Size = New System.Drawing.Size(105, 21)
        '
        'lblVAChannel8
        '
        Me.lblVAChannel8.AutoSize = True
        Me.lblVAChannel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAChannel8.Location = New System.Drawing.Point(13, 231)
        Me.lblVAChannel8.Name = "lblVAChannel8"
        Me.lblVAChannel8.Size = New System.Drawing.Size(60, 13)
        Me.lblVAChannel8.Text = "Kanal 8"
        '
        'cbVAAlarmBattery
        '
        Me.cbVAAlarmBattery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAAlarmBattery.FormattingEnabled = True
        Me.cbVAAlarmBattery.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbVAAlarmBattery.Location = New System.Drawing.Point(211, 265)
        Me.cbVAAlarmBattery.Name = "cbVAAlarmBattery"
        Me.cbVAAlarmBattery.Size = New System.Drawing.Size(133, 21)
        '
        'lblVAAlarmBattery
        '
        Me.lblVAAlarmBattery.AutoSize = True
        Me.lblVAAlarmBattery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAAlarmBattery.Location = New System.Drawing.Point(13, 268)
        Me.lblVAAlarmBattery.Name = "lblVAAlarmBattery"
        Me.lblVAAlarmBattery.Size = New System.Drawing.Size(190, 13)
        Me.lblVAAlarmBattery.Text = "Alarm Batterie"
        '
        'cbVAAlarmError
        '
        Me.cbVAAlarmError.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAAlarmError.FormattingEnabled = True
        Me.cbVAAlarmError.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbVAAlarmError.Location = New System.Drawing.Point(211, 292)
        Me.cbVAAlarmError.Name = "cbVAAlarmError"
        Me.cbVAAlarmError.Size = New System.Drawing.Size(133, 21)
        '
        'lblVAAlarmError
        '
        Me.lblVAAlarmError.AutoSize = True
        Me.lblVAAlarmError.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAAlarmError.Location = New System.Drawing.Point(13, 295)
        Me.lblVAAlarmError.Name = "lblVAAlarmError"
        Me.lblVAAlarmError.Size = New System.Drawing.Size(190, 13)
        Me.lblVAAlarmError.Text = "Alarm Störung"
        '
        'cbVAAlarmCommunication
        '
        Me.cbVAAlarmCommunication.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVAAlarmCommunication.FormattingEnabled = True
        Me.cbVAAlarmCommunication.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbVAAlarmCommunication.Location = New System.Drawing.Point(211, 319)
        Me.cbVAAlarmCommunication.Name = "cbVAAlarmCommunication"
        Me.cbVAAlarmCommunication.Size = New System.Drawing.Size(133, 21)
        '
        'lblVAAlarmCommunication
        '
        Me.lblVAAlarmCommunication.AutoSize = True
        Me.lblVAAlarmCommunication.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAAlarmCommunication.Location = New System.Drawing.Point(13, 322)
        Me.lblVAAlarmCommunication.Name = "lblVAAlarmCommunication"
        Me.lblVAAlarmCommunication.Size = New System.Drawing.Size(190, 13)
        Me.lblVAAlarmCommunication.Text = "Alarm Kommunikation"
        '
        'uctlValveActuator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlValveActuator"
        Me.Size = New System.Drawing.Size(654, 441)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeaderVA As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents lblVAChannel As System.Windows.Forms.Label
    Friend WithEvents lblVASetPoint As System.Windows.Forms.Label
    Friend WithEvents lblVATemp As System.Windows.Forms.Label
    Friend WithEvents lblVAWindow As System.Windows.Forms.Label
    Friend WithEvents lblVAMode As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel1 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel2 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel3 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel4 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel5 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection6 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel6 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection7 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel7 As System.Windows.Forms.Label
    Friend WithEvents cbVASetPointSelection8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVATempSelection8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAWindowSelection8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbVAModeSelection8 As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAChannel8 As System.Windows.Forms.Label
    Friend WithEvents cbVAAlarmBattery As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAAlarmBattery As System.Windows.Forms.Label
    Friend WithEvents cbVAAlarmError As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAAlarmError As System.Windows.Forms.Label
    Friend WithEvents cbVAAlarmCommunication As System.Windows.Forms.ComboBox
    Friend WithEvents lblVAAlarmCommunication As System.Windows.Forms.Label

End Class
