<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlModBusButtons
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
        Me.pnlModBusButtons = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cbMonitor = New System.Windows.Forms.CheckBox()
        Me.btWriteParams = New System.Windows.Forms.Button()
        Me.btRead1 = New System.Windows.Forms.Button()
        Me.btWriteValues = New System.Windows.Forms.Button()
        Me.pnlModBusButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlModBusButtons
        '
        Me.pnlModBusButtons.BackColor = System.Drawing.Color.White
        Me.pnlModBusButtons.Controls.Add(Me.ProgressBar1)
        Me.pnlModBusButtons.Controls.Add(Me.cbMonitor)
        Me.pnlModBusButtons.Controls.Add(Me.btWriteParams)
        Me.pnlModBusButtons.Controls.Add(Me.btRead1)
        Me.pnlModBusButtons.Controls.Add(Me.btWriteValues)
        Me.pnlModBusButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlModBusButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlModBusButtons.Name = "pnlModBusButtons"
        Me.pnlModBusButtons.Size = New System.Drawing.Size(203, 126)
        Me.pnlModBusButtons.TabIndex = 0
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(4, 90)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(196, 15)
        Me.ProgressBar1.TabIndex = 12
        '
        'cbMonitor
        '
        Me.cbMonitor.AutoSize = True
        Me.cbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMonitor.Location = New System.Drawing.Point(138, 17)
        Me.cbMonitor.Name = "cbMonitor"
        Me.cbMonitor.Size = New System.Drawing.Size(62, 17)
        Me.cbMonitor.TabIndex = 13
        Me.cbMonitor.Text = "Monitor"
        Me.cbMonitor.UseVisualStyleBackColor = True
        Me.cbMonitor.Visible = False
        '
        'btWriteParams
        '
        Me.btWriteParams.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWriteParams.Location = New System.Drawing.Point(114, 47)
        Me.btWriteParams.Name = "btWriteParams"
        Me.btWriteParams.Size = New System.Drawing.Size(86, 36)
        Me.btWriteParams.TabIndex = 15
        Me.btWriteParams.Text = "Parameter schreiben"
        Me.btWriteParams.UseVisualStyleBackColor = True
        Me.btWriteParams.Visible = False
        '
        'btRead1
        '
        Me.btRead1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btRead1.Location = New System.Drawing.Point(3, 8)
        Me.btRead1.Name = "btRead1"
        Me.btRead1.Size = New System.Drawing.Size(86, 33)
        Me.btRead1.TabIndex = 11
        Me.btRead1.Text = "Auslesen"
        Me.btRead1.UseVisualStyleBackColor = True
        Me.btRead1.Visible = False
        '
        'btWriteValues
        '
        Me.btWriteValues.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btWriteValues.Location = New System.Drawing.Point(3, 47)
        Me.btWriteValues.Name = "btWriteValues"
        Me.btWriteValues.Size = New System.Drawing.Size(86, 36)
        Me.btWriteValues.TabIndex = 14
        Me.btWriteValues.Text = "Werte schreiben"
        Me.btWriteValues.UseVisualStyleBackColor = True
        Me.btWriteValues.Visible = False
        '
        'uctlModBusButtons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlModBusButtons)
        Me.Name = "uctlModBusButtons"
        Me.Size = New System.Drawing.Size(203, 126)
        Me.pnlModBusButtons.ResumeLayout(False)
        Me.pnlModBusButtons.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlModBusButtons As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cbMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents btWriteParams As System.Windows.Forms.Button
    Friend WithEvents btRead1 As System.Windows.Forms.Button
    Friend WithEvents btWriteValues As System.Windows.Forms.Button

End Class
