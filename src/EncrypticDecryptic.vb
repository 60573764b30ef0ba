''' <summary>
''' Scrambles text reversibly: Encrypt multiplies each character code of the trimmed input by one
''' more than its length, and Decrypt divides by the same factor. The two methods match only when
''' the trimmed length is unchanged in between.
''' </summary>
Friend Class EncrypticDecryptic

    Friend Function Encrypt(ByVal key As String) As String
        Dim result As String = ""
        If key Is Nothing Or key = "" Then Return result

        Dim c As Char() = key.Trim.ToCharArray
        Dim i As Integer = 0
        Dim n As Integer = 0
        Dim ln As Integer = 0

        ln = c.Length

        Do While i < ln
            n = AscW(c(i))
            ' For "AB" the factor is 3, so 'A' (65) becomes 195 and Decrypt gives 195 / 3 = 65.
            n = n + (n * ln)
            c(i) = ChrW(n)
            i = i + 1
        Loop

        result = New String(c)
        c = Nothing

        Return result
    End Function

    Friend Function Decrypt(ByVal key As String) As String
        Dim result As String = ""
        If key Is Nothing Or key = "" Then Return result

        Dim c As Char() = key.Trim.ToCharArray
        Dim i As Integer = 0
        Dim n As Integer = 0
        Dim ln As Integer = 0

        ln = c.Length
        Do While i < ln
            n = AscW(c(i))
            n = n / (ln + 1)
            c(i) = ChrW(n)
            i = i + 1
        Loop

        result = New String(c)
        c = Nothing

        Return result
    End Function

End Class
