' Printing: each print job as a user runs it (its window, its question answered Yes, two copies
' chosen in the print dialog and its OK), read back from the PDF the printer stand-in
' (stubs/printer/start.sh) leaves in ~/PDF.

Public Class PrintTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so Fresh runs before every one of
    ''' them.
    ''' </summary>
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Public Sub ListPrintsStartToStopOnSeveralPages()
        ' Row i holds six consecutive numbers starting at 1 + i Mod 40. Row 0 is 01-06 (sum 21),
        ' row 1 is 02-07 (sum 27), and row 119 starts at 40, giving 40-45 (sum 255). The 120 rows
        ' fill several printed pages.
        WriteColumns(".LST", Enumerable.Range(0, 120).Select(Function(i) Enumerable.Range(1 + i Mod 40, 6).Select(Function(n) CShort(n)).ToArray()).ToArray())
        Answering(Sub() Forms.frmProhibit.Show())
        Forms.frmComLst.Show()
        Press(Forms.frmComLst, Keys.F2)
        Dim p As Global.sl2005k.frmCLPrint = Forms.frmCLPrint
        Assert.Equal("Liste yazıcıya gönderilecek...", Child(p, "Label4").Text)
        ' Text1 set to 2 makes printing begin at the second column. The first page therefore shows
        ' Kolon 002 first, never Kolon 001, and the total is 119 columns.
        Child(p, "Text1").Text = "2"
        ' Copies are set on the dialog's settings. The assertion after the job checks that they
        ' reached the document that actually printed.
        p.PrintDialog1.PrinterSettings.Copies = 2
        ' The click raises a question, answered Yes, then the print dialog, answered OK. Printing
        ' returns the PDF text only once the job has left the queue.
        Dim Pdf As String = Printing(Sub() CType(Child(p, "Command1"), Button).PerformClick(), "Yes", "OK")
        Assert.Equal(2S, p.PrintDocument1.PrinterSettings.Copies)
        Printed("Kombinatör > 6/49 Kombinasyon Listesi [ " & Today.ToShortDateString() & " ] Sayfa 1 Kolon 002 - 02 03 04 05 06 07 [ 027 ] Kolon 003 ", Pdf)
        Printed(" Sayfa 2 Kolon ", Pdf)
        Printed(" Sayfa 3 Kolon ", Pdf)
        Printed("Kolon 120 - 40 41 42 43 44 45 [ 255 ] < Toplam 119 kolon. >", Pdf)
        Assert.DoesNotContain("Kolon 001", Pdf)
        Assert.Equal(" Kombinasyon Listesi", p.Text)
    End Sub

    <Fact>
    Public Sub CancelledPrintDialogPrintsNothingAndTheNextPrintWorks()
        WriteColumns(".LST", {1, 2, 3, 4, 5, 6})
        Answering(Sub() Forms.frmProhibit.Show())
        Forms.frmComLst.Show()
        Press(Forms.frmComLst, Keys.F2)
        Dim p As Form = Forms.frmCLPrint
        Dim Before As Integer = Pdfs().Count
        ' Answering returns the texts it met: first the question, then the dialog titled Print.
        ' Cancelling that dialog must leave the window open with its title unchanged.
        Assert.Equal({"Kombinasyon Listesi'ni printere bastırmak istiyormusunuz ?", "Print"}, Answering(Sub() Press(p, Keys.F1), "Yes", "Cancel"))
        Assert.Equal(" Kombinasyon Listesi", p.Text)
        Printed("Kolon 1 - 01 02 03 04 05 06 [ 021 ] < Toplam 1 kolon. >", Printing(Sub() Press(p, Keys.F1), "Yes", "OK"))
        ' Exactly one PDF more than before shows that the cancelled job produced none and the
        ' second job produced one.
        Assert.Equal(Before + 1, Pdfs().Count)
    End Sub

    <Fact>
    Public Sub PlayedColumnsPrintFromTheirWindow()
        ' The bracketed sums come from these rows: 1+2+3+4+5+6 = 21 and 7+8+9+10+11+40 = 85.
        WriteColumns(".OKL", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 40})
        Forms.frmOKLst.Show()
        Press(Forms.frmOKLst, Keys.F8)
        Dim p As Form = Forms.frmOKPrint
        ' Option2 switches the output window from text to printing, which shows as Bas on
        ' Command1.
        CType(Child(p, "Option2"), RadioButton).Checked = True
        Assert.Equal("Bas", Child(p, "Command1").Text)
        Dim Pdf As String = Printing(Sub() CType(Child(p, "Command1"), Button).PerformClick(), "Yes", "OK")
        Printed("Kombinatör > Oynanan Kolonlar Listesi [ " & Today.ToShortDateString() & " ] Sayfa 1 Kolon 1 - 01 02 03 04 05 06 [ 021 ] Kolon 2 - 07 08 09 10 11 40 [ 085 ] < Toplam 2 kolon. >", Pdf)
    End Sub

    <Fact>
    Public Sub ProhibitedSixesPrintFromTheirWindow()
        WriteColumns(".YSK", {3, 14, 22, 31, 40, 49})
        Forms.frmYSK6.Show()
        Press(Forms.frmYSK6, Keys.F6)
        Dim p As Global.sl2005k.frmYskPrint = Forms.frmYskPrint
        CType(Child(p, "Option2"), RadioButton).Checked = True
        Assert.Equal("Bas", Child(p, "Command1").Text)
        p.PrintDialog1.PrinterSettings.Copies = 2
        Dim Pdf As String = Printing(Sub() CType(Child(p, "Command1"), Button).PerformClick(), "Yes", "OK")
        Assert.Equal(2S, p.PrintDocument1.PrinterSettings.Copies)
        Printed("Kombinatör > Yasak Kombinasyonlar Listesi [ " & Today.ToShortDateString() & " ] Sayfa 1 Kolon 1 - 03 14 22 31 40 49 [ 159 ] < Toplam 1 kolon. >", Pdf)
    End Sub

    <Fact>
    Public Sub ResultsPrintWithF9()
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6}, {3, 14, 22, 31, 40, 49})
        Dim r As Global.sl2005k.frmResults = Forms.frmResults
        r.Show()
        r.PrintDialog1.PrinterSettings.Copies = 2
        Dim Pdf As String = Printing(Sub() Press(r, Keys.F9), "Yes", "OK")
        Assert.Equal(2S, r.PrintDocument1.PrinterSettings.Copies)
        Printed("Kombinatör > SAYISAL LOTO Sonuçları [ " & Today.ToShortDateString() & " ] Sayfa 1 Sonuç 1 - 01, 02, 03, 04, 05, 06 [021] Sonuç 2 - 03, 14, 22, 31, 40, 49 [159] < Toplam 2 sonuç. >", Pdf)
        Assert.StartsWith(" 6/49 Sonuçları...  Kolon= ", r.Text)
    End Sub

    <Fact>
    Public Sub RepetitionsF1PrintsTheBallCounts()
        Dim r As Global.sl2005k.frmRep = Forms.frmRep
        ' Copies are set on PrintDialog1, although F1 prints through PrintDocument2. Each key's
        ' document must take its copies from this one dialog.
        r.PrintDialog1.PrinterSettings.Copies = 2
        Dim Pdf As String = Printing(Sub() Press(OpenRep(), Keys.F1), "Yes", "OK")
        Assert.Equal(2S, r.PrintDocument2.PrinterSettings.Copies)
        ' These counts come from OpenRep's three results: 1 and 2 are in all three, 3 is in two,
        ' and every other drawn ball is in one.
        Printed("Kombinatör > " & Today.ToShortDateString() & " ÇEKİLİŞLERDE ÇIKAN TOPLARIN TEKRAR SAYILARI [ Hafta= 1 - 3 ] 01 : 3 kez... 02 : 3 kez... 03 : 2 kez... 04 : 1 kez... 05 : 1 kez... 06 : 1 kez... 10 : 1 kez... 11 : 1 kez...", Pdf)
    End Sub

    <Fact>
    Public Sub RepetitionsF2PrintsThePairCounts()
        Dim r As Global.sl2005k.frmRep = Forms.frmRep
        r.PrintDialog1.PrinterSettings.Copies = 2
        Dim Pdf As String = Printing(Sub() Press(OpenRep(), Keys.F2), "Yes", "OK")
        Assert.Equal(2S, r.PrintDocument3.PrinterSettings.Copies)
        Printed("Kombinatör > " & Today.ToShortDateString() & " ÇEKİLİŞLERDE ÇIKAN TOPLARIN İKİLİ TEKRAR SAYILARI [ Hafta= 1 -", Pdf)
        ' Pair 01,02 is in all three results, while 01,03 and 02,03 are in two of them.
        Printed(" 01, 02 : 3 kez... 01, 03 : 2 kez... 02, 03 : 2 kez... 01, 04 : 1 kez...", Pdf)
    End Sub

    <Fact>
    Public Sub RepetitionsF3PrintsSumsGroupsAndSimilarities()
        Dim r As Global.sl2005k.frmRep = Forms.frmRep
        r.PrintDialog1.PrinterSettings.Copies = 2
        Dim Pdf As String = Printing(Sub() Press(OpenRep(), Keys.F3), "Yes", "OK")
        Assert.Equal(2S, r.PrintDocument1.PrinterSettings.Copies)
        Printed("Kombinatör > Sonuçların TOPLAM & GURUP DAĞILIMI & BENZERLİK Sayıları [ ", Pdf)
        ' The three sums are 21, 66 and 107. The counts of balls from 01 to 09 are 6, 3 and 2.
        Printed("İlk Kolon = 1 Son Kolon = 3 En Yüksek TOPLAM = 107 En Düşük TOPLAM = 21 ", Pdf)
        Printed("01-09 Arası En Yüksek Çıkma = 6 01-09 Arası En Düşük Çıkma = 2 ", Pdf)
        ' The last result shares only 1 and 2 with each of the two results before it.
        Printed("Son kolonun bir öncekiyle olan benzerliği = 2 Son kolonun iki öncekiyle olan benzerliği = 2 ", Pdf)
        Assert.Contains("Top Tekrar Sayıları", Forms.frmRep.Text)
    End Sub

