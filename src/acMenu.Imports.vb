Imports System.Deployment.Application

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Tools.Excel
Imports System.Security.Permissions

Imports System.Windows.Forms.DataGridView

Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

End Class
