' Designer-generated half of a user control that declares the control's action combo boxes,
' numeric index spinners and header label, and exposes twelve Double fields named as MIN/MAX pairs
' for set points 1 to 6.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctlTimeTable
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handler methods using Handles clauses are attached automatically
    ''' whenever the designer assigns these fields.
    ''' </summary>
    Friend WithEvents cbAction6 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A NumericUpDown reports its Value as Decimal, so reading it into an index or Double needs a
    ''' conversion.
    ''' </summary>
    Friend WithEvents nudActionIndex5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbAction5 As System.Windows.Forms.ComboBox
    Friend WithEvents nudActionIndex4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbAction4 As System.Windows.Forms.ComboBox
    Friend WithEvents nudActionIndex3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbAction3 As System.Windows.Forms.ComboBox
    Friend WithEvents nudActionIndex2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbAction2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeaderTimeTable As System.Windows.Forms.Label

    ''' <summary>
    ''' Plain public fields start at 0.0 and can be changed by any caller without raising an event.
    ''' </summary>
    Public SetPoint1MIN As Double
    Public SetPoint1MAX As Double
    Public SetPoint2MIN As Double
    Public SetPoint2MAX As Double
    Public SetPoint3MIN As Double
    Public SetPoint3MAX As Double
    Public SetPoint4MIN As Double
    Public SetPoint4MAX As Double
    Public SetPoint5MIN As Double
    Public SetPoint5MAX As Double
    Public SetPoint6MIN As Double
    Public SetPoint6MAX As Double

End Class
