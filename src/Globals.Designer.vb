Option Strict On
Option Explicit On

Imports System
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

<System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0")> _
Partial Friend NotInheritable Class Globals
    
    Private Shared _factory As Microsoft.Office.Tools.Excel.Factory
    
    Private Shared _ThisRibbonCollection As ThisRibbonCollection
    
    Private Shared _ThisWorkbook As ThisWorkbook
    
    Private Shared _companyReport As companyReport
    
    Private Shared _customerList As customerList
    
    Private Shared _customersReport As customersReport
    
    Private Shared _eventLogs As eventLogs
    
    Private Shared _loader As loader
    
    Private Shared _paymentReport As paymentReport
    
    Private Shared _productList As productList
    
    Private Shared _productReport As productReport
    
    Private Shared _salesReport As salesReport
    
    Private Shared _sheetTemplate1 As sheetTemplate1
    
    Private Shared _sheetTemplate2 As sheetTemplate2
    
    Private Shared _sheetTemplate3 As sheetTemplate3
    
    Private Shared _srReport As srReport
    
    Private Sub New()
        MyBase.New
    End Sub
    
    Friend Shared Property ThisWorkbook() As ThisWorkbook
        Get
            Return Globals._ThisWorkbook
        End Get
        Set
            If (Globals._ThisWorkbook Is Nothing) Then
                Globals._ThisWorkbook = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property Factory() As Microsoft.Office.Tools.Excel.Factory
        Get
            Return Globals._factory
        End Get
        Set
            If (Globals._factory Is Nothing) Then
                Globals._factory = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared ReadOnly Property Ribbons() As ThisRibbonCollection
        Get
            If (Globals._ThisRibbonCollection Is Nothing) Then
                Globals._ThisRibbonCollection = New ThisRibbonCollection(Globals._factory.GetRibbonFactory)
            End If
            Return Globals._ThisRibbonCollection
        End Get
    End Property
    
    Friend Shared Property companyReport() As companyReport
        Get
            Return Globals._companyReport
        End Get
        Set
            If (Globals._companyReport Is Nothing) Then
                Globals._companyReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property customerList() As customerList
        Get
            Return Globals._customerList
        End Get
        Set
            If (Globals._customerList Is Nothing) Then
                Globals._customerList = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property customersReport() As customersReport
        Get
            Return Globals._customersReport
        End Get
        Set
            If (Globals._customersReport Is Nothing) Then
                Globals._customersReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property eventLogs() As eventLogs
        Get
            Return Globals._eventLogs
        End Get
        Set
            If (Globals._eventLogs Is Nothing) Then
                Globals._eventLogs = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property loader() As loader
        Get
            Return Globals._loader
        End Get
        Set
            If (Globals._loader Is Nothing) Then
                Globals._loader = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property paymentReport() As paymentReport
        Get
            Return Globals._paymentReport
        End Get
        Set
            If (Globals._paymentReport Is Nothing) Then
                Globals._paymentReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property productList() As productList
        Get
            Return Globals._productList
        End Get
        Set
            If (Globals._productList Is Nothing) Then
                Globals._productList = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property productReport() As productReport
        Get
            Return Globals._productReport
        End Get
        Set
            If (Globals._productReport Is Nothing) Then
                Globals._productReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property salesReport() As salesReport
        Get
            Return Globals._salesReport
        End Get
        Set
            If (Globals._salesReport Is Nothing) Then
                Globals._salesReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property sheetTemplate1() As sheetTemplate1
        Get
            Return Globals._sheetTemplate1
        End Get
        Set
            If (Globals._sheetTemplate1 Is Nothing) Then
                Globals._sheetTemplate1 = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property sheetTemplate2() As sheetTemplate2
        Get
            Return Globals._sheetTemplate2
        End Get
        Set
            If (Globals._sheetTemplate2 Is Nothing) Then
                Globals._sheetTemplate2 = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property sheetTemplate3() As sheetTemplate3
        Get
            Return Globals._sheetTemplate3
        End Get
        Set
            If (Globals._sheetTemplate3 Is Nothing) Then
                Globals._sheetTemplate3 = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
    
    Friend Shared Property srReport() As srReport
        Get
            Return Globals._srReport
        End Get
        Set
            If (Globals._srReport Is Nothing) Then
                Globals._srReport = value
            Else
                Throw New System.NotSupportedException
            End If
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "10.0.0.0"), System.Diagnostics.DebuggerNonUserCode()> _
Friend NotInheritable Class ThisRibbonCollection
    Inherits Microsoft.Office.Tools.Ribbon.RibbonCollectionBase
    
    Friend Sub New(ByVal factory As Microsoft.Office.Tools.Ribbon.RibbonFactory)
        MyBase.New(factory)
    End Sub
End Class
