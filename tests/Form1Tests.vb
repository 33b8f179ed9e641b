''' <summary>
''' Drives Form1 the way a user would. Each test opens the main window signed in, clicks controls
''' through Click, and uses WaitFor until a list fills or a message-box text lands in Shown. What a
''' test submits (an order, an attachment or profile fields) is then looked for again in the records
''' list DLV, the member-centre fields or the paged tables. Any button that opens a file dialog is
''' answered with PickFile, so a test sets PickFile before clicking. The last test runs the program
''' as a separate mono process beside a tray and checks that exiting from the tray ends it.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Writes a small text file into the temp folder and returns its full path, ready to become
    ''' PickFile; the content repeats the name so the file can be told apart.
    ''' </summary>
    Function Attachment(ByVal name As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name)
        IO.File.WriteAllText(path, "attachment " & name)
        Return path
    End Function

    ' The order form loads the records into DLV as it opens; wait for that before going on.
    Sub OpenOrderForm(ByVal F As Form1)
        Click(F.InfoButton8)
        Assert.True(WaitFor(Function() F.DLV.Items.Count > 0))
    End Sub

    ''' <summary>
    ''' DLV is cleared first so the wait only succeeds once InfoButton2 has reloaded it; otherwise
    ''' rows left over from the order form would satisfy the condition at once.
    ''' </summary>
    Sub OpenRecords(ByVal F As Form1)
        F.DLV.Items.Clear()
        Click(F.InfoButton2)
        Assert.True(WaitFor(Function() F.DLV.Items.Count > 0))
    End Sub

    ''' <summary>
    ''' Waits for TextBox11 to be empty again, which these tests take as the sign that the
    ''' submission finished.
    ''' </summary>
    Sub SubmitOrder(ByVal F As Form1, ByVal text As String)
        F.TextBox11.Text = text
        Click(F.Button2)
        Assert.True(WaitFor(Function() F.TextBox11.Text = ""))
    End Sub

    <Fact>
    Public Sub UploadedAttachmentGoesWithTheOrderIntoTheRecords()
        Dim F = OpenMain()
        OpenOrderForm(F)
        ' Ticks make the name unique per run, so the record found below can only belong to this
        ' order.
        Dim name As String = "order" & Now.Ticks & ".txt"
        PickFile = Attachment(name)
        Click(F.Button8)
        ' Button8 opens the file dialog, which Answer fills with PickFile, and txtPath shows the
        ' chosen path; Button9 then uploads it.
        Assert.Equal(PickFile, F.txtPath.Text)
        Click(F.Button9)
        Assert.True(WaitFor(Function() Saw("上传成功")))
        SubmitOrder(F, "呼和浩特 大学")
        Assert.True(Saw("提交成功，需要5元"))
        OpenRecords(F)
        Dim found As ListViewItem
        ' Pages forward with Label3 until a row whose fourth column holds the file name appears,
        ' or until PPT2's two halves match, as in "3/3" on the last page.
        Do
            found = F.DLV.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.SubItems(3).Text = name)
            If found IsNot Nothing OrElse Split(F.PPT2.Text, "/")(0) = Split(F.PPT2.Text, "/")(1) Then Exit Do
            Click(F.Label3)
        Loop
        Assert.Equal("呼和浩特 大学", found.Text)
        Assert.Equal("待译", found.SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub SavedProfileShowsWhenTheMemberCentreOpensAgain()
        Dim F = OpenMain()
        Click(F.InfoButton9)
        Assert.True(WaitFor(Function() F.CuText2.Text = "demo" AndAlso F.CuText14.Text <> ""))
        Assert.Equal("demo123", F.CuText10.Text)
        Assert.Equal("demo123", F.CuText11.Text)
        ' The remainder keeps at most eight digits and changes from run to run, so the later check
        ' cannot pass on a value saved earlier.
        Dim qq As String = CStr(Now.Ticks Mod 100000000)
        F.CuText7.Text = qq
        F.CuText5.Text = "草原翻译社"
        F.CuText6.Text = "demo+" & qq & "@translation.example"
        Click(F.Button1)
        Assert.True(WaitFor(Function() Saw("资料修改成功")))
        ' Leaving for the order form and blanking the fields means the values seen after
        ' InfoButton9 can only come from the reload.
        Click(F.InfoButton8)
        F.CuText7.Text = ""
        F.CuText5.Text = ""
        Click(F.InfoButton9)
        Assert.True(WaitFor(Function() F.CuText7.Text = qq AndAlso F.CuText5.Text = "草原翻译社"))
        Assert.Equal("demo+" & qq & "@translation.example", F.CuText6.Text)
    End Sub

    <Fact>
    Public Sub RecordsPageForwardAndBack()
        Dim F = OpenMain()
        OpenOrderForm(F)
        ' Ten new orders push the records past one page, so Label3 has a page to move to.
        For i As Integer = 1 To 10
            SubmitOrder(F, "订单" & i)
        Next
        ' The member centre lists finished orders only; the records list all of them again.
        Click(F.InfoButton9)
        Assert.True(WaitFor(Function() F.LV.Items.Count > 0))
        OpenRecords(F)
        Assert.Equal(10, F.DLV.Items.Count)
        ' PPT2 reads "page/total"; only the total is taken from the screen, e.g. "1/4" gives "4",
        ' and the page half is what gets asserted.
        Dim total As String = Split(F.PPT2.Text, "/")(1)
        Assert.Equal("1/" & total, F.PPT2.Text)
        Assert.Equal("欢迎使用翻译服务", F.DLV.Items(0).Text)
        Click(F.Label3)
        Assert.Equal("2/" & total, F.PPT2.Text)
        Assert.NotEqual("欢迎使用翻译服务", F.DLV.Items(0).Text)
        Click(F.Label2)
        Assert.Equal("1/" & total, F.PPT2.Text)
        Assert.Equal("欢迎使用翻译服务", F.DLV.Items(0).Text)
    End Sub

    <Fact>
    Public Sub RechargeAndConsumptionTablesPageBackAndForth()
        Dim F = OpenMain()
        OpenOrderForm(F)
        For i As Integer = 1 To 3
            SubmitOrder(F, "消费" & i)
        Next
        Click(F.InfoButton9)
        ' The member centre first shows the recharge table in PPT3 and the LBLR labels, expected
        ' here to span exactly two pages.
        Assert.True(WaitFor(Function() F.PPT3.Text = "1/2" AndAlso F.LBLR11.Text = "2026-11-01" AndAlso F.LV.Items.Count > 0))
        Click(F.NextLabel2)
        Assert.Equal("2/2", F.PPT3.Text)
        Assert.Equal("2026-12-12", F.LBLR11.Text)
        ' The second row on page two is empty, so that page holds a single record.
        Assert.Equal("", F.LBLR21.Text)
        Click(F.PreLabel2)
        Assert.Equal("1/2", F.PPT3.Text)
        Assert.Equal("2026-11-01", F.LBLR11.Text)
        ' CuR2 switches the same labels to the consumption table, which starts again at page 1
        ' with its own total.
        Click(F.CuR2)
        Dim total As String = Split(F.PPT3.Text, "/")(1)
        Assert.Equal("1/" & total, F.PPT3.Text)
        Assert.Equal("文件翻译 ", F.LBLR11.Text)
        Click(F.NextLabel2)
        Assert.Equal("2/" & total, F.PPT3.Text)
        Assert.NotEqual("文件翻译 ", F.LBLR11.Text)
        Click(F.PreLabel2)
        Assert.Equal("1/" & total, F.PPT3.Text)
        Assert.Equal("文件翻译 ", F.LBLR11.Text)
    End Sub

    <Fact>
    Public Sub AttachmentMustHaveAListedExtension()
        Dim F = OpenMain()
        OpenOrderForm(F)
        ' The .exe must be refused, leaving txtPath empty and showing the allowed list from
        ' StrFix; the upper-case .JPG passing afterwards shows the check ignores case.
        PickFile = Attachment("tool.exe")
        Click(F.Button8)
        Assert.Equal("", F.txtPath.Text)
        Assert.True(WaitFor(Function() Saw("只能上传以下类型的文件:" & StrFix)))
        PickFile = Attachment("Scan.JPG")
        Click(F.Button8)
        Assert.Equal(PickFile, F.txtPath.Text)
    End Sub

    <Fact>
    Public Sub OnlyAFinishedRecordSavesItsResultFile()
        Dim F = OpenMain()
        OpenRecords(F)
        ' The file is not created here, so its existence afterwards proves the click saved it.
        PickFile = IO.Path.Combine(IO.Path.GetTempPath(), "saved" & Now.Ticks & ".txt")
        ' Row 1 is expected to be unfinished and must write nothing, while row 0 is finished and
        ' saves its result through the save dialog to PickFile.
        F.DLV.Items(1).Selected = True
        Click(F.DLV)
        Assert.False(IO.File.Exists(PickFile))
        F.DLV.Items(1).Selected = False
        F.DLV.Items(0).Selected = True
        Click(F.DLV)
        Assert.StartsWith("Translation result", IO.File.ReadAllText(PickFile))
    End Sub

    ' With a system tray there, Mono's end of the program ran the shown tray icon's finalizer, which hung or crashed.
    <Fact>
    Public Sub ExitFromTheTrayMenuEndsTheProgramWhileATrayIsThere()
        ' The one-second sleep gives trayer time to provide the tray before the program shows its
        ' icon.
        Dim tray = Process.Start("trayer", "--edge bottom --align right")
        Threading.Thread.Sleep(1000)
        ' CodeBase, as xunit loads a shadow copy of this assembly, away from the program's.
        Dim app = Process.Start("mono", """" & New Uri(GetType(UI).Assembly.CodeBase).LocalPath & """")
        ' A hang is cut off after 20 seconds and fails the test, as does a crash's nonzero exit
        ' code.
        Dim ended As Boolean = app.WaitForExit(20000)
        If Not ended Then app.Kill()
        tray.Kill()
        Assert.True(ended AndAlso app.ExitCode = 0)
    End Sub

End Class
