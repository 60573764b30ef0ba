''' <summary>
''' Adds a client record, loading the Clients table when the form opens so that btnCreateUser_Click
''' can check for names already in use. A name that checkAvailablity flags, or an empty name, shows
''' a message and refocuses the name box. Otherwise the fields are inserted with the current time
''' and the form closes. Every close sets oShowWizard.
''' </summary>
Public Class frmCreateClient

    Private Sub frmCreateClient_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        oShowWizard = True
    End Sub

    Private Sub frmCreateClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientsTableAdapter.Fill(Me.Excel_Billing_Software_DB1DataSet.Clients)
    End Sub


    Private Sub btnCreateUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateUser.Click
        ' A True result means the name is taken. This test runs before the empty-name test.
        Dim flag As Boolean = GlobalClass.checkAvailablity(Me.ClientsBindingSource, "Name", txtClient.Text)
        If flag = True Then
            ' The form is created only to read its label text.
            Dim alert As New frmAlrtLbl
            message.Show(alert.lblAlrtTxtNameAlready.Text, MessageBoxButtons.OK)
            alert = Nothing
            txtClient.Focus()
            txtClient.SelectAll()

        ElseIf txtClient.Text = "" Then
            Dim alert As New frmAlrtLbl
            message.Show(alert.lblAlrtTextLeavCklintEmpty.Text, MessageBoxButtons.OK)
            alert = Nothing

            txtClient.Focus()
            txtClient.SelectAll()
        Else
            Dim RowsInserted As Integer = 0
            ' Now() stamps the creation time.
            RowsInserted = ClientsTableAdapter.Insert(txtClient.Text, txtClientCP.Text, txtAddress.Text, txtCity.Text, txtState.Text, txtCountry.Text, txtZip.Text, txtContact.Text, txtEmail.Text, txtStatus.Text, Now())


            If RowsInserted > 0 Then
                oShowWizard = True
                Dim alert As New frmAlrtLbl
                message.Show(alert.lblAlrtTextClentAddSucs.Text, MessageBoxButtons.OK)
                alert = Nothing
            End If
            ' The form closes even when no row was inserted.
            Close()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Close()
    End Sub
End Class
