' Stand-in for the VSTO runtime: the actions pane, the document's data cache and the host item
' provider, and the attribute that marks the classes Excel creates at start.

Namespace Microsoft.Office.Tools

    ''' <summary>
    ''' The document actions pane: a container for the customization's controls, which the
    ''' stand-in Excel window docks on its left ("Document Actions").
    ''' </summary>
    Public Class ActionsPane
        Inherits System.Windows.Forms.UserControl
        Implements System.ComponentModel.ISupportInitialize

        Friend Sub New()
            Me.Name = "ActionsPane"
            Me.Dock = System.Windows.Forms.DockStyle.Fill
        End Sub

        Public Property AutoRecover As Boolean

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            Me.SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Me.ResumeLayout()
        End Sub

    End Class

    ''' <summary>The cache of data the document keeps with it (the DataHost of a host item).</summary>
    Public Interface ICachedDataProvider
        ReadOnly Property IsCacheInitialized As Boolean
        Sub FillCachedData(ByVal hostItem As Object)
        Function IsCached(ByVal hostItem As Object, ByVal memberName As String) As Boolean
        Function NeedsFill(ByVal hostItem As Object, ByVal memberName As String) As Boolean
        Sub StartCaching(ByVal hostItem As Object, ByVal memberName As String)
        Sub StopCaching(ByVal hostItem As Object, ByVal memberName As String)
    End Interface

    ''' <summary>Gives the host controls of a document their host objects.</summary>
    Public Interface IHostItemProvider
    End Interface

End Namespace

Namespace Microsoft.VisualStudio.Tools.Applications.Runtime

    ''' <summary>Marks a class the host creates at start, with its place in the start order.</summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=False)>
    Public NotInheritable Class StartupObjectAttribute
        Inherits Attribute

        Private ReadOnly _index As Integer

        Public Sub New(ByVal index As Integer)
            _index = index
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return _index
            End Get
        End Property

    End Class

End Namespace

Namespace Microsoft.Office.Tools.Ribbon

    Public Class RibbonFactory
        Friend Sub New()
        End Sub
    End Class

    ''' <summary>The document's ribbons; this workbook has none.</summary>
    Public MustInherit Class RibbonCollectionBase

        Protected Sub New(ByVal factory As RibbonFactory)
        End Sub

    End Class

End Namespace

Namespace Microsoft.Office.Tools.Excel.Controls

    ''' <summary>A WinForms ComboBox placed on a worksheet.</summary>
    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox

        Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal hostItemProvider As Global.Microsoft.Office.Tools.IHostItemProvider,
                       ByVal hostContext As IServiceProvider, ByVal primaryCookie As String, ByVal identifier As String,
                       ByVal container As Object, ByVal name As String)
            Me.Name = name
            Global.Microsoft.Office.Tools.Excel.WorksheetBase.AddControl(container, Me)
        End Sub

    End Class

    ''' <summary>A WinForms PictureBox placed on a worksheet.</summary>
    Public Class PictureBox
        Inherits System.Windows.Forms.PictureBox

        Public Sub New(ByVal factory As Global.Microsoft.Office.Tools.Excel.Factory, ByVal hostItemProvider As Global.Microsoft.Office.Tools.IHostItemProvider,
                       ByVal hostContext As IServiceProvider, ByVal primaryCookie As String, ByVal identifier As String,
                       ByVal container As Object, ByVal name As String)
            Me.Name = name
            ' Mono's PictureBox throws when a new ImageLocation comes while the last one is still
            ' loading (.NET cancels that load), so the stand-in loads the image at once.
            Me.WaitOnLoad = True
            Global.Microsoft.Office.Tools.Excel.WorksheetBase.AddControl(container, Me)
        End Sub

    End Class

End Namespace
