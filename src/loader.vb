Partial Public NotInheritable Class loader

    ''' <summary>
    ''' Both handlers are empty, so opening and closing this sheet runs nothing.
    ''' </summary>
    Private Sub Sheet4_Startup() Handles Me.Startup

    End Sub

    Private Sub Sheet4_Shutdown() Handles Me.Shutdown

    End Sub

End Class
