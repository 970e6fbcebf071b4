' The results window (frmResults) on the .RES file and the repetition statistics (frmRep) for
' results, the combination list and the played columns.
Imports System.IO
Imports System.Reflection

Public Class ResultsTests

    ' Three results: sums 21, 121, 94; the second carries the draw date 15/3/2005 (packed 2005165).
    Private Shared ReadOnly Three()() As Integer = {New Integer() {1, 2, 3, 4, 5, 6, 0}, New Integer() {1, 2, 13, 24, 35, 46, 2005165}, New Integer() {1, 2, 3, 14, 25, 49, 0}}

    Public Sub New()
        Fresh()
    End Sub

    Private Shared Function Results() As Form
        Dim f As Form = Forms.frmResults
        f.Show()
        Return f
    End Function

    Private Shared Function Boxes() As String
        Return String.Join(",", Enumerable.Range(0, 6).Select(Function(i) CStr(Forms.frmResults.Text1(CShort(i)).Text)))
    End Function

    <Fact>
    Public Sub BrowsingShowsEachResultWithItsSumAndDate()
        WriteResults(Three)
        Dim f As Form = Results()
        Assert.Equal(3, Forms.frmResults.List1.Items.Count)
        Assert.Equal(" 01, 02, 13, 24, 35, 46   [ 121 ]", Forms.frmResults.List1.Items(1))
        Assert.Equal(" 01, 02, 03, 04, 05, 06   [ 021 ]", Forms.frmResults.List1.Items(0))
        Press(f, Keys.End)
        Assert.Equal("1,2,3,14,25,49", Boxes())
        Press(f, Keys.PageUp)
        Assert.Equal("1,2,13,24,35,46", Boxes())
        Assert.Equal("15/3/2005", Forms.frmResults.Combo1.Text & "/" & Forms.frmResults.Combo2.Text & "/" & Forms.frmResults.Combo3.Text)
        Press(f, Keys.Home)
        Assert.Equal("1,2,3,4,5,6", Boxes())
        Assert.Equal("0", Forms.frmResults.Combo1.Text)
        Press(f, Keys.PageDown)
        Assert.Equal("1,2,13,24,35,46", Boxes())
        Forms.frmResults.Command4.PerformClick()
        Forms.frmResults.Command2.PerformClick()
        Assert.Equal("1,2,13,24,35,46", Boxes())
        Forms.frmResults.Command1.PerformClick()
        Forms.frmResults.Command3.PerformClick()
        Forms.frmResults.Command3.PerformClick()
        Assert.Equal("1,2,3,14,25,49", Boxes())
        ClickRow(Forms.frmResults.List1, 0)
        Assert.Equal("1,2,3,4,5,6", Boxes())
    End Sub

    <Fact>
    Public Sub NewResultIsSavedSortedWithItsDate()
        WriteResults(Three(0))
        Dim f As Form = Results()
        Forms.frmResults.Command5.PerformClick()
        Assert.Equal(",,,,,", Boxes())
        Dim Typed() As String = {"40", "3", "22", "14", "49", "31"}
        For i As Short = 0 To 5
            Forms.frmResults.Text1(i).Text = Typed(i)
        Next
        Forms.frmResults.Combo1.Text = "15" : Forms.frmResults.Combo2.Text = "3" : Forms.frmResults.Combo3.Text = "2005"
        Press(f, Keys.F2)
        Assert.Equal({"1,2,3,4,5,6", "3,14,22,31,40,49"}, ReadColumns(".RES"))
        Assert.Equal(2005165, ReadDate(2))
        Assert.Equal("3,14,22,31,40,49", Boxes())
        Assert.Equal(" 03, 14, 22, 31, 40, 49   [ 159 ]", Forms.frmResults.List1.Items(1))
    End Sub

    <Fact>
    Public Sub SaveRefusesANumberOutOfRangeOrRepeated()
        WriteResults(Three(0))
        Dim f As Form = Results()
        Press(f, Keys.F1)
        For i As Short = 0 To 5
            Forms.frmResults.Text1(i).Text = CStr(i + 10)
        Next
        Forms.frmResults.Text1(2).Text = "50"
        Dim Shown = Answering(Sub() Forms.frmResults.Command6.PerformClick())
        Assert.Contains("GEÇERSİZ değer nedeniyle kayıtlanamadı. Hücre: 3 ( 50 )", Shown.Single())
        Forms.frmResults.Text1(2).Text = "0"
        Assert.Contains("Hücre: 3 ( 0 )", Answering(Sub() Press(f, Keys.F2)).Single())
        Forms.frmResults.Text1(2).Text = "15"
        Assert.Contains("TOP TEKRARI nedeniyle kayıtlanamadı. Top: 15  Hücre: 6", Answering(Sub() Press(f, Keys.F2)).Single())
        Assert.Equal(1, ReadColumns(".RES").Count)
    End Sub

    <Fact>
    Public Sub DeleteAsksThenDropsTheShownResultAndKeepsTheOldFile()
        WriteResults(Three)
        Dim f As Form = Results()
        Press(f, Keys.PageDown)
        Assert.Contains("2 numaralı kolonu silmek", Answering(Sub() Press(f, Keys.F3), "No").Single())
        Assert.Equal(3, ReadColumns(".RES").Count)
        Dim Shown = Answering(Sub() Forms.frmResults.Command7.PerformClick(), "Yes")
        Assert.Equal("Kolon 2 SİLİNDİ...", Shown(1))
        Assert.Equal({"1,2,3,4,5,6", "1,2,3,14,25,49"}, ReadColumns(".RES"))
        Assert.Equal(3, New FileInfo(DataFile(".ORS")).Length \ 16)
        Assert.Equal("1,2,3,14,25,49", Boxes())
        ClickRow(Forms.frmResults.List1, 0)
        Dim KeyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        Answering(Sub() KeyDown.Invoke(Forms.frmResults.List1, {New KeyEventArgs(Keys.Delete)}), "Yes")
        Assert.Equal({"1,2,3,14,25,49"}, ReadColumns(".RES"))
        Assert.Equal(1, Forms.frmResults.List1.Items.Count)
    End Sub

    <Fact>
    Public Sub F4DeletesAllResultsAfterAsking()
        WriteResults(Three)
        Dim f As Form = Results()
        Answering(Sub() Press(f, Keys.F4), "No")
        Assert.Equal(3, ReadColumns(".RES").Count)
        Assert.Contains("silmek istiyormusunuz", Answering(Sub() Press(f, Keys.F4), "Yes").Single())
        Assert.Empty(ReadColumns(".RES"))
        Assert.Equal(3, New FileInfo(DataFile(".ORS")).Length \ 16)
        Assert.Equal(0, Forms.frmResults.List1.Items.Count)
        ' A save now waits for a new result.
        Press(f, Keys.F2)
        Assert.Empty(ReadColumns(".RES"))
    End Sub

    <Fact>
    Public Sub F5AndTekrarSayilariOpenTheStatisticsForTheResults()
        WriteResults(Three)
        Global.sl2005k.Main.RTYPE = 2
        Press(Results(), Keys.F5)
        Dim Rep As Form = Forms.frmRep
        Assert.True(Rep.Visible)
        Assert.EndsWith("SONUÇLAR : 1 - 3", Rep.Text)
        Rep.Close()
        Forms.frmResults.Command8.PerformClick()
        Assert.True(Forms.frmRep.Visible)
    End Sub

    <Fact>
    Public Sub F6SavesTheResultsAsTheCombinationList()
        WriteResults(Three)
        WriteColumns(".LST", {7, 8, 9, 10, 11, 12}, {7, 8, 9, 10, 11, 13}, {7, 8, 9, 10, 11, 14}, {7, 8, 9, 10, 11, 15})
        Answering(Sub() Press(Results(), Keys.F6), "Yes")
        Assert.Equal({"1,2,3,4,5,6", "1,2,13,24,35,46", "1,2,3,14,25,49"}, ReadColumns(".LST"))
        Assert.Equal(4, ReadColumns(".OLD").Count)
    End Sub

    <Fact>
    Public Sub F7AppendsTheResultsToTheProhibitedSixes()
        WriteResults(Three)
        WriteColumns(".YSK", {7, 8, 9, 10, 11, 12})
        Dim Shown = Answering(Sub() Press(Results(), Keys.F7), "Yes")
        Assert.StartsWith("3 kombinasyon", Shown(1))
        Assert.Equal({"7,8,9,10,11,12", "1,2,3,4,5,6", "1,2,13,24,35,46", "1,2,3,14,25,49"}, ReadColumns(".YSK"))
    End Sub

    <Fact>
    Public Sub F8WritesTheResultsToTheTextFile()
        WriteResults(Three)
        Answering(Sub() Press(Results(), Keys.F8), "Yes")
        Dim Text As String = ReadText()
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
        Assert.Contains(Ansi("* 17'den küçük en az 1, 25'den büyük en az 1 sayı koşulu:" & vbCrLf & "    Sonuç 1-  01, 02, 03, 04, 05, 06" & vbCrLf & "    Koşula Uymayan= % 33.3" & vbCrLf & "*"), Text)
        Assert.Contains(Ansi("* 6 tek sayı veya 6 çift sayı olamaz koşulu:" & vbCrLf & "    Koşula Uymayan= YOK" & vbCrLf), Text)
        Assert.EndsWith(Ansi("<Toplam 3 sonuç (1-3) test edildi.>" & vbCrLf), Text)
    End Sub

    <Fact>
    Public Sub HelpKeysAndClosing()
        WriteResults(Three(0))
        Dim f As Form = Results()
        Assert.StartsWith("F1 = Yeni bir Sonuç Ekle", Answering(Sub() Press(f, Keys.F10)).Single())
        Assert.StartsWith("Sonuçlar oynanacak", Answering(Sub() Press(f, Keys.F11)).Single())
        Press(f, Keys.Escape)
        Assert.False(f.Visible)
        f = Results()
        Forms.frmResults.Command9.PerformClick()
        Assert.False(f.Visible)
    End Sub

    ' ---- frmRep ----

    Private Shared Function Rep(ByVal Type As Short, ByVal First As Integer, ByVal Last As Integer) As Form
        Global.sl2005k.Main.RTYPE = Type : Global.sl2005k.Main.Baslama = First : Global.sl2005k.Main.Bitis = Last
        Dim f As Form = Forms.frmRep
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StatisticsOfTheResultsOnOpening()
        WriteResults(Three)
        Dim f As Form = Rep(0, 1, 3)
        Dim r = Forms.frmRep
        Assert.Equal(" 01 :  3 kez...", r.List1.Items(0))
        Assert.Equal(" 03 :  2 kez...", r.List1.Items(2))
        Assert.Equal(" 07 :  Yok...", r.List1.Items(13))
        Assert.Equal(" 01,  02 :  3 kez...", r.List2.Items(0))
        Assert.Equal(1176, r.List2.Items.Count)
        Assert.Equal({" 121", " 21"}, {r.Label2.Text, r.Label3.Text})
        Assert.Equal(78.666F, CSng(r.Label4.Text))
        ' 01-09: 6, 2 and 3 balls; 10-19: 0, 1, 1; 40-49: 0, 1, 1.
        Assert.Equal({" 6", " 2", " 3.666"}, {r.Label21.Text, r.Label22.Text, r.Label23.Text.Replace(",", ".")})
        Assert.Equal({" 1", " 0", " 0.666"}, {r.Label24.Text, r.Label25.Text, r.Label26.Text.Replace(",", ".")})
        Assert.Equal({" 1", " 0", " 0.666"}, {r.Label33.Text, r.Label34.Text, r.Label35.Text.Replace(",", ".")})
        ' Last with the one before: 1, 2; with two before: 1, 2, 3; pairs in turn 2 and 2, 3.
        Assert.Equal({" 2", " 3", " 3", " 2", " 3", " 3"}, {r.Label36.Text, r.Label37.Text, r.Label38.Text, r.Label39.Text, r.Label40.Text, r.Label41.Text})
    End Sub

    Friend Shared Sub WriteResults(ByVal ParamArray Rows()() As Integer)
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        FileOpen(N, DataFile(".RES"), OpenMode.Random, , , Len(K))
        For i As Integer = 0 To Rows.Length - 1
            K.Sayi1 = Rows(i)(0) : K.Sayi2 = Rows(i)(1) : K.Sayi3 = Rows(i)(2)
            K.Sayi4 = Rows(i)(3) : K.Sayi5 = Rows(i)(4) : K.Sayi6 = Rows(i)(5) : K.Referans = Rows(i)(6)
            FilePut(N, K, i + 1)
        Next
        FileClose(N)
    End Sub

    Private Shared Function ReadDate(ByVal Record As Integer) As Integer
        Dim K As Global.sl2005k.Main.LotoKolonu
        Dim N As Integer = FreeFile()
        FileOpen(N, DataFile(".RES"), OpenMode.Random, , , Len(K))
        FileGet(N, K, Record)
        FileClose(N)
        Return K.Referans
    End Function

    Private Shared ReadOnly CodePage As System.Text.Encoding = System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)

    ''' <summary>The .TXT file, written one byte a character in the machine's code page.</summary>
    Private Shared Function ReadText() As String
        Return CodePage.GetString(File.ReadAllBytes(DataFile(".TXT")))
    End Function

    ''' <summary>A text as that code page keeps it.</summary>
    Private Shared Function Ansi(ByVal Text As String) As String
        Return CodePage.GetString(CodePage.GetBytes(Text))
    End Function

    ''' <summary>A click on a row of a list, as the mouse gives it.</summary>
    Private Shared Sub ClickRow(ByVal List As ListBox, ByVal Row As Integer)
        List.SelectedIndex = Row
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(List, {EventArgs.Empty})
    End Sub

End Class
