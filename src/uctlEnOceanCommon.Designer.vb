<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctlEnOceanCommon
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
        Me.pnlEnOceanParam = New System.Windows.Forms.Panel()
        Me.nudMdsLoweringTime = New System.Windows.Forms.NumericUpDown()
        Me.nudSendIntervall = New System.Windows.Forms.NumericUpDown()
        Me.lblMdsLoweringTime = New System.Windows.Forms.Label()
        Me.lblSendIntervall = New System.Windows.Forms.Label()
        Me.pnlEnOceanParam.SuspendLayout()
        CType(Me.nudMdsLoweringTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSendIntervall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlEnOceanParam
        '
        Me.pnlEnOceanParam.Controls.Add(Me.nudMdsLoweringTime)
        Me.pnlEnOceanParam.Controls.Add(Me.nudSendIntervall)
        Me.pnlEnOceanParam.Controls.Add(Me.lblMdsLoweringTime)
        Me.pnlEnOceanParam.Controls.Add(Me.lblSendIntervall)
        Me.pnlEnOceanParam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEnOceanParam.Location = New System.Drawing.Point(0, 0)
        Me.pnlEnOceanParam.Name = "pnlEnOceanParam"
        Me.pnlEnOceanParam.Size = New System.Drawing.Size(612, 95)
        Me.pnlEnOceanParam.TabIndex = 1
        '
        'nudMdsLoweringTime
        '
        Me.nudMdsLoweringTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudMdsLoweringTime.Location = New System.Drawing.Point(305, 54)
        Me.nudMdsLoweringTime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudMdsLoweringTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMdsLoweringTime.Name = "nudMdsLoweringTime"
        Me.nudMdsLoweringTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nudMdsLoweringTime.Size = New System.Drawing.Size(61, 22)
        Me.nudMdsLoweringTime.TabIndex = 3
        Me.nudMdsLoweringTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMdsLoweringTime.Visible = False
        '
        'nudSendIntervall
        '
        Me.nudSendIntervall.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudSendIntervall.Location = New System.Drawing.Point(305, 23)
        Me.nudSendIntervall.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudSendIntervall.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSendIntervall.Name = "nudSendIntervall"
        Me.nudSendIntervall.Size = New System.Drawing.Size(61, 22)
        Me.nudSendIntervall.TabIndex = 2
        Me.nudSendIntervall.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudSendIntervall.Visible = False
        '
        'lblMdsLoweringTime
        '
        Me.lblMdsLoweringTime.AutoSize = True
        Me.lblMdsLoweringTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMdsLoweringTime.Location = New System.Drawing.Point(161, 56)
        Me.lblMdsLoweringTime.Name = "lblMdsLoweringTime"
        Me.lblMdsLoweringTime.Size = New System.Drawing.Size(127, 14)
        Me.lblMdsLoweringTime.TabIndex = 1
        Me.lblMdsLoweringTime.Text = "MDS Absenkzeit [min]"
        Me.lblMdsLoweringTime.Visible = False
        '
        'lblSendIntervall
        '
        Me.lblSendIntervall.AutoSize = True
        Me.lblSendIntervall.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSendIntervall.Location = New System.Drawing.Point(161, 25)
        Me.lblSendIntervall.Name = "lblSendIntervall"
        Me.lblSendIntervall.Size = New System.Drawing.Size(122, 14)
        Me.lblSendIntervall.TabIndex = 0
        Me.lblSendIntervall.Text = "Sende Intervall [min]"
        Me.lblSendIntervall.Visible = False
        '
        'uctlEnOceanCommon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlEnOceanParam)
        Me.Name = "uctlEnOceanCommon"
        Me.Size = New System.Drawing.Size(612, 95)
        Me.pnlEnOceanParam.ResumeLayout(False)
        Me.pnlEnOceanParam.PerformLayout()
        CType(Me.nudMdsLoweringTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSendIntervall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlEnOceanParam As System.Windows.Forms.Panel
    Friend WithEvents nudMdsLoweringTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSendIntervall As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMdsLoweringTime As System.Windows.Forms.Label
    Friend WithEvents lblSendIntervall As System.Windows.Forms.Label

End Class
