' Sets the caption of the reports sheet's install button to show whether an installation is
' present.
Option Explicit On
Imports ExcelWorkbook6.NativeMethods
Imports Microsoft.Office.Interop
Imports Microsoft.Win32
Class WinInstaller
    Inherits WinInstallation
    Friend Shared WithEvents pr As frmProgress

    ''' <summary>
    ''' The sheet is unprotected before the Try and re-protected in the Finally, even if the button
    ''' lookup fails. Returns avail unchanged.
    ''' </summary>
    Friend Shared Function InstalledAction(ByVal avail As Boolean) As Boolean
        Dim wksReports As Excel.Worksheet
        getWorksheet(GlobalVariables.reportsName, wksReports)
        wksReports.Unprotect(GlobalVariables.sheetPassword)
        Try

            If avail Then
                wksReports.Buttons("installButton").Text = "Re-install"
            Else
                wksReports.Buttons("installButton").Text = "Install"
            End If

        Finally
            wksReports.Protect(GlobalVariables.sheetPassword)
        End Try
        Return avail
    End Function

End Class
Class WinInstallation
    Inherits ClassVariables
End Class
