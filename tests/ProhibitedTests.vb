' Prohibited pairs (the .YS2 window) and prohibited sixes (the .YSK window and its text output),
' driven as a user does from the main window.

Public Class ProhibitedTests

    ''' <summary>
    ''' Colours are compared as ARGB integers, because Color equality also compares names. A named
    ''' Black would not equal the same value built from ARGB.
    ''' </summary>
    Private Shared ReadOnly Grey As Integer = Drawing.Color.FromArgb(128, 128, 128).ToArgb()
    Private Shared ReadOnly Black As Integer = Drawing.Color.Black.ToArgb()

    Public Sub New()
        Fresh()
    End Sub

    ' ---------------- Prohibited pairs ----------------

    <Fact>
    Public Sub PairsWindowOpensWithTheActiveBallsPartnersTicked()
        ' Each record stores a pair as first * 50 + second, so 55 is 1 * 50 + 5. Ball 1 is active,
        ' so its partners 5 and 49 are ticked, bold and black. Box 17, paired only with 3, stays
        ' grey and unticked, and ball 1's own box is hidden.
        Dim f As Form = Ys2Open(55, 99, 167)   ' 1-5, 1-49, 3-17
        Assert.Equal(" 1 ile yanyana gelmesi yasak olan toplar.", f.Text)
        Assert.Equal("[ 1 ]", Ys2Form.Label1.Text)
        For Each Ball As Integer In {5, 49}
            Assert.True(Ys2Box(Ball).Checked, CStr(Ball))
            Assert.True(Ys2Box(Ball).Font.Bold)
            Assert.Equal(Black, Ys2Box(Ball).ForeColor.ToArgb())
        Next
        Assert.False(Ys2Box(17).Checked)
        Assert.False(Ys2Box(17).Font.Bold)
        Assert.Equal(Grey, Ys2Box(17).ForeColor.ToArgb())
        Assert.False(Ys2Box(1).Visible)
    End Sub

    <Fact>
    Public Sub LoadingSkipsBadRecordsAndDropsAnOversizedFile()
        ' The file holds 1177 records, one more than the 1176 pairs that 49 balls can form.
        ' Loading deletes the file and keeps no pair.
        Dim f As Form = Ys2Open(Enumerable.Repeat(55S, 1177).ToArray())
        Assert.False(File.Exists(DataFile(".YS2")))
        Assert.False(Ys2Box(5).Checked)
        f.Close()
        ' Records 0 and 2550 are skipped, and 853 still gives pair 3-17. Ball 1 is therefore left
        ' with only 49.
        f = Ys2Open(0, 2550, 17 * 50 + 3, 99)   ' nothing, 51-0, 17-3 stored the other way round, 1-49
        Assert.Equal({49}, Enumerable.Range(1, 49).Where(Function(b) Ys2Box(b).Checked))
        ' Two PageDown steps make ball 3 active. End makes ball 49 active, whose partner 1 comes
        ' from record 99.
        Press(f, Keys.PageDown) : Press(f, Keys.PageDown)
        Assert.Equal({17}, Enumerable.Range(1, 49).Where(Function(b) Ys2Box(b).Checked))
        Press(f, Keys.End)
        Assert.Equal({1}, Enumerable.Range(1, 49).Where(Function(b) Ys2Box(b).Checked))
    End Sub

    <Fact>
    Public Sub TickingAndClearingABoxMakesAndRemovesThePairBothWays()
        Ys2Open()
        ' Ticking box 2 while ball 1 is active makes pair 1-2.
        Ys2Tick(Ys2Box(2))
        Assert.True(Ys2Box(2).Checked)
        Assert.True(Ys2Box(2).Font.Bold)
        ' Command3 moves to ball 2, whose box 1 shows ticked: a pair is kept for both of its
        ' balls.
        Ys2Form.Command3.PerformClick()
        Assert.True(Ys2Box(1).Checked)
        ' Clearing box 1 on ball 2 removes the pair. After Command2 returns to ball 1, box 2 is
        ' clear as well.
        Ys2Tick(Ys2Box(1))
        Assert.False(Ys2Box(1).Checked)
        Assert.Equal(Grey, Ys2Box(1).ForeColor.ToArgb())
        Ys2Form.Command2.PerformClick()
        Assert.False(Ys2Box(2).Checked)
    End Sub

    <Fact>
    Public Sub ButtonsAndKeysChangeTheActiveBallWithinOneTo49()
        Dim f As Form = Ys2Open()
        Dim Steps As New List(Of String)
        Dim Active = Function() CStr(Ys2Form.Label1.Text)
        ' Command3 steps to the next ball, Command4 to 49, Command1 to 1 and Command2 to the
        ' previous ball. Command3 on ball 49 and Command2 on ball 1 leave the ball unchanged.
        Ys2Form.Command3.PerformClick() : Steps.Add(Active())
        ' On ball 2, its own box is hidden and box 1 shows again.
        Assert.False(Ys2Box(2).Visible)
        Assert.True(Ys2Box(1).Visible)
        Ys2Form.Command4.PerformClick() : Steps.Add(Active())
        Ys2Form.Command3.PerformClick() : Steps.Add(Active())
        Ys2Form.Command1.PerformClick() : Steps.Add(Active())
        Ys2Form.Command2.PerformClick() : Steps.Add(Active())
        ' From ball 2, End, PageUp, Home and PageDown give balls 49, 48, 1 and 2 in turn.
        For Each k As Keys In {Keys.End, Keys.PageUp, Keys.Home, Keys.PageDown}
            Press(f, k) : Steps.Add(Active())
        Next
        Assert.Equal("[ 2 ],[ 49 ],[ 49 ],[ 1 ],[ 1 ],[ 49 ],[ 48 ],[ 1 ],[ 2 ]", String.Join(",", Steps))
        Assert.Equal(" 2 ile yanyana gelmesi yasak olan toplar.", f.Text)
    End Sub

    <Fact>
    Public Sub SaveAsksThenReplacesTheFileWithThePairsInMemory()
        Dim f As Form = Ys2Open(55, 99, 167)
        ' Unticking 5 removes pair 1-5 in memory only. The file keeps record 55 until a save is
        ' answered Yes.
        Ys2Tick(Ys2Box(5))
        Dim Shown = Answering(Sub() Press(f, Keys.F2), "No")
        ' Answered No, only the question is shown and nothing is written.
        Assert.Single(Shown)
        Assert.Equal({55S, 99S, 167S}, ReadShorts(".YS2"))
        ' Saving replaces the file with the pairs in memory, so 55 is gone. Saving again through
        ' Command6 writes the same two records.
        Answering(Sub() Ys2Form.KayitlaMenuItem.PerformClick(), "Yes")
        Assert.Equal({99S, 167S}, ReadShorts(".YS2"))
        Answering(Sub() Ys2Form.Command6.PerformClick(), "Yes")
        Assert.Equal({99S, 167S}, ReadShorts(".YS2"))
    End Sub

    <Fact>
    Public Sub PairsSavedInTheWindowSurviveANewListThatAppliesThem()
        Dim f As Form = Ys2Open()
        ' Two Command3 clicks make ball 3 active. Ticking box 7 then makes pair 3-7, stored as 3 *
        ' 50 + 7 = 157.
        Ys2Form.Command3.PerformClick() : Ys2Form.Command3.PerformClick()
        Ys2Tick(Ys2Box(7))
        Answering(Sub() Press(f, Keys.F2), "Yes")
        Assert.Equal({157S}, ReadShorts(".YS2"))   ' 3-7
        LoadBalls({1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12})
        Dim Main As Global.sl2005k.frmProhibit = Forms.frmProhibit
        ' With Check4 ticked, the new list is built from the twelve loaded balls. The assertion
        ' below checks that no row of it carries both 3 and 7.
        Main.Check4.Checked = True
        Answering(Sub() Main.mnuGenerateList.PerformClick(), "Yes")
        Dim Rows As List(Of String) = ReadColumns(".LST")
        Assert.NotEmpty(Rows)
        ' Rows are split on commas and whole numbers compared, so a row with 13 or 37 does not
        ' count as holding 3 or 7.
        Assert.DoesNotContain(Rows, Function(r) r.Split(","c).Contains("3") And r.Split(","c).Contains("7"))
        ' Leaving ball 3 and returning redraws its boxes from memory. Memory must still hold 3-7
        ' after the list was generated, and saving again writes the same record.
        Press(f, Keys.PageUp) : Press(f, Keys.PageDown)
        Assert.True(Ys2Box(7).Checked)
        Answering(Sub() Press(f, Keys.F2), "Yes")
        Assert.Equal({157S}, ReadShorts(".YS2"))
    End Sub

    <Fact>
    Public Sub LoadBringsBackThePairsOfTheFile()
        Dim f As Form = Ys2Open(55)
        ' F6 clears every pair in memory, and F1 reloads pair 1-5 from the file. After each later
        ' clear, YukleMenuItem and Command5 reload it the same way.
        Press(f, Keys.F6)
        Assert.False(Ys2Box(5).Checked)
        Press(f, Keys.F1)
        Assert.True(Ys2Box(5).Checked)
        Ys2Form.Tum2liSilMenuItem.PerformClick()
        Ys2Form.YukleMenuItem.PerformClick()
        Assert.True(Ys2Box(5).Checked)
        Ys2Form.Tum2liSilMenuItem.PerformClick()
        Ys2Form.Command5.PerformClick()
        Assert.True(Ys2Box(5).Checked)
    End Sub

    <Fact>
    Public Sub ClearingTakesTheActiveBallsPairsOrAllPairs()
        Dim f As Form = Ys2Open(55, 107, 167)  ' 1-5, 2-7, 3-17
        ' F5 clears only the active ball's pairs: 1-5 goes, while 2-7 and 3-17 stay.
        Press(f, Keys.F5)
        Assert.False(Ys2Box(5).Checked)
        Press(f, Keys.PageDown)
        Assert.True(Ys2Box(7).Checked)
        ' Bu2liSilMenuItem clears the pairs of the active ball 2, as F5 does.
        Ys2Form.Bu2liSilMenuItem.PerformClick()
        Assert.False(Ys2Box(7).Checked)
        Press(f, Keys.PageDown)
        Assert.True(Ys2Box(17).Checked)
        ' F6 clears all pairs, so 3-17 goes even though F5 left it.
        Press(f, Keys.F6)
        Assert.False(Ys2Box(17).Checked)
    End Sub

    <Fact>
    Public Sub F3WritesEveryBallsPartnersToTheTextFile()
        Dim f As Form = Ys2Open(55, 99)
        ' An existing file of 5000 x characters shows whether a refused write leaves the file
        ' untouched.
        File.WriteAllText(DataFile(".TXT"), New String("x"c, 5000))
        ' Answered No, only the question is shown and the file keeps its 5000 bytes.
        Assert.Empty(Answering(Sub() Press(f, Keys.F3), "No").Skip(1))
        Assert.Equal(5000, New FileInfo(DataFile(".TXT")).Length)
        Dim Shown = Answering(Sub() Ys2Form.TXTYazMenuItem.PerformClick(), "Yes", "OK")
        ' One byte a character in the system's code page: only the plain ASCII parts are compared.
        Dim Text As String = File.ReadAllText(DataFile(".TXT"), System.Text.Encoding.GetEncoding(28591))
        ' The dot in Yasak .kililer takes the place of İ, which ISO-8859-1 cannot hold.
        Assert.Matches("^< .+ >\r\nYasak .kililer \[ .+ \]\r\n\r\n1 ile", Text)
        Assert.Contains(vbCrLf & "1 ile yanyana gelmesi yasak olan toplar :" & vbCrLf & "5,49" & vbCrLf & vbCrLf & "2 ile", Text)
        ' The file ends with ball 49, whose only partner, 1, comes from record 99.
        Assert.EndsWith(vbCrLf & "49 ile yanyana gelmesi yasak olan toplar :" & vbCrLf & "1" & vbCrLf & vbCrLf, Text)
        ' The closing message reports the written file's size in bytes.
        Assert.Contains(" " & New FileInfo(DataFile(".TXT")).Length & " byte", Shown(1))
        Assert.Equal(" 1 ile yanyana gelmesi yasak olan toplar.", f.Text)
    End Sub

    <Fact>
    Public Sub F4DeletesThePairsFileAfterAsking()
        Dim f As Form = Ys2Open(55)
        ' Answered No, the file stays. Answered Yes, it is deleted and a second message follows,
        ' answered OK.
        Answering(Sub() Press(f, Keys.F4), "No")
        Assert.True(File.Exists(DataFile(".YS2")))
        Dim Shown = Answering(Sub() Ys2Form.YS2SilMenuItem.PerformClick(), "Yes", "OK")
        Assert.False(File.Exists(DataFile(".YS2")))
        Assert.Equal(2, Shown.Count)
        ' Once the file is gone, F4 shows a single message even though Yes is offered.
        Assert.Single(Answering(Sub() Press(f, Keys.F4), "Yes"))
    End Sub

    <Fact>
    Public Sub F7OpensThePlayedPairsFilterOnlyWithAPlayedList()
        Dim f As Form = Ys2Open()
        ' There is no played list yet, so F7 opens nothing.
        Press(f, Keys.F7)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(o) o.Name = "frmYS2Flt"))
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        Ys2Form.Otomatik2liMenuItem.PerformClick()
        Assert.True(Forms.frmYS2Flt.Visible)
    End Sub

    <Fact>
    Public Sub PairsWindowHelpAndClose()
        Dim f As Form = Ys2Open()
        Dim Shown = Answering(Sub()
                                  ' F10, F11 and the two menu items each show one message, four in
                                  ' all.
                                  Press(f, Keys.F10) : Press(f, Keys.F11)
                                  Ys2Form.FKeysMenuItem.PerformClick() : Ys2Form.AboutYS2MenuItem.PerformClick()
                              End Sub)
        Assert.Equal(4, Shown.Count)
        Assert.StartsWith("F1 = Yasak ikilileri dosyadan yükle", Shown(0))
        Assert.Contains("'Yasak İkililer'", Shown(1))
        ' Command7 and Escape each hide the window.
        Ys2Form.Command7.PerformClick()
        Assert.False(f.Visible)
        f = Ys2Open()
        Press(f, Keys.Escape)
        Assert.False(f.Visible)
    End Sub

    ' ---------------- Prohibited sixes ----------------

    <Fact>
    Public Sub SixesWindowShows25RowsAPageAndPages()
        Dim Columns As New List(Of Short())
        ' Row i is 1-5 plus i + 6. Row 1 ends in 07 with sum 22, and row 30 ends in 36 with sum
        ' 51. The 30 rows make two pages of 25.
        For i As Short = 1 To 30
            Columns.Add({1, 2, 3, 4, 5, i + 6S})
        Next
        WriteColumns(".YSK", Columns.ToArray())
        Dim f As Form = Ysk6Open()
        Assert.Equal(" Yasak Kombinasyonlar - Sayfa 1", f.Text)
        Assert.Equal(25, Ysk6Rows().Count)
        Assert.Equal("Kolon - 01 :  01  02  03  04  05  07   [022]", Ysk6Rows()(0))
        Press(f, Keys.PageDown)
        Assert.Equal(" Yasak Kombinasyonlar - Sayfa 2", f.Text)
        ' Page 2 starts at row 26, and its fifth line is row 30.
        Assert.Equal({"Kolon - 26", "Kolon - 30 :  01  02  03  04  05  36   [051]"}, {Ysk6Rows()(0).Substring(0, 10), Ysk6Rows()(4)})
        Dim Tops As New List(Of String)
        For Each k As Keys In {Keys.PageUp, Keys.Down, Keys.Up, Keys.End, Keys.Home, Keys.Space}
            ' Characters 8 and 9 of a line are the row number after "Kolon - ". PageUp gives row
            ' 1, and Down and Up each move one row. End shows the last full page, from row 6 (30 -
            ' 25 + 1). Home returns to row 1, and Space moves a page on to row 26.
            Press(f, k) : Tops.Add(Ysk6Rows()(0).Substring(8, 2))
        Next
        Assert.Equal("01,02,01,06,01,26", String.Join(",", Tops))
    End Sub

    <Fact>
    Public Sub F1AddsAValidatedSixAfterAsking()
        Dim f As Form = Ysk6Open()
        ' The first answer fills the input box. Its seven numbers, with 3 twice, give six distinct
        ' ones, stored sorted as 3,5,7,12,20,49. The second answer, Yes, accepts the question.
        Dim Shown = Answering(Sub() Press(f, Keys.F1), "5,3,3,49,12,7,20", "Yes")
        Assert.Equal("< 3,5,7,12,20,49 > kolonunu Yasak Kombinasyonlar dosyasına eklemek istiyormusunuz?", Shown(1))
        ' The entry 1,2,50,3 is refused with a message. The next entry, 1,2,3,4,5,6, is then
        ' added.
        Shown = Answering(Sub() Ysk6Form.YeniYsk6MenuItem.PerformClick(), "1,2,50,3", "1,2,3,4,5,6", "Yes")
        Assert.StartsWith("Sayıları yanlış girdiniz!", Shown(1))
        ' None of the next three entries reaches the file: one is answered No, one holds 0, and
        ' one holds 99999.
        Answering(Sub() Press(f, Keys.F1), "7,8,9,10,11,12", "No")
        Answering(Sub() Press(f, Keys.F1), "0,1,2,3,4,5")
        Answering(Sub() Press(f, Keys.F1), "1,2,3,4,5,99999", "")
        Assert.Equal({"3,5,7,12,20,49", "1,2,3,4,5,6"}, ReadColumns(".YSK"))
        Assert.Equal(2, Ysk6Rows().Count)
    End Sub

    <Fact>
    Public Sub F2EditsTheTopRowOfThePage()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12})
        Dim f As Form = Ysk6Open()
        ' Down puts row 2 on top of the page, and F2 edits that top row.
        Press(f, Keys.Down)
        ' The numbers are typed in reverse but stored sorted.
        Dim Shown = Answering(Sub() Press(f, Keys.F2), "45,44,43,42,41,40", "Yes")
        Assert.StartsWith("2 numaralı kolonda", Shown(0))
        Assert.Equal({"1,2,3,4,5,6", "40,41,42,43,44,45"}, ReadColumns(".YSK"))
        ' Answered No, the edit is dropped, and row 2 keeps 40-45 with sum 255.
        Answering(Sub() Ysk6Form.AkkDegMenuItem.PerformClick(), "1,2,3,4,5,7", "No")
        Assert.Equal("Kolon - 2 :  40  41  42  43  44  45   [255]", Ysk6Rows()(0))
    End Sub

    <Fact>
    Public Sub F3DeletesAColumnByNumberKeepingTheOldFile()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim f As Form = Ysk6Open()
        ' Number 4 is past the last of the three rows, so nothing is removed.
        Answering(Sub() Press(f, Keys.F3), "4")
        Assert.Equal(3, ReadColumns(".YSK").Count)
        Answering(Sub() Press(f, Keys.F3), "2")
        Assert.Equal({"1,2,3,4,5,6", "13,14,15,16,17,18"}, ReadColumns(".YSK"))
        ' The file as it was before the deletion stays in .YS6 with all three rows.
        Assert.Equal(3, ReadColumns(".YS6").Count)
        Answering(Sub() Ysk6Form.KolonSilMenuItem.PerformClick(), "1")
        Assert.Equal({"13,14,15,16,17,18"}, ReadColumns(".YSK"))
        ' Deleting the only row deletes the file and empties the window. .YS6 then holds the
        ' single row the file had before.
        Answering(Sub() Press(f, Keys.F3), "1")
        Assert.False(File.Exists(DataFile(".YSK")))
        Assert.Empty(Ysk6Rows())
        Assert.Equal({"13,14,15,16,17,18"}, ReadColumns(".YS6"))
    End Sub

    <Fact>
    Public Sub F4DeletesTheSixesFileAfterAsking()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        Dim f As Form = Ysk6Open()
        Answering(Sub() Press(f, Keys.F4), "No")
        Assert.True(File.Exists(DataFile(".YSK")))
        Answering(Sub() Ysk6Form.Ysk6SilMenuItem.PerformClick(), "Yes")
        Assert.False(File.Exists(DataFile(".YSK")))
        Assert.Equal("", Ysk6Form.Label1.Text)
        ' Eight zero bytes are written as .YSK. F4 on this file shows one message with no answer
        ' given, and the file is gone.
        File.WriteAllBytes(DataFile(".YSK"), New Byte(7) {})
        Assert.Single(Answering(Sub() Press(f, Keys.F4)))
        Assert.False(File.Exists(DataFile(".YSK")))
    End Sub

    <Fact>
    Public Sub F5SavesTheSixesAsTheCombinationListKeepingTheOldOne()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        Dim f As Form = Ysk6Open()
        ' With no .LST yet, F5 writes it after a single message.
        Assert.Single(Answering(Sub() Press(f, Keys.F5)))
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".LST"))
        WriteColumns(".LST", {7, 8, 9, 10, 11, 12})
        Answering(Sub() Press(f, Keys.F5), "No")
        Assert.Equal({"7,8,9,10,11,12"}, ReadColumns(".LST"))
        ' Answered Yes, the sixes replace the list, and the previous list moves to .OLD.
        Answering(Sub() Ysk6Form.SaveLstMenuItem.PerformClick(), "Yes")
        Assert.Equal({"1,2,3,4,5,6"}, ReadColumns(".LST"))
        Assert.Equal({"7,8,9,10,11,12"}, ReadColumns(".OLD"))
    End Sub

    <Fact>
    Public Sub SixesWindowOpensItsOutputHelpAndCloses()
        Dim f As Form = Ysk6Open()
        ' With no .YSK yet, F6 opens no output window.
        Press(f, Keys.F6)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(o) o.Name = "frmYskPrint"))
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        Press(f, Keys.F6)
        Assert.True(YskPrintForm.Visible)
        YskPrintForm.Close()
        Ysk6Form.PrintMenuItem.PerformClick()
        Assert.True(YskPrintForm.Visible)
        Dim Shown = Answering(Sub()
                                  Press(f, Keys.F10) : Press(f, Keys.F11)
                                  Ysk6Form.FKeysMenuItem.PerformClick() : Ysk6Form.Ysk6HlpMenuItem.PerformClick()
                              End Sub)
        Assert.Equal(4, Shown.Count)
        Assert.StartsWith("F1 = Yeni Bir Yasak Altılı Ekle", Shown(0))
        Assert.StartsWith("Yasak altılılar", Shown(1))
        Press(f, Keys.Escape)
        Assert.False(f.Visible)
        f = Ysk6Open()
        Ysk6Form.ESCMenuItem.PerformClick()
        Assert.False(f.Visible)
    End Sub

    ' ---------------- Text output of the sixes ----------------

    <Fact>
    Public Sub TextFileOutputWritesTheListAfterAsking()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6}, {10, 20, 30, 40, 45, 49})
        Dim f As Form = Ysk6Open()
        Press(f, Keys.F6)
        Dim p As Form = Forms.frmYskPrint
        ' Text output is the default and shows as Yaz on Command1. Option2 switches it to Bas.
        Assert.True(YskPrintForm.Option1.Checked)
        Assert.Equal("Text Dosyası", YskPrintForm.Option1.Text)
        File.WriteAllText(DataFile(".TXT"), New String("x"c, 5000))
        Answering(Sub() YskPrintForm.Command1.PerformClick(), "No")
        Assert.Equal(5000, New FileInfo(DataFile(".TXT")).Length)
        Dim Shown = Answering(Sub() YskPrintForm.Command1.PerformClick(), "Yes", "OK")
        Assert.StartsWith("Yasak Kombinasyonlar Listesi'ni ", Shown(0))
        Dim Text As String = File.ReadAllText(DataFile(".TXT"))
        Assert.Contains(vbCrLf & "Yasak Kombinasyonlar Listesi [ ", Text)
        ' The sums are 21 and 10+20+30+40+45+49 = 194.
        Assert.EndsWith("]" & vbCrLf & vbCrLf & "Kolon 1 - 01, 02, 03, 04, 05, 06  [021]" & vbCrLf & "Kolon 2 - 10, 20, 30, 40, 45, 49  [194]" & vbCrLf & vbCrLf & "< Toplam 2 kolon. >" & vbCrLf, Text)
        ' The closing message gives the written file's size in bytes and its path.
        Assert.Equal(" " & New FileInfo(DataFile(".TXT")).Length & " byte """ & DataFile(".TXT") & """ dosyasına yazıldı.", Shown(1))
        Assert.Equal(" Yasak Kombinasyonlar", p.Text)
        YskPrintForm.Option2.Checked = True
        Assert.Equal("Bas", YskPrintForm.Command1.Text)
        YskPrintForm.Option1.Checked = True
        Assert.Equal("Yaz", YskPrintForm.Command1.Text)
        YskPrintForm.Command2.PerformClick()
        Assert.False(p.Visible)
    End Sub

    <Fact>
    Public Sub OutputWindowKeysReachItFromItsFocusedButton()
        WriteColumns(".YSK", {1, 2, 3, 4, 5, 6})
        YskPrintForm.Show()
        Dim p As Form = Forms.frmYskPrint
        Dim Shown = Answering(Sub()
                                  ' The keys are sent to Command1, so the window must catch keys
                                  ' from its focused button. F10 shows help, answered OK, and F1
                                  ' asks before writing, answered No.
                                  Key(YskPrintForm.Command1, Keys.F10)
                                  Key(YskPrintForm.Command1, Keys.F1)
                              End Sub, "OK", "No")
        Assert.Equal(2, Shown.Count)
        Assert.StartsWith("F1= Yaz/Bas", Shown(0))
        Assert.StartsWith("Yasak Kombinasyonlar Listesi'ni ", Shown(1))
        Key(YskPrintForm.Command2, Keys.Escape)
        Assert.False(p.Visible)
    End Sub

End Class

Friend Module ProhibitedHelpers

    Friend Function Ys2Open(ByVal ParamArray Records() As Short) As Form
        ' Records are written only when some are given, so Ys2Open() opens on whatever .YS2
        ' already exists.
        If Records.Length > 0 Then WriteShorts(".YS2", Records)
        Dim Main As Global.sl2005k.frmProhibit = Forms.frmProhibit
        Main.Show()
        ' Command4 on the main window opens the pairs window.
        Main.Command4.PerformClick()
        Return Ys2Form()
    End Function

    Friend Function Ys2Form() As Global.sl2005k.frmYasak2
        Return Forms.frmYasak2
    End Function

    Friend Function Ysk6Form() As Global.sl2005k.frmYSK6
        Return Forms.frmYSK6
    End Function

    Friend Function YskPrintForm() As Global.sl2005k.frmYskPrint
        Return Forms.frmYskPrint
    End Function

    ''' <summary>The pairs window's box of a ball (1 to 49).</summary>
    Friend Function Ys2Box(ByVal Ball As Integer) As CheckBox
        ' Boxes are named with a zero-based index, so ball 1 is Check1_0. Controls(name) looks
        ' only at the form's direct children.
        Return DirectCast(Ys2Form().Controls("Check1_" & (Ball - 1)), CheckBox)
    End Function

    ''' <summary>A mouse click on a box: it toggles and raises Click.</summary>
    Friend Sub Ys2Tick(ByVal Target As CheckBox)
        ' CheckBox has no PerformClick and OnClick is protected, so OnClick is reached by
        ' reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    Friend Function Ysk6Open() As Form
        Dim Main As Global.sl2005k.frmProhibit = Forms.frmProhibit
        Main.Show()
        ' Command3 on the main window opens the sixes window.
        Main.Command3.PerformClick()
        Return Ysk6Form()
    End Function

    Friend Function Ysk6Rows() As List(Of String)
        ' Rows are Label1's lines with empty entries dropped, so an empty label gives no rows.
        Return Ysk6Form().Label1.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
    End Function

End Module
