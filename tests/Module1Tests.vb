''' <summary>
''' Checks Module1's string decoders and helpers on small inputs. Records split on "@" and fields on
''' ","; the cases fix which fields each decoder keeps, how totals are summed into the ByRef
''' argument, and where the wrappers break lines.
''' </summary>
Public Class Module1Tests

    <Fact>
    Public Sub DecodeRecordSplitsRecordsOnAtAndFieldsOnComma()
        ' Text after the last "@" is dropped, so input with no "@" yields no records at all.
        Dim arrs = DecodeRecord("a,b@c,d,e@tail")
        Assert.Equal(2, arrs.Count)
        Assert.Equal(New Object() {"a", "b"}, arrs(0).ToArray())
        Assert.Equal(New Object() {"c", "d", "e"}, arrs(1).ToArray())
        Assert.Empty(DecodeRecord("a,b"))
    End Sub

    <Fact>
    Public Sub DecodeLikeKeepsEveryPieceWithTheTranslationLast()
        Dim arrs = DecodeLike("like1;like2;translation")
        Assert.Equal(New Object() {"like1", "like2", "translation"}, arrs.ToArray())
    End Sub

    <Fact>
    Public Sub DecodeChongZhiTotalsTheThirdField()
        Dim total As String = "0"
        ' total comes back holding the sum of the third fields: 12.5 + 7 = 19.5.
        Dim arrs = DecodeChongZhi("2026-01-01,bank,12.5,12.5@2026-01-02,card,7,19.5@", total)
        Assert.Equal(2, arrs.Count)
        Assert.Equal("19.5", total)
        Assert.Equal("card", arrs(1)(1))
    End Sub

    <Fact>
    Public Sub DecodeTransKeepsTheFirstFourFields()
        Dim arrs = DecodeTrans("text,0,f.txt,type,remark,date,10元@")
        Assert.Equal(New Object() {"text", "0", "f.txt", "type"}, arrs(0).ToArray())
    End Sub

    <Fact>
    Public Sub DecodeFinishTransKeepsOnlyFinishedOrders()
        ' A second field of "1" marks a finished order; the "0" record is left out.
        Dim arrs = DecodeFinishTrans("open,0,,t1,r,d,5元@done,1,done.txt,t2,r,d,10元@")
        Assert.Single(arrs)
        Assert.Equal(New Object() {"done", "1", "done.txt", "t2"}, arrs(0).ToArray())
    End Sub

    <Fact>
    Public Sub DecodeTransWithTotalKeepsFieldsFromTheFourthAndSumsPrices()
        Dim total As String = "0"
        ' With a total, fields four to seven are kept and the prices add up with the 元 suffix
        ' dropped: 5 + 10 gives "15".
        Dim arrs = DecodeTrans("open,0,,t1,r1,d1,5元@done,1,done.txt,t2,r2,d2,10元@", total)
        Assert.Equal(New Object() {"t2", "r2", "d2", "10元"}, arrs(1).ToArray())
        Assert.Equal("15", total)
    End Sub

    <Fact>
    Public Sub DecodeSerWrapsAtSpacesWithinTheWidth()
        ' At width 8, each line ends at the last fitting space and takes vbCrLf; text that already
        ' fits comes back without a break, and Nothing gives "".
        Assert.Equal("hello " & vbCrLf & "world " & vbCrLf & "foo" & vbCrLf, DecodeSer("hello world foo", 8))
        Assert.Equal("short", DecodeSer("short", 8))
        Assert.Equal("", DecodeSer(Nothing, 8))
        ' A word longer than the line.
        Assert.Equal("abcd" & vbCrLf & "efgh" & vbCrLf & "ij " & vbCrLf & "kl" & vbCrLf, DecodeSer("abcdefghij kl", 5))
    End Sub

    <Fact>
    Public Sub DecodeSer2WrapsAtSpacesAroundTheWidth()
        ' DecodeSer2 starts the next line with the space, and at width 4 it lets "ij kl", five
        ' characters, stay on one line.
        Assert.Equal("hello" & vbCrLf & " world" & vbCrLf & " foo" & vbCrLf, DecodeSer2("hello world foo", 5))
        Assert.Equal("abcd" & vbCrLf & "efgh" & vbCrLf & "ij kl" & vbCrLf, DecodeSer2("abcdefghij kl", 4))
    End Sub

    <Fact>
    Public Sub ReverseStringReversesThePieces()
        ' Every piece, the last included, is followed by the separator, which defaults to vbCrLf.
        Assert.Equal("b|a|", ReverseString("a|b", "|"))
        Assert.Equal("c" & vbCrLf & "b" & vbCrLf & "a" & vbCrLf, ReverseString("a" & vbCrLf & "b" & vbCrLf & "c"))
    End Sub

    <Fact>
    Public Sub GetNameAndFixFromPath()
        Assert.Equal("report.tar.gz", GetNameFromPath("C:\files\report.tar.gz"))
        ' The extension is whatever follows the last dot; a name with no dot comes back whole.
        Assert.Equal("gz", GetFixFromPath("C:\files\report.tar.gz"))
        Assert.Equal("noext", GetFixFromPath("noext"))
    End Sub

    <Fact>
    Public Sub MatchListToControllerFillsControlsNamedByRowAndColumn()
        Dim p As New Panel
        For Each n In New String() {"LBLR11", "LBLR12", "LBLR21"}
            p.Controls.Add(New Label With {.Name = n})
        Next
        Dim row1 As New ArrayList From {"a", "b", "c"}
        Dim row2 As New ArrayList From {"d"}
        ' Controls are found as prefix plus row plus column, counting from 1; "c" has no LBLR13,
        ' and the call must not fail on it.
        MatchListToController(New ArrayList From {row1, row2}, "LBLR", p)
        Assert.Equal("a", p.Controls("LBLR11").Text)
        Assert.Equal("b", p.Controls("LBLR12").Text)
        Assert.Equal("d", p.Controls("LBLR21").Text)
    End Sub

End Class
