<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlSensor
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
        Me.lblHeaderSensor = New System.Windows.Forms.Label
        Me.pnlConfigurationHeader = New System.Windows.Forms.Panel
        Me.lblConfigurationHeader = New System.Windows.Forms.Label
        Me.pnlConfiguration = New System.Windows.Forms.Panel
        Me.nudSensorAlarm = New System.Windows.Forms.NumericUpDown
        Me.lblSensorAlarm = New System.Windows.Forms.Label
        Me.nudVisualMode = New System.Windows.Forms.NumericUpDown
        Me.lblVisualMode = New System.Windows.Forms.Label
        Me.nudDataX10 = New System.Windows.Forms.NumericUpDown
        Me.lblDataX10 = New System.Windows.Forms.Label
        Me.nudVisualData = New System.Windows.Forms.NumericUpDown
        Me.lblVisualData = New System.Windows.Forms.Label
        Me.tlp.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.pnlConfigurationHeader.SuspendLayout()
        Me.pnlConfiguration.SuspendLayout()
        CType(Me.nudSensorAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVisualMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDataX10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVisualData, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.tlp.Size = New System.Drawing.Size(654, 209)
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblHeaderSensor)
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(648, 100)
        '
        'lblHeaderSensor
        '
        Me.lblHeaderSensor.AutoSize = True
        Me.lblHeaderSensor.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderSensor.ForeColor = System.Drawing.Color.White
        Me.lblHeaderSensor.Location = New System.Drawing.Point(3, 10)
        Me.lblHeaderSensor.Name = "lblHeaderSensor"
        Me.lblHeaderSensor.Padding = New System.Windows.Forms.Padding(5, 0, 3, 0)
        Me.lblHeaderSensor.Size = New System.Drawing.Size(122, 16)
        Me.lblHeaderSensor.Text = "+Sensor"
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
        Me.pnlConfiguration.Controls.Add(Me.nudSensorAlarm)
        Me.pnlConfiguration.Controls.Add(Me.lblSensorAlarm)
        Me.pnlConfiguration.Controls.Add(Me.nudVisualMode)
        Me.pnlConfiguration.Controls.Add(Me.lblVisualMode)
        Me.pnlConfiguration.Controls.Add(Me.nudDataX10)
        Me.pnlConfiguration.Controls.Add(Me.lblDataX10)
        Me.pnlConfiguration.Controls.Add(Me.nudVisualData)
        Me.pnlConfiguration.Controls.Add(Me.lblVisualData)
        Me.pnlConfiguration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlConfiguration.Location = New System.Drawing.Point(0, 0)
        Me.pnlConfiguration.Name = "pnlConfiguration"
        Me.pnlConfiguration.Size = New System.Drawing.Size(648, 100)
        '
        'nudSensorAlarm
        '
        Me.nudSensorAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSensorAlarm.Location = New System.Drawing.Point(211, 12)
        Me.nudSensorAlarm.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSensorAlarm.Name = "nudSensorAlarm"
        Me.nudSensorAlarm.Size = New System.Drawing.Size(65, 21)
        Me.nudSensorAlarm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSensorAlarm
        '
        Me.lblSensorAlarm.AutoSize = True
        Me.lblSensorAlarm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensorAlarm.Location = New System.Drawing.Point(13, 15)
        Me.lblSensorAlarm.Name = "lblSensorAlarm"
        Me.lblSensorAlarm.Size = New System.Drawing.Size(190, 13)
        Me.lblSensorAlarm.Text = "Sensoralarm"
        '
        'nudVisualMode
        '
        Me.nudVisualMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudVisualMode.Location = New System.Drawing.Point(211, 39)
        Me.nudVisualMode.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudVisualMode.Name = "nudVisualMode"
        Me.nudVisualMode.Size = New System.Drawing.Size(65, 21)
        Me.nudVisualMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVisualMode
        '
        Me.lblVisualMode.AutoSize = True
        Me.lblVisualMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisualMode.Location = New System.Drawing.Point(13, 42)
        Me.lblVisualMode.Name = "lblVisualMode"
        Me.lblVisualMode.Size = New System.Drawing.Size(190, 13)
        Me.lblVisualMode.Text = "Anzeigemodus"
        '
        'nudDataX10
        '
        Me.nudDataX10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudDataX10.Location = New System.Drawing.Point(211, 66)
        Me.nudDataX10.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudDataX10.Name = "nudDataX10"
        Me.nudDataX10.Size = New System.Drawing.Size(65, 21)
        Me.nudDataX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDataX10
        '
        Me.lblDataX10.AutoSize = True
        Me.lblDataX10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataX10.Location = New System.Drawing.Point(13, 69)
        Me.lblDataX10.Name = "lblDataX10"
        Me.lblDataX10.Size = New System.Drawing.Size(190, 13)
        Me.lblDataX10.Text = "Daten (x10)"
        '
        'nudVisualData
        '
        Me.nudVisualData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudVisualData.Location = New System.Drawing.Point(211, 93)
        Me.nudVisualData.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudVisualData.Name = "nudVisualData"
        Me.nudVisualData.Size = New System.Drawing.Size(65, 21)
        Me.nudVisualData.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblVisualData
        '
        Me.lblVisualData.AutoSize = True
        Me.lblVisualData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisualData.Location = New System.Drawing.Point(13, 96)
        Me.lblVisualData.Name = "lblVisualData"
        Me.lblVisualData.Size = New System.Drawing.Size(190, 13)
        Me.lblVisualData.Text = "Anzeigedaten"
        '
        'uctlSensor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.tlp)
        Me.Name = "uctlSensor"
        Me.Size = New System.Drawing.Size(654, 209)
        Me.tlp.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.pnlConfigurationHeader.ResumeLayout(False)
        Me.pnlConfigurationHeader.PerformLayout()
        Me.pnlConfiguration.ResumeLayout(False)
        Me.pnlConfiguration.PerformLayout()
        CType(Me.nudSensorAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVisualMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDataX10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVisualData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeaderSensor As System.Windows.Forms.Label
    Friend WithEvents pnlConfigurationHeader As System.Windows.Forms.Panel
    Friend WithEvents lblConfigurationHeader As System.Windows.Forms.Label
    Friend WithEvents pnlConfiguration As System.Windows.Forms.Panel
    Friend WithEvents nudSensorAlarm As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSensorAlarm As System.Windows.Forms.Label
    Friend WithEvents nudVisualMode As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblVisualMode As System.Windows.Forms.Label
    Friend WithEvents nudDataX10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDataX10 As System.Windows.Forms.Label
    Friend WithEvents nudVisualData As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblVisualData As System.Windows.Forms.Label

End Class
