''' <summary>
''' Tests HttpClass's request helpers against the service, a loopback listener and an FTP folder.
''' Capture acts as server or proxy for exactly one request and returns the body it received, typed
''' so tests can parse it as form data or multipart. The request itself is sent from a worker task,
''' and waiting on that task lets its assertions fail the test.
''' </summary>
Public Class HttpClassTests

    ' Answers one request on a loopback port with "ok", as its server or proxy, and gives back its
    ' body with the type it was sent with. send is given the port.
    Function Capture(ByVal send As Action(Of Integer)) As HttpContent
        ' Port 0 lets the system choose a free port, which is read back from LocalEndpoint and
        ' handed to send.
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim sender = Threading.Tasks.Task.Run(Sub() send(CType(l.LocalEndpoint, IPEndPoint).Port))
        Dim content As HttpContent
        Using c = l.AcceptTcpClient(), s = c.GetStream()
            Dim head As String = ""
            ' Reads one byte at a time up to the blank line so no body byte is taken with the
            ' headers; one byte per char holds for ASCII headers.
            While Not head.EndsWith(vbCrLf & vbCrLf)
                head &= ChrW(s.ReadByte())
            End While
            ' The upper bound is Content-Length minus one, so "Content-Length: 12" gives twelve
            ' bytes.
            Dim body(CInt(Text.RegularExpressions.Regex.Match(head, "Content-Length: (\d+)").Groups(1).Value) - 1) As Byte
            Dim n As Integer = 0
            ' Read may return fewer bytes than asked for, so it loops until the whole body is in.
            While n < body.Length
                n += s.Read(body, n, body.Length - n)
            End While
            Dim reply = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 2" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & "ok")
            s.Write(reply, 0, reply.Length)
            content = New ByteArrayContent(body)
            ' Copies the request's Content-Type, including any multipart boundary, so the parsers
            ' can read the body; the pattern stops at the CR that ends the header line.
            content.Headers.ContentType = Headers.MediaTypeHeaderValue.Parse(Text.RegularExpressions.Regex.Match(head, "Content-Type: (.*)\r").Groups(1).Value)
        End Using
        ' If an assertion inside send failed, Wait rethrows it here.
        sender.Wait()
        l.Stop()
        Return content
    End Function

    <Fact>
    Public Sub URLEncodingLeavesEncodedTextAsItIs()
        Dim h As New HttpClass
        ' Text that is already percent-encoded must come back unchanged rather than encoded a
        ' second time.
        Dim encoded = "text=" & System.Web.HttpUtility.UrlEncode("中文 a&b", System.Text.Encoding.UTF8) & "&type=words"
        Assert.Equal(encoded, h.URLEncoding(encoded))
    End Sub

    <Fact>
    Public Sub HttpGetSendsTheTextAsItsQuery()
        Dim h As New HttpClass
        Assert.Matches("^[0-9a-f]{32};1001;demo;1$", h.http_get("http://api.translation.example/GetUser.php", "name=demo&password=demo123&function=login"))
    End Sub

    <Fact>
    Public Sub HttpPostImageDeclaresItsBodyAsAForm()
        Dim body = Capture(Sub(port) Assert.Equal("ok", New HttpClass().http_postImage("http://" & IPAddress.Loopback.ToString & ":" & port & "/", "text=a%2bb&type=words")))
        ' "a%2bb" reads back as "a+b" only if the body is parsed as url-encoded form data, which
        ' checks the declared content type.
        Assert.Equal("a+b", body.ReadAsFormDataAsync().Result("text"))
    End Sub

    <Fact>
    Public Sub PostCaptchaSendsAWholeMultipartBody()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "captcha.jpg")
        IO.File.WriteAllBytes(path, New Byte() {1, 2, 3, 4})
        ' postCaptcha reaches the listener through the process-wide default proxy, and the Finally
        ' restores that proxy so later requests go direct.
        Dim saved = WebRequest.DefaultWebProxy
        Dim body = Capture(Sub(port)
                               WebRequest.DefaultWebProxy = New WebProxy(IPAddress.Loopback.ToString, port)
                               Try
                                   Assert.Equal("ok", New HttpClass().postCaptcha("key", path))
                               Finally
                                   WebRequest.DefaultWebProxy = saved
                               End Try
                           End Sub)
        Dim parts = body.ReadAsMultipartAsync().Result.Contents
        Assert.Equal(5, parts.Count)
        ' The fifth part carries the file under its full path in quotes, and its bytes match, so
        ' the whole file was sent.
        Assert.Equal("""" & path & """", parts(4).Headers.ContentDisposition.FileName)
        Assert.Equal(New Byte() {1, 2, 3, 4}, parts(4).ReadAsByteArrayAsync().Result)
    End Sub

    <Fact>
    Public Sub UTF2GBDecodesSingleBytesAndChineseCharacters()
        Dim h As New HttpClass
        ' %20 and the plain letters decode as single bytes, and each three-byte sequence such as
        ' %E4%B8%AD decodes as one character.
        Assert.Equal("中文 abcdefgh", h.UTF2GB("%E4%B8%AD%E6%96%87%20abcdefgh"))
    End Sub

    <Fact>
    Public Sub FtpUpLoadPutsTheFileInTheFolderItIsGiven()
        Dim name As String = "ftpupload" & Now.Ticks & ".txt"
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name)
        IO.File.WriteAllText(path, "uploaded " & name)
        ' An empty return is taken as success; the file is then downloaded by its name from
        ' ftpPath and must have the same content.
        Assert.Equal("", New HttpClass().FtpUpLoad(ftpPath, path))
        Dim c As New WebClient With {.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")}
        Assert.Equal("uploaded " & name, c.DownloadString(ftpPath & name))
    End Sub

End Class
