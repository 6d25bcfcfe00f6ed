''' <summary>
''' Edit distance between two strings.
''' </summary>
Public Class cDamerauLevenshtein
    ''' <summary>
    ''' The optimal-string-alignment distance: inserting, deleting or substituting a character, or
    ''' swapping two neighbours, each counts 1. A distance above max is returned as max + 1.
    ''' </summary>
    Public Shared Function distance(a As String, b As String, max As Integer) As Integer
        Dim d(a.Length, b.Length) As Integer
        For i As Integer = 0 To a.Length
            d(i, 0) = i
        Next
        For j As Integer = 0 To b.Length
            d(0, j) = j
        Next
        For i As Integer = 1 To a.Length
            For j As Integer = 1 To b.Length
                Dim cost As Integer = If(a(i - 1) = b(j - 1), 0, 1)
                d(i, j) = Math.Min(Math.Min(d(i - 1, j) + 1, d(i, j - 1) + 1), d(i - 1, j - 1) + cost)
                If i > 1 AndAlso j > 1 AndAlso a(i - 1) = b(j - 2) AndAlso a(i - 2) = b(j - 1) Then
                    d(i, j) = Math.Min(d(i, j), d(i - 2, j - 2) + 1)
                End If
            Next
        Next
        Return Math.Min(d(a.Length, b.Length), max + 1)
    End Function
End Class
