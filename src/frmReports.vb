Imports System.Data.OleDb
Imports System.Data.Common
Imports SpellNumber
Imports System.Windows.Forms.CheckedListBox
Imports Excel = Microsoft.Office.Interop.Excel
Imports Word = Microsoft.Office.Interop.Word
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop.Excel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any method with a Handles clause for it is
    ''' attached when the field is assigned and detached when it is reassigned or set to Nothing;
    ''' while a field is Nothing its handlers cannot run.
    ''' </summary>
    Friend WithEvents btnDelAllCompanySR As System.Windows.Forms.Button
    Friend WithEvents btnAddSelectedCompanySR As System.Windows.Forms.Button
    Friend WithEvents btnAddAllCompanySR As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend access lets any code in the same assembly read and change these list boxes directly,
    ''' not only code in this form's partial class.
    ''' </summary>
    Friend WithEvents lstFinalCompanySR As System.Windows.Forms.ListBox
    Friend WithEvents lstCompanySR As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cmbDurationSR As System.Windows.Forms.ComboBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The two pickers are declared independently, so these declarations impose no ordering or
    ''' range between the from and to dates.
    ''' </summary>
    Friend WithEvents dateToSR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents dateFromSR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents btnCompanyClear As System.Windows.Forms.Button
    ''' <summary>
    ''' The full System.Windows.Forms type names keep these fields unambiguous, because the imported
    ''' Microsoft.Office.Interop.Excel namespace also defines types named Button, CheckBox, Label
    ''' and ListBox.
    ''' </summary>
    Friend WithEvents chkCloseReport As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These two fields are not controls and carry no WithEvents, so they raise and handle no
    ''' events. Until assigned they hold their language defaults: 0 for lastCount and False for
    ''' anyTime.
    ''' </summary>
    Private lastCount As Long
    Private anyTime As Boolean
End Class
