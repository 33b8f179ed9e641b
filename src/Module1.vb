' Shared helpers for a WinForms client: module-wide session and user fields, decoders and layout
' routines. The decoders split server strings into records ended by "@" with comma-separated
' fields, building an ArrayList of ArrayLists, and some also add one column into a ByRef running
' total. MatchListToController writes such nested lists into controls named by grid position. The
' two word-wrap routines join lines with CrLf, the separator DrawStringInContext splits on to draw
' each line as a vertical column. Parse errors are shown in a message box, and whatever was built
' before the error is still returned.
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports System.Drawing.Text


Module Module1


    Public Flag As Integer = 0
    ''' <summary>
    ''' Module-wide state readable and writable from any form; nothing in this module assigns these
    ''' user and session values.
    ''' </summary>
    Public SessionCode As String
    Public UserId As String
    Public UserName As String
    Public UserRate As String
    Public UserLevel As String
    ''' <summary>
    ''' Win32 class-style access: reading with GCL_STYLE and writing back with CS_DROPSHADOW ORed in
    ''' changes the style of the window class, so every window of that class is affected.
    ''' </summary>
    Public Declare Function SetClassLong Lib "user32" Alias "SetClassLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Public Declare Function GetClassLong Lib "user32" Alias "GetClassLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Public Const CS_DROPSHADOW = &H20000
    Public Const GCL_STYLE = (-26)
    Public bResult As Boolean
    Public Delegate Sub SetObjectCallback(ByVal [text] As String, ByVal showObject As Object)



    Public ftpPath As String = "ftp://fy.translation.example/wwwroot/Upload/user/"
    ''' <summary>
    ''' Allowed extensions, comma-separated, lowercase and without dots, which is the form
    ''' GetFixFromPath returns.
    ''' </summary>
    Public StrFix As String = "gif,jpg,jpeg,png,bmp,doc,docx,xls,xlsx,ppt,htm,html,txt,zip,rar,gz,bz2"
    Public StrFileName As String
    ''' <summary>
    ''' Example: "a,b@c,d@" gives [[a,b],[c,d]]; an empty string gives an empty list.
    ''' </summary>
    Public Function DecodeRecord(ByVal str As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim strs2() As String
        Dim i As Integer
        Dim j As Integer
        strs = Split(str, "@")
        Try
            ' Stopping one short skips the text after the last "@", so input without a trailing
            ' "@" loses its final record.
            For i = 0 To UBound(strs) - 1
                Dim arrs2 As New ArrayList
                strs2 = Split(strs(i), ",")
                For j = 0 To UBound(strs2)
                    arrs2.Add(strs2(j))
                Next
                arrs.Add(arrs2)
            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try

        Return arrs
    End Function

    ''' <summary>
    ''' Unlike the "@" decoders, every segment is kept, so a trailing ";" adds an empty final item.
    ''' </summary>
    Public Function DecodeLike(ByVal str As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim i As Integer
        Try

            strs = Split(str, ";")
            For i = 0 To UBound(strs)

                arrs.Add(strs(i))

            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try

        Return arrs
    End Function
    ''' <summary>
    ''' Same record parsing as DecodeRecord, and each record's third field is also added into total,
    ''' which keeps counting from its incoming value.
    ''' </summary>
    Public Function DecodeChongZhi(ByVal str As String, ByRef total As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim strs2() As String
        Dim i As Integer
        Dim j As Integer



        strs = Split(str, "@")
        Try

            For i = 0 To UBound(strs) - 1
                Dim arrs2 As New ArrayList

                strs2 = Split(strs(i), ",")
                For j = 0 To UBound(strs2)
                    arrs2.Add(strs2(j))
                    If j = 2 Then
                        ' Val reads the leading number and yields 0 for empty or non-numeric text,
                        ' so "" plus "10" and "5" ends as "15".
                        total = CType(Val(total) + Val(strs2(j)), String)
                    End If

                Next
                arrs.Add(arrs2)
            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try

        Return arrs
    End Function
    ''' <summary>
    ''' Each cell goes to the control named ControlName followed by the 1-based row and column
    ''' numbers, searched only among ControlParent's direct children.
    ''' </summary>
    Public Sub MatchListToController(ByVal arrs As ArrayList, ByVal ControlName As String, ByVal ControlParent As Control)
        Dim arrsChild As ArrayList
        Dim asstr As String
        Dim cText As New Control
        Dim i As Integer
        Dim j As Integer
        Try
            For i = 1 To arrs.Count
                arrsChild = arrs.Item(i - 1)
                For j = 1 To arrsChild.Count
                    ' With ControlName "txt", row 2, column 3 this is "txt23".
                    asstr = ControlName & i & j
                    cText = ControlParent.Controls.Item(asstr)

                    ' A name with no matching control is skipped silently, so lists longer than
                    ' the grid are only partly shown.
                    If Not cText Is Nothing Then
                        cText.Text = arrsChild.Item(j - 1)

                    End If

                Next

            Next
        Catch ex As Exception
            MsgBox("文本错误:" & cText.Name & " ;" & ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Keeps only the first four fields of each "@"-ended record.
    ''' </summary>
    Public Function DecodeTrans(ByVal str As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim strs2() As String
        Dim i As Integer
        Dim j As Integer
        strs = Split(str, "@")
        Try
            For i = 0 To UBound(strs) - 1
                Dim arrs2 As New ArrayList
                strs2 = Split(strs(i), ",")
                ' A record with fewer than four fields throws here, and the caught error leaves
                ' only the records before it.
                For j = 0 To 3
                    arrs2.Add(strs2(j))
                Next
                arrs.Add(arrs2)
            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try

        Return arrs
    End Function

    ''' <summary>
    ''' Keeps just the records whose second field is exactly "1", copying their first four fields.
    ''' </summary>
    Public Function DecodeFinishTrans(ByVal str As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim strs2() As String
        Dim i As Integer
        Dim j As Integer
        strs = Split(str, "@")
        Try
            For i = 0 To UBound(strs) - 1

                strs2 = Split(strs(i), ",")
                If strs2(1) = "1" Then

                    Dim arrs2 As New ArrayList

                    For j = 0 To 2

                        arrs2.Add(strs2(j))

                    Next
                    arrs2.Add(strs2(3))
                    arrs.Add(arrs2)
                End If

            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try
        Return arrs
    End Function


    ''' <summary>
    ''' Overload that drops the first three fields, so each list starts at the original fourth
    ''' field.
    ''' </summary>
    Public Function DecodeTrans(ByVal str As String, ByRef total As String) As ArrayList
        Dim arrs As New ArrayList
        Dim strs() As String
        Dim strs2() As String
        Dim i As Integer
        Dim j As Integer
        strs = Split(str, "@")
        Try
            For i = 0 To UBound(strs) - 1
                Dim arrs2 As New ArrayList
                strs2 = Split(strs(i), ",")
                For j = 3 To UBound(strs2)
                    arrs2.Add(strs2(j))
                    If j = 6 Then
                        ' Index 6 is the fourth kept item; the 元 unit is stripped first, so "30元"
                        ' adds 30.
                        total = CType(Val(total) + Val(Replace(strs2(j), "元", "")), String)
                    End If


                Next
                arrs.Add(arrs2)
            Next

        Catch ex As Exception
            MsgBox("解释失败 " & ex.ToString)

        End Try

        Return arrs
    End Function
    ''' <summary>
    ''' Wraps at spaces to lines of about length characters, each followed by CrLf. Example with
    ''' length 5: "aaa bbb ccc" becomes "aaa", " bbb", " ccc". Null gives "", and a string shorter
    ''' than length comes back unchanged without CrLf.
    ''' </summary>
    Public Function DecodeSer2(ByVal Str As String, ByVal length As Integer) As String
        Dim i As Integer
        Dim StrOutput As String = ""
        Dim StrNew As String
        Dim curLoc As Long
        Dim lastLoc As Integer
        If IsNothing(Str) Then Return ""
        If Str.Length < length Then Return Str
        ' A single pass, so three spaces become two.
        StrNew = Replace(Str, "  ", " ")
        curLoc = length
        lastLoc = 0
        For i = 1 To 999
            ' The rest fits on one line.
            If curLoc + 1 >= StrNew.Length Then
                StrOutput = StrOutput & Mid(StrNew, lastLoc + 1) & vbCrLf
                Exit For
            End If
            ' Break exactly at a space, or take one extra character when the space follows,
            ' otherwise back up to the last earlier space.
            If StrNew(curLoc) = " " Then
                StrOutput = StrOutput & Mid(StrNew, lastLoc + 1, length) & vbCrLf
            ElseIf StrNew(curLoc + 1) = " " Then
                StrOutput = StrOutput & Mid(StrNew, lastLoc + 1, length + 1) & vbCrLf
                curLoc = curLoc + 1
            Else
                curLoc = findForwardSpace2(StrNew, curLoc)
                ' A word longer than the line is cut at the line's end.
                If curLoc <= lastLoc Then curLoc = lastLoc + length
                StrOutput = StrOutput & Mid(StrNew, lastLoc + 1, curLoc - lastLoc) & vbCrLf
            End If
            If curLoc = -1 Then Exit For
            ' curLoc sits on the break space, so each later line begins with that space.
            lastLoc = curLoc
            curLoc = curLoc + length
        Next
        Return StrOutput
    End Function
    ''' <summary>
    ''' Returns the index of a space at or before CurLoc, 0 when none is found, or -1 when CurLoc is
    ''' past the end.
    ''' </summary>
    Public Function findForwardSpace2(ByRef Str As String, ByVal CurLoc As Long) As Long
        Try
            If CurLoc >= Str.Length Then Return -1
            ' Walks back from CurLoc to the nearest space at or before it, or to the start.
            While CurLoc > 0 AndAlso Str(CurLoc) <> " "
                CurLoc = CurLoc - 1
            End While
            Return CurLoc
        Catch ex As Exception
            findForwardSpace2 = -1
            MsgBox(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Second wrapper whose lines keep their trailing space. Example with length 5: "aaa bbb ccc"
    ''' gives "aaa ", "bbb ", "ccc", each followed by CrLf.
    ''' </summary>
    Public Function DecodeSer(ByVal Str As String, ByVal length As Integer) As String
        Dim i As Integer
        Dim StrOutput As String = ""
        Dim StrNew As String
        Dim curIdx As Long = 0
        Dim curLoc As Long

        If IsNothing(Str) Then Return ""
        If Str.Length < length Then Return Str
        StrNew = Replace(Str, "  ", " ")
        For i = 1 To 999

            ' The window is length-1 characters, and the result is a character count, not an
            ' index.
            curLoc = findForwardSpace(StrNew, curIdx, length - 1)
            If curLoc = -1 Then Exit For
            StrOutput = StrOutput & StrNew.Substring(curIdx, curLoc) & vbCrLf
            curIdx = curIdx + curLoc
        Next
        Return StrOutput
    End Function

    ''' <summary>
    ''' Returns how many characters from iStart make the next line: up to and including the last
    ''' space in the window, the full window when it holds no space, the whole remainder when it
    ''' fits, or -1 past the end.
    ''' </summary>
    Public Function findForwardSpace(ByVal Str As String, ByVal iStart As Long, ByVal length As Long) As Long
        Dim bDrop As Boolean
        Dim length1 As Integer
        Try
            If iStart >= Str.Length Then Return -1
            ' The remainder fits, so it is taken whole without searching for a space.
            If iStart + length > Str.Length Then
                length1 = Str.Length - iStart
                bDrop = True
            Else
                length1 = length
                bDrop = False
            End If

            If bDrop = False Then

                While length1 > 0 AndAlso Str(iStart + length1 - 1) <> " "
                    length1 = length1 - 1
                End While
                ' A word longer than the window is cut at the window's end.
                If length1 = 0 Then length1 = length

            End If
            Return length1
        Catch
            Return -1
        End Try

    End Function
    ''' <summary>
    ''' Draws straight onto the control, clearing it to white first. Nothing is stored, so the text
    ''' disappears when the control repaints.
    ''' </summary>
    Public Sub DrawStringInContext(ByVal cBox As Control, ByVal Str As String)
        Dim g As Graphics = cBox.CreateGraphics()
        Dim strs() As String
        Dim fnt As Font = New Font("Menksoft2007", 22, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim sf As New StringFormat()
        Dim brush As New SolidBrush(Color.Blue)
        Dim i As Integer
        g.Clear(Color.White)
        strs = Split(Str, vbCrLf)
        sf.FormatFlags = StringFormatFlags.DisplayFormatControl
        sf.FormatFlags = StringFormatFlags.DirectionVertical
        ' After a 90-degree rotation, y of -22*(i+1) puts line i in the i-th 22-pixel column from
        ' the left, with the text running top to bottom.
        g.RotateTransform(90)
        For i = 0 To UBound(strs)

            g.DrawString(strs(i), fnt, brush, 0, -22 * (i + 1))
        Next
        g.Dispose()
        fnt.Dispose()
        brush.Dispose()
        sf.Dispose()
    End Sub

    ''' <summary>
    ''' Same vertical drawing, but every space-separated word gets its own column.
    ''' </summary>
    Public Sub DrawStringNameInContext(ByVal cBox As Control, ByVal Str As String)
        Dim g As Graphics = cBox.CreateGraphics()
        Dim strs() As String
        Dim fnt As Font = New Font("Menksoft2007", 22, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim sf As New StringFormat()
        Dim brush As New SolidBrush(Color.Blue)
        Dim i As Integer
        g.Clear(Color.White)
        strs = Split(Str, " ")
        sf.FormatFlags = StringFormatFlags.DisplayFormatControl
        sf.FormatFlags = StringFormatFlags.DirectionVertical
        g.RotateTransform(90)
        For i = 0 To UBound(strs)

            g.DrawString(strs(i), fnt, brush, 0, -22 * (i + 1))
        Next
        g.Dispose()
        fnt.Dispose()
        brush.Dispose()
        sf.Dispose()
    End Sub
    ''' <summary>
    ''' Reverses segment order and adds the separator after each one: "a|b" with "|" gives "b|a|".
    ''' </summary>
    Public Function ReverseString(ByVal Str As String, Optional ByVal StrSplit As String = vbCrLf)
        Dim i As Integer
        Dim StrOutput As String = ""
        Dim strs() As String
        strs = Split(Str, StrSplit)
        For i = UBound(strs) To 0 Step -1

            StrOutput = StrOutput & strs(i) & StrSplit

        Next
        Return StrOutput
    End Function

    ''' <summary>
    ''' "C:\dir\file.txt" gives "file.txt"; a path ending in a separator gives "".
    ''' </summary>
    Public Function GetNameFromPath(ByVal StrPath As String) As String
        Dim strs() As String
        Try
            ' "\" and the platform's own separator part folders. A path without one comes back whole.
            strs = Split(Replace(StrPath, IO.Path.DirectorySeparatorChar, "\"), "\")
            If UBound(strs) > -1 Then
                Return strs(UBound(strs))
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Text after the last dot, without the dot and in the path's own case: "a.tar.gz" gives "gz",
    ''' and a path with no dot comes back whole.
    ''' </summary>
    Public Function GetFixFromPath(ByVal StrPath As String) As String
        Dim strs() As String
        Try
            strs = Split(StrPath, ".")
            If UBound(strs) > -1 Then
                Return strs(UBound(strs))
            Else
                Return ""
            End If
        Catch ex As Exception
            Return ""
        End Try


    End Function
End Module
