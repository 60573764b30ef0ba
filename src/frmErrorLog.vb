''' <summary>
''' Declares the public class frmErrorLog; this declaration adds no members or behavior.
''' </summary>
Public Class frmErrorLog

End Class
