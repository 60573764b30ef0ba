Partial Class frmAlrtLbl
    Inherits System.Windows.Forms.Form

End Class
