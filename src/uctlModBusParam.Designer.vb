<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlModBusParam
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
        Me.pnlModBusParam = New System.Windows.Forms.Panel
        Me.lblParity = New System.Windows.Forms.Label
        Me.cbOpenComPort = New System.Windows.Forms.ComboBox
        Me.lblOpenComPort = New System.Windows.Forms.Label
        Me.lblComStatus = New System.Windows.Forms.Label
        Me.lblDevAddress = New System.Windows.Forms.Label
        Me.nudDevAddress = New System.Windows.Forms.NumericUpDown
        Me.lblBaudRate = New System.Windows.Forms.Label
        Me.cbMode = New System.Windows.Forms.ComboBox
        Me.cbChooseComPort = New System.Windows.Forms.ComboBox
        Me.lblMode = New System.Windows.Forms.Label
        Me.lblChooseComPort = New System.Windows.Forms.Label
        Me.cbParity = New System.Windows.Forms.ComboBox
        Me.cbBaudRate = New System.Windows.Forms.ComboBox
        Me.pnlModBusParam.SuspendLayout()
        CType(Me.nudDevAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlModBusParam
        '
        Me.pnlModBusParam.Controls.Add(Me.lblParity)
        Me.pnlModBusParam.Controls.Add(Me.cbOpenComPort)
        Me.pnlModBusParam.Controls.Add(Me.lblOpenComPort)
        Me.pnlModBusParam.Controls.Add(Me.lblComStatus)
        Me.pnlModBusParam.Controls.Add(Me.lblDevAddress)
        Me.pnlModBusParam.Controls.Add(Me.nudDevAddress)
        Me.pnlModBusParam.Controls.Add(Me.lblBaudRate)
        Me.pnlModBusParam.Controls.Add(Me.cbMode)
        Me.pnlModBusParam.Controls.Add(Me.cbChooseComPort)
        Me.pnlModBusParam.Controls.Add(Me.lblMode)
        Me.pnlModBusParam.Controls.Add(Me.lblChooseComPort)
        Me.pnlModBusParam.Controls.Add(Me.cbParity)
        Me.pnlModBusParam.Controls.Add(Me.cbBaudRate)
        Me.pnlModBusParam.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlModBusParam.Location = New System.Drawing.Point(0, 0)
        Me.pnlModBusParam.Name = "pnlModBusParam"
        Me.pnlModBusParam.Size = New System.Drawing.Size(612, 95)
        Me.pnlModBusParam.TabIndex = 1
        '
        'lblParity
        '
        Me.lblParity.AutoSize = True
        Me.lblParity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParity.Location = New System.Drawing.Point(16, 18)
        Me.lblParity.Name = "lblParity"
        Me.lblParity.Size = New System.Drawing.Size(42, 14)
        Me.lblParity.TabIndex = 10
        Me.lblParity.Text = "Parität"
        '
        'cbOpenComPort
        '
        Me.cbOpenComPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOpenComPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbOpenComPort.FormattingEnabled = True
        Me.cbOpenComPort.Items.AddRange(New Object() {"close", "open"})
        Me.cbOpenComPort.Location = New System.Drawing.Point(369, 68)
        Me.cbOpenComPort.Name = "cbOpenComPort"
        Me.cbOpenComPort.Size = New System.Drawing.Size(85, 21)
        Me.cbOpenComPort.TabIndex = 6
        '
        'lblOpenComPort
        '
        Me.lblOpenComPort.AutoSize = True
        Me.lblOpenComPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenComPort.Location = New System.Drawing.Point(251, 71)
        Me.lblOpenComPort.Name = "lblOpenComPort"
        Me.lblOpenComPort.Size = New System.Drawing.Size(99, 14)
        Me.lblOpenComPort.TabIndex = 3
        Me.lblOpenComPort.Text = "COM-Port öffnen"
        '
        'lblComStatus
        '
        Me.lblComStatus.AutoSize = True
        Me.lblComStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComStatus.Location = New System.Drawing.Point(460, 71)
        Me.lblComStatus.Name = "lblComStatus"
        Me.lblComStatus.Size = New System.Drawing.Size(143, 14)
        Me.lblComStatus.TabIndex = 4
        Me.lblComStatus.Text = "Schnittstelle geschlossen"
        '
        'lblDevAddress
        '
        Me.lblDevAddress.AutoSize = True
        Me.lblDevAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevAddress.Location = New System.Drawing.Point(251, 18)
        Me.lblDevAddress.Name = "lblDevAddress"
        Me.lblDevAddress.Size = New System.Drawing.Size(85, 14)
        Me.lblDevAddress.TabIndex = 6
        Me.lblDevAddress.Text = "Geräteadresse"
        '
        'nudDevAddress
        '
        Me.nudDevAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudDevAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudDevAddress.Location = New System.Drawing.Point(369, 14)
        Me.nudDevAddress.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.nudDevAddress.Name = "nudDevAddress"
        Me.nudDevAddress.Size = New System.Drawing.Size(85, 21)
        Me.nudDevAddress.TabIndex = 4
        '
        'lblBaudRate
        '
        Me.lblBaudRate.AutoSize = True
        Me.lblBaudRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaudRate.Location = New System.Drawing.Point(16, 44)
        Me.lblBaudRate.Name = "lblBaudRate"
        Me.lblBaudRate.Size = New System.Drawing.Size(56, 14)
        Me.lblBaudRate.TabIndex = 9
        Me.lblBaudRate.Text = "Baudrate"
        '
        'cbMode
        '
        Me.cbMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMode.FormattingEnabled = True
        Me.cbMode.Items.AddRange(New Object() {"ASCII", "RTU"})
        Me.cbMode.Location = New System.Drawing.Point(88, 68)
        Me.cbMode.Name = "cbMode"
        Me.cbMode.Size = New System.Drawing.Size(121, 21)
        Me.cbMode.TabIndex = 3
        Me.cbMode.Visible = False
        '
        'cbChooseComPort
        '
        Me.cbChooseComPort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbChooseComPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChooseComPort.FormattingEnabled = True
        Me.cbChooseComPort.Items.AddRange(New Object() {"COM1"})
        Me.cbChooseComPort.Location = New System.Drawing.Point(369, 41)
        Me.cbChooseComPort.Name = "cbChooseComPort"
        Me.cbChooseComPort.Size = New System.Drawing.Size(85, 21)
        Me.cbChooseComPort.TabIndex = 5
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(16, 71)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(42, 14)
        Me.lblMode.TabIndex = 19
        Me.lblMode.Text = "Modus"
        Me.lblMode.Visible = False
        '
        'lblChooseComPort
        '
        Me.lblChooseComPort.AutoSize = True
        Me.lblChooseComPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChooseComPort.Location = New System.Drawing.Point(251, 44)
        Me.lblChooseComPort.Name = "lblChooseComPort"
        Me.lblChooseComPort.Size = New System.Drawing.Size(102, 14)
        Me.lblChooseComPort.TabIndex = 12
        Me.lblChooseComPort.Text = "COM-Port wählen"
        '
        'cbParity
        '
        Me.cbParity.BackColor = System.Drawing.Color.White
        Me.cbParity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbParity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbParity.FormattingEnabled = True
        Me.cbParity.Items.AddRange(New Object() {"keine", "gerade", "ungerade"})
        Me.cbParity.Location = New System.Drawing.Point(88, 14)
        Me.cbParity.Name = "cbParity"
        Me.cbParity.Size = New System.Drawing.Size(121, 21)
        Me.cbParity.TabIndex = 1
        '
        'cbBaudRate
        '
        Me.cbBaudRate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbBaudRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbBaudRate.FormattingEnabled = True
        Me.cbBaudRate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.cbBaudRate.Location = New System.Drawing.Point(88, 41)
        Me.cbBaudRate.Name = "cbBaudRate"
        Me.cbBaudRate.Size = New System.Drawing.Size(121, 21)
        Me.cbBaudRate.TabIndex = 2
        '
        'uctlModBusParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlModBusParam)
        Me.Name = "uctlModBusParam"
        Me.Size = New System.Drawing.Size(612, 95)
        Me.pnlModBusParam.ResumeLayout(False)
        Me.pnlModBusParam.PerformLayout()
        CType(Me.nudDevAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlModBusParam As System.Windows.Forms.Panel
    Friend WithEvents lblParity As System.Windows.Forms.Label
    Friend WithEvents cbOpenComPort As System.Windows.Forms.ComboBox
    Friend WithEvents lblOpenComPort As System.Windows.Forms.Label
    Friend WithEvents lblComStatus As System.Windows.Forms.Label
    Friend WithEvents lblDevAddress As System.Windows.Forms.Label
    Friend WithEvents nudDevAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBaudRate As System.Windows.Forms.Label
    Friend WithEvents cbMode As System.Windows.Forms.ComboBox
    Friend WithEvents cbChooseComPort As System.Windows.Forms.ComboBox
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents lblChooseComPort As System.Windows.Forms.Label
    Friend WithEvents cbParity As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaudRate As System.Windows.Forms.ComboBox

End Class
