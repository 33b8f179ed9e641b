Imports System.Reflection
Imports System.Threading

' Drives the forms as a user does, under Xvfb. A timer on the test's thread answers each message
' box that opens, on any thread, recording its text in Shown, and gives each file dialog PickFile,
' so that no test waits on one. The names it reads are those of Mono's System.Windows.Forms.
' While a message box is open on a worker thread, Mono hands the test thread's forms messages from
' that thread, and at times one throws inside Mono (in Control.CreateControl). With no handler for
' it, Mono then closes every form, the running test's too; the tests print it, and their checks decide.
Module UI
    Public Shown As New List(Of String)
    Public PickFile As String
    Dim Answered As New HashSet(Of Form)
    Dim DialogSeen As New Dictionary(Of Form, Date)
    Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Signs in to the stand-in's account through LoginForm1, as a re-login from Form1 does.
    Function SignIn() As LoginForm1
        Flag = 1
        Dim LF As New LoginForm1()
        LF.Show()
        LF.UsernameTextBox.Text = "demo"
        LF.PasswordTextBox.Text = "demo123"
        LF.OK.PerformClick()
        Return LF
    End Function

    ' Signs in and opens the main window, as OK does at the program's start.
    Function OpenMain() As Form1
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        RemoveHandler Application.ThreadException, AddressOf Print
        AddHandler Application.ThreadException, AddressOf Print
        SignIn()
        SyncLock Shown
            Shown.Clear()
        End SyncLock
        Dim answerer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler answerer.Tick, AddressOf Answer
        answerer.Start()
        Dim F As New Form1()
        F.Show()
        Return F
    End Function

    ' Run as its own process by the exit test: opens the main window and exits from the tray menu.
    Sub Main()
        Dim F = OpenMain()
        Dim shown As Date = Now
        WaitFor(Function() Now > shown.AddSeconds(2))
        F.ToolStripMenuItem3.PerformClick()
    End Sub

    Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' Runs the UI until cond holds; False after 30 seconds.
    Function WaitFor(ByVal cond As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(30)
        While Now < until
            Application.DoEvents()
            If cond() Then Return True
            Thread.Sleep(20)
        End While
        Return False
    End Function

    Function Saw(ByVal text As String) As Boolean
        SyncLock Shown
            Return Shown.Contains(text)
        End SyncLock
    End Function

    Sub Print(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        Console.Error.WriteLine(e.Exception)
    End Sub

    Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        SyncLock Shown
            Try
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible AndAlso Answered.Add(f) Then
                        Shown.Add(f.GetType.GetField("msgbox_text", Hidden).GetValue(f))
                        f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                    ElseIf f.GetType.Name = "DialogForm" AndAlso Not f.Visible Then
                        DialogSeen.Remove(f)
                    ElseIf f.GetType.Name = "DialogForm" AndAlso Not DialogSeen.ContainsKey(f) Then
                        DialogSeen(f) = Now
                    ElseIf f.GetType.Name = "DialogForm" AndAlso Now > DialogSeen(f).AddSeconds(1) Then
                        ' A file dialog answered while it still fills its view deadlocks in Mono.
                        DialogSeen.Remove(f)
                        Dim d As Object = f.GetType.GetField("owner", Hidden).GetValue(f)
                        CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(d), ComboBox).Text = PickFile
                        CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(d), Button).PerformClick()
                    End If
                Next
            Catch ex As Exception
                ' Forms open and close on other threads meanwhile; the next tick looks again.
            End Try
        End SyncLock
    End Sub
End Module
