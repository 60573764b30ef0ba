Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

End Class
