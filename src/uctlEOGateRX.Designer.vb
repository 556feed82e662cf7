<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlEOGateRX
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
        Me.lblRXTX = New System.Windows.Forms.Label
        Me.lblIndex = New System.Windows.Forms.Label
        Me.lblHeaderEOGate = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.tbORG = New System.Windows.Forms.TextBox
        Me.lblORG = New System.Windows.Forms.Label
        Me.tbDB3 = New System.Windows.Forms.TextBox
        Me.lblDB3 = New System.Windows.Forms.Label
        Me.tbDB2 = New System.Windows.Forms.TextBox
        Me.lblDB2 = New System.Windows.Forms.Label
        Me.tbDB1 = New System.Windows.Forms.TextBox
        Me.lblDB1 = New System.Windows.Forms.Label
        Me.tbDB0 = New System.Windows.Forms.TextBox
        Me.lblDB0 = New System.Windows.Forms.Label
        Me.tbID3 = New System.Windows.Forms.TextBox
        Me.lblID3 = New System.Windows.Forms.Label
        Me.tbID2 = New System.Windows.Forms.TextBox
        Me.lblID2 = New System.Windows.Forms.Label
        Me.tbID1 = New System.Windows.Forms.TextBox
        Me.lblID1 = New System.Windows.Forms.Label
        Me.tbID0 = New System.Windows.Forms.TextBox
        Me.lblID0 = New System.Windows.Forms.Label
        Me.pnlRXOnly = New System.Windows.Forms.Panel
        Me.tbFUNC = New System.Windows.Forms.TextBox
        Me.lblFUNC = New System.Windows.Forms.Label
        Me.tbTYPE = New System.Windows.Forms.TextBox
        Me.lblTYPE = New System.Windows.Forms.Label
        Me.cbResponseChannel = New System.Windows.Forms.ComboBox
        Me.lblResponseChannel = New System.Windows.Forms.Label
        Me.chkbLearn = New System.Windows.Forms.CheckBox
        Me.lblLearn = New System.Windows.Forms.Label
        Me.pnlTXOnly = New System.Windows.Forms.Panel
        Me.tbSTATUS = New System.Windows.Forms.TextBox
        Me.lblSTATUS = New System.Windows.Forms.Label
        Me.chkbSend = New System.Windows.Forms.CheckBox
        Me.lblSend = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        Me.pnlRXOnly.SuspendLayout()
        Me.pnlTXOnly.SuspendLayout()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 380.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 461)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblRXTX)
        Me.pnlHeader.Controls.Add(Me.lblIndex)
        Me.pnlHeader.Controls.Add(Me.lblHeaderEOGate)
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblRXTX
        '
        Me.lblRXTX.AutoSize = True
        Me.lblRXTX.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRXTX.ForeColor = System.Drawing.Color.White
        Me.lblRXTX.Location = New System.Drawing.Point(160, 10)
        Me.lblRXTX.Name = "lblRXTX"
        Me.lblRXTX.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblRXTX.Size = New System.Drawing.Size(52, 16)
        Me.lblRXTX.Text = "RX"
        '
        'lblIndex
        '
        Me.lblIndex.AutoSize = True
        Me.lblIndex.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndex.ForeColor = System.Drawing.Color.White
        Me.lblIndex.Location = New System.Drawing.Point(195, 10)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblIndex.Size = New System.Drawing.Size(52, 16)
        Me.lblIndex.Text = "Index"
        '
        'lblHeaderEOGate
        '
        Me.lblHeaderEOGate.AutoSize = True
        Me.lblHeaderEOGate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderEOGate.ForeColor = System.Drawing.Color.White
        Me.lblHeaderEOGate.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderEOGate.Name = "lblHeaderEOGate"
        Me.lblHeaderEOGate.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderEOGate.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderEOGate.Text = "+EnOcean Gateway"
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
        Me.pnlConfiguration.Controls.Add(Me.tbORG)
        Me.pnlConfiguration.Controls.Add(Me.lblORG)
        Me.pnlConfiguration.Controls.Add(Me.tbDB3)
        Me.pnlConfiguration.Controls.Add(Me.lblDB3)
        Me.pnlConfiguration.Controls.Add(Me.tbDB2)
        Me.pnlConfiguration.Controls.Add(Me.lblDB2)
        Me.pnlConfiguration.Controls.Add(Me.tbDB1)
        Me.pnlConfiguration.Controls.Add(Me.lblDB1)
        Me.pnlConfiguration.Controls.Add(Me.tbDB0)
        Me.pnlConfiguration.Controls.Add(Me.lblDB0)
        Me.pnlConfiguration.Controls.Add(Me.tbID3)
        Me.pnlConfiguration.Controls.Add(Me.lblID3)
        Me.pnlConfiguration.Controls.Add(Me.tbID2)
        Me.pnlConfiguration.Controls.Add(Me.lblID2)
        Me.pnlConfiguration.Controls.Add(Me.tbID1)
        Me.pnlConfiguration.Controls.Add(Me.lblID1)
        Me.pnlConfiguration.Controls.Add(Me.tbID0)
        Me.pnlConfiguration.Controls.Add(Me.lblID0)
        Me.pnlConfiguration.Controls.Add(Me.pnlRXOnly)
        Me.pnlConfiguration.Controls.Add(Me.pnlTXOnly)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 100)
        '
        'tbORG
        '
        Me.tbORG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbORG.Location = New System.Drawing.Point(211, 12)
        Me.tbORG.Name = "tbORG"
        Me.tbORG.Size = New System.Drawing.Size(65, 21)
        Me.tbORG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblORG
        '
        Me.lblORG.AutoSize = True
        Me.lblORG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblORG.Location = New System.Drawing.Point(13, 15)
        Me.lblORG.Name = "lblORG"
        Me.lblORG.Size = New System.Drawing.Size(190, 13)
        Me.lblORG.Text = "Telegrammtyp (ORG)"
        '
        'tbDB3
        '
        Me.tbDB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDB3.Location = New System.Drawing.Point(211, 39)
        Me.tbDB3.Name = "tbDB3"
        Me.tbDB3.Size = New System.Drawing.Size(65, 21)
        Me.tbDB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDB3
        '
        Me.lblDB3.AutoSize = True
        Me.lblDB3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB3.Location = New System.Drawing.Point(13, 42)
        Me.lblDB3.Name = "lblDB3"
        Me.lblDB3.Size = New System.Drawing.Size(190, 13)
        Me.lblDB3.Text = "Datenbyte 3 (DB3)"
        '
        'tbDB2
        '
        Me.tbDB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDB2.Location = New System.Drawing.Point(211, 66)
        Me.tbDB2.Name = "tbDB2"
        Me.tbDB2.Size = New System.Drawing.Size(65, 21)
        Me.tbDB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDB2
        '
        Me.lblDB2.AutoSize = True
        Me.lblDB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB2.Location = New System.Drawing.Point(13, 69)
        Me.lblDB2.Name = "lblDB2"
        Me.lblDB2.Size = New System.Drawing.Size(190, 13)
        Me.lblDB2.Text = "Datenbyte 2 (DB2)"
        '
        'tbDB1
        '
        Me.tbDB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDB1.Location = New System.Drawing.Point(211, 93)
        Me.tbDB1.Name = "tbDB1"
        Me.tbDB1.Size = New System.Drawing.Size(65, 21)
        Me.tbDB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDB1
        '
        Me.lblDB1.AutoSize = True
        Me.lblDB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB1.Location = New System.Drawing.Point(13, 96)
        Me.lblDB1.Name = "lblDB1"
        Me.lblDB1.Size = New System.Drawing.Size(190, 13)
        Me.lblDB1.Text = "Datenbyte 1 (DB1)"
        '
        'tbDB0
        '
        Me.tbDB0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDB0.Location = New System.Drawing.Point(211, 120)
        Me.tbDB0.Name = "tbDB0"
        Me.tbDB0.Size = New System.Drawing.Size(65, 21)
        Me.tbDB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDB0
        '
        Me.lblDB0.AutoSize = True
        Me.lblDB0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDB0.Location = New System.Drawing.Point(13, 123)
        Me.lblDB0.Name = "lblDB0"
        Me.lblDB0.Size = New System.Drawing.Size(190, 13)
        Me.lblDB0.Text = "Datenbyte 0 (DB0)"
        '
        'tbID3
        '
        Me.tbID3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbID3.Location = New System.Drawing.Point(211, 147)
        Me.tbID3.Name = "tbID3"
        Me.tbID3.Size = New System.Drawing.Size(65, 21)
        Me.tbID3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblID3
        '
        Me.lblID3.AutoSize = True
        Me.lblID3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID3.Location = New System.Drawing.Point(13, 150)
        Me.lblID3.Name = "lblID3"
        Me.lblID3.Size = New System.Drawing.Size(190, 13)
        Me.lblID3.Text = "ID-Byte 3 (ID3)"
        '
        'tbID2
        '
        Me.tbID2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbID2.Location = New System.Drawing.Point(211, 174)
        Me.tbID2.Name = "tbID2"
        Me.tbID2.Size = New System.Drawing.Size(65, 21)
        Me.tbID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblID2
        '
        Me.lblID2.AutoSize = True
        Me.lblID2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID2.Location = New System.Drawing.Point(13, 177)
        Me.lblID2.Name = "lblID2"
        Me.lblID2.Size = New System.Drawing.Size(190, 13)
        Me.lblID2.Text = "ID-Byte 2 (ID2)"
        '
        'tbID1
        '
        Me.tbID1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbID1.Location = New System.Drawing.Point(211, 201)
        Me.tbID1.Name = "tbID1"
        Me.tbID1.Size = New System.Drawing.Size(65, 21)
        Me.tbID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblID1
        '
        Me.lblID1.AutoSize = True
        Me.lblID1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID1.Location = New System.Drawing.Point(13, 204)
        Me.lblID1.Name = "lblID1"
        Me.lblID1.Size = New System.Drawing.Size(190, 13)
        Me.lblID1.Text = "ID-Byte 1 (ID1)"
        '
        'tbID0
        '
        Me.tbID0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbID0.Location = New System.Drawing.Point(211, 228)
        Me.tbID0.Name = "tbID0"
        Me.tbID0.Size = New System.Drawing.Size(65, 21)
        Me.tbID0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblID0
        '
        Me.lblID0.AutoSize = True
        Me.lblID0.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID0.Location = New System.Drawing.Point(13, 231)
        Me.lblID0.Name = "lblID0"
        Me.lblID0.Size = New System.Drawing.Size(190, 13)
        Me.lblID0.Text = "ID-Byte 0 (ID0)"
        '
        'pnlRXOnly
        '
        Me.pnlRXOnly.Controls.Add(Me.tbFUNC)
        Me.pnlRXOnly.Controls.Add(Me.lblFUNC)
        Me.pnlRXOnly.Controls.Add(Me.tbTYPE)
        Me.pnlRXOnly.Controls.Add(Me.lblTYPE)
        Me.pnlRXOnly.Controls.Add(Me.cbResponseChannel)
        Me.pnlRXOnly.Controls.Add(Me.lblResponseChannel)
        Me.pnlRXOnly.Controls.Add(Me.chkbLearn)
        Me.pnlRXOnly.Controls.Add(Me.lblLearn)
        Me.pnlRXOnly.Location = New System.Drawing.Point(0, 255)
        Me.pnlRXOnly.Name = "pnlRXOnly"
        Me.pnlRXOnly.Size = New System.Drawing.Size(648, 110)
        '
        'tbFUNC
        '
        Me.tbFUNC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFUNC.Location = New System.Drawing.Point(211, 0)
        Me.tbFUNC.Name = "tbFUNC"
        Me.tbFUNC.Size = New System.Drawing.Size(65, 21)
        Me.tbFUNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFUNC
        '
        Me.lblFUNC.AutoSize = True
        Me.lblFUNC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFUNC.Location = New System.Drawing.Point(13, 3)
        Me.lblFUNC.Name = "lblFUNC"
        Me.lblFUNC.Size = New System.Drawing.Size(190, 13)
        Me.lblFUNC.Text = "Funktion (FUNC)"
        '
        'tbTYPE
        '
        Me.tbTYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTYPE.Location = New System.Drawing.Point(211, 27)
        Me.tbTYPE.Name = "tbTYPE"
        Me.tbTYPE.Size = New System.Drawing.Size(65, 21)
        Me.tbTYPE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTYPE
        '
        Me.lblTYPE.AutoSize = True
        Me.lblTYPE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTYPE.Location = New System.Drawing.Point(13, 30)
        Me.lblTYPE.Name = "lblTYPE"
        Me.lblTYPE.Size = New System.Drawing.Size(190, 13)
        Me.lblTYPE.Text = "Typ (TYPE)"
        '
        'cbResponseChannel
        '
        Me.cbResponseChannel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbResponseChannel.FormattingEnabled = True
        Me.cbResponseChannel.Items.AddRange(New Object() {"-/-", "TX 1", "TX 2", "TX 3", "TX 4", "TX 5", "TX 6", "TX 7", "TX 8", "TX 9", "TX 10"})
        Me.cbResponseChannel.Location = New System.Drawing.Point(211, 54)
        Me.cbResponseChannel.Name = "cbResponseChannel"
        Me.cbResponseChannel.Size = New System.Drawing.Size(133, 21)
        '
        'lblResponseChannel
        '
        Me.lblResponseChannel.AutoSize = True
        Me.lblResponseChannel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResponseChannel.Location = New System.Drawing.Point(13, 57)
        Me.lblResponseChannel.Name = "lblResponseChannel"
        Me.lblResponseChannel.Size = New System.Drawing.Size(190, 13)
        Me.lblResponseChannel.Text = "Antwortkanal"
        '
        'chkbLearn
        '
        Me.chkbLearn.AutoSize = True
        Me.chkbLearn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbLearn.Location = New System.Drawing.Point(211, 84)
        Me.chkbLearn.Name = "chkbLearn"
        Me.chkbLearn.Size = New System.Drawing.Size(15, 14)
        Me.chkbLearn.UseVisualStyleBackColor = True
        '
        'lblLearn
        '
        Me.lblLearn.AutoSize = True
        Me.lblLearn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLearn.Location = New System.Drawing.Point(13, 84)
        Me.lblLearn.Name = "lblLearn"
        Me.lblLearn.Size = New System.Drawing.Size(190, 13)
        Me.lblLearn.Text = "Anlernen"
        '
        'pnlTXOnly
        '
        Me.pnlTXOnly.Controls.Add(Me.tbSTATUS)
        Me.pnlTXOnly.Controls.Add(Me.lblSTATUS)
        Me.pnlTXOnly.Controls.Add(Me.chkbSend)
        Me.pnlTXOnly.Controls.Add(Me.lblSend)
        Me.pnlTXOnly.Location = New System.Drawing.Point(0, 255)
        Me.pnlTXOnly.Name = "pnlTXOnly"
        Me.pnlTXOnly.Size = New System.Drawing.Size(648, 56)
        Me.pnlTXOnly.Visible = False
        '
        'tbSTATUS
        '
        Me.tbSTATUS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbSTATUS.Location = New System.Drawing.Point(211, 0)
        Me.tbSTATUS.Name = "tbSTATUS"
        Me.tbSTATUS.Size = New System.Drawing.Size(65, 21)
        Me.tbSTATUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSTATUS
        '
        Me.lblSTATUS.AutoSize = True
        Me.lblSTATUS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTATUS.Location = New System.Drawing.Point(13, 3)
        Me.lblSTATUS.Name = "lblSTATUS"
        Me.lblSTATUS.Size = New System.Drawing.Size(190, 13)
        Me.lblSTATUS.Text = "Status"
        '
        'chkbSend
        '
        Me.chkbSend.AutoSize = True
        Me.chkbSend.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbSend.Location = New System.Drawing.Point(211, 30)
        Me.chkbSend.Name = "chkbSend"
        Me.chkbSend.Size = New System.Drawing.Size(15, 14)
        Me.chkbSend.UseVisualStyleBackColor = True
        '
        'lblSend
        '
        Me.lblSend.AutoSize = True
        Me.lblSend.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSend.Location = New System.Drawing.Point(13, 30)
        Me.lblSend.Name = "lblSend"
        Me.lblSend.Size = New System.Drawing.Size(190, 13)
        Me.lblSend.Text = "Senden"
        '
        'uctlEOGateRX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlEOGateRX"
        Me.Size = New System.Drawing.Size(654, 461)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        Me.pnlRXOnly.ResumeLayout(False)
        Me.pnlRXOnly.PerformLayout()
        Me.pnlTXOnly.ResumeLayout(False)
        Me.pnlTXOnly.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblRXTX As System.Windows.Forms.Label
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents lblHeaderEOGate As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents tbORG As System.Windows.Forms.TextBox
    Friend WithEvents lblORG As System.Windows.Forms.Label
    Friend WithEvents tbDB3 As System.Windows.Forms.TextBox
    Friend WithEvents lblDB3 As System.Windows.Forms.Label
    Friend WithEvents tbDB2 As System.Windows.Forms.TextBox
    Friend WithEvents lblDB2 As System.Windows.Forms.Label
    Friend WithEvents tbDB1 As System.Windows.Forms.TextBox
    Friend WithEvents lblDB1 As System.Windows.Forms.Label
    Friend WithEvents tbDB0 As System.Windows.Forms.TextBox
    Friend WithEvents lblDB0 As System.Windows.Forms.Label
    Friend WithEvents tbID3 As System.Windows.Forms.TextBox
    Friend WithEvents lblID3 As System.Windows.Forms.Label
    Friend WithEvents tbID2 As System.Windows.Forms.TextBox
    Friend WithEvents lblID2 As System.Windows.Forms.Label
    Friend WithEvents tbID1 As System.Windows.Forms.TextBox
    Friend WithEvents lblID1 As System.Windows.Forms.Label
    Friend WithEvents tbID0 As System.Windows.Forms.TextBox
    Friend WithEvents lblID0 As System.Windows.Forms.Label
    Friend WithEvents pnlRXOnly As System.Windows.Forms.Panel
    Friend WithEvents tbFUNC As System.Windows.Forms.TextBox
    Friend WithEvents lblFUNC As System.Windows.Forms.Label
    Friend WithEvents tbTYPE As System.Windows.Forms.TextBox
    Friend WithEvents lblTYPE As System.Windows.Forms.Label
    Friend WithEvents cbResponseChannel As System.Windows.Forms.ComboBox
    Friend WithEvents lblResponseChannel As System.Windows.Forms.Label
    Friend WithEvents chkbLearn As System.Windows.Forms.CheckBox
    Friend WithEvents lblLearn As System.Windows.Forms.Label
    Friend WithEvents pnlTXOnly As System.Windows.Forms.Panel
    Friend WithEvents tbSTATUS As System.Windows.Forms.TextBox
    Friend WithEvents lblSTATUS As System.Windows.Forms.Label
    Friend WithEvents chkbSend As System.Windows.Forms.CheckBox
    Friend WithEvents lblSend As System.Windows.Forms.Label

End Class
