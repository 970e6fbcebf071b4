' Played columns (.OKL): the list window, hit scores, automatic prohibited pairs and the text output.

Public Class PlayedTests

    ''' <summary>
    ''' Each test starts from the state that Fresh sets up.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    ''' <summary>Opens the played-columns list as the main window's "Oynananlar" button does.</summary>
    Private Function OpenList() As Global.sl2005k.frmOKLst
        ' The main window is shown first, so its Command5 button opens the list as a click would;
        ' the default list instance is returned.
        Forms.frmProhibit.Show()
        Answering(Sub() Forms.frmProhibit.Command5.PerformClick())
        Return Forms.frmOKLst
    End Function

    Private Shared Function Rows(ByVal Count As Integer) As Short()()
        ' Rows(n) varies only the last number: Rows(30) runs from 1,2,3,4,5,7 to 1,2,3,4,5,36.
        Return Enumerable.Range(1, Count).Select(Function(i) New Short() {1, 2, 3, 4, 5, CShort(6 + i)}).ToArray()
    End Function

    <Fact>
    Public Sub ListShowsTwentyFiveRowsAPageAndPages()
        WriteColumns(".OKL", Rows(30))
        Dim L As Global.sl2005k.frmOKLst = OpenList()
        Assert.True(L.Visible)
        Dim Lines = Function() L.Label1.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Thirty rows fill a first page of 25; the other five go to page 2.
        Assert.Equal(25, Lines().Length)
        ' The bracketed value is the column's sum: 1+2+3+4+5+7 = 22.
        Assert.Equal("Kolon - 01 :  01  02  03  04  05  07   [022]", Lines()(0))
        Assert.EndsWith("Sayfa 1", L.Text)
        Press(L, Keys.PageDown)
        Assert.EndsWith("Sayfa 2", L.Text)
        Assert.StartsWith("Kolon - 26 ", Lines()(0))
        Press(L, Keys.Home)
        ' Home returns to the top and Down scrolls one row, so the page starts at column 2.
        Press(L, Keys.Down)
        Assert.StartsWith("Kolon - 02 ", Lines()(0))
        Press(L, Keys.End)
        ' End shows the last 25 rows, so 30 - 25 + 1 puts column 6 first.
        Assert.StartsWith("Kolon - 06 ", Lines()(0))
        Press(L, Keys.Escape)
        Assert.False(L.Visible)
    End Sub

    <Fact>
    Public Sub NewColumnIsAskedForRetriedOnWrongNumbersAndAppended()
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        Dim L As Global.sl2005k.frmOKLst = OpenList()
        ' "7,8,9" has too few numbers and is asked for again; the second answer is accepted and
        ' stored ascending, and "Yes" confirms, giving three messages.
        Dim Shown = Answering(Sub() Press(L, Keys.F1), "7,8,9", "12, 3, 40, 7, 22, 9", "Yes")
        Assert.Equal(3, Shown.Count)
        Assert.Contains("yanlış", Shown(1))
        Assert.Equal({"1,2,3,4,5,6", "3,7,9,12,22,40"}, ReadColumns(".OKL"))
        Assert.Contains("3  07  09  12  22  40", L.Label1.Text)
        ' The menu item does the same; answering No keeps the file.
        Answering(Sub() L.NewOKMenuItem.PerformClick(), "1,2,3,4,5,6", "No")
        Assert.Equal(2, ReadColumns(".OKL").Count)
    End Sub

    <Fact>
    Public Sub EditDeleteColumnAndDeleteFile()
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim L As Global.sl2005k.frmOKLst = OpenList()
        ' F2 edits column 1, replacing its last number with 49.
        Answering(Sub() Press(L, Keys.F2), "1,2,3,4,5,49", "Yes")
        Assert.Equal("1,2,3,4,5,49", ReadColumns(".OKL")(0))
        ' A column number of -1 deletes nothing, and the list is still shown.
        Answering(Sub() Press(L, Keys.F3), "-1")
        Assert.Contains("Kolon - 1 :", L.Label1.Text)
        Answering(Sub() Press(L, Keys.F3), "2")
        Assert.Equal({"1,2,3,4,5,49", "13,14,15,16,17,18"}, ReadColumns(".OKL"))
        ' .OLS holds the three records that were there before the deletion.
        Assert.Equal(3, ReadColumns(".OLS").Count)
        ' F4 deletes the whole file only when answered Yes; the second message reports the
        ' deletion.
        Answering(Sub() Press(L, Keys.F4), "No")
        Assert.True(File.Exists(DataFile(".OKL")))
        Dim Shown = Answering(Sub() Press(L, Keys.F4), "Yes")
        Assert.False(File.Exists(DataFile(".OKL")))
        Assert.Contains("silindi", Shown(1))
    End Sub

    <Fact>
    Public Sub FunctionKeysOpenTheirWindowsAndAppendToProhibitedSixes()
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        WriteColumns(".YSK", {7, 8, 9, 10, 11, 12})
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6})
        Dim L As Global.sl2005k.frmOKLst = OpenList()
        Press(L, Keys.F5)
        Assert.True(Forms.frmScores.Visible)
        Answering(Sub() Press(L, Keys.F6))
        Assert.True(Forms.frmYS2Flt.Visible)
        Answering(Sub() Press(L, Keys.F8))
        Assert.True(Forms.frmOKPrint.Visible)
        ' F7 appends the played column after the existing .YSK record.
        Answering(Sub() Press(L, Keys.F7), "Yes")
        Assert.Equal({"7,8,9,10,11,12", "1,2,3,4,5,6"}, ReadColumns(".YSK"))
        Assert.Contains("F8", Answering(Sub() Press(L, Keys.F10))(0))
        Assert.Contains("Oynanan Kolonlar", Answering(Sub() Press(L, Keys.F11))(0))
        Answering(Sub() Press(L, Keys.F12))
        Assert.True(Forms.frmRep.Visible)
        ' The statistics window opens with the same kind, 2, as the main window's played-list
        ' menu.
        Assert.Equal(2S, Global.sl2005k.Main.RTYPE)
    End Sub

    <Fact>
    Public Sub ScoresListsPlayedColumnsByHits()
        WriteColumns(".RES", {40, 41, 42, 43, 44, 45}, {1, 2, 3, 4, 5, 6})
        ' Against the last result 1..6, column 2 hits six, column 4 four, column 1 three and
        ' column 3 none, so three columns win.
        WriteColumns(".OKL", {1, 2, 3, 10, 11, 12}, {1, 2, 3, 4, 5, 6}, {20, 21, 22, 23, 24, 25}, {1, 2, 3, 4, 30, 31})
        Dim S As Global.sl2005k.frmScores = Forms.frmScores
        S.Show()
        Activated(S)
        ' On activation the boxes show the last result.
        Assert.Equal("1,2,3,4,5,6", String.Join(",", Enumerable.Range(0, 6).Select(Function(i) S.Text2(CShort(i)).Text)))
        Press(S, Keys.F1)
        Dim T As String = S.Text1.Text
        Assert.Contains("6 Tutturulan Kolonlar:" & vbCrLf & " Kolon 2 :", T)
        Assert.Contains("4 Tutturulan Kolonlar:" & vbCrLf & " Kolon 4 :", T)
        Assert.Contains("3 Tutturulan Kolonlar:" & vbCrLf & " Kolon 1 :", T)
        Assert.Contains("3 kolona ikramiye isabet etti", T)
        Press(S, Keys.Home)
        ' Home moves to the first result, which starts with 40; scanning against it matches no
        ' column.
        Assert.Equal("40", S._Text2_0.Text)
        S.Command1.PerformClick()
        Assert.Contains("Hiç bir kolona", S.Text1.Text)
    End Sub

    <Fact>
    Public Sub ScoresBoxesMoveOnEnterAndInvalidBoxIsReported()
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        Dim S As Global.sl2005k.frmScores = Forms.frmScores
        S.Show()
        Activated(S)
        S._Text2_2.Text = "07"
        Key(S._Text2_2, ChrW(13))
        ' Enter normalises "07" to "7" and moves focus to the next box; Enter in the last box
        ' moves to Command1.
        Assert.Equal("7", S._Text2_2.Text)
        Assert.Same(S._Text2_3, S.ActiveControl)
        Key(S._Text2_5, ChrW(13))
        Assert.Same(S.Command1, S.ActiveControl)
        Dim Shown = Answering(Sub() S.Command1.PerformClick())
        ' The first box is still empty and is reported by its position.
        Assert.Contains("1. hücredeki top numarası GEÇERSİZ", Shown(0))
        Assert.Contains("F1= Tara", Answering(Sub() Press(S, Keys.F10))(0))
        ' A number typed twice is refused rather than counted twice.
        For i = 0 To 5
            ' This fills 1,2,3,4,5,5, so the sixth box repeats the fifth and the scan shows only
            ' that one message.
            S.Text2(CShort(i)).Text = CStr(Math.Min(i + 1, 5))
        Next
        Assert.Contains("6. hücredeki top numarası TEKRARLANIYOR", Answering(Sub() Press(S, Keys.F1)).Single())
        ' The scan's listing stays when the window comes to the front again.
        S._Text2_5.Text = "6"
        Press(S, Keys.F1)
        ' Activating the window again must not clear the scan's listing.
        Activated(S)
        Assert.Contains("1 kolona ikramiye isabet etti", S.Text1.Text)
    End Sub

    <Fact>
    Public Sub ScoresStepThroughResults()
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim S As Global.sl2005k.frmScores = Forms.frmScores
        S.Show()
        Activated(S)
        ' The window opens at the last of the three results.
        Assert.Equal("13", S._Text2_0.Text)
        Press(S, Keys.PageUp)
        Assert.Equal("7", S._Text2_0.Text)
        Assert.Equal("SONUÇ= 2", S.Frame1.Text)
        Press(S, Keys.Home)
        ' PageUp at the first result stays there, and PageDown at the last stays at 13.
        Press(S, Keys.PageUp)
        Assert.Equal("1", S._Text2_0.Text)
        Press(S, Keys.End)
        Press(S, Keys.PageDown)
        Assert.Equal("13", S._Text2_0.Text)
        Press(S, Keys.Escape)
        Assert.False(S.Visible)
    End Sub

    <Fact>
    Public Sub PairGeneratorWritesRepeatedPairsAsNewFileOrAdded()
        ' 1 and 2 are together in all three columns.
        WriteColumns(".OKL", {1, 2, 3, 10, 20, 30}, {1, 2, 4, 11, 21, 31}, {1, 2, 5, 10, 22, 32})
        Dim Y As Global.sl2005k.frmYS2Flt = Forms.frmYS2Flt
        Y.Show()
        Y.Text1.Text = "2" : Y.Text2.Text = "3"
        Dim Shown = Answering(Sub() Press(Y, Keys.F1))
        Assert.Contains("3 ikili Yasak", Shown(0))
        ' The first run writes three pairs as a new file.
        Assert.Equal({52S, 60S, 110S}, ReadShorts(".YS2"))
        WriteShorts(".YS2", 52, 2045, 923)
        ' The window is fetched from Forms again before each reuse.
        Y = Forms.frmYS2Flt
        Y.Show()
        Y.Text1.Text = "2" : Y.Text2.Text = "3"
        Y.Option2.Checked = True
        Answering(Sub() Y.Command1.PerformClick())
        ' With Option2 the new pairs are merged into the existing values, keeping them ascending
        ' and not adding 52 a second time.
        Assert.Equal({52S, 2045S, 60S, 110S, 923S}, ReadShorts(".YS2"))
        Y = Forms.frmYS2Flt
        Y.Show()
        Y.Command2.PerformClick()
        Assert.False(Y.Visible)
    End Sub

    <Fact>
    Public Sub TextOutputWritesThePlayedColumns()
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12})
        Dim P As Global.sl2005k.frmOKPrint = Forms.frmOKPrint
        P.Show()
        Assert.Equal("Yaz", P.Command1.Text)
        ' F1 on the button writes only when answered Yes.
        Answering(Sub() Key(P.Command1, Keys.F1), "No")
        Assert.False(File.Exists(DataFile(".TXT")))
        Dim Shown = Answering(Sub() Key(P.Command1, Keys.F1), "Yes")
        Dim Text As String = File.ReadAllText(DataFile(".TXT"))
        ' Each row carries its sum in brackets: 21 for 1..6 and 57 for 7..12.
        Assert.Contains(vbCrLf & "Kolon 1 - 01, 02, 03, 04, 05, 06  [021]" & vbCrLf & "Kolon 2 - 07, 08, 09, 10, 11, 12  [057]" & vbCrLf & vbCrLf & "< Toplam 2 kolon. >" & vbCrLf, Text)
        ' The second message gives the file's size in bytes and its path.
        Assert.Equal(" " & New FileInfo(DataFile(".TXT")).Length & " byte """ & DataFile(".TXT") & """ dosyasına yazıldı.", Shown(1))
        Key(P.Command1, Keys.Escape)
        Assert.False(P.Visible)
    End Sub
End Class
