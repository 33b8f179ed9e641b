' Sets up the main window and reacts to the user. On load it adds a drop shadow, gathers fourteen
' text controls into CuList in a fixed order, configures list views and starts an image download.
' Mouse handlers drag the window by keeping the offset of the initial click. GetUserInfo posts the
' session code, splits the semicolon-separated reply, and writes each field into the CuList
' control at the same index through SetObjectText, which moves onto the UI thread when needed.
' Hover handlers swap button images and colours, and the top buttons minimize, hide, open a menu
' or reuse another button's click.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NewLabel6 As System.Windows.Forms.PictureBox
    Friend WithEvents NewLabel3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Line As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents UploadPic As System.Windows.Forms.PictureBox
    Friend WithEvents txtPath As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents DLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents PPT2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ORs the drop-shadow bit into the existing window class style so the other class style
        ' bits are kept. Class styles apply to every window of that class, not only this form.
        SetClassLong(Me.Handle, GCL_STYLE, (GetClassLong(Me.Handle, GCL_STYLE) Or CS_DROPSHADOW))
        ' The order of these adds is the contract with GetUserInfo, which writes reply field j
        ' into CuList(j). CuText1 receives field 0 and CuText14 receives field 13.
        CuList.Add(CuText1)
        CuList.Add(CuText2)
        CuList.Add(CuText3)
        CuList.Add(CuText4)
        CuList.Add(CuText5)
        CuList.Add(CuText6)
        CuList.Add(CuText7)
        CuList.Add(CuText8)
        CuList.Add(CuText9)
        CuList.Add(CuText10)
        CuList.Add(CuText11)
        CuList.Add(CuText12)
        CuList.Add(CuText13)
        CuList.Add(CuText14)
        ' Needs ComboBox1 to hold at least one item. On an empty list, index 0 throws
        ' ArgumentOutOfRangeException.
        ComboBox1.SelectedIndex = 0
        ' Without this, a later CancelAsync on BGW5 throws InvalidOperationException instead of
        ' flagging cancellation.
        BGW5.WorkerSupportsCancellation = True
        DLV.FullRowSelect = True
        ALV.FullRowSelect = True
        LV.FullRowSelect = True
        HomePicture.SizeMode = PictureBoxSizeMode.StretchImage
        ' LoadAsync returns at once, so the form finishes loading and the picture appears when the
        ' download completes.
        HomePicture.LoadAsync("http://app.example/home.png")
        CurDate = Now
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        bFormDragging = True
        ' Stored in client coordinates so that MouseMove can keep the same point of the form under
        ' the cursor.
        oPointClicked = New Point(e.X, e.Y)
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If bFormDragging Then
            Dim s As Point = PointToScreen(New Point(e.X, e.Y))
            ' Subtracts the click offset plus the caption and border heights. Example: click at
            ' (10,5), pointer now at screen (300,200), caption 23 and border 1. The new location
            ' is (290,171).
            s.Offset(oPointClicked.X * -1, (oPointClicked.Y + SystemInformation.CaptionHeight + SystemInformation.BorderSize.Height) * -1)
            Me.Location = s
        End If
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        bFormDragging = False
    End Sub

    Private Sub GetUserInfo()
        Dim h As New HttpClass
        ' The request sends SessionCode as Marked with function=get. The call sits outside the
        ' Try, so any exception it raises reaches the caller rather than the message box.
        Dim Parr As String = h.http_post("http://app.example/GetUser.php", "Marked=" & SessionCode & "&function=get")

        Try
            ' VB Split on an empty reply yields one empty element. CuText1 and UserRate then both
            ' receive an empty string.
            Dim DArr() As String = Split(Parr, ";")
            For j As Integer = 0 To UBound(DArr)
                ' Fields beyond the fourteenth are not shown. A shorter reply leaves the remaining
                ' controls with their old text.
                If j < CuList.Count Then
                    SetObjectText(DArr(j), CuList.Item(j))
                End If
            Next
            ' The last field is both shown (if its index is below 14) and kept as UserRate. With
            ' fifteen fields, field 14 goes only to UserRate. Failures in this block surface as a
            ' message box.
            UserRate = DArr(UBound(DArr))
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' showObject is late-bound, so InvokeRequired and Text are resolved at run time. It must be an
    ''' object exposing both members, such as a control.
    ''' </summary>
    Private Sub SetObjectText(ByVal [text] As String, ByVal showObject As Object)
        If showObject.InvokeRequired Then
            Dim d As New SetObjectCallback(AddressOf SetObjectText)
            ' Blocks until the UI thread re-enters this method, where InvokeRequired is false and
            ' the Else branch sets the text.
            Me.Invoke(d, New Object() {[text], showObject})
        Else
            showObject.Text = [text]
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ExitAPP()
    End Sub

    Public Sub SetButtonBackground(ByVal b As PictureBox)
        ' Each InfoButton name maps to its own hover image. Any other name leaves the background
        ' unchanged.
        If b.Name = "InfoButton1" Then
            b.BackgroundImage = My.Resources.gong2
        ElseIf b.Name = "InfoButton2" Then
            b.BackgroundImage = My.Resources.ji2
        ElseIf b.Name = "InfoButton3" Then
            b.BackgroundImage = My.Resources.muen3
        ElseIf b.Name = "InfoButton4" Then
            b.BackgroundImage = My.Resources.muen4
        ElseIf b.Name = "InfoButton5" Then
            b.BackgroundImage = My.Resources.muen5
        ElseIf b.Name = "InfoButton6" Then
            b.BackgroundImage = My.Resources.muen6
        ElseIf b.Name = "InfoButton7" Then
            b.BackgroundImage = My.Resources.muen7
        ElseIf b.Name = "InfoButton8" Then
            b.BackgroundImage = My.Resources.muen8
        ElseIf b.Name = "InfoButton9" Then
            b.BackgroundImage = My.Resources.muen9
        ElseIf b.Name = "InfoButton10" Then
            b.BackgroundImage = My.Resources.muen10
        End If
    End Sub

    Private Sub ButtonSet_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoButton1.MouseEnter, InfoButton2.MouseEnter, InfoButton3.MouseEnter, InfoButton4.MouseEnter, InfoButton5.MouseEnter, InfoButton6.MouseEnter, InfoButton7.MouseEnter, InfoButton8.MouseEnter, InfoButton9.MouseEnter, InfoButton10.MouseEnter
        SetButtonBackground(CType(sender, PictureBox))
    End Sub

    Private Sub ButtonSet_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoButton1.MouseLeave, InfoButton2.MouseLeave, InfoButton3.MouseLeave, InfoButton4.MouseLeave, InfoButton5.MouseLeave, InfoButton6.MouseLeave, InfoButton7.MouseLeave, InfoButton8.MouseLeave, InfoButton9.MouseLeave, InfoButton10.MouseLeave
        Dim b As PictureBox = CType(sender, PictureBox)
        ' Clearing the image on leave undoes SetButtonBackground, so only the hovered button shows
        ' an image.
        b.BackgroundImage = Nothing
    End Sub

    Private Sub InfoTop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoTop1.Click
        ' Runs InfoButton9's click handler with InfoButton9 as sender, so that handler behaves as
        ' if the button itself was clicked.
        ButtonSet_Click(InfoButton9, e)
    End Sub

    Private Sub InfoTop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoTop2.Click
        ' The menu opens at the button's bottom-left corner, directly below it.
        ContextMenuStrip2.Show(InfoTop2, New Point(0, InfoTop2.Height))
    End Sub

    Private Sub InfoTop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoTop3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub InfoTop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoTop4.Click
        ' Hides to the tray icon, whose menu shows the window again or exits.
        Me.Hide()
    End Sub

    Private Sub InfoTop_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoTop1.MouseEnter, InfoTop2.MouseEnter, InfoTop3.MouseEnter, InfoTop4.MouseEnter
        ' The cast throws InvalidCastException if one of these handlers is ever attached to a
        ' control that is not a Button.
        CType(sender, Button).BackColor = Color.SteelBlue
    End Sub

    Private Sub InfoTop_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoTop1.MouseLeave, InfoTop2.MouseLeave, InfoTop3.MouseLeave, InfoTop4.MouseLeave
        ' Transparent lets the parent's background show again once the pointer leaves.
        CType(sender, Button).BackColor = Color.Transparent
    End Sub

End Class
