' Event handlers for the workbook's menu and toolbar live here. The logo handler has the user pick
' one image file. It places that image in the logo box of each of the three template sheets
' through sheetTemplate3.SetLogo, then stores the path against the selected company through
' CompanyTableAdapter. The other handlers pass clicks on to addProducts or to Excel's print
' preview.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Tools.Excel
Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    Private Sub SetCompanyLogoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetCompanyLogoToolStripMenuItem.Click
        Try
            openFD.Title = "Select Logo Image"
            openFD.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.bmp;*.jpg;*.gif;*.png"
            openFD.Multiselect = False
            ' Cancelling the dialog leaves the logos and the database untouched.
            If openFD.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            Dim imageLocation As String = openFD.FileName
            ' An empty file name skips all three logo updates but still falls through to the
            ' database save.
            If imageLocation <> "" Then
                ' Each template gets its own copy of the image, as the sheet's logo box gives it.
                Globals.sheetTemplate3.SetLogo(Globals.sheetTemplate1.logoBox1, imageLocation)
                Globals.sheetTemplate3.SetLogo(Globals.sheetTemplate2.logoBox2, imageLocation)
                Globals.sheetTemplate3.SetLogo(Globals.sheetTemplate3.logoBox3, imageLocation)
            End If
            ' The inner Try keeps a database failure from reaching the outer handler, so it gets
            ' its own "saved" message.
            Try
                ' This save runs outside the empty-path check and is keyed by the selected
                ' company's value. A failed database write is reported to the user.
                Me.CompanyTableAdapter.UpdateLogoPath(imageLocation, cmbCompany.SelectedValue)
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show("The logo could not be saved: " & ex.Message)
            End Try
        Catch ex As Exception
            ' This catches errors from setting up or showing the dialog and from the SetLogo
            ' calls.
            System.Windows.Forms.MessageBox.Show("The logo could not be loaded: " & ex.Message)
        End Try
    End Sub

    Private Sub tlbAddToInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbAddToInvoice.Click
        ' Hands the work to addProducts with True; that flag's meaning lies in addProducts.
        addProducts(True)
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' Previews whichever sheet is active in oXl, which may not be a template sheet.
        oXl.ActiveSheet.PrintPreview()
    End Sub

    Private Sub cmbLanguages_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLanguages.Click
    End Sub

    Private Sub cmbProd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProd.SelectedIndexChanged
    End Sub

    Private Sub gridProducts_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridProducts.CellContentClick
    End Sub
End Class
