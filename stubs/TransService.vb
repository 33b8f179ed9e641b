' Stand-in for the translation service, which can't be had here: GetUser.php, PostTrans.php, the
' News.php and UseHelp.php pages and home.png, on port 80 for every host name. Its state lives in
' memory, seeded with one account (demo / demo123), a few recharge records and two orders.
Imports System.Net
Imports System.Web
Imports System.Text

Module TransService

    Class Account
        Public Id, Login, Password, Level, Name, Dw, Email, QQ, Tel, Zj, Add, Rate As String
        Public Orders As New ArrayList      ' String(6): text, status, file, type, remark, date, price
        Public Recharges As New ArrayList   ' String(2): date, way, amount
    End Class

    Dim Accounts As New ArrayList
    Dim Sessions As New Dictionary(Of String, Account)
    Dim Words As New Dictionary(Of String, String)

    Sub Main()
        Dim a As New Account With {.Id = "1001", .Login = "demo", .Password = "demo123", .Level = "1", .Name = "巴特尔", .Dw = "呼和浩特翻译社", .Email = "demo@translation.example", .QQ = "10000001", .Tel = "13800000000", .Zj = "150100199001010011", .Add = "呼和浩特市新城区", .Rate = "5"}
        a.Recharges.Add(New String() {"2026-11-01", "支付宝", "100"})
        a.Recharges.Add(New String() {"2026-11-15", "银行转账", "50"})
        a.Recharges.Add(New String() {"2026-12-01", "支付宝", "30"})
        a.Recharges.Add(New String() {"2026-12-05", "微信", "20"})
        a.Recharges.Add(New String() {"2026-12-12", "支付宝", "40"})
        a.Orders.Add(New String() {"欢迎使用翻译服务", "1", "result1.txt", "文件翻译 ", "请尽快", "2026-12-01", "10元"})
        a.Orders.Add(New String() {"呼和浩特市人民政府", "0", "", "牌匾内容 ", "", "2026-12-10", "5元"})
        Accounts.Add(a)
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "words.txt"), Encoding.UTF8)
            Dim kv() As String = Split(line, vbTab)
            If UBound(kv) = 1 Then Words(kv(0)) = kv(1)
        Next

        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:80/")
        listener.Start()
        Console.WriteLine("TransService listening")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Handle(ctx)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Sub Handle(ByVal ctx As HttpListenerContext)
        Dim path As String = ctx.Request.Url.AbsolutePath
        Dim body As String = New IO.StreamReader(ctx.Request.InputStream, Encoding.UTF8).ReadToEnd()
        Dim form = HttpUtility.ParseQueryString(If(body = "", ctx.Request.Url.Query.TrimStart("?"c), body), Encoding.UTF8)
        Console.WriteLine(ctx.Request.HttpMethod & " " & path & " " & body)
        Select Case path
            Case "/GetUser.php"
                Reply(ctx, GetUser(form), "text/plain")
            Case "/PostTrans.php"
                Reply(ctx, PostTrans(form("text"), form("type")), "text/html")
            Case "/News.php", "/UseHelp.php"
                Reply(ctx, Page(path), "text/html")
            Case "/home.png"
                Dim bmp As New Bitmap(400, 260)
                Dim g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.SteelBlue)
                g.DrawString(ctx.Request.Url.Host & path, New Font(FontFamily.GenericSansSerif, 20), Brushes.White, 20, 110)
                ctx.Response.ContentType = "image/png"
                bmp.Save(ctx.Response.OutputStream, Imaging.ImageFormat.Png)
            Case Else
                ctx.Response.StatusCode = 404
        End Select
    End Sub

    Sub Reply(ByVal ctx As HttpListenerContext, ByVal text As String, ByVal type As String)
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(text)
        ctx.Response.ContentType = type & "; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    ' Commas and "@" hold the record layout, so stored values give them up.
    Function Field(ByVal s As String) As String
        Return Replace(Replace(If(s, ""), ",", "，"), "@", "＠")
    End Function

    ' 5 yuan for each 20 characters, counted with the order form's own RCRegex.
    Function Price(ByVal text As String) As Integer
        Dim n As Integer = New RCRegex().GetLength(text)
        Return If(n > 0, ((n - 1) \ 20 + 1) * 5, 0)
    End Function

    Function Balance(ByVal a As Account) As Double
        Dim total As Double = 0
        For Each r As String() In a.Recharges
            total += Val(r(2))
        Next
        For Each o As String() In a.Orders
            total -= Val(Replace(o(6), "元", ""))
        Next
        Return total
    End Function

    Function GetUser(ByVal form As Specialized.NameValueCollection) As String
        If form("function") = "login" Then
            For Each a As Account In Accounts
                If a.Login = form("name") AndAlso a.Password = form("password") Then
                    Dim code As String = Guid.NewGuid().ToString("N")
                    Sessions(code) = a
                    Return code & ";" & a.Id & ";" & a.Login & ";" & a.Level
                End If
            Next
            Return "用户名或密码错误"
        End If
        If form("Marked") Is Nothing OrElse Not Sessions.ContainsKey(form("Marked")) Then Return "登录已失效，请重新登录"
        Dim acc As Account = Sessions(form("Marked"))
        Dim sb As New StringBuilder
        Select Case form("function")
            Case "get"
                Return String.Join(";", New String() {acc.Id, acc.Login, acc.Level, acc.Name, acc.Dw, acc.Email, acc.QQ, acc.Tel, acc.Zj, acc.Password, acc.Password, acc.Add, CStr(Balance(acc)), acc.Name, acc.Rate})
            Case "set"
                acc.Name = form("name") : acc.Dw = form("Dw") : acc.Email = form("email") : acc.QQ = form("qq")
                acc.Tel = form("tel") : acc.Zj = form("Zj") : acc.Add = form("Add")
                If form("password") <> "" Then acc.Password = form("password")
                Return "资料修改成功"
            Case "translate"
                Dim cost As Integer = Price(form("text"))
                acc.Orders.Add(New String() {Field(form("text")), "0", Field(form("PreUrl")), Field(form("Type")), Field(form("Remark")), Format(Now, "yyyy-MM-dd"), cost & "元"})
                Return "提交成功，需要" & cost & "元"
            Case "getrecordtrans"
                For Each o As String() In acc.Orders
                    sb.Append(String.Join(",", o) & "@")
                Next
            Case "getrecordmoney"
                Dim total As Double = 0
                For Each r As String() In acc.Recharges
                    total += Val(r(2))
                    sb.Append(r(0) & "," & r(1) & "," & r(2) & "," & total & "@")
                Next
            Case Else
                Return "未知的请求"
        End Select
        Return sb.ToString
    End Function

    ' Longest entries of words.txt first; text that the list doesn't hold stays as it is.
    Function Translate(ByVal text As String) As String
        Dim pieces As New List(Of String)
        Dim rest As String = ""
        Dim i As Integer = 0
        While i < text.Length
            Dim found As String = Nothing
            For Each k As String In Words.Keys
                If String.CompareOrdinal(text, i, k, 0, k.Length) = 0 AndAlso (found Is Nothing OrElse k.Length > found.Length) Then found = k
            Next
            If found Is Nothing Then
                rest &= text(i)
                i += 1
            Else
                If rest.Trim <> "" Then pieces.Add(rest.Trim)
                rest = ""
                pieces.Add(Words(found))
                i += found.Length
            End If
        End While
        If rest.Trim <> "" Then pieces.Add(rest.Trim)
        Return String.Join(" ", pieces)
    End Function

    Function PostTrans(ByVal text As String, ByVal type As String) As String
        text = If(text, "").Trim
        Select Case type
            Case "words"
                Dim similar As New List(Of String)
                For Each k As String In Words.Keys
                    If text <> "" AndAlso k <> text AndAlso (k.Contains(text) OrElse text.Contains(k)) Then similar.Add(k)
                Next
                similar.Add(Translate(text))
                Return String.Join(";", similar)
            Case "yinzhang", "paibian", "diming", "renming"
                Return "翻译结果如下" & Translate(text)
            Case Else
                Return Translate(text)
        End Select
    End Function

    Function Page(ByVal path As String) As String
        Dim title As String = If(path = "/News.php", "新闻", "使用帮助")
        Dim text As String = If(path = "/News.php", "翻译服务共收到 " & Sessions.Count & " 次登录。", "登录后在左侧选择翻译种类，输入内容后点击翻译。")
        Return "<html><head><meta charset=""utf-8""><title>" & title & "</title></head><body><h2>" & title & "</h2><p>" & text & "</p><p>" & Format(Now, "yyyy-MM-dd HH:mm") & "</p></body></html>"
    End Function

End Module
