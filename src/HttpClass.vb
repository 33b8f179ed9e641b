Imports System.Text
Imports System.Net
Imports System.IO
Imports System.Web
''' <summary>
''' Each method opens its own connection. The HTTP helpers return the reply body as a string, and
''' most of them also return error text as a string instead of throwing, so callers cannot tell a
''' failure from a reply by type alone.
''' </summary>
Public Class HttpClass

    Public Function httpsend_get(ByVal geturl As String) As String
        Try
            Dim httpWReq As HttpWebRequest
            Dim httpWResp As HttpWebResponse
            Dim sm As Stream
            Dim BWR As WebRequest
            Dim BWRes As WebResponse
            BWR = HttpWebRequest.Create(geturl)
            httpWReq = DirectCast(BWR, HttpWebRequest)
            httpWReq.KeepAlive = True
            ' 300000 ms is 5 minutes.
            httpWReq.Timeout = 300000
            httpWReq.Method = "GET"
            BWRes = httpWReq.GetResponse()
            httpWResp = DirectCast(BWRes, HttpWebResponse)
            sm = httpWResp.GetResponseStream()
            ' The reply is decoded with the system ANSI code page, so the server must answer in
            ' that code page.
            Dim SR2 As New StreamReader(sm, System.Text.Encoding.Default)
            httpsend_get = SR2.ReadToEnd()
            SR2.Close()
            sm.Close()
            BWRes.Close()
            BWR.Abort()
            Exit Function

        Catch ex As WebException
            ' An error status still holds the connection until its response is closed.
            If Not ex.Response Is Nothing Then ex.Response.Close()
            ' Only the exact HTTP 500 message is swapped for a localized one. Every other
            ' WebException message is returned verbatim.
            httpsend_get = Replace(ex.Message.ToString, "The remote server returned an error: (500) Internal Server Error.", "服务器出现故障无法连接")
            Exit Function
        Catch ex As Exception
            ' ToString includes the exception type and stack trace, not just the message.
            httpsend_get = ex.ToString
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' The text goes through URLEncoding, which leaves characters below code 255 untouched.
    ''' '&amp;', '=' and spaces are sent as they are, so the caller must already have encoded them.
    ''' </summary>
    Public Function http_post(ByVal geturl As String, ByVal text As String) As String
        Try
            'Post数据到URL
            Dim httpWReq As HttpWebRequest
            Dim httpWResp As HttpWebResponse
            Dim sm As Stream
            Dim BWR As WebRequest
            Dim BWRes As WebResponse
            BWR = HttpWebRequest.Create(geturl)
            httpWReq = BWR
            httpWReq.KeepAlive = True
            ' 3000000 ms is 50 minutes, ten times the timeout in httpsend_get.
            httpWReq.Timeout = 3000000
            httpWReq.Method = "POST"


            Dim tmptext As String
            tmptext = URLEncoding(text)
            Dim StrBuf As Byte()
            Dim enc As ASCIIEncoding = New ASCIIEncoding()
            StrBuf = enc.GetBytes(tmptext)
            httpWReq.ContentType = "application/x-www-form-urlencoded"
            ' ASCIIEncoding yields exactly one byte per character, with non-ASCII characters
            ' becoming '?', so this length equals StrBuf.Length.
            httpWReq.ContentLength = tmptext.Length
            Dim myrequeststream As Stream = httpWReq.GetRequestStream()
            myrequeststream.Write(StrBuf, 0, StrBuf.Length)
            myrequeststream.Close()

            BWRes = httpWReq.GetResponse()
            httpWResp = BWRes
            sm = httpWResp.GetResponseStream()
            Dim SR2 As New StreamReader(sm, System.Text.Encoding.Default)
            http_post = SR2.ReadToEnd()
            SR2.Close()
            sm.Close()
            BWRes.Close()
            BWR.Abort()
            Exit Function

        Catch ex As WebException
            If Not ex.Response Is Nothing Then ex.Response.Close()
            http_post = Replace(ex.Message.ToString, "The remote server returned an error: (500) Internal Server Error.", "服务器出现故障无法连接")
            Exit Function
        Catch ex As Exception
            http_post = ex.ToString
            Exit Function
        End Try
    End Function
    Public Function http_postImage(ByVal geturl As String, ByVal text As String) As String
        Try
            'PostImage数据到URL
            Dim httpWReq As HttpWebRequest
            Dim httpWResp As HttpWebResponse
            Dim sm As Stream
            Dim BWR As WebRequest
            Dim BWRes As WebResponse
            BWR = HttpWebRequest.Create(geturl)
            httpWReq = BWR
          
            httpWReq.KeepAlive = True
            httpWReq.Timeout = 3000000
            httpWReq.Method = "POST"

            Dim tmptext As String
            tmptext = URLEncoding(text)
            Dim StrBuf As Byte()
            Dim enc As ASCIIEncoding = New ASCIIEncoding()
            StrBuf = enc.GetBytes(tmptext)
            ' The body is the same URL-encoded text as in http_post, declared as such.
            httpWReq.ContentType = "application/x-www-form-urlencoded"
            httpWReq.ContentLength = tmptext.Length
            Dim myrequeststream As Stream = httpWReq.GetRequestStream()
            myrequeststream.Write(StrBuf, 0, StrBuf.Length)
            myrequeststream.Close()
            BWRes = httpWReq.GetResponse()
            httpWResp = BWRes
            sm = httpWResp.GetResponseStream()
            Dim SR2 As New StreamReader(sm, System.Text.Encoding.Default)
            http_postImage = SR2.ReadToEnd()
            SR2.Close()
            sm.Close()
            BWRes.Close()
            BWR.Abort()
            Exit Function

        Catch ex As WebException
            If Not ex.Response Is Nothing Then ex.Response.Close()
            http_postImage = Replace(ex.Message.ToString, "The remote server returned an error: (500) Internal Server Error.", "服务器出现故障无法连接")
            Exit Function
        Catch ex As Exception
            http_postImage = ex.ToString
            Exit Function
        End Try
    End Function


    Public Function http_get(ByVal geturl As String, ByVal text As String) As String
        Try
            Dim httpWReq As HttpWebRequest
            Dim httpWResp As HttpWebResponse
            Dim sm As Stream
            Dim postString As String
            ' A GET request carries no body, so the text goes in the query string.
            postString = geturl & "?" & URLEncoding(text)
            Dim BWR As WebRequest
            Dim BWRes As WebResponse
            BWR = HttpWebRequest.Create(postString)
            httpWReq = BWR
            httpWReq.KeepAlive = True
            httpWReq.Timeout = 3000000
            httpWReq.Method = "GET"

            BWRes = httpWReq.GetResponse()
            httpWResp = BWRes
            sm = httpWResp.GetResponseStream()
            Dim SR2 As New StreamReader(sm, System.Text.Encoding.Default)
            http_get = SR2.ReadToEnd()
            SR2.Close()
            sm.Close()
            BWRes.Close()
            BWR.Abort()
            Exit Function

        Catch ex As WebException
            If Not ex.Response Is Nothing Then ex.Response.Close()
            http_get = Replace(ex.Message.ToString, "The remote server returned an error: (500) Internal Server Error.", "服务器出现故障无法连接")
            Exit Function
        Catch ex As Exception
            http_get = ex.ToString
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' There is no Try here, so WebException reaches the caller. The reply is decoded as UTF-8,
    ''' unlike the other helpers.
    ''' </summary>
    Public Function Http_Post2(ByVal GetUrl As String, ByVal StrPost As String) As String
        Dim myWC As WebClient = New WebClient
        myWC.Headers.Add("Content-Type", "application/x-www-form-urlencoded")
        ' StrPost must be encoded already, because any non-ASCII character is sent as '?'.
        Dim sendData As Byte() = System.Text.Encoding.ASCII.GetBytes(StrPost)
        Dim recData As Byte() = myWC.UploadData(GetUrl, "POST", sendData)
        Http_Post2 = System.Text.Encoding.UTF8.GetString(recData)
    End Function

    ''' <summary>
    ''' Builds the whole multipart body in memory: text fields, then the file bytes, then a closing
    ''' boundary. File and network errors propagate to the caller.
    ''' </summary>
    Public Function postCaptcha(ByVal strApiKey As String, ByVal strCaptchaFile As String) As String
        Dim enc As UTF8Encoding = New UTF8Encoding
        Dim binaryReader As BinaryReader
        Dim captchaBytes() As Byte
        Dim headerBytes As Byte()
        Dim trailerBytes As Byte()
        Dim postBytes As Byte()
        Dim i As Integer
        Dim chunkSize As Integer
        Dim chunkLength As Integer
        Dim strHeader1 As StringBuilder = New StringBuilder
        Dim hwrq As HttpWebRequest
        Dim PostStream As Stream

        hwrq = HttpWebRequest.Create("http://www.upload-service.example/upload.php")
        hwrq.AllowAutoRedirect = True
        hwrq.Accept = "*/*"
        hwrq.UserAgent = ("Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1; .NET CLR 1.0.3705)")
        hwrq.KeepAlive = False
        hwrq.Timeout = 30000
        hwrq.Method = ("POST")
        ' This boundary must match every delimiter line appended below; changing one means
        ' changing all of them.
        hwrq.ContentType = ("multipart/form-data; boundary=7cf2a327f01ae")

        '----------------------------------------
        '-- Build other fields
        '----------------------------------------
        strHeader1.Append("--" & "7cf2a327f01ae" & vbCrLf)
        strHeader1.Append("Content-Disposition: form-data; name=""imgFile""" & vbCrLf)
        strHeader1.Append(vbCrLf)
        strHeader1.Append(strApiKey & vbCrLf)
        strHeader1.Append("--" & "7cf2a327f01ae" & vbCrLf)
        strHeader1.Append("Content-Disposition: form-data; name=""expire""" & vbCrLf)
        strHeader1.Append(vbCrLf)
        strHeader1.Append("1000" & vbCrLf)
        strHeader1.Append("--" & "7cf2a327f01ae" & vbCrLf)
        strHeader1.Append("Content-Disposition: form-data; name=""method""" & vbCrLf)
        strHeader1.Append(vbCrLf)
        strHeader1.Append("upload_captcha" & vbCrLf)
        strHeader1.Append("--" & "7cf2a327f01ae" & vbCrLf)
        strHeader1.Append("Content-Disposition: form-data; name=""rights""" & vbCrLf)
        strHeader1.Append(vbCrLf)
        strHeader1.Append("false" & vbCrLf)


        '-------------------------------------
        '-- Image file upload
        '-------------------------------------
        strHeader1.Append("--" & "7cf2a327f01ae" & vbCrLf)
        strHeader1.Append("Content-Disposition: form-data; name=""imgFile""; filename=""" & strCaptchaFile & """" & vbCrLf)
        strHeader1.Append("Content-Type: image/pjpeg" & vbCrLf)
        strHeader1.Append(vbCrLf)

        ' The whole image is read into memory, and a missing file throws out of the method.
        binaryReader = New BinaryReader(File.OpenRead(strCaptchaFile))
        captchaBytes = binaryReader.ReadBytes(CInt(binaryReader.BaseStream.Length))
        binaryReader.Close()

        headerBytes = enc.GetBytes(strHeader1.ToString)
        trailerBytes = enc.GetBytes(vbCrLf & "--" & "7cf2a327f01ae" & "--" & vbCrLf)

        ' Layout is header bytes, then image bytes, then trailer bytes, placed at the offsets used
        ' by the three copies below.
        ReDim postBytes(headerBytes.Length + captchaBytes.Length + trailerBytes.Length - 1)
        System.Buffer.BlockCopy(headerBytes, 0, postBytes, 0, headerBytes.Length)
        System.Buffer.BlockCopy(captchaBytes, 0, postBytes, headerBytes.Length, captchaBytes.Length)
        System.Buffer.BlockCopy(trailerBytes, 0, postBytes, headerBytes.Length + captchaBytes.Length, trailerBytes.Length)


        hwrq.ContentLength = postBytes.Length
        PostStream = hwrq.GetRequestStream()

        ' The chunk size is 1% of the body, but never less than 51200 bytes. For a 1 MB body,
        ' 10485.76 is below the floor, so 51200 is used. For a 10 MB body, CInt(104857.6) gives
        ' 104858.
        chunkSize = CInt(System.Math.Max(postBytes.Length / 100, 51200))

        ' i starts at 0 as the VB default for Integer. Min trims the last chunk so the write never
        ' runs past the buffer.
        While i < postBytes.Length
            chunkLength = System.Math.Min(chunkSize, postBytes.Length - i)
            PostStream.Write(postBytes, i, chunkLength)
            i = i + chunkSize
        End While

        PostStream.Close()

        Dim loResponseStream As Stream = hwrq.GetResponse.GetResponseStream
        ' StreamReader without an encoding reads the reply as UTF-8.
        Dim loResponseReader As StreamReader = New StreamReader(loResponseStream)
        Dim lsReturn As String = loResponseReader.ReadToEnd
        loResponseStream.Close()
        loResponseReader.Close()
        Return lsReturn

    End Function '/ postCaptcha

    ''' <summary>
    ''' Characters whose Asc is below 255 are copied unchanged. Any other character becomes two %XX
    ''' pairs built from its ANSI double-byte code.
    ''' </summary>
    Function URLEncoding(ByVal vstrIn As Object) As String
        Dim i As Integer
        Dim strReturn As String = ""
        Dim strSpecial As String
        For i = 1 To Len((vstrIn))
            strSpecial = Mid$(CStr(vstrIn), i, 1)
            If Math.Abs(Asc(strSpecial)) < 255 Then
                strReturn = strReturn & strSpecial
            Else
                Dim intAsc As Integer
                intAsc = Asc(strSpecial)
                ' Asc gives negative values for double-byte codes above 32767; adding 65536 maps
                ' them into 0..65535.
                If intAsc < 0 Then intAsc = intAsc + 65536

                Dim i1 As Integer
                Dim i2 As Integer
                i1 = (intAsc And 65280) \ 255
                i2 = intAsc And 255
                strReturn = strReturn & "%" & Hex(i1) & "%" & Hex(i2)
            End If
        Next
        URLEncoding = strReturn
    End Function

    ''' <summary>
    ''' An encoded single byte, %00 to %7F, is one character. Any other '%' with at least eight
    ''' characters after it is taken as the start of a three-byte sequence of the form %XX%XX%XX.
    ''' A '%' nearer the end is copied as is.
    ''' </summary>
    Function UTF2GB(ByVal UTFStr)
        Dim i, temp
        For i = 1 To Len(UTFStr)
            If Mid(UTFStr, i, 1) = "%" Then
                If Mid(UTFStr, i + 1, 2) Like "[0-7][0-9A-Fa-f]" Then
                    temp = temp & Chr(CInt("&H" & Mid(UTFStr, i + 1, 2)))
                    i = i + 2
                ElseIf Len(UTFStr) >= i + 8 Then
                    temp = temp & ConvChinese(Mid(UTFStr, i, 9))
                    ' Skipping 8 here, plus the loop's own step of 1, resumes right after the
                    ' 9-character run.
                    i = i + 8
                Else
                    temp = temp & Mid(UTFStr, i, 1)
                End If
            Else
                temp = temp & Mid(UTFStr, i, 1)
            End If
        Next
        UTF2GB = temp
    End Function

    ''' <summary>
    ''' Turns each %XX into 8 bits, strips the UTF-8 marker bits, and joins the payload bits. For
    ''' 1110xxxx 10xxxxxx 10xxxxxx, that is 4+6+6 = 16 bits, or four hex digits.
    ''' </summary>
    Function ConvChinese(ByVal x)
        Dim parts As Object = Split(Mid(x, 2), "%")
        Dim temp, k
        Dim i As Object = 0
        Dim j As Object = 0
        temp = ""
        Dim zfc2
        For i = 0 To UBound(parts)
            parts(i) = c16to2(parts(i))
        Next
        For i = 0 To UBound(parts) - 1
            ' k is the position of the first 0, one past the count of leading 1s. A three-byte
            ' lead gives k = 4, so j runs 1 to 3.
            k = InStr(parts(i), "0")
            zfc2 = ""
            For j = 1 To k - 1
                If j = 1 Then
                    ' Drops the leading 1s and the 0 after them, keeping the lead byte's payload
                    ' bits.
                    parts(i) = Right(parts(i), Len(parts(i)) - k)
                    zfc2 = zfc2 & parts(i)
                Else
                    ' Advancing the outer index consumes the continuation byte, so the outer loop
                    ' does not treat it as a new lead.
                    i = i + 1
                    ' Drops the "10" continuation marker and keeps the 6 payload bits.
                    parts(i) = Right(parts(i), Len(parts(i)) - 2)
                    zfc2 = zfc2 & parts(i)
                End If
            Next
            ' Four hex digits form a 16-bit code, used through ChrW. A shorter result is passed to
            ' Chr instead.
            If Len(c2to16(zfc2)) = 4 Then
                temp = temp & ChrW(Int("&H" & c2to16(zfc2)))
            Else
                temp = temp & Chr(Int("&H" & c2to16(zfc2)))
            End If
        Next
        ConvChinese = temp
    End Function
    ''' <summary>
    ''' Reads 4 bits at a time from the left, for example "01001110" to "4E". A final group shorter
    ''' than 4 bits is read as its own value.
    ''' </summary>
    Function c2to16(ByVal x)
        Dim r As Object = 1
        c2to16 = ""
        For r = 1 To Len(x) Step 4
            c2to16 = c2to16 & Hex(c2to10(Mid(x, r, 4)))
        Next
    End Function

    ''' <summary>
    ''' The rightmost character is bit 0, so "0101" gives 5. The result is a Double because of the ^
    ''' operator.
    ''' </summary>
    Function c2to10(ByVal x)
        c2to10 = 0
        If x = "0" Then Exit Function
        Dim r As Object = 0
        For r = 0 To Len(x) - 1
            If Mid(x, Len(x) - r, 1) = "1" Then
                c2to10 = c2to10 + 2 ^ r
            End If
        Next
    End Function

    ''' <summary>
    ''' Each hex digit becomes 4 bits, zero-padded on the left, so "E4" gives "11100100".
    ''' </summary>
    Function c16to2(ByVal x)
        Dim y
        Dim i As Object = 0
        c16to2 = ""
        For i = 1 To Len(Trim(x))
            y = c10to2(CInt(Int("&h" & Mid(x, i, 1))))
            Do While Len(y) < 4
                y = "0" & y
            Loop
            c16to2 = c16to2 & y
        Next
    End Function

    ''' <summary>
    ''' n grows until x &lt; 2^n, so there is always at least one digit. 0 gives "0" and 5 gives
    ''' "101"; negative input gets a "-" prefix.
    ''' </summary>
    Function c10to2(ByVal x)
        Dim f, z
        f = Math.Sign(x)
        x = Math.Abs(x)
        c10to2 = ""
        Dim n As Object = 1
        Do Until x < 2 ^ n
            n = n + 1
        Loop
        z = x
        Dim i As Object = 0
        For i = n To 1 Step -1
            If z >= (2 ^ (i - 1)) Then
                z = z - (2 ^ (i - 1))
                c10to2 = c10to2 & "1"
            Else
                c10to2 = c10to2 & "0"
            End If
        Next
        If f = -1 Then c10to2 = "-" & c10to2
    End Function

    ''' <summary>
    ''' Returns "" on success and the exception text on failure.
    ''' </summary>
    Public Function FtpUpLoad(Str_Path As String, Str_Filename As String) As String
        Try

            Dim client As WebClient = New WebClient()
            client.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")
            client.UploadFile(Str_Path & GetNameFromPath(Str_Filename), Str_Filename)
            FtpUpLoad = ""
        Catch ex As Exception
            FtpUpLoad = ex.ToString
        End Try
    End Function

    ''' <summary>
    ''' Exceptions from opening the file happen before the Try and reach the caller. The return
    ''' value is the same on success and failure; failures show only in message boxes.
    ''' </summary>
    Public Function upLoadFile(ByVal strURL As String, ByVal strFilePath As String)
        Dim client As WebClient = New WebClient()
        Dim fStream As New FileStream(strFilePath, FileMode.Open, FileAccess.Read)
        Dim br As New BinaryReader(fStream)
        Dim strPostData() As Byte
        Dim sPostStream As Stream
        ' The whole file is held in memory before the upload starts.
        strPostData = br.ReadBytes(fStream.Length)

        Try
            sPostStream = client.OpenWrite(strURL, "POST")
            If sPostStream.CanWrite Then
                sPostStream.Write(strPostData, 0, strPostData.Length)
            Else
                MessageBox.Show(" Write file failed", "Upload File", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End If
        Catch ex As Exception
            MessageBox.Show("Upload file failure!", "Upload", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not sPostStream Is Nothing Then sPostStream.Close()
            fStream.Close()
            br.Close()
        End Try

        upLoadFile = "上传结束"

    End Function

    Public Sub getFileFromFTP(ByVal localFile As String, ByVal remoteFile As String)

        Dim ftpRequest As FtpWebRequest
        Dim theLocalStream As IO.FileStream = Nothing
        Dim ftpResponse As FtpWebResponse = Nothing
        Try

            ' The local file is created or truncated before the request, so a failed download
            ' leaves it empty or partial.
            theLocalStream = New IO.FileStream(localFile, System.IO.FileMode.Create)
            ftpRequest = CType(WebRequest.Create(New Uri(remoteFile)), FtpWebRequest)
            ftpRequest.Method = WebRequestMethods.Ftp.DownloadFile
            ftpRequest.UseBinary = True
            ftpRequest.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD")

            ftpResponse = CType(ftpRequest.GetResponse(), FtpWebResponse)
            Dim theStream As IO.Stream = ftpResponse.GetResponseStream()
            Dim bufferSize As Integer = 2048
            ' The array holds bufferSize + 1 bytes, but each read asks for at most bufferSize.
            Dim theBuffer As Byte() = New [Byte](bufferSize) {}
            Dim readCount As Integer = theStream.Read(theBuffer, 0, bufferSize)

            Do While readCount > 0
                theLocalStream.Write(theBuffer, 0, readCount)
                readCount = theStream.Read(theBuffer, 0, bufferSize)
            Loop
            theStream.Close()
            theLocalStream.Close()
            ftpResponse.Close()

        Catch ex As Exception
            If Not theLocalStream Is Nothing Then theLocalStream.Close()
            If Not ftpResponse Is Nothing Then ftpResponse.Close()
            MsgBox("Download Error --> " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The remote path is ftpURI followed directly by the file name, so ftpURI must end with a path
    ''' separator.
    ''' </summary>
    Public Function mUpload(ByVal ftpURI As String, ByVal filename As String) As String
        Dim UPFI As New FileInfo(filename) '设置要上传的文件
        Dim uriText As String = ftpURI & UPFI.Name
        Dim reqFtp As FtpWebRequest = CType(WebRequest.Create(New Uri(uriText)), FtpWebRequest)
        reqFtp.Credentials = New NetworkCredential("YOUR_FTP_USER", "YOUR_FTP_PASSWORD") '设置登录FTP的用户名和密码
        reqFtp.KeepAlive = False '操作完成后关闭服务器的连接
        reqFtp.Method = "STOR" '允许写入文件
        reqFtp.UseBinary = True '以2进制上传
        reqFtp.ContentLength = UPFI.Length
        Dim bufferLength As Integer = 2048
        Dim btArray(bufferLength) As Byte
        Dim contentLen As Integer
        ' The file is opened before the Try, so a missing or locked file throws out of the method
        ' instead of returning error text.
        Dim FS As FileStream = UPFI.OpenRead '把文件读成IO流 '上传
        Try
            Dim RS As System.IO.Stream = reqFtp.GetRequestStream
            contentLen = FS.Read(btArray, 0, bufferLength)
            While (contentLen <> 0)
                RS.Write(btArray, 0, contentLen)
                contentLen = FS.Read(btArray, 0, bufferLength)
            End While
            RS.Close()
            FS.Close()
            mUpload = "上传成功"
        Catch ex As Exception
            FS.Close()
            reqFtp.Abort()
            mUpload = "Upload Error --> " & ex.ToString()
        End Try
    End Function

    Public Function mUpload2(ByVal ftpURI As String, ByVal filename As String) As String
        Dim Strm2 As System.IO.Stream
        Dim FUI As System.Net.WebClient = New System.Net.WebClient
        Dim UPFI As FileInfo = New FileInfo(filename) '设置要上传的文件
        Dim uriText As String = ftpURI + UPFI.Name

        Strm2 = FUI.OpenWrite(ftpURI, "POST")

        Dim bufferLength As Integer = 2048
        Dim btArray(bufferLength) As Byte
        Dim FS As FileStream = UPFI.OpenRead '把文件读成IO流 '上传
        Try
            mUpload2 = "上传成功"
        Catch ex As Exception
            mUpload2 = "Upload Error --> " & ex.ToString()
        End Try
    End Function
End Class