End Class

Friend Module PrintHelpers

    ''' <summary>The cups-pdf output folder (Out in /etc/cups/cups-pdf.conf).</summary>
    Private ReadOnly Folder As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>
    ''' A missing folder gives an empty list, so a count taken before the first job still works.
    ''' </summary>
    Friend Function Pdfs() As List(Of String)
        If Not Directory.Exists(Folder) Then Return New List(Of String)
        Return Directory.GetFiles(Folder, "*.pdf").ToList()
    End Function

    ''' <summary>Asserts Expected stands in the PDF text, blanks aside (pdftotext splits some words at
    ''' kerning). The stand-in's PDF draws ı, İ, ş and ğ (outside Latin-1) as glyphs without text:
    ''' pdftotext gives a control character for each.</summary>
    Friend Sub Printed(ByVal Expected As String, ByVal Pdf As String)
        ' Blanks are removed from both sides before matching. Each character above code 255
        ' becomes an optional control character, and every other character is escaped as a
        ' literal. For example, İKİ becomes [\x00-\x1F]?K[\x00-\x1F]?. The pattern is not
        ' anchored, so Expected may stand anywhere in the text.
        Assert.Matches(String.Concat(Expected.Replace(" ", "").Select(Function(c) If(AscW(c) > 255, "[\x00-\x1F]?", Regex.Escape(c)))), Pdf.Replace(" ", ""))
    End Sub

    Friend Function Child(ByVal f As Form, ByVal Name As String) As Control
        ' The search covers all nested controls. Single throws unless exactly one control has the
        ' name.
        Return f.Controls.Find(Name, True).Single()
    End Function

    ''' <summary>Three results in the repetition statistics window (frmRep).</summary>
    Friend Function OpenRep() As Form
        ' The sums are 21, 66 and 107. Balls 1 and 2 appear in all three results.
        WriteColumns(".RES", {1, 2, 3, 4, 5, 6}, {1, 2, 3, 10, 20, 30}, {1, 2, 11, 21, 31, 41})
        ' These are set before Show, because the window's title and figures follow these three
        ' values.
        Global.sl2005k.Main.RTYPE = 0 : Global.sl2005k.Main.Baslama = 1 : Global.sl2005k.Main.Bitis = 3
        Forms.frmRep.Show()
        Return Forms.frmRep
    End Function

    ''' <summary>Answer, then waits for the printer stand-in to finish the job and returns the text of
    ''' the new PDF, in drawing order, its blanks and line ends made one space.</summary>
    Friend Function Printing(ByVal Action As Action, ByVal ParamArray Answers() As String) As String
        ' A snapshot of the existing PDFs is taken first, so only files made by this job are read.
        Dim Before As New HashSet(Of String)(Pdfs())
        Answering(Action, Answers)
        Dim Waited As Stopwatch = Stopwatch.StartNew()
        Dim NewOnes As List(Of String)
        Do
            ' The loop polls every 200 ms and fails after 60 seconds. It ends only when a new PDF
            ' exists and lpstat -o prints nothing, meaning no job is left in the queue.
            Threading.Thread.Sleep(200)
            NewOnes = Pdfs().Where(Function(n) Not Before.Contains(n)).ToList()
            Assert.True(Waited.Elapsed.TotalSeconds < 60, "no PDF came; is the printer stand-in (stubs/printer/start.sh) running?")
        Loop Until NewOnes.Count > 0 AndAlso Run("lpstat", "-o") = ""
        ' pdftotext -raw writes each new file's text to standard output. Runs of blanks and line
        ' ends then collapse to one space.
        Return Regex.Replace(String.Join(vbLf, NewOnes.Select(Function(n) Run("pdftotext", "-raw """ & n & """ -"))), "[ \r\n]+", " ")
    End Function

    Private Function Run(ByVal Program As String, ByVal Arguments As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Output is read to its end before WaitForExit, because waiting first can block on a
            ' full output pipe. Trim turns an empty lpstat answer into "".
            Dim Output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return Output.Trim()
        End Using
    End Function

End Module
