''' <summary>
''' Checks that GetLength counts characters but ignores spaces, tabs and line breaks.
''' </summary>
Public Class RCRegexTests

    <Fact>
    Public Sub GetLengthCountsCharactersWithoutWhitespace()
        Dim reg As New RCRegex
        Assert.Equal(5, reg.GetLength("ab c" & vbCrLf & vbTab & "中文"))
        Assert.Equal(0, reg.GetLength(" " & vbCrLf))
    End Sub

End Class
