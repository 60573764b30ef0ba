Partial Class frmAlrtLbl
    Inherits System.Windows.Forms.Form

    Public WithEvents lblAlrtTextSuccesReg As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextActivationCode As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextContact As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextMailErrer As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextEmail As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextLstName As System.Windows.Forms.Label
    Public WithEvents lblAlrtTextEnterName As System.Windows.Forms.Label
    Public WithEvents Panel1 As System.Windows.Forms.Panel
End Class
