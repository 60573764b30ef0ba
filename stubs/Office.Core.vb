' Stand-in for Office: the command bars of the Excel window. The one the workbook uses is
' "Document Actions", the bar that holds the actions pane; the stand-in window docks the pane on
' the left and sizes it from this bar.

Namespace Microsoft.Office.Core

    Public Enum MsoBarPosition
        msoBarLeft = 0
    End Enum

    Public Class CommandBars

        Private ReadOnly _bars As New Dictionary(Of String, CommandBar)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As CommandBar
            Get
                Dim key As String = Convert.ToString(Index)
                Dim bar As CommandBar = Nothing
                If Not _bars.TryGetValue(key, bar) Then
                    bar = New CommandBar(key)
                    _bars.Add(key, bar)
                End If
                Return bar
            End Get
        End Property

    End Class

    Public Class CommandBar

        Private _visible As Boolean = True
        Private _width As Integer = 300
        Private _position As MsoBarPosition = MsoBarPosition.msoBarLeft

        ''' <summary>Raised when Visible, Width or Position change, for the stand-in window.</summary>
        Friend Event Changed As EventHandler

        Friend ReadOnly Name As String

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Position As MsoBarPosition
            Get
                Return _position
            End Get
            Set(ByVal value As MsoBarPosition)
                _position = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

    End Class

End Namespace
