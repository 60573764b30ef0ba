''' <summary>
''' Fills the about box's product label with the global product name and version, joined by a space,
''' when the box loads.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabelProductName.Text = GlobalVariables.Product_Name & " " & GlobalVariables.Product_Version
    End Sub

End Class
