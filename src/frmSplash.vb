''' <summary>
''' On load, copies GlobalVariables.Product_Name into the splash form's product-name label.
''' </summary>
Public NotInheritable Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblProductName.Text = GlobalVariables.Product_Name
    End Sub

End Class
