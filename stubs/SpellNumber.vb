' Stand-in for the SpellNumber library (namespace Spell, class SpellAmount), which the program
' references but which is not in the tree. It spells an amount in English words as
' "Taka <whole amount> [and <paisa> Paisa] Only"; the callers keep only the text after "Taka ".
' The number words themselves come from Humanizer (NuGet package Humanizer.Core).
Imports System.Globalization
Imports Humanizer

Namespace Spell

    Public Class SpellAmount

        Private Shared ReadOnly english As New CultureInfo("en")

        ''' <summary>
        ''' Spells a Decimal, or a number as text (e.g. the "1,234.50" of FormatNumber), rounded to
        ''' two decimals: 1234.5 gives "Taka One Thousand Two Hundred Thirty-Four and Fifty Paisa Only".
        ''' </summary>
        Public Shared Function InWrods(ByVal amount As Object) As String
            Dim value As Decimal = Math.Round(Convert.ToDecimal(amount, CultureInfo.CurrentCulture), 2)
            Dim whole As Long = CLng(Decimal.Truncate(Math.Abs(value)))
            Dim paisa As Long = CLng((Math.Abs(value) - whole) * 100)

            Dim words As String = NumberWords(whole)
            If paisa > 0 Then
                words = words & " and " & NumberWords(paisa) & " Paisa"
            End If
            If value < 0 Then
                words = "Minus " & words
            End If
            Return "Taka " & words & " Only"
        End Function

        Private Shared Function NumberWords(ByVal number As Long) As String
            Return number.ToWords(english, False).Transform([To].TitleCase)
        End Function

    End Class

End Namespace
