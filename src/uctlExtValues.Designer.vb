<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlExtValues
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
        Me.pnlOutput = New System.Windows.Forms.Panel
        Me.pnlInput = New System.Windows.Forms.Panel
        Me.nudBExtValIn = New System.Windows.Forms.NumericUpDown
        Me.lblExtValIn = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.tbExtValueTitle14 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle13 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle12 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle11 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle10 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle9 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle8 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle7 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle6 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle5 = New System.Windows.Forms.TextBox
        Me.cbShowDisplay = New System.Windows.Forms.ComboBox
        Me.lblShowDisplay = New System.Windows.Forms.Label
        Me.cbResolution = New System.Windows.Forms.ComboBox
        Me.tbExtValueTitle4 = New System.Windows.Forms.TextBox
        Me.lblResolution = New System.Windows.Forms.Label
        Me.tbExtValueTitle3 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle2 = New System.Windows.Forms.TextBox
        Me.tbExtValueTitle1 = New System.Windows.Forms.TextBox
        Me.lblExtValueTitle = New System.Windows.Forms.Label
        Me.tbUnitChar3 = New System.Windows.Forms.TextBox
        Me.tbUnitChar2 = New System.Windows.Forms.TextBox
        Me.tbUnitChar1 = New System.Windows.Forms.TextBox
        Me.lblUnitExtChars = New System.Windows.Forms.Label
        Me.pnlOutputHeader = New System.Windows.Forms.Panel
        Me.lblOutputHeader = New System.Windows.Forms.Label
        Me.pnlInputHeader = New System.Windows.Forms.Panel
        Me.lblInputHeader = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblIndex = New System.Windows.Forms.Label
        Me.lblHeaderExt = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlInput.SuspendLayout()
        CType(Me.nudBExtValIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConfiguration.SuspendLayout()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 428)
        Me.tlp.TabIndex = 1
        '
        'pnlOutput
        '
        Me.pnlOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutput.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOutput.Location = New System.Drawing.Point(3, 423)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(648, 2)
        Me.pnlOutput.TabIndex = 11
        Me.pnlOutput.Visible = False
        '
        'pnlInput
        '
        Me.pnlInput.Controls.Add(Me.nudBExtValIn)
        Me.pnlInput.Controls.Add(Me.lblExtValIn)
        Me.pnlInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInput.Location = New System.Drawing.Point(3, 253)
        Me.pnlInput.Name = "pnlInput"
        Me.pnlInput.Size = New System.Drawing.Size(648, 164)
        Me.pnlInput.TabIndex = 10
        '
        'nudBExtValIn
        '
        Me.nudBExtValIn.DecimalPlaces = 1
        Me.nudBExtValIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudBExtValIn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBExtValIn.Location = New System.Drawing.Point(211, 16)
        Me.nudBExtValIn.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudBExtValIn.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.nudBExtValIn.Name = "nudBExtValIn"
        Me.nudBExtValIn.Size = New System.Drawing.Size(65, 21)
        Me.nudBExtValIn.TabIndex = 10
        Me.nudBExtValIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblExtValIn
        '
        Me.lblExtValIn.AutoSize = True
        Me.lblExtValIn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtValIn.Location = New System.Drawing.Point(13, 18)
        Me.lblExtValIn.Name = "lblExtValIn"
        Me.lblExtValIn.Size = New System.Drawing.Size(119, 13)
        Me.lblExtValIn.TabIndex = 26
        Me.lblExtValIn.Text = "Vorgabe Externer Wert"
        '
        'pnlConfiguration
        '
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle14)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle13)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle12)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle11)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle10)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle9)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle8)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle7)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle6)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle5)
        Me.pnlConfiguration.Controls.Add(Me.cbShowDisplay)
        Me.pnlConfiguration.Controls.Add(Me.lblShowDisplay)
        Me.pnlConfiguration.Controls.Add(Me.cbResolution)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle4)
        Me.pnlConfiguration.Controls.Add(Me.lblResolution)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle3)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle2)
        Me.pnlConfiguration.Controls.Add(Me.tbExtValueTitle1)
        Me.pnlConfiguration.Controls.Add(Me.lblExtValueTitle)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar3)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar2)
        Me.pnlConfiguration.Controls.Add(Me.tbUnitChar1)
        Me.pnlConfiguration.Controls.Add(Me.lblUnitExtChars)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(3, 78)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 134)
        Me.pnlConfiguration.TabIndex = 9
        '
        'tbExtValueTitle14
        '
        Me.tbExtValueTitle14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle14.Location = New System.Drawing.Point(438, 93)
        Me.tbExtValueTitle14.MaxLength = 1
        Me.tbExtValueTitle14.Name = "tbExtValueTitle14"
        Me.tbExtValueTitle14.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle14.TabIndex = 45
        Me.tbExtValueTitle14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle13
        '
        Me.tbExtValueTitle13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle13.Location = New System.Drawing.Point(421, 93)
        Me.tbExtValueTitle13.MaxLength = 1
        Me.tbExtValueTitle13.Name = "tbExtValueTitle13"
        Me.tbExtValueTitle13.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle13.TabIndex = 44
        Me.tbExtValueTitle13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle12
        '
        Me.tbExtValueTitle12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle12.Location = New System.Drawing.Point(402, 93)
        Me.tbExtValueTitle12.MaxLength = 1
        Me.tbExtValueTitle12.Name = "tbExtValueTitle12"
        Me.tbExtValueTitle12.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle12.TabIndex = 43
        Me.tbExtValueTitle12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle11
        '
        Me.tbExtValueTitle11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle11.Location = New System.Drawing.Point(385, 93)
        Me.tbExtValueTitle11.MaxLength = 1
        Me.tbExtValueTitle11.Name = "tbExtValueTitle11"
        Me.tbExtValueTitle11.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle11.TabIndex = 42
        Me.tbExtValueTitle11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle10
        '
        Me.tbExtValueTitle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle10.Location = New System.Drawing.Point(368, 93)
        Me.tbExtValueTitle10.MaxLength = 1
        Me.tbExtValueTitle10.Name = "tbExtValueTitle10"
        Me.tbExtValueTitle10.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle10.TabIndex = 41
        Me.tbExtValueTitle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle9
        '
        Me.tbExtValueTitle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle9.Location = New System.Drawing.Point(351, 93)
        Me.tbExtValueTitle9.MaxLength = 1
        Me.tbExtValueTitle9.Name = "tbExtValueTitle9"
        Me.tbExtValueTitle9.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle9.TabIndex = 40
        Me.tbExtValueTitle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle8
        '
        Me.tbExtValueTitle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle8.Location = New System.Drawing.Point(332, 93)
        Me.tbExtValueTitle8.MaxLength = 1
        Me.tbExtValueTitle8.Name = "tbExtValueTitle8"
        Me.tbExtValueTitle8.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle8.TabIndex = 39
        Me.tbExtValueTitle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle7
        '
        Me.tbExtValueTitle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle7.Location = New System.Drawing.Point(315, 93)
        Me.tbExtValueTitle7.MaxLength = 1
        Me.tbExtValueTitle7.Name = "tbExtValueTitle7"
        Me.tbExtValueTitle7.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle7.TabIndex = 38
        Me.tbExtValueTitle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle6
        '
        Me.tbExtValueTitle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle6.Location = New System.Drawing.Point(298, 93)
        Me.tbExtValueTitle6.MaxLength = 1
        Me.tbExtValueTitle6.Name = "tbExtValueTitle6"
        Me.tbExtValueTitle6.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle6.TabIndex = 37
        Me.tbExtValueTitle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle5
        '
        Me.tbExtValueTitle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle5.Location = New System.Drawing.Point(281, 93)
        Me.tbExtValueTitle5.MaxLength = 1
        Me.tbExtValueTitle5.Name = "tbExtValueTitle5"
        Me.tbExtValueTitle5.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle5.TabIndex = 36
        Me.tbExtValueTitle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbShowDisplay
        '
        Me.cbShowDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowDisplay.FormattingEnabled = True
        Me.cbShowDisplay.Items.AddRange(New Object() {"Aus", "Ein"})
        Me.cbShowDisplay.Location = New System.Drawing.Point(211, 39)
        Me.cbShowDisplay.Name = "cbShowDisplay"
        Me.cbShowDisplay.Size = New System.Drawing.Size(133, 21)
        Me.cbShowDisplay.TabIndex = 2
        '
        'lblShowDisplay
        '
        Me.lblShowDisplay.AutoSize = True
        Me.lblShowDisplay.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShowDisplay.Location = New System.Drawing.Point(13, 42)
        Me.lblShowDisplay.Name = "lblShowDisplay"
        Me.lblShowDisplay.Size = New System.Drawing.Size(95, 13)
        Me.lblShowDisplay.TabIndex = 35
        Me.lblShowDisplay.Text = "Anzeige im Display"
        '
        'cbResolution
        '
        Me.cbResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResolution.FormattingEnabled = True
        Me.cbResolution.Items.AddRange(New Object() {"ohne Zehntel", "mit Zehntel"})
        Me.cbResolution.Location = New System.Drawing.Point(211, 12)
        Me.cbResolution.Name = "cbResolution"
        Me.cbResolution.Size = New System.Drawing.Size(133, 21)
        Me.cbResolution.TabIndex = 1
        '
        'tbExtValueTitle4
        '
        Me.tbExtValueTitle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle4.Location = New System.Drawing.Point(262, 93)
        Me.tbExtValueTitle4.MaxLength = 1
        Me.tbExtValueTitle4.Name = "tbExtValueTitle4"
        Me.tbExtValueTitle4.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle4.TabIndex = 9
        Me.tbExtValueTitle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblResolution
        '
        Me.lblResolution.AutoSize = True
        Me.lblResolution.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResolution.Location = New System.Drawing.Point(13, 15)
        Me.lblResolution.Name = "lblResolution"
        Me.lblResolution.Size = New System.Drawing.Size(55, 13)
        Me.lblResolution.TabIndex = 17
        Me.lblResolution.Text = "Auflösung"
        '
        'tbExtValueTitle3
        '
        Me.tbExtValueTitle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle3.Location = New System.Drawing.Point(245, 93)
        Me.tbExtValueTitle3.MaxLength = 1
        Me.tbExtValueTitle3.Name = "tbExtValueTitle3"
        Me.tbExtValueTitle3.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle3.TabIndex = 8
        Me.tbExtValueTitle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle2
        '
        Me.tbExtValueTitle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle2.Location = New System.Drawing.Point(228, 93)
        Me.tbExtValueTitle2.MaxLength = 1
        Me.tbExtValueTitle2.Name = "tbExtValueTitle2"
        Me.tbExtValueTitle2.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle2.TabIndex = 7
        Me.tbExtValueTitle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbExtValueTitle1
        '
        Me.tbExtValueTitle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbExtValueTitle1.Location = New System.Drawing.Point(211, 93)
        Me.tbExtValueTitle1.MaxLength = 1
        Me.tbExtValueTitle1.Name = "tbExtValueTitle1"
        Me.tbExtValueTitle1.Size = New System.Drawing.Size(20, 21)
        Me.tbExtValueTitle1.TabIndex = 6
        Me.tbExtValueTitle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblExtValueTitle
        '
        Me.lblExtValueTitle.AutoSize = True
        Me.lblExtValueTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtValueTitle.Location = New System.Drawing.Point(13, 96)
        Me.lblExtValueTitle.Name = "lblExtValueTitle"
        Me.lblExtValueTitle.Size = New System.Drawing.Size(189, 13)
        Me.lblExtValueTitle.TabIndex = 30
        Me.lblExtValueTitle.Text = "Bezeichnung (max. 14 ASCII-Zeichen)"
        '
        'tbUnitChar3
        '
        Me.tbUnitChar3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar3.Location = New System.Drawing.Point(245, 66)
        Me.tbUnitChar3.MaxLength = 1
        Me.tbUnitChar3.Name = "tbUnitChar3"
        Me.tbUnitChar3.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar3.TabIndex = 5
        Me.tbUnitChar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbUnitChar2
        '
        Me.tbUnitChar2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar2.Location = New System.Drawing.Point(228, 66)
        Me.tbUnitChar2.MaxLength = 1
        Me.tbUnitChar2.Name = "tbUnitChar2"
        Me.tbUnitChar2.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar2.TabIndex = 4
        Me.tbUnitChar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbUnitChar1
        '
        Me.tbUnitChar1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnitChar1.Location = New System.Drawing.Point(211, 66)
        Me.tbUnitChar1.MaxLength = 1
        Me.tbUnitChar1.Name = "tbUnitChar1"
        Me.tbUnitChar1.Size = New System.Drawing.Size(20, 21)
        Me.tbUnitChar1.TabIndex = 3
        Me.tbUnitChar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUnitExtChars
        '
        Me.lblUnitExtChars.AutoSize = True
        Me.lblUnitExtChars.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitExtChars.Location = New System.Drawing.Point(13, 69)
        Me.lblUnitExtChars.Name = "lblUnitExtChars"
        Me.lblUnitExtChars.Size = New System.Drawing.Size(155, 13)
        Me.lblUnitExtChars.TabIndex = 26
        Me.lblUnitExtChars.Text = "Einheit (max. 3 ASCII-Zeichen)"
        '
        'pnlOutputHeader
        '
        Me.pnlOutputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlOutputHeader.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlOutputHeader.Controls.Add(Me.lblOutputHeader)
        Me.pnlOutputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputHeader.Location = New System.Drawing.Point(3, 423)
        Me.pnlOutputHeader.Name = "pnlOutputHeader"
        Me.pnlOutputHeader.Size = New System.Drawing.Size(648, 1)
        Me.pnlOutputHeader.TabIndex = 8
        Me.pnlOutputHeader.Visible = False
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
        'pnlInputHeader
        '
        Me.pnlInputHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.pnlInputHeader.Controls.Add(Me.lblInputHeader)
        Me.pnlInputHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputHeader.Location = New System.Drawing.Point(3, 218)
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
        Me.pnlHeader.Controls.Add(Me.lblIndex)
        Me.pnlHeader.Controls.Add(Me.lblHeaderExt)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(3, 3)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 34)
        Me.pnlHeader.TabIndex = 0
        '
        'lblIndex
        '
        Me.lblIndex.AutoSize = True
        Me.lblIndex.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndex.ForeColor = System.Drawing.Color.White
        Me.lblIndex.Location = New System.Drawing.Point(116, 10)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblIndex.Size = New System.Drawing.Size(52, 16)
        Me.lblIndex.TabIndex = 3
        Me.lblIndex.Text = "Index"
        '
        'lblHeaderExt
        '
        Me.lblHeaderExt.AutoSize = True
        Me.lblHeaderExt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderExt.ForeColor = System.Drawing.Color.White
        Me.lblHeaderExt.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderExt.Name = "lblHeaderExt"
        Me.lblHeaderExt.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderExt.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderExt.TabIndex = 2
        Me.lblHeaderExt.Text = "+Externe Werte"
        '
        'uctlExtValues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlExtValues"
        Me.Size = New System.Drawing.Size(654, 428)
        Me.tlp.ResumeLayout(False)
        Me.pnlInput.ResumeLayout(False)
        Me.pnlInput.PerformLayout()
        CType(Me.nudBExtValIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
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
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents lblHeaderExt As System.Windows.Forms.Label
    Friend WithEvents tbUnitChar3 As System.Windows.Forms.TextBox
    Friend WithEvents tbUnitChar2 As System.Windows.Forms.TextBox
    Friend WithEvents tbUnitChar1 As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitExtChars As System.Windows.Forms.Label
    Friend WithEvents tbExtValueTitle4 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle3 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle2 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle1 As System.Windows.Forms.TextBox
    Friend WithEvents lblExtValueTitle As System.Windows.Forms.Label
    Friend WithEvents cbResolution As System.Windows.Forms.ComboBox
    Friend WithEvents lblResolution As System.Windows.Forms.Label
    Friend WithEvents cbShowDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents lblShowDisplay As System.Windows.Forms.Label
    Friend WithEvents nudBExtValIn As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblExtValIn As System.Windows.Forms.Label
    Friend WithEvents tbExtValueTitle14 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle13 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle12 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle11 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle10 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle9 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle8 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle7 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle6 As System.Windows.Forms.TextBox
    Friend WithEvents tbExtValueTitle5 As System.Windows.Forms.TextBox

End Class
