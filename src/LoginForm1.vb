' Signs a user in by posting the URL-encoded name and password to the login endpoint and splitting
' the semicolon-separated reply into the shared session globals. When Flag is 0 it then opens the
' main window, and otherwise it closes itself. Cancel ends the whole application.
Imports System.Web
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim objHttp = New HttpClass()
        Dim tmp_str = "name=" & HttpUtility.UrlEncode(UsernameTextBox.Text, System.Text.Encoding.UTF8) & "&password=" & HttpUtility.UrlEncode(PasswordTextBox.Text, System.Text.Encoding.UTF8) & "&function=login"
        Dim r_str As String = objHttp.http_post("http://api.translation.example/GetUser.php", tmp_str)
        ' SessionCode;UserId;UserName;UserLevel, or error text.
        Dim strs() As String = Split(r_str, ";")
        ' Any reply that does not split into exactly four fields, such as an error message, is
        ' shown as it is and leaves the globals untouched.
        If UBound(strs) <> 3 Then
            MsgBox(r_str)
            Exit Sub
        End If
        SessionCode = strs(0)
        UserId = strs(1)
        UserName = strs(2)
        UserLevel = strs(3)
        If Flag = 0 Then
            Dim F As New Form1()
            F.Show()
            ' Hidden rather than closed, because this form is the one Application.Run started, and
            ' closing it would end the program.
            Me.Hide()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ExitAPP()
    End Sub

End Class
