Public Class RCRegex
    ''' <summary>
    ''' Counts the characters of the text, whitespace left out.
    ''' </summary>
    Public Function GetLength(ByVal Str As String) As Integer
        Return System.Text.RegularExpressions.Regex.Matches(Str, "\S").Count
    End Function
End Class
