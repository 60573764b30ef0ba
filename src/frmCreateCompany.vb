' Lets the user add a company record. Loading fills the Company, PaymentMode and Currency tables
' of the dataset. The create button checks the name, inserts one row through CompanyTableAdapter
' and closes the form. The browse button supplies the logo path used by that insert. Every close,
' by any route, sets the shared oShowWizard flag to True.
Imports System.Data.OleDb
Public Class frmCreateCompany


    Private Sub frmCreateCompany_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oShowWizard = True
    End Sub

    Private Sub frmCreateCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CompanyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Company)

        Me.PaymentModeTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.PaymentMode)

        Me.CurrencyTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Currency)

    End Sub

    Private Sub btnCreateUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateUser.Click

        ' The name goes to checkAvailablity before the empty-text test, so an empty name reaches
        ' the second branch only when that call returns False.
        Dim cAvailable As Boolean = checkAvailablity(CompanyBindingSource, "Name", txtCompany.Text)
        If cAvailable Then
            Dim ofrmAlb = New frmAlrtLbl
            message.Show(ofrmAlb.lblAlrtTxtCmpnyNamALrdy.Text, MessageBoxButtons.OK)

            ofrmAlb = Nothing

            txtCompany.Focus()
            txtCompany.SelectAll()
        ElseIf txtCompany.Text = "" Then
            Dim ofrmAlb = New frmAlrtLbl
            message.Show(ofrmAlb.lblAlrtTxtLvCmpnyNamEmpty.Text, MessageBoxButtons.OK)

            ofrmAlb = Nothing

            txtCompany.Focus()
            txtCompany.SelectAll()
        Else
            Dim rslt As Integer = 0

            ' The values are passed by position, in the order of the adapter's Insert parameters.
            ' Payment mode and currency go in as the combo boxes' displayed text.
            rslt = CompanyTableAdapter.Insert(txtCompany.Text, txtAddress.Text, txtContact.Text, txtEmail.Text, txtTIN.Text, cmbPaymentMode.Text, cmbCurrency.Text, txtLogoPath.Text)

            ' The form closes after any insert attempt, even when no row was reported.
            If rslt > 0 Then
                oShowWizard = True
                Dim ofrmAlb = New frmAlrtLbl
                message.Show(ofrmAlb.lblAlrtTextCmpnySavSucs.Text, MessageBoxButtons.OK)
                ofrmAlb = Nothing
            End If

            Me.Close()
        End If
        
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        openFD.Title = "Select Logo Image"
        openFD.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.bmp;*.jpg;*.gif;*.png"
        openFD.Multiselect = False
        ' Cancelling the dialog leaves the current logo path unchanged.
        If openFD.ShowDialog() <> DialogResult.OK Then Return

        Dim logoImagePath As String = openFD.FileName
        If logoImagePath <> "" Then
            txtLogoPath.Text = logoImagePath
        End If

    End Sub
End Class
