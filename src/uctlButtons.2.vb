Partial Public Class uctlButtons
    Inherits System.Windows.Forms.UserControl

End Class
