Partial Class ThisWorkbook

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InternalStartup()

    End Sub

End Class
