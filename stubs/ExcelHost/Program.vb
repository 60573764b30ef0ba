' Stand-in for Excel as a program: "ExcelHost [<document> [<customization dll>]]" opens the workbook
' document (ExcelWorkbook6.workbook.txt beside this program unless named) with the customization
' (ExcelWorkbook6.dll beside this program unless named) and runs until the workbook calls
' Application.Quit or the window is closed.
Imports System.IO
Imports System.Reflection

Namespace ExcelHost

    Friend Module Program

        <STAThread>
        Friend Function Main(ByVal args As String()) As Integer
            Dim here As String = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
            If args.Length < 1 Then
                args = New String() {Path.Combine(here, "ExcelWorkbook6.workbook.txt")}
            End If
            Dim customizationPath As String = If(args.Length > 1, args(1),
                Path.Combine(here, "ExcelWorkbook6.dll"))
            Dim customization As Assembly = Assembly.LoadFrom(Path.GetFullPath(customizationPath))
            Host.Start(Path.GetFullPath(args(0)), customization)
            If Not Host.HasQuit Then System.Windows.Forms.Application.Run()
            Return 0
        End Function

    End Module

End Namespace
