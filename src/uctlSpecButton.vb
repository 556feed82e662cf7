<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class uctlSpecButton
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is a plain public field, not a property. Setting it raises no event and runs no code,
    ''' so anything that reacts to unsaved changes has to read it. It starts as False on every new
    ''' instance.
    ''' </summary>
    Public ValueChanged As Boolean

End Class
