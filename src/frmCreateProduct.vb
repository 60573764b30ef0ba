''' <summary>
''' A form that adds one product: loading fills the Products table through the table adapter, and
''' the create button rejects a name already present or empty, requires both stock fields to be
''' numeric, inserts the row and closes. Key-press handlers limit what the numeric boxes accept.
''' Every close, by any path, sets GlobalVariables.oShowWizard to True.
''' </summary>
Public Class frmCreateProduct

    Private Sub frmCreateProduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, including the link and a failed insert, so the flag is set even
        ' when no product was added.
        GlobalVariables.oShowWizard = True
    End Sub

    Private Sub frmCreateProduct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the existing products before the create button can run its duplicate-name check.
        Me.ProductsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Products)
    End Sub

    Private Sub btnCreateUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateUser.Click
        ' The duplicate check comes before the empty check, so an empty name is searched for
        ' first.
        If GlobalClass.checkAvailablity(ProductsBindingSource, "Name", txtName.Text) Then
            Dim dmsg As New frmAlrtLbl
            message.Show(dmsg.lblAlrtTxtItmProdAlready.Text, MessageBoxButtons.OK)
            dmsg = Nothing
            txtName.Focus()
            txtName.SelectAll()
        Else
            If txtName.Text = "" Then
                Dim dmsg As New frmAlrtLbl
                message.Show(dmsg.lblAlrtTxtNotLvItemNameEmpty.Text, MessageBoxButtons.OK)
                dmsg = Nothing
                txtName.Focus()
                txtName.SelectAll()
            Else
                Dim confirmation As Int32 = 0
                Dim intCount As String = txtStockCount.Text
                Dim strCount As String = txtStockWarnAt.Text
                ' IsNumeric also accepts values such as 12.5, which CInt then rounds to a whole
                ' number; only these two fields are validated, and the form stays open on failure.
                If Not IsNumeric(intCount) Or Not IsNumeric(strCount) Then
                    Dim dmsg As New frmAlrtLbl
                    message.Show(dmsg.lblAlrtTxtCorctStockCuont.Text, MessageBoxButtons.OK)
                    dmsg = Nothing
                Else
                    ' Insert returns the number of rows affected; unit price, MRP and stock status
                    ' are passed as typed text.
                    confirmation = ProductsTableAdapter.Insert(txtName.Text, txtUnitPrice.Text, txtMRP.Text, True, txtDescription.Text, txtStockStatus.Text, CInt(txtStockCount.Text), CInt(txtStockWarnAt.Text))
                    If confirmation > 0 Then
                        GlobalVariables.oShowWizard = True
                        Dim dmsg As New frmAlrtLbl
                        message.Show(dmsg.lblAlrtTxtItmAddScs.Text, MessageBoxButtons.OK)
                        dmsg = Nothing
                    End If
                    ' Closes whether or not the insert reported a row.
                    Me.Close()
                End If

            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
    End Sub

    Private Sub txtStockCount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStockCount.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        ' Keys.Delete is 46, the code of '.', so this blocks a period typed into an empty box;
        ' later periods pass the next check.
        If Asc(e.KeyChar) = Keys.Delete And tb.Text.Length = 0 Then e.Handled = True
        'Allow controls such as backspace and delete with NumericCheck 
        If Not (Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Back OrElse Asc(e.KeyChar) = Keys.Delete OrElse IsNumeric(e.KeyChar)) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Shared by MRP and warn-at with the same filter as the stock count box.
    ''' </summary>
    Private Sub txtMRP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMRP.KeyPress, txtStockWarnAt.KeyPress
        Dim tb As TextBox = CType(sender, TextBox)
        If Asc(e.KeyChar) = Keys.Delete And tb.Text.Length = 0 Then e.Handled = True
        'Allow controls such as backspace and delete with NumericCheck 
        If Not (Asc(e.KeyChar) = Keys.Enter OrElse Asc(e.KeyChar) = Keys.Back OrElse Asc(e.KeyChar) = Keys.Delete OrElse IsNumeric(e.KeyChar)) Then e.Handled = True
    End Sub


End Class
