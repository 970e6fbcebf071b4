' The combination list window (main window Command2), its text output and the default chaos filters.

Public Class ComLstTests

    Public Sub New()
        Fresh()
        ' DCF is cleared too, so each filter flag starts False and the F12 test can see the window
        ' tick them all.
        Array.Clear(Global.sl2005k.Main.DCF, 0, Global.sl2005k.Main.DCF.Length)
    End Sub

    <Fact>
    Public Sub PagesThroughTheListWithTheKeys()
        ' Sixty columns are enough for three pages of 25 lines each.
        WriteColumns(".LST", Numbered(60))
        Dim f As Form = OpenList()
        ' The bracketed number is the sum of the six numbers: 1+2+3+4+5+6 = 21.
        Assert.Equal("Kolon - 01 :  01  02  03  04  05  06   [021]", Lines()(0))
        Assert.Equal(25, Lines().Count)
        ' These are the expected first record numbers. PageDown moves 25 lines, from 1 to 26.
        ' Enter moves a further page, to 51. Space stays at 51 because a further page would pass
        ' record 60. Up and Down move one line. Home returns to 1, and Up stays there. End shows
        ' the last 25 records: 60 - 25 + 1 = 36.
        Dim Expect As New List(Of Tuple(Of Keys, String)) From {
            Tuple.Create(Keys.PageDown, "26"), Tuple.Create(Keys.Enter, "51"), Tuple.Create(Keys.Space, "51"),
            Tuple.Create(Keys.PageUp, "26"), Tuple.Create(Keys.Up, "25"), Tuple.Create(Keys.Down, "26"),
            Tuple.Create(Keys.Home, "01"), Tuple.Create(Keys.Up, "01"), Tuple.Create(Keys.End, "36")}
        For Each k In Expect
            Press(f, k.Item1)
            ' The key name is part of both strings, so a failing step names the key that caused
            ' it.
            Assert.Equal(k.Item1.ToString() & " " & k.Item2, k.Item1.ToString() & " " & FirstNo())
        Next
        Assert.Equal(25, Lines().Count)
        Assert.Contains("Sayfa 3", f.Text)
        ' An empty list file is reported once, and the window closes.
        File.WriteAllBytes(DataFile(".LST"), {})
        ' The list is emptied and activation is raised again, so the window reloads, reports the
        ' empty list once and closes.
        Assert.Equal({"Kombinasyon listesi dosyası 'SKORLOTO.LST' boş!"}, Answering(Sub() Activated(f)))
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub F1WritesTheChosenRecordsToTheTextFile()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 40}, {3, 14, 22, 31, 40, 49})
        ' F1 opens the text output window; Text2 defaults to the record count, 3, and Text1 sets
        ' the start to 2.
        Press(OpenList(), Keys.F1)
        Dim p As Form = Forms.frmCLPrint
        Assert.True(p.Visible)
        Assert.Contains(DataFile(".TXT"), Part(Of Control)(Forms.frmCLPrint, "Label4").Text)
        Assert.Equal("3", Part(Of Control)(Forms.frmCLPrint, "Text2").Text)
        Part(Of TextBox)(Forms.frmCLPrint, "Text1").Text = "2"
        ' "Yes" confirms writing to the .TXT path, and "OK" closes the report, whose byte count
        ' equals the file length.
        Dim Shown = Answering(Sub() Press(p, Keys.F1), "Yes", "OK")
        Assert.Contains(DataFile(".TXT"), Shown(0))
        Dim Text As String = File.ReadAllText(DataFile(".TXT"))
        Assert.Contains(" byte ", Shown(1))
        Assert.Contains(CStr(New FileInfo(DataFile(".TXT")).Length), Shown(1))
        Assert.DoesNotContain("Kolon 1 ", Text)
        ' Only records 2 and 3 are written, each with its sum (7+8+9+10+11+40 = 85), followed by a
        ' total line.
        Assert.Contains("Kolon 2 - 07, 08, 09, 10, 11, 40  [085]" & vbCrLf & "Kolon 3 - 03, 14, 22, 31, 40, 49  [159]" & vbCrLf, Text)
        Assert.Contains("< Toplam 2 kolon. >", Text)
        p.Close()
        ' After closing, ToolStripMenuItem1 reopens the same output window.
        Part(Of ToolStripMenuItem)(Forms.frmComLst, "ToolStripMenuItem1").PerformClick()
        Assert.True(Forms.frmCLPrint.Visible)
    End Sub

    <Fact>
    Public Sub TextOutputAsksFirstAndRejectsABadStartOrStop()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 40})
        Press(OpenList(), Keys.F1)
        Dim p As Form = Forms.frmCLPrint
        ' Declining the prompt shows just one box and writes nothing.
        Assert.Single(Answering(Sub() Part(Of Button)(Forms.frmCLPrint, "Command1").PerformClick(), "No"))
        ' With two records, a start of 0 or 3 is rejected as a bad start, and an end of 1 (before
        ' the start 2) or 3 (past the last record) is rejected as a bad end.
        Part(Of TextBox)(Forms.frmCLPrint, "Text1").Text = "0"
        Assert.Equal("Başlangıç numarası GEÇERSİZ !", Answering(Sub() Press(p, Keys.F1), "Yes")(1))
        Part(Of TextBox)(Forms.frmCLPrint, "Text1").Text = "3" : Part(Of TextBox)(Forms.frmCLPrint, "Text2").Text = "3"
        Assert.Equal("Başlangıç numarası GEÇERSİZ !", Answering(Sub() Press(p, Keys.F1), "Yes")(1))
        Part(Of TextBox)(Forms.frmCLPrint, "Text1").Text = "2" : Part(Of TextBox)(Forms.frmCLPrint, "Text2").Text = "1"
        Assert.Equal("Bitiş Numarası GEÇERSİZ !", Answering(Sub() Press(p, Keys.F1), "Yes")(1))
        Part(Of TextBox)(Forms.frmCLPrint, "Text1").Text = "1" : Part(Of TextBox)(Forms.frmCLPrint, "Text2").Text = "3"
        Assert.Equal("Bitiş Numarası GEÇERSİZ !", Answering(Sub() Press(p, Keys.F1), "Yes")(1))
        Assert.False(File.Exists(DataFile(".TXT")))
    End Sub

    <Fact>
    Public Sub F3SavesTheListAsPlayedColumnsKeepingTheOldOne()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        Dim f As Form = OpenList()
        ' The first F3 finds no .OKL file, so it shows one message and copies the list.
        Assert.Single(Answering(Sub() Press(f, Keys.F3)))
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".OKL"))
        WriteColumns(".LST", {7, 8, 9, 10, 11, 12})
        ' When .OKL already exists F3 asks first; declining keeps the old copy.
        Assert.Single(Answering(Sub() Press(f, Keys.F3), "No"))
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".OKL"))
        ' Accepting the question replaces .OKL with the current list and moves the previous .OKL
        ' content to .OLS.
        Dim Shown = Answering(Sub() Part(Of ToolStripMenuItem)(Forms.frmComLst, "ToolStripMenuItem3").PerformClick(), "Yes")
        Assert.Contains("silinecek", Shown(0))
        Assert.Equal({"7,8,9,10,11,12"}, ReadColumns(".OKL"))
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".OLS"))
    End Sub

    <Fact>
    Public Sub F4DeletesTheListAfterAsking()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        Dim f As Form = OpenList()
        Answering(Sub() Press(f, Keys.F4), "No")
        Assert.True(File.Exists(DataFile(".LST")))
        Dim Shown = Answering(Sub() Press(f, Keys.F4), "Yes")
        Assert.False(File.Exists(DataFile(".LST")))
        Assert.Contains("silindi", Shown(1))
    End Sub

    <Fact>
    Public Sub F5DeletesColumnsWithAnUnwantedNumberAndShowsRecordOne()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18}, {19, 20, 21, 22, 23, 24})
        OpenList()
        ' The input "14,5" is answered first and "Yes" confirms. Columns holding 5 or 14 (the
        ' first and third) go, .OLD keeps all four original columns, and the message lists the
        ' numbers sorted.
        Dim Shown = Answering(Sub() Part(Of ToolStripMenuItem)(Forms.frmComLst, "ToolStripMenuItem5").PerformClick(), "14,5", "Yes")
        Assert.Equal({"7,8,9,10,11,12", "19,20,21,22,23,24"}, ReadColumns(".LST"))
        Assert.Equal(4, ReadColumns(".OLD").Count)
        Assert.Contains("'5,14' numaralı", Shown(1))
        ' After a filter the view restarts at record 1, and the number is not zero-padded ("1",
        ' not "01").
        Assert.Equal("Kolon - 1 :  07  08  09  10  11  12   [057]", Lines()(0))
    End Sub

    <Fact>
    Public Sub F6DeletesColumnsWithoutAWantedNumber()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18}, {19, 20, 21, 22, 23, 24})
        ' F6 keeps only columns holding 5 or 14: the first column has 5 and the third has 14.
        Answering(Sub() Press(OpenList(), Keys.F6), "14,5", "Yes")
        Assert.Equal({"1,2,3,4,5,6", "13,14,15,16,17,18"}, ReadColumns(".LST"))
        Assert.StartsWith("Kolon - 1 :  01", Lines()(0))
    End Sub

    <Fact>
    Public Sub F7DeletesColumnsHoldingTheUnwantedPair()
        WriteColumns(".LST", {1, 5, 12, 20, 30, 40}, {5, 8, 9, 10, 11, 13}, {2, 3, 4, 12, 15, 16}, {4, 5, 6, 7, 12, 49})
        ' The pair is normalised to 5-12, and columns holding both numbers (the first and fourth)
        ' are deleted.
        Dim Shown = Answering(Sub() Press(OpenList(), Keys.F7), "12-5", "Yes")
        Assert.Contains("'5-12' numaralı", Shown(1))
        Assert.Equal({"5,8,9,10,11,13", "2,3,4,12,15,16"}, ReadColumns(".LST"))
        Assert.StartsWith("Kolon - 1 :  05", Lines()(0))
    End Sub

    <Fact>
    Public Sub F8DeletesColumnsWithNoneOfTheWantedPairs()
        WriteColumns(".LST", {1, 3, 7, 20, 30, 40}, {3, 8, 9, 10, 11, 13}, {2, 12, 15, 16, 20, 44}, {4, 5, 6, 7, 12, 49})
        ' Columns that hold neither whole pair go. The second column has 3 but not 7, and the
        ' fourth has 7 and 12 but neither pair complete; the first (3,7) and third (12,20) stay.
        Dim Shown = Answering(Sub() Press(OpenList(), Keys.F8), "3-7,20-12", "Yes")
        Assert.Contains("'3-7, 12-20'", Shown(1))
        Assert.Equal({"1,3,7,20,30,40", "2,12,15,16,20,44"}, ReadColumns(".LST"))
        Assert.StartsWith("Kolon - 1 :  01", Lines()(0))
    End Sub

    <Fact>
    Public Sub NumberAndPairFiltersIgnoreABadEntryAndDeleteTheFileWhenNothingIsLeft()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12})
        Dim f As Form = OpenList()
        For Each k In {Keys.F5, Keys.F6, Keys.F7, Keys.F8}
            ' A number outside 1..49 makes each filter stop after its input box, so only that one
            ' text is shown; "5-50" does the same for F7.
            Assert.Single(Answering(Sub() Press(f, k), "0,5"))
        Next
        Assert.Single(Answering(Sub() Press(f, Keys.F7), "5-50"))
        Assert.Equal(2, ReadColumns(".LST").Count)
        ' Removing every column deletes the list file, while .OLD keeps both columns.
        Answering(Sub() Press(f, Keys.F5), "1,7", "Yes")
        Assert.False(File.Exists(DataFile(".LST")))
        Assert.Equal(2, ReadColumns(".OLD").Count)
    End Sub

    <Fact>
    Public Sub F9DeletesOneColumn()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim f As Form = OpenList()
        ' An entry of 0, a number past the last column, a letter and -1 each leave all three
        ' columns in place.
        For Each Bad In {"0", "4", "x", "-1"}
            Answering(Sub() Press(f, Keys.F9), Bad)
            Assert.Equal(3, ReadColumns(".LST").Count)
        Next
        Answering(Sub() Press(f, Keys.F9), "2")
        Assert.Equal({"1,2,3,4,5,6", "13,14,15,16,17,18"}, ReadColumns(".LST"))
        Assert.Equal(3, ReadColumns(".OLD").Count)
        ' After column 2 is deleted the view shows one line, starting at record 2, which now holds
        ' 13 to 18.
        Assert.Equal("Kolon - 2 :  13", Lines().Single().Substring(0, 15))
        File.Delete(DataFile(".LST"))
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        ' Deleting the only column through ToolStripMenuItem9 removes the file and leaves the view
        ' empty.
        Answering(Sub() Part(Of ToolStripMenuItem)(Forms.frmComLst, "ToolStripMenuItem9").PerformClick(), "1")
        Assert.False(File.Exists(DataFile(".LST")))
        Assert.Empty(Lines())
    End Sub

    <Fact>
    Public Sub F10AndF11ShowTheirHelpTexts()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        Dim f As Form = OpenList()
        Assert.StartsWith("F1= Kombinasyon listesini text yap", Answering(Sub() Press(f, Keys.F10)).Single())
        Assert.StartsWith("Kombinasyon listesi 6/49", Answering(Sub() Press(f, Keys.F11)).Single())
    End Sub

    <Fact>
    Public Sub F12OpensTheChaosFiltersAllTicked()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        ' F12 opens the filter window with all ten boxes ticked and sets every DCF flag True, even
        ' though the constructor cleared them.
        Press(OpenList(), Keys.F12)
        Assert.True(Forms.frmDCFilters.Visible)
        Assert.True(FilterBoxes().All(Function(b) b.Checked))
        Assert.True(Global.sl2005k.Main.DCF.All(Function(d) d))
    End Sub

    <Fact>
    Public Sub FilterBoxesSetTheChoiceWhichIsSavedAndLoaded()
        Forms.frmDCFilters.Show()
        Dim b = FilterBoxes()
        ' Clicking boxes 3 and 10 (indexes 2 and 9) clears DCF(3) and DCF(10), so DCF is indexed
        ' from 1 in line with Check1 to Check10.
        ClickBox(b(2)) : ClickBox(b(9))
        Assert.False(Global.sl2005k.Main.DCF(3))
        Assert.False(Global.sl2005k.Main.DCF(10))
        Answering(Sub() Button("Kayıtla").PerformClick(), "Yes")
        ' Ten boxes are saved in 20 bytes.
        Assert.Equal(20L, New FileInfo(DataFile(".DCF")).Length)
        ClickBox(b(2)) : ClickBox(b(0))
        ' Loading restores the saved pattern after box 3 is turned back on and box 1 off, and
        ' DCF(3) follows.
        Button("Yükle").PerformClick()
        Assert.Equal("1101111110", String.Concat(b.Select(Function(x) If(x.Checked, "1", "0"))))
        Assert.False(Global.sl2005k.Main.DCF(3))
        Button("Kapat").PerformClick()
        ' Closing and reopening keeps box 3 cleared, so the choice outlives the window.
        Forms.frmDCFilters.Show()
        Assert.False(FilterBoxes()(2).Checked)
    End Sub

    <Fact>
    Public Sub TestCountsAndApplyRemovesTheFailingCombinations()
        WriteColumns(".LST", {3, 11, 19, 27, 35, 42}, {1, 2, 3, 4, 5, 6}, {40, 38, 9, 25, 6, 10})
        Forms.frmDCFilters.Show()
        ' Testing reports the total of 3 combinations and, after the comma, the count that passes
        ' (1), without changing the list.
        Dim Shown = Answering(Sub() Button("Sına").PerformClick(), "Yes")
        Assert.Contains("3 kombinasyondan", Shown(1))
        Assert.Contains(", 1 kombinasyon", Shown(1))
        Assert.Equal(3, ReadColumns(".LST").Count)
        Answering(Sub() Button("Uygula").PerformClick(), "No")
        Assert.Equal(3, ReadColumns(".LST").Count)
        ' Applying keeps only the passing column and puts the three original columns in .OLD.
        Shown = Answering(Sub() Button("Uygula").PerformClick(), "Yes")
        Assert.StartsWith("1 uygun kombinasyon", Shown(1))
        Assert.Equal({"40,38,9,25,6,10"}, ReadColumns(".LST"))
        Assert.Equal(3, ReadColumns(".OLD").Count)
        File.Delete(DataFile(".LST"))
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        ' When no column passes, the list file is deleted and its column goes to .OLD; testing
        ' with no list then shows no message at all.
        Assert.Equal("Seçilen filtre koşullarına uygun kombinasyon yok!", Answering(Sub() Button("Uygula").PerformClick(), "Yes")(1))
        Assert.False(File.Exists(DataFile(".LST")))
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".OLD"))
        Assert.Empty(Answering(Sub() Button("Sına").PerformClick(), "Yes"))
    End Sub

    <Fact>
    Public Sub EachFilterAloneRejectsItsCase()
        ' One passing column, then for each filter 1-10 a column that only that filter rejects.
        WriteColumns(".LST", {7, 9, 13, 18, 33, 39},
                     {18, 19, 21, 31, 45, 47}, {7, 9, 11, 27, 28, 41}, {3, 7, 20, 24, 36, 40}, {7, 9, 18, 21, 25, 36},
                     {3, 9, 24, 27, 31, 32}, {5, 6, 15, 18, 47, 49}, {3, 5, 6, 23, 24, 28}, {11, 27, 40, 43, 47, 49},
                     {1, 7, 14, 16, 27, 37}, {9, 13, 25, 31, 37, 39})
        Forms.frmDCFilters.Show()
        Dim b = FilterBoxes()
        Dim Counts As New List(Of String)
        For i As Integer = 0 To 9
            For j As Integer = 0 To 9
                ' Only box i is ticked, so each round measures that filter alone.
                b(j).Checked = (i = j)
            Next
            Dim Shown = Answering(Sub() Button("Sına").PerformClick(), "Yes")
            ' The number after the first comma of the result is the passing count: each filter
            ' alone rejects exactly one of the 11 columns, leaving 10.
            Counts.Add(Shown(1).Split(","c)(1).Trim().Split(" "c)(0))
        Next
        Assert.Equal("10 10 10 10 10 10 10 10 10 10", String.Join(" ", Counts))
        b.ForEach(Sub(x) x.Checked = True)
        ' With every filter ticked only the first column survives.
        Answering(Sub() Button("Uygula").PerformClick(), "Yes")
        Assert.Equal({"7,9,13,18,33,39"}, ReadColumns(".LST"))
    End Sub

