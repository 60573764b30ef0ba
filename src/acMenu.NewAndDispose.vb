Option Explicit On
Partial Public Class acMenu
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Declared without As, so these class fields are typed Object and hold a boxed Integer rather
    ''' than being Integer fields.
    ''' </summary>
    Dim totalInvoice = 0                'total invoice number - x
    Dim oDefinedNameSuffix = 1          'Defined name suffix, also used to increment invoice number - i   
    Dim oAddressField3 As String = ""   'for storing Address line 3 field name= for text boxes
    Dim oAddressField2 As String = ""   'for storing Address line 2 field name= for text boxes
    Dim oAddressField1 As String = ""   'for storing Address line 1 field name= for text boxes
    Dim oAddressText3 As String = ""    'for storing Address line 3 text= from excel sheet S.no.1
    Dim oAddressText2 As String = ""    'for storing Address line 2 text= from excel sheet S.no.1 
    Dim oAddressText1 As String = ""    'for storing Address line 1 text= from excel sheet S.no.1
    Dim oBlankField3 As String = ""     'for storing blank field for Address line 3 field name= for text boxes
    Dim oBlankField2 As String = ""     'for storing blank field line 2 field name= for text boxes
    Dim oBlankField1 As String = ""     'for storing blank field line 1 field name= for text boxes
    Dim chkLoad As Boolean = False      'For checking whether first time load or not

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from the finalizer, and
        ' components stays Nothing when the designer adds none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, so the base control still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
