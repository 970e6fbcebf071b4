' The results window (frmResults) on the .RES file and the repetition statistics (frmRep) for
' results, the combination list and the played columns.

Public Class ResultsTests

    ' Three results: sums 21, 121, 94; the second carries the draw date 15/3/2005 (packed 2005165).
    Private Shared ReadOnly Three()() As Integer = {New Integer() {1, 2, 3, 4, 5, 6, 0}, New Integer() {1, 2, 13, 24, 35, 46, 2005165}, New Integer() {1, 2, 3, 14, 25, 49, 0}}

    Public Sub New()
        Fresh()
    End Sub

    Private Shared Function Results() As Global.sl2005k.frmResults
        Dim f As Global.sl2005k.frmResults = Forms.frmResults
        f.Show()
        Return f
    End Function

    Private Shared Function Boxes() As String
        ' The six boxes, Text1(0) to Text1(5), are joined with commas, for example "1,2,3,4,5,6".
        Return String.Join(",", Enumerable.Range(0, 6).Select(Function(i) CStr(Forms.frmResults.Text1(CShort(i)).Text)))
    End Function

    <Fact>
    Public Sub BrowsingShowsEachResultWithItsSumAndDate()
        WriteResults(Three)
        Dim f = Results()
        Assert.Equal(3, f.List1.Items.Count)
        ' There is one list line per result, and the bracket holds its sum: 121 for
        ' 1,2,13,24,35,46.
        Assert.Equal(" 01, 02, 13, 24, 35, 46   [ 121 ]", f.List1.Items(1))
        Assert.Equal(" 01, 02, 03, 04, 05, 06   [ 021 ]", f.List1.Items(0))
        ' End shows the last result, and PageUp the one before, whose date is spread over the
        ' three combos. Home shows the first result, whose date 0 appears as 0 in Combo1. PageDown
        ' shows the next one.
        Press(f, Keys.End)
        Assert.Equal("1,2,3,14,25,49", Boxes())
        Press(f, Keys.PageUp)
        Assert.Equal("1,2,13,24,35,46", Boxes())
        Assert.Equal("15/3/2005", f.Combo1.Text & "/" & f.Combo2.Text & "/" & f.Combo3.Text)
        Press(f, Keys.Home)
        Assert.Equal("1,2,3,4,5,6", Boxes())
        Assert.Equal("0", f.Combo1.Text)
        Press(f, Keys.PageDown)
        Assert.Equal("1,2,13,24,35,46", Boxes())
        ' From result 2, Command4 then Command2 return to result 2. Command1 then Command3 twice
        ' reach result 3.
        f.Command4.PerformClick()
        f.Command2.PerformClick()
        Assert.Equal("1,2,13,24,35,46", Boxes())
        f.Command1.PerformClick()
        f.Command3.PerformClick()
        f.Command3.PerformClick()
        Assert.Equal("1,2,3,14,25,49", Boxes())
        ' ClickRow selects row 0 and raises Click, which shows that row's result in the boxes.
        ClickRow(f.List1, 0)
        Assert.Equal("1,2,3,4,5,6", Boxes())
    End Sub

    <Fact>
    Public Sub NewResultIsSavedSortedWithItsDate()
        WriteResults(Three(0))
        Dim f = Results()
        ' Command5 begins a new result with empty boxes.
        f.Command5.PerformClick()
        Assert.Equal(",,,,,", Boxes())
        ' The numbers are typed out of order, and the save stores them sorted.
        Dim Typed() As String = {"40", "3", "22", "14", "49", "31"}
        For i As Short = 0 To 5
            f.Text1(i).Text = Typed(i)
        Next
        f.Combo1.Text = "15" : f.Combo2.Text = "3" : f.Combo3.Text = "2005"
        ' F2 saves the new result as record 2, with the date from the combos packed as 2005165.
        Press(f, Keys.F2)
        Assert.Equal({"1,2,3,4,5,6", "3,14,22,31,40,49"}, ReadColumns(".RES"))
        Assert.Equal(2005165, ReadDate(2))
        Assert.Equal("3,14,22,31,40,49", Boxes())
        Assert.Equal(" 03, 14, 22, 31, 40, 49   [ 159 ]", f.List1.Items(1))
    End Sub

    <Fact>
    Public Sub SaveRefusesANumberOutOfRangeOrRepeated()
        WriteResults(Three(0))
        Dim f = Results()
        ' F1 begins a new result, whose boxes are then filled with 10 to 15.
        Press(f, Keys.F1)
        For i As Short = 0 To 5
            f.Text1(i).Text = CStr(i + 10)
        Next
        ' Cell 3 set to 50 is out of range, and the message names cell 3 and its value.
        f.Text1(2).Text = "50"
        Dim Shown = Answering(Sub() f.Command6.PerformClick())
        Assert.Contains("GEÇERSİZ değer nedeniyle kayıtlanamadı. Hücre: 3 ( 50 )", Shown.Single())
        ' The value 0 is refused the same way, through F2 this time.
        f.Text1(2).Text = "0"
        Assert.Contains("Hücre: 3 ( 0 )", Answering(Sub() Press(f, Keys.F2)).Single())
        ' 15 now stands in cells 3 and 6, and the message names the later cell, 6.
        f.Text1(2).Text = "15"
        Assert.Contains("TOP TEKRARI nedeniyle kayıtlanamadı. Top: 15  Hücre: 6", Answering(Sub() Press(f, Keys.F2)).Single())
        ' None of the refused saves reached the file.
        Assert.Equal(1, ReadColumns(".RES").Count)
    End Sub

    <Fact>
    Public Sub DeleteAsksThenDropsTheShownResultAndKeepsTheOldFile()
        WriteResults(Three)
        Dim f = Results()
        ' A new result not yet saved is dropped without asking.
        Press(f, Keys.F1)
        Assert.Empty(Answering(Sub() Press(f, Keys.F3)))
        Assert.Equal("1,2,3,14,25,49", Boxes())
        ' Home then PageDown show result 2, which F3 then offers to delete.
        Press(f, Keys.Home)
        Press(f, Keys.PageDown)
        Assert.Contains("2 numaralı kolonu silmek", Answering(Sub() Press(f, Keys.F3), "No").Single())
        Assert.Equal(3, ReadColumns(".RES").Count)
        ' Command7 deletes after Yes, and a second message confirms the deletion.
        Dim Shown = Answering(Sub() f.Command7.PerformClick(), "Yes")
        Assert.Equal("Kolon 2 SİLİNDİ...", Shown(1))
        Assert.Equal({"1,2,3,4,5,6", "1,2,3,14,25,49"}, ReadColumns(".RES"))
        ' At 16 bytes per record, the old file keeps all three results.
        Assert.Equal(3, New FileInfo(DataFile(".ORS")).Length \ 16)
        ' After the deletion, the boxes show the result that followed the deleted one.
        Assert.Equal("1,2,3,14,25,49", Boxes())
        ClickRow(f.List1, 0)
        ' OnKeyDown is protected, so the Delete key reaches the list by reflection. It deletes the
        ' selected row 0 after Yes.
        Dim KeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        Answering(Sub() KeyDown.Invoke(f.List1, {New KeyEventArgs(Keys.Delete)}), "Yes")
        Assert.Equal({"1,2,3,14,25,49"}, ReadColumns(".RES"))
        Assert.Equal(1, f.List1.Items.Count)
    End Sub

    <Fact>
    Public Sub F4DeletesAllResultsAfterAsking()
        WriteResults(Three)
        Dim f = Results()
        Answering(Sub() Press(f, Keys.F4), "No")
        Assert.Equal(3, ReadColumns(".RES").Count)
        Assert.Contains("silmek istiyormusunuz", Answering(Sub() Press(f, Keys.F4), "Yes").Single())
        Assert.Empty(ReadColumns(".RES"))
        ' The old file keeps the three results that F4 removed.
        Assert.Equal(3, New FileInfo(DataFile(".ORS")).Length \ 16)
        Assert.Equal(0, f.List1.Items.Count)
        ' A save now waits for a new result, and there are no statistics to show.
        Press(f, Keys.F2)
        Assert.Empty(ReadColumns(".RES"))
        Press(f, Keys.F5)
        Assert.DoesNotContain("frmRep", Application.OpenForms.Cast(Of Form)().Select(Function(o) o.Name))
    End Sub

    <Fact>
    Public Sub F6SavesTheResultsAsTheCombinationList()
        WriteResults(Three)
        WriteColumns(".LST", {7, 8, 9, 10, 11, 12}, {7, 8, 9, 10, 11, 13}, {7, 8, 9, 10, 11, 14}, {7, 8, 9, 10, 11, 15})
        ' The results replace the list, and the previous four-row list moves to .OLD.
        Answering(Sub() Press(Results(), Keys.F6), "Yes")
        Assert.Equal({"1,2,3,4,5,6", "1,2,13,24,35,46", "1,2,3,14,25,49"}, ReadColumns(".LST"))
        Assert.Equal(4, ReadColumns(".OLD").Count)
    End Sub

    <Fact>
    Public Sub F7AppendsTheResultsToTheProhibitedSixes()
        WriteResults(Three)
        WriteColumns(".YSK", {7, 8, 9, 10, 11, 12})
        ' The three results are added after the existing row, and the second message reports their
        ' count.
        Dim Shown = Answering(Sub() Press(Results(), Keys.F7), "Yes")
        Assert.StartsWith("3 kombinasyon", Shown(1))
        Assert.Equal({"7,8,9,10,11,12", "1,2,3,4,5,6", "1,2,13,24,35,46", "1,2,3,14,25,49"}, ReadColumns(".YSK"))
    End Sub

    <Fact>
    Public Sub F8WritesTheResultsToTheTextFile()
        WriteResults(Three)
        Answering(Sub() Press(Results(), Keys.F8), "Yes")
        Dim Text As String = ReadText()
        ' Ansi gives the text as the code page keeps it. The second result carries its date,
        ' 15/3/2005, and the third has sum 94.
        Assert.Contains(Ansi("Sonuç 2 - 01, 02, 13, 24, 35, 46  [121]  Çekiliş Tarihi: 15/3/2005" & vbCrLf & "Sonuç 3 - 01, 02, 03, 14, 25, 49  [094]" & vbCrLf), Text)
        Assert.EndsWith(Ansi(vbCrLf & "< Toplam 3 sonuç. >" & vbCrLf), Text)
        Assert.DoesNotContain(vbNullChar, Text)
    End Sub

    <Fact>
    Public Sub F12WritesTheChaosFilterReportWithoutNulBytes()
        WriteResults(Three)
        Dim Shown = Answering(Sub() Press(Results(), Keys.F12), "Yes")
        Assert.Contains("byte", Shown(1))
        Dim Text As String = ReadText()
        Assert.DoesNotContain(vbNullChar, Text)
        ' 1..6 breaks the first rule (no number above 25); the other two keep it.
        Assert.Contains(Ansi("* 17'den küçük en az 1, 25'den büyük en az 1 sayı koşulu:" & vbCrLf & "    Sonuç 1-  01, 02, 03, 04, 05, 06" & vbCrLf & "    Koşula Uymayan= % " & 33.3 & vbCrLf & "*"), Text)
        ' None of the three results has six odd or six even numbers.
        Assert.Contains(Ansi("* 6 tek sayı veya 6 çift sayı olamaz koşulu:" & vbCrLf & "    Koşula Uymayan= YOK" & vbCrLf), Text)
        ' All three results, 1 to 3, are tested.
        Assert.EndsWith(Ansi("<Toplam 3 sonuç (1-3) test edildi.>" & vbCrLf), Text)
        ' The test leaves each draw date in place.
        Assert.Equal(2005165, ReadDate(2))
    End Sub

    <Fact>
    Public Sub HelpKeysAndClosing()
        WriteResults(Three(0))
        Dim f = Results()
        ' F10 and F11 each show a single help message.
        Assert.StartsWith("F1 = Yeni bir Sonuç Ekle", Answering(Sub() Press(f, Keys.F10)).Single())
        Assert.StartsWith("Sonuçlar oynanacak", Answering(Sub() Press(f, Keys.F11)).Single())
        ' Escape and Command9 each hide the window.
        Press(f, Keys.Escape)
        Assert.False(f.Visible)
        f = Results()
        f.Command9.PerformClick()
        Assert.False(f.Visible)
    End Sub

    ' ---- frmRep ----

    Private Shared Function Rep(ByVal Type As Short, ByVal First As Integer, ByVal Last As Integer) As Global.sl2005k.frmRep
        ' These are set before Show, since the window's title and figures follow them. Type 0
        ' gives results, 1 the combination list and 2 the played columns, from record First to
        ' record Last.
        Global.sl2005k.Main.RTYPE = Type : Global.sl2005k.Main.Baslama = First : Global.sl2005k.Main.Bitis = Last
        Dim f As Global.sl2005k.frmRep = Forms.frmRep
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub TekrarSayilariOpensTheStatisticsOfTheResults()
        WriteResults(Three)
        ' RTYPE is 2 beforehand, so the SONUÇLAR title shows that Command8 sets the type for
        ' results itself.
        Global.sl2005k.Main.RTYPE = 2
        Results().Command8.PerformClick()
        Dim r As Global.sl2005k.frmRep = Forms.frmRep
        Assert.True(r.Visible)
        Assert.EndsWith("SONUÇLAR : 1 - 3", r.Text)
        ' List1 is sorted by count, most first, with ties by ball number. Thirteen balls were
        ' drawn: 1 and 2 three times, 3 twice, and ten balls once. Index 13 is therefore 07, the
        ' first ball never drawn.
        Assert.Equal({" 01 :  3 kez...", " 03 :  2 kez...", " 07 :  Yok..."}, {r.List1.Items(0), r.List1.Items(2), r.List1.Items(13)})
        Assert.Equal(" 01,  02 :  3 kez...", r.List2.Items(0))
        ' All 1176 pairs of the 49 balls are listed, drawn or not.
        Assert.Equal(1176, r.List2.Items.Count)
        ' These are the highest and lowest of the sums 21, 121 and 94. The average, 236 / 3, shows
        ' as 78.666.
        Assert.Equal({" 121", " 21"}, {r.Label2.Text, r.Label3.Text})
        Assert.Equal(78.666F, CSng(r.Label4.Text))
        ' 01-09: 6, 2 and 3 balls; 10-19: 0, 1, 1; 40-49: 0, 1, 1.
        Assert.Equal({" 6", " 2", " 3.666"}, {r.Label21.Text, r.Label22.Text, r.Label23.Text.Replace(",", ".")})
        Assert.Equal({" 1", " 0", " 0.666"}, {r.Label24.Text, r.Label25.Text, r.Label26.Text.Replace(",", ".")})
        Assert.Equal({" 1", " 0", " 0.666"}, {r.Label33.Text, r.Label34.Text, r.Label35.Text.Replace(",", ".")})
        ' Last with the one before: 1, 2; with two before: 1, 2, 3; pairs in turn 2 and 2, 3.
        Assert.Equal({" 2", " 3", " 3", " 2", " 3", " 3"}, {r.Label36.Text, r.Label37.Text, r.Label38.Text, r.Label39.Text, r.Label40.Text, r.Label41.Text})
        ' The printed page's last figure is the average over the one pair two apart, as on the screen.
        Using Page As New Drawing.Bitmap(850, 1100), g As Drawing.Graphics = Drawing.Graphics.FromImage(Page)
            ' A Graphics drawn on a bitmap lets the page code run without a printer. The protected
            ' handler is reached by reflection with a null sender.
            Dim e As New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(50, 50, 750, 1000), New Drawing.Rectangle(0, 0, 850, 1100), New Drawing.Printing.PageSettings())
            r.GetType().GetMethod("PrintDocument1_PrintPage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(r, {Nothing, e})
        End Using
        Assert.Equal(3.0F, r.GetType().GetField("SMAVG", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(r))
    End Sub

    <Fact>
    Public Sub ResultsWindowReadsItsCountBackAfterThePlayedColumnsStatistics()
        WriteResults(Three)
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6})
        Dim Main As Global.sl2005k.frmProhibit = Forms.frmProhibit
        Main.Show()
        Main.Command6.PerformClick()
        Dim f As Global.sl2005k.frmResults = Forms.frmResults
        ' The played columns statistics open and close in between. Afterwards, the results window
        ' must still browse all three results, and F5 must show results 1 - 3.
        Main.mnuOKLRepetitions.PerformClick()
        Press(Forms.frmRep, Keys.Escape)
        Activated(f)
        Press(f, Keys.End)
        Assert.Equal("1,2,3,14,25,49", Boxes())
        Press(f, Keys.F5)
        Assert.EndsWith("SONUÇLAR : 1 - 3", Forms.frmRep.Text)
    End Sub

    <Fact>
    Public Sub ListAndPlayedColumnsGetNoSimilarityFiguresAndF4ComparesThemWithTheLastTwoResults()
        WriteResults(Three)
        WriteColumns(".LST", {7, 8, 9, 10, 11, 12}, {1, 2, 3, 14, 30, 31}, {1, 2, 13, 24, 40, 41}, {1, 2, 3, 14, 25, 48})
        ' 174 zero bytes are written as an existing filter file.
        File.WriteAllBytes(DataFile(".FLT"), New Byte(173) {})
        ' Type 1 covers records 2 to 4 of the list. Ball 1 is in all three, and their sums are 81,
        ' 121 and 93.
        Dim f = Rep(1, 2, 4)
        Assert.EndsWith("KOMBİNASYONLAR : 2 - 4", f.Text)
        Assert.Equal(" 01 :  3 kez...", f.List1.Items(0))
        Assert.Equal({" 121", " 81"}, {f.Label2.Text, f.Label3.Text})
        ' Only results get similarity figures; the list shows a dash.
        Assert.Equal("-", f.Label36.Text)
        ' Record 4 shares five numbers with the last result, record 3 four with the one before.
        Assert.Equal("Son Hafta ile ençok benzerlik= 5" & vbCr & "[ İlk Ençok Benzer Kolon= 4 ]" & vbCr & vbCr & "Sondan 2. Hafta ile ençok benzerlik= 4" & vbCr & "[ İlk Ençok Benzer Kolon= 3 ]", Answering(Sub() Press(f, Keys.F4)).Single())
        ' Only results give the sum limits.
        Assert.Empty(Answering(Sub() Press(f, Keys.F6)))
        Assert.Equal(New Byte(173) {}, File.ReadAllBytes(DataFile(".FLT")))
        f.Close()
        WriteColumns(".OKL", {1, 2, 13, 24, 35, 47})
        ' Type 2 with the one played column 1,2,13,24,35,47. It shares 1 and 2 with the last
        ' result, and 1, 2, 13, 24 and 35 with the one before it.
        f = Rep(2, 1, 1)
        Assert.EndsWith("OYNANAN KOLONLAR : 1 - 1", f.Text)
        Assert.StartsWith("Son Hafta ile ençok benzerlik= 2" & vbCr & "[ İlk Ençok Benzer Kolon= 1 ]" & vbCr & vbCr & "Sondan 2. Hafta ile ençok benzerlik= 5", Answering(Sub() f.SonHaftaBenzMenuItem.PerformClick()).Single())
    End Sub

    <Fact>
    Public Sub F5ShowsTheSumsLeavingOutBothExtremes()
        WriteResults(Three)
        Dim f = Rep(0, 1, 3)
        ' Dropping 21 and 121 from 21, 121 and 94 leaves only 94. It is therefore lowest, highest
        ' and average at once.
        Assert.Equal("En Düşük TOPLAM = 94" & vbCr & "En Yüksek TOPLAM = 94" & vbCr & vbCr & "Uç Olmayan Toplam Ortalaması = 94" & vbCr & vbCr & "NOT: İki uç toplam değeri ( 21 ve 121 ) dikkate alınmamıştır.", Answering(Sub() Press(f, Keys.F5)).Single())
        ' For results, F4 shows a notice instead of the comparison.
        Assert.StartsWith("Bu işlem Oynananlar", Answering(Sub() Press(f, Keys.F4)).Single())
        Assert.StartsWith("F1 = Tek Top Tekrar", Answering(Sub() Press(f, Keys.F10)).Single())
        Assert.Contains("KOMBİNATÖR Uyarlama 5.1", Answering(Sub() f.ProgramMenuItem.PerformClick()).Single())
        Press(f, Keys.Escape)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub F6SavesTheSumLimitsIntoAnExistingFilterFile()
        WriteResults(Three)
        Dim f = Rep(0, 1, 3)
        ' With no filter file, F6 writes nothing.
        Press(f, Keys.F6)
        Assert.False(File.Exists(DataFile(".FLT")))
        File.WriteAllBytes(DataFile(".FLT"), New Byte(173) {})
        Answering(Sub() Press(f, Keys.F6), "No")
        Assert.Equal(New Byte(173) {}, File.ReadAllBytes(DataFile(".FLT")))
        ' Answered Yes, the limits are written as Int16: the lowest sum, 21, at byte 164 and the
        ' highest, 121, at byte 166.
        Assert.StartsWith("Şimdiki Toplam Limitleri", Answering(Sub() f.ToplamLimitMenuItem.PerformClick(), "Yes").Single())
        Dim Saved As Byte() = File.ReadAllBytes(DataFile(".FLT"))
        Assert.Equal(174, Saved.Length)
        Assert.Equal({21S, 121S}, {BitConverter.ToInt16(Saved, 164), BitConverter.ToInt16(Saved, 166)})
        ' The file was all zeros and each value fits in one byte. A byte sum of 142 therefore
        ' shows nothing else was written.
        Assert.Equal(121 + 21, Saved.Sum(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub TwoResultsAreTooFewForF5AndF6()
        WriteResults(Three)
        File.WriteAllBytes(DataFile(".FLT"), New Byte(173) {})
        Dim f = Rep(0, 2, 3)
        ' Records 2 and 3 are only two results, and three are needed.
        Assert.Equal("Değerlendirme yapabilmek için en az 3 sonuç gerekiyor!", Answering(Sub() f.UcOlmayanMenuItem.PerformClick()).Single())
        ' F6 shows nothing and leaves the zero-filled file unchanged.
        Assert.Empty(Answering(Sub() Press(f, Keys.F6)))
        Assert.Equal(New Byte(173) {}, File.ReadAllBytes(DataFile(".FLT")))
    End Sub

    Friend Shared Sub WriteResults(ByVal ParamArray Rows()() As Integer)
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        ' This is a random-access file whose record length is that of the structure. FilePut
        ' numbers its records from 1, hence i + 1.
        FileOpen(N, DataFile(".RES"), OpenMode.Random, , , Len(K))
        For i As Integer = 0 To Rows.Length - 1
            K.Sayi1 = Rows(i)(0) : K.Sayi2 = Rows(i)(1) : K.Sayi3 = Rows(i)(2)
            ' The seventh value of a row is the packed date, 0 when there is none.
            K.Sayi4 = Rows(i)(3) : K.Sayi5 = Rows(i)(4) : K.Sayi6 = Rows(i)(5) : K.Referans = Rows(i)(6)
            FilePut(N, K, i + 1)
        Next
        FileClose(N)
    End Sub

    Private Shared Function ReadDate(ByVal Record As Integer) As Integer
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        ' The layout is the same as in WriteResults, and Record counts from 1.
        FileOpen(N, DataFile(".RES"), OpenMode.Random, , , Len(K))
        FileGet(N, K, Record)
        FileClose(N)
        Return K.Referans
    End Function

    ''' <summary>
    ''' Taken once from the current culture's ANSI code page, it is used both to read .TXT and to
    ''' build the expected texts.
    ''' </summary>
    Private Shared ReadOnly CodePage As System.Text.Encoding = System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)

    ''' <summary>The .TXT file, written one byte a character in the machine's code page.</summary>
    Private Shared Function ReadText() As String
        Return CodePage.GetString(File.ReadAllBytes(DataFile(".TXT")))
    End Function

    ''' <summary>A text as that code page keeps it.</summary>
    Private Shared Function Ansi(ByVal Text As String) As String
        ' Characters the code page cannot hold come back as its replacement, so the expected text
        ' matches what the program wrote.
        Return CodePage.GetString(CodePage.GetBytes(Text))
    End Function

    ''' <summary>A click on a row of a list, as the mouse gives it.</summary>
    Private Shared Sub ClickRow(ByVal List As ListBox, ByVal Row As Integer)
        List.SelectedIndex = Row
        ' Setting SelectedIndex does not raise Click, so the protected OnClick is invoked by
        ' reflection.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(List, {EventArgs.Empty})
    End Sub

End Class
