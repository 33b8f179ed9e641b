Public Class HttpClassTests

    <Fact>
    Public Sub URLEncodingLeavesEncodedTextAsItIs()
        Dim h As New HttpClass
        Dim encoded = "text=" & System.Web.HttpUtility.UrlEncode("中文 a&b", System.Text.Encoding.UTF8) & "&type=words"
        Assert.Equal(encoded, h.URLEncoding(encoded))
    End Sub

End Class