End Class

Friend Module ComLstHelpers

    ''' <summary>Opens the combination list from the main window as a user does.</summary>
    Friend Function OpenList() As Form
        ' Showing the main window may open message boxes, so it runs inside Answering. Command2
        ' opens the list, and Activated is raised by hand so the list window loads its data.
        Answering(Sub() Forms.frmProhibit.Show())
        Forms.frmProhibit.Command2.PerformClick()
        Activated(Forms.frmComLst)
        Return Forms.frmComLst
    End Function

    Friend Function Numbered(ByVal Count As Integer) As Short()()
        ' Column i holds six consecutive numbers starting at i Mod 40 + 1, so i = 0 gives 1 to 6,
        ' i = 41 gives 2 to 7, and no number exceeds 45.
        Return Enumerable.Range(0, Count).Select(Function(i) Enumerable.Range(1 + i Mod 40, 6).Select(Function(n) CShort(n)).ToArray()).ToArray()
    End Function

    Friend Function Lines() As List(Of String)
        ' The label's text is split into lines on CRLF, with empty entries dropped.
        Return Part(Of Label)(Forms.frmComLst, "Label1").Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
    End Function

    ''' <summary>The record number of the first line shown.</summary>
    Friend Function FirstNo() As String
        ' Splitting "Kolon - 01 : ..." on spaces leaves the record number at index 2.
        Return Lines()(0).Split(" "c)(2)
    End Function

    Friend Function FilterBoxes() As List(Of CheckBox)
        Return Enumerable.Range(1, 10).Select(Function(i) Part(Of CheckBox)(Forms.frmDCFilters, "Check" & i)).ToList()
    End Function

    ''' <summary>A control or menu item of a form by its name.</summary>
    Friend Function Part(Of T)(ByVal f As Form, ByVal Name As String) As T
        ' Reads the form's property of that name, public or not, and casts it to T.
        Return DirectCast(f.GetType().GetProperty(Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f), T)
    End Function

    Friend Function Button(ByVal Text As String) As Button
        ' Matches the button's full text exactly, searching at any depth of the filter window.
        Return FindAll(Of Button)(Forms.frmDCFilters).First(Function(b) b.Text = Text)
    End Function

    ''' <summary>A mouse click on a check box: it toggles and raises Click.</summary>
    Friend Sub ClickBox(ByVal Box As CheckBox)
        ' Calls the protected OnClick, so the box toggles and its Click handler runs, unlike
        ' setting Checked directly.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Box, {EventArgs.Empty})
    End Sub

End Module
