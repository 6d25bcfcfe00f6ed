''' <summary>
''' Soundex codes, used to tell a misspelt word from a wrong one.
''' </summary>
Public Class cSoundex
    ''' <summary>
    ''' The first character as it is, then the codes of the following letters, padded with "0" or cut
    ''' to length: translate("robert", 6) = "r16300". Vowels and y code nothing but separate equal
    ''' codes; h and w code nothing and do not separate; other characters are skipped.
    ''' </summary>
    Public Shared Function translate(word As String, length As Integer) As String
        Dim result As String = word.Substring(0, 1)
        Dim previous As String = code(word(0))
        For Each c As Char In word.Substring(1)
            Dim current As String = code(c)
            If current = "" Then
                If "aeiouy".IndexOf(Char.ToLower(c)) >= 0 Then previous = ""
            ElseIf current <> previous Then
                result &= current
                previous = current
            End If
        Next
        Return result.PadRight(length, "0"c).Substring(0, length)
    End Function

    Private Shared Function code(c As Char) As String
        Dim groups() As String = {"bfpv", "cgjkqsxz", "dt", "l", "mn", "r"}
        For i As Integer = 0 To groups.Length - 1
            If groups(i).IndexOf(Char.ToLower(c)) >= 0 Then Return (i + 1).ToString
        Next
        Return ""
    End Function
End Class
