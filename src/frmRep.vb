' Computes repetition statistics for a range of six-number records, from Baslama to Bitis, and
' offers printouts and extra checks on them. The records come from one of three random-access
' files, chosen by RTYPE. frmRep_Load does the main work: it fills single counts in tor, pair
' counts in dual, sum and decade-group statistics and, for RTYPE 0 only, the similarity figures,
' then shows them in the lists and labels. The print routines, the sum-limit saver and the
' non-extreme sum check read that state later, so they depend on Load having run first. The pair
' printout carries its position in the fields x, y, buyuk and sayfa from one PrintPage event to
' the next, so PrintDRepetitions resets them before each job.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Friend Class frmRep
    Inherits System.Windows.Forms.Form
    '
    Dim SonucSayisi As Short, T As Short, Z As Short, M As Short, x As Short
    Dim y As Short, n As Short, r As Short, SM(6) As Short, SML1 As Short
    ''' <summary>
    ''' SMA1 and SMA2 are running totals of match counts over neighbouring records and over records
    ''' two apart. SML1, SML2 and SMLMAX hold the figures for the last record.
    ''' </summary>
    Dim SML2 As Short, SMA1 As Integer, SMA2 As Integer, SMLMAX As Short
    Dim SMAMAX As Short, SMAVG As Single, Strx As String, Stry As String
    ''' <summary>
    ''' SUMCOUNT1 and SUMCOUNT2 count the comparisons added into SMA1 and SMA2, so the averages
    ''' divide by the number of pairs rather than by the number of records.
    ''' </summary>
    Dim SUMCOUNT1 As Short, SUMCOUNT2 As Short, dx As Integer
    '
    Dim buyuk As Short = 0, sayfa As Short = 1, count As Short

    ''' <summary>
    ''' Routes function keys to the same routines the menu items call. Each branch exits at once, so
    ''' at most one action runs per key press.
    ''' </summary>
    Private Sub frmRep_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If KeyCode = System.Windows.Forms.Keys.Escape Then 'ESC
            Me.Close()
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F1 Then 'F1
            PrintRepetitions()
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F2 Then 'F2 - Print "DUAL Repetitions"
            PrintDRepetitions()
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F3 Then 'F3
            PrintSUMAndSIM()
            Exit Sub
        End If
        ' The check against the last two results is offered only for the list and played-column
        ' files (RTYPE above zero), because it compares them against the results file.
        If KeyCode = System.Windows.Forms.Keys.F4 Then 'F4 - Show Results Similarity With Last Result
            If RTYPE > 0 Then
                SHBenzerlikleriGoster()
            Else
                Beep()
                MsgBox("Bu işlem Oynananlar'ın veya Kombinasyon Listesi'nin Sonuçlar'ın son iki haftasıyla benzerliğini göstermek içindir!", MsgBoxStyle.Exclamation, "SON 2 SONUÇ İLE BENZERLİK [ Diğer listeler için ]")
            End If
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F5 Then 'F5 - Uç Olmayan Toplam Değerleri
            Beep()
            ' The non-extreme sum check leaves out the minimum and maximum sums, so it needs at
            ' least three records for anything to remain.
            If SonucSayisi > 2 Then
                EightyPerCentSUM()
            Else
                Beep()
                MsgBox("Değerlendirme yapabilmek için en az 3 sonuç gerekiyor!", MsgBoxStyle.Exclamation, "UÇ OLMAYAN TOPLAM DEĞERLERİ")
            End If
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F6 Then 'F6
            ' Sum limits can only be saved from the results file, and only when at least three
            ' records were read.
            If RTYPE = 0 And SonucSayisi > 2 Then
                SaveSUMLimits()
            Else
                Beep()
            End If
            Exit Sub
        End If

        If KeyCode = System.Windows.Forms.Keys.F10 Then
            FunctionKeys()
            Exit Sub
        End If
        If KeyCode = System.Windows.Forms.Keys.F11 Then 'F11
            Program_Version()
            Exit Sub
        End If
        Exit Sub

Printer_error_control_label:
        Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        Resume Next

    End Sub

    ''' <summary>
    ''' Confirms with a prompt worded for the current RTYPE, then prints the single-number counts
    ''' through PrintDocument2, whose PrintPage handler reads tor as Load left it.
    ''' </summary>
    Private Sub PrintRepetitions()
        Beep()
        If RTYPE = 0 Then
            If MsgBox("Sonuçların top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        ElseIf RTYPE = 1 Then
            If MsgBox("Kombinasyonların top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            If MsgBox("Oynanan kolonların top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If
        Me.Text = " Yazmaya hazırlanıyor..."
        ' The handler is armed only after the prompt, so a failure in the print dialog or in
        ' printing shows the printer message and then still restores the title.
        On Error GoTo L2
        If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            PrintDocument2.PrinterSettings = PrintDialog1.PrinterSettings
        Else
            GoTo L1
        End If
        Me.Text = " Yazıcıya gönderiliyor..."
        ' Print raises PrintDocument2_PrintPage, which draws the whole report on one page.
        PrintDocument2.Print()
' Both the cancel path and the success path end here, so the temporary status text in the title is
' always replaced.
L1:     ChangeFormHeader()
        Exit Sub
L2:     Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        ' Resume L1 clears the error state and goes to the shared exit, so the title is restored
        ' after a failure as well.
        Resume L1
    End Sub

    ''' <summary>
    ''' Confirms, lets the user pick a printer, then prepares the paging state and prints the pair
    ''' counts through PrintDocument3, which can span several pages.
    ''' </summary>
    Private Sub PrintDRepetitions()
        ' Unlike the other print routines, the error handler here is set before the prompts.
        On Error GoTo L2

        If RTYPE = 0 Then
            If MsgBox("Sonuçların ikili top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        ElseIf RTYPE = 1 Then
            If MsgBox("Kombinasyonların ikili top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            If MsgBox("Oynanan kolonların ikili top tekrar sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If
        Me.Text = " Yazmaya hazırlanıyor..."
        If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            PrintDocument3.PrinterSettings = PrintDialog1.PrinterSettings
        Else
            GoTo L1
        End If
        Me.Text = " Yazıcıya gönderiliyor..."

        ' Finds the highest pair count in the upper triangle (y greater than x). Because Load
        ' keeps dual symmetric, this covers every unordered pair once. The result is the first
        ' count level the printout lists.
        x = 1
        Do Until x = 49
            For y = x + 1 To 49
                If dual(x, y) > buyuk Then
                    buyuk = dual(x, y)
                End If
            Next y
            x = x + 1
        Loop
        ' The cursor starts at (1,1) because PrintPage advances it before each test. The first
        ' pair checked is therefore (1,2).
        x = 1
        y = 1
        ' sayfa = 1 makes the first page print the banner line and start its rows further down.
        sayfa = 1
        PrintDocument3.Print()

L1:     ChangeFormHeader()
        Exit Sub
L2:     Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        Resume L1

    End Sub

    ''' <summary>
    ''' Reads every record in the chosen range once, fills all statistics, shows them in List1,
    ''' List2 and the labels, and for RTYPE 0 reads the file again to work out similarity figures.
    ''' </summary>
    Private Sub frmRep_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' These locals hide the fields of the same names, so the counting here does not disturb
        ' the field buyuk used by the pair printout.
        Dim buyuk As Short, n As Short
        ' The file is picked by RTYPE (0 results, 1 combination list, otherwise played columns).
        ' It is opened with the length of Kolon as the record length, so record numbers index
        ' whole records.
        If RTYPE = 0 Then
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        ElseIf RTYPE = 1 Then
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
        Else
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
        End If
        ' The minimum starts high and the maximum starts low, so the first record's sum replaces
        ' both.
        SUMMIN = 279
        SUMMAX = 21
        SUMCURR = 0
        SUMCOUNT = 0
        SUMTOTAL = 0
        SMA1 = 0
        SMA2 = 0
        ' GMIN starts at 6, the most numbers one record can have in a single decade group, so the
        ' first record lowers it.
        For x = 0 To 4
            GMIN(x) = 6
            GMAX(x) = 0
            GTOTAL(x) = 0
        Next x
        ' Clears the single and pair tables so earlier runs do not carry over into this one.
        For x = 1 To 49
            tor(x) = 0
            For y = 1 To 49
                dual(x, y) = 0
            Next y
        Next x

        For dx = Baslama To Bitis
            ' GCURR counts how many of this record's numbers fall in each decade group. It is
            ' cleared per record so the group minimum and maximum are per-record values.
            GCURR(0) = 0 : GCURR(1) = 0 : GCURR(2) = 0 : GCURR(3) = 0 : GCURR(4) = 0
            FileGet(DosyaNo, Kolon, dx)
            ' The group index is the tens digit: 7 gives group 0, 23 gives group 2 and 49 gives
            ' group 4. This is why GCURR, GMIN, GMAX and GTOTAL run from 0 to 4.
            T = Kolon.Sayi1 : n = Int(T / 10) : GCURR(n) = GCURR(n) + 1
            Z = Kolon.Sayi2 : n = Int(Z / 10) : GCURR(n) = GCURR(n) + 1
            ' Every pair increment is applied to both dual(T,Z) and dual(Z,T), so the table stays
            ' symmetric and later code only needs to read cells with y greater than x.
            dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            '
            Z = Kolon.Sayi3 : n = Int(Z / 10) : GCURR(n) = GCURR(n) + 1
            dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi4 : n = Int(Z / 10) : GCURR(n) = GCURR(n) + 1
            dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi5 : n = Int(Z / 10) : GCURR(n) = GCURR(n) + 1
            dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi6 : n = Int(Z / 10) : GCURR(n) = GCURR(n) + 1
            dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            '
            T = Kolon.Sayi2 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            T = Kolon.Sayi3 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            T = Kolon.Sayi4 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            T = Kolon.Sayi5 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi2 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi3 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi4 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            '
            T = Kolon.Sayi3 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            T = Kolon.Sayi2 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            Z = Kolon.Sayi3 : dual(T, Z) = dual(T, Z) + 1 : dual(Z, T) = dual(Z, T) + 1
            '
            tor(Kolon.Sayi1) = tor(Kolon.Sayi1) + 1 : tor(Kolon.Sayi2) = tor(Kolon.Sayi2) + 1
            tor(Kolon.Sayi3) = tor(Kolon.Sayi3) + 1 : tor(Kolon.Sayi4) = tor(Kolon.Sayi4) + 1
            tor(Kolon.Sayi5) = tor(Kolon.Sayi5) + 1 : tor(Kolon.Sayi6) = tor(Kolon.Sayi6) + 1
            ' The record's sum feeds the minimum, the maximum and the running total used for the
            ' average.
            SUMCURR = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
            If SUMCURR < SUMMIN Then SUMMIN = SUMCURR
            If SUMCURR > SUMMAX Then SUMMAX = SUMCURR
            SUMCOUNT = SUMCOUNT + 1
            SUMTOTAL = SUMTOTAL + SUMCURR
            'Change Group Statistics //////////////////////////
            For Z = 0 To 4
                If GCURR(Z) < GMIN(Z) Then GMIN(Z) = GCURR(Z)
                If GCURR(Z) > GMAX(Z) Then GMAX(Z) = GCURR(Z)
                ' Each group total adds that group's per-record count, so GAVG becomes the average
                ' number of picks per record in that decade.
                If GCURR(Z) > 0 Then GTOTAL(Z) = GTOTAL(Z) + GCURR(Z)
            Next Z
        Next dx
        ' Finds the highest single count. The loop below then lists numbers from that count down
        ' to 1, so List1 is sorted by frequency and, within the same count, by number.
        For x = 1 To 49
            If tor(x) > buyuk Then buyuk = tor(x)
        Next
        Do Until buyuk < 1
            For y = 1 To 49
                If tor(y) = buyuk Then
                    ' Numbers below 10 get a leading zero so that the list columns line up.
                    If y < 10 Then Stry = " 0" & y Else Stry = " " & y
                    List1.Items.Add(Stry & " :  " & buyuk & " kez...")
                End If
            Next y
            buyuk = buyuk - 1
        Loop
        ' Numbers that never appeared are added last, after every counted level.
        For y = 1 To 49
            If tor(y) = 0 Then
                If y < 10 Then Stry = " 0" & y Else Stry = " " & y
                List1.Items.Add(Stry & " :  Yok...")
            End If
        Next y
        ' Both averages are per record. For example, a sum total of 1500 over 10 records gives
        ' 150.
        SUMAVG = SUMTOTAL / SUMCOUNT
        For x = 0 To 4
            GAVG(x) = GTOTAL(x) / SUMCOUNT
        Next x
        Label2.Text = " " & SUMMAX
        Label3.Text = " " & SUMMIN
        ' Int(1000 * x) / 1000 cuts the value to three decimals without rounding, so 150.4567
        ' shows as 150.456.
        SUMAVG = Int(1000 * SUMAVG) / 1000
        Label4.Text = SUMAVG
        ' Reset so the highest pair count can be found in the same way as the single count.
        buyuk = 0
        '
        'Begin double repetitions
        '
        For x = 1 To 48
            ' Only cells with y greater than x are read, so each unordered pair is examined once.
            For y = x + 1 To 49
                If dual(x, y) > buyuk Then buyuk = dual(x, y)
            Next y
        Next x
        ' As with List1, pairs are listed from the highest count down to 1, then pairs with no
        ' count at all.
        Do Until buyuk < 1
            For x = 1 To 48
                For y = x + 1 To 49
                    If dual(x, y) = buyuk Then
                        If x < 10 Then Strx = " 0" & x Else Strx = " " & x
                        If y < 10 Then Stry = " 0" & y Else Stry = " " & y
                        List2.Items.Add(Strx & ", " & Stry & " :  " & buyuk & " kez...")
                    End If
                Next y
            Next x
            buyuk = buyuk - 1
        Loop
        For x = 1 To 48
            For y = x + 1 To 49
                If dual(x, y) = 0 Then
                    If x < 10 Then Strx = " 0" & x Else Strx = " " & x
                    If y < 10 Then Stry = " 0" & y Else Stry = " " & y
                    List2.Items.Add(Strx & ", " & Stry & " :  Yok...")
                End If
            Next y
        Next x
        ' Group averages are cut to three decimals here, after all of them have been computed.
        For Z = 0 To 4
            GAVG(Z) = Int(1000 * GAVG(Z)) / 1000
        Next Z
        Label21.Text = " " & GMAX(0)
        Label22.Text = " " & GMIN(0)
        Label23.Text = " " & GAVG(0)
        '
        Label24.Text = " " & GMAX(1)
        Label25.Text = " " & GMIN(1)
        Label26.Text = " " & GAVG(1)
        '
        Label27.Text = " " & GMAX(2)
        Label28.Text = " " & GMIN(2)
        Label29.Text = " " & GAVG(2)
        '
        Label30.Text = " " & GMAX(3)
        Label31.Text = " " & GMIN(3)
        Label32.Text = " " & GAVG(3)
        '
        Label33.Text = " " & GMAX(4)
        Label34.Text = " " & GMIN(4)
        Label35.Text = " " & GAVG(4)

        ' The number of records in the range, both ends included: Baslama 10 and Bitis 25 give 16.
        SonucSayisi = 1 + Bitis - Baslama
        ' Any nonzero RTYPE counts as true. Similarity figures are computed only for the results
        ' file, so the other types show dashes and leave while the file is still open only long
        ' enough to close it.
        If RTYPE Then
            FileClose(DosyaNo)
            Label36.Text = "-"
            Label37.Text = "-"
            Label38.Text = "-"
            Label39.Text = "-"
            Label40.Text = "-"
            Label41.Text = "-"
            ChangeFormHeader()
            Exit Sub
        End If

        SUMCOUNT1 = 0
        SUMCOUNT2 = 0

        ' Match counts need at least two records. With one record, SUMCOUNT1 stays 0 and the
        ' averages below fall back to 0.
        If SonucSayisi > 1 Then
            For T = Baslama To Bitis - 1
                SUMCOUNT1 = SUMCOUNT1 + 1
                SM(0) = 0
                FileGet(DosyaNo, Kolon, T)
                SM(1) = Kolon.Sayi1
                SM(2) = Kolon.Sayi2
                SM(3) = Kolon.Sayi3
                SM(4) = Kolon.Sayi4
                SM(5) = Kolon.Sayi5
                SM(6) = Kolon.Sayi6
                FileGet(DosyaNo, Kolon, T + 1)
                'Compare with the next record
                For x = 1 To 6
                    ' Counts how many of the six earlier numbers equal any of the six later ones.
                    ' For example, {1,5,12,20,33,41} against {5,7,12,30,33,48} gives 3.
                    If SM(x) = Kolon.Sayi1 Then SM(0) = SM(0) + 1
                    If SM(x) = Kolon.Sayi2 Then SM(0) = SM(0) + 1
                    If SM(x) = Kolon.Sayi3 Then SM(0) = SM(0) + 1
                    If SM(x) = Kolon.Sayi4 Then SM(0) = SM(0) + 1
                    If SM(x) = Kolon.Sayi5 Then SM(0) = SM(0) + 1
                    If SM(x) = Kolon.Sayi6 Then SM(0) = SM(0) + 1
                Next x
                ' Adds each neighbouring pair's match count into SMA1 for the average.
                SMA1 = SMA1 + SM(0)
            Next T
            ' After the loop, SM(0) holds the match count of the last pair (Bitis-1 against
            ' Bitis), which is what SML1 keeps.
            SML1 = SM(0)
            ' Comparisons two records apart need at least three records.
            If SonucSayisi > 2 Then
                'Begin of SMA and SML
                For T = Baslama To Bitis - 2
                    SUMCOUNT2 = SUMCOUNT2 + 1
                    SM(0) = 0
                    FileGet(DosyaNo, Kolon, T)
                    SM(1) = Kolon.Sayi1
                    SM(2) = Kolon.Sayi2
                    SM(3) = Kolon.Sayi3
                    SM(4) = Kolon.Sayi4
                    SM(5) = Kolon.Sayi5
                    SM(6) = Kolon.Sayi6
                    FileGet(DosyaNo, Kolon, T + 2)
                    For x = 1 To 6
                        If SM(x) = Kolon.Sayi1 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi2 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi3 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi4 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi5 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi6 Then SM(0) = SM(0) + 1
                    Next x
                    SMA2 = SMA2 + SM(0)
                Next T
                ' As with SML1, this keeps the last comparison: Bitis-2 against Bitis.
                SML2 = SM(0)
                'End SMA and SML Part 1
            End If
            'Begin just SMAMAX -- each record against all earlier records, backward
            For T = Baslama + 1 To Bitis
                FileGet(DosyaNo, Kolon, T)
                SM(1) = Kolon.Sayi1
                SM(2) = Kolon.Sayi2
                SM(3) = Kolon.Sayi3
                SM(4) = Kolon.Sayi4
                SM(5) = Kolon.Sayi5
                SM(6) = Kolon.Sayi6
                ' SMLMAX is reset for each later record, so after the outer loop it holds the best
                ' match of Bitis against any earlier record. SMAMAX is never reset and keeps the
                ' best match of any two records.
                SMLMAX = 0
                ' Walks backward from the record just before T down to Baslama. This re-reads
                ' earlier records many times, so the work grows with the square of the range.
                For Z = T - 1 To Baslama Step -1
                    SM(0) = 0
                    FileGet(DosyaNo, Kolon, Z)
                    For x = 1 To 6
                        If SM(x) = Kolon.Sayi1 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi2 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi3 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi4 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi5 Then SM(0) = SM(0) + 1
                        If SM(x) = Kolon.Sayi6 Then SM(0) = SM(0) + 1
                    Next x
                    If SM(0) > SMAMAX Then SMAMAX = SM(0)
                    If SM(0) > SMLMAX Then SMLMAX = SM(0)
                Next Z
            Next T
        End If
        ' The file handle is closed only after all three comparison passes have finished.
        FileClose(DosyaNo)
        Label36.Text = " " & SML1
        Label37.Text = " " & SML2
        Label38.Text = " " & SMLMAX
        'End of just for SML1, SML2, and SMLMAX

        If SUMCOUNT1 > 0 Then SMAVG = SMA1 / SUMCOUNT1 Else SMAVG = 0
        ' The average is cut to three decimals in the same way as the sum average.
        SMAVG = Int(1000 * SMAVG) / 1000
        Label39.Text = " " & SMAVG
        'LABEL39 is SMA1
        If SUMCOUNT2 > 0 Then SMAVG = SMA2 / SUMCOUNT2 Else SMAVG = 0
        SMAVG = Int(1000 * SMAVG) / 1000
        Label40.Text = " " & SMAVG
        Label41.Text = " " & SMAMAX
        ChangeFormHeader()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Re-reads the range and averages only the sums strictly between SUMMIN and SUMMAX, as Load
    ''' set them. It reports the smallest and largest sums kept and the share of records kept.
    ''' </summary>
    Private Sub EightyPerCentSUM()
        'SUMMIN - SUMMAX
        Dim M As Short, n As Short, buyuk As Short
        If RTYPE = 0 Then
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        ElseIf RTYPE = 1 Then
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
        Else
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
        End If
        SUMTOTAL = 0 : n = 0
        ' SUMMAXT starts at 0 so any kept sum raises it. The local buyuk starts at SUMMAX so any
        ' kept sum lowers it.
        Dim SUMAVGC As Single : Dim SUMMAXT As Short : buyuk = SUMMAX
        For dx = Baslama To Bitis
            FileGet(DosyaNo, Kolon, dx)
            SUMCURR = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
            ' The comparisons are strict, so every record whose sum equals either extreme is
            ' dropped, not just one record at each end.
            If SUMCURR > SUMMIN And SUMCURR < SUMMAX Then
                SUMTOTAL = SUMTOTAL + SUMCURR
                n = n + 1
                If SUMCURR > SUMMAXT Then SUMMAXT = SUMCURR
                If SUMCURR < buyuk Then buyuk = SUMCURR
            End If
        Next dx
        FileClose(DosyaNo)
        Beep()
        ' If every record sits at an extreme, only the beep is given and no message is shown.
        If n < 1 Then Exit Sub
        SUMAVGC = SUMTOTAL / n
        ' SUMCOUNT comes from Load. Keeping 8 of 10 records gives Int(800 / 10) = 80, shown as "%
        ' 80" in the title.
        M = Int(n * 100 / SUMCOUNT)
        MsgBox("En Düşük TOPLAM = " & buyuk & Chr(13) & "En Yüksek TOPLAM = " & SUMMAXT & Chr(13) & Chr(13) & "Uç Olmayan Toplam Ortalaması = " & SUMAVGC & Chr(13) & Chr(13) & "NOT: İki uç toplam değeri ( " & SUMMIN & " ve " & SUMMAX & " ) dikkate alınmamıştır.", MsgBoxStyle.OkOnly, "% " & M & " TOPLAM DEĞERLERİ [ Sonuç " & Baslama & " - " & Bitis & " için UÇ OLMAYAN Toplamlar ]")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Confirms with a prompt that mentions similarity only for RTYPE 0, then prints the sum, group
    ''' and similarity figures through PrintDocument1.
    ''' </summary>
    Private Sub PrintSUMAndSIM()
        Beep()
        If RTYPE = 0 Then
            If MsgBox("Toplam, gurup dağılımı ve benzerlik sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            If MsgBox("Toplam ve gurup dağılımı sayılarını basmak/yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If
        Me.Text = " Yazmaya hazırlanıyor..."
        On Error GoTo L2
        If PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Else
            GoTo L1
        End If
        Me.Text = " Yazıcıya gönderiliyor..."
        PrintDocument1.Print()
L1:     ChangeFormHeader()
        Exit Sub
L2:     Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        Resume L1
    End Sub

    ''' <summary>
    ''' Writes the current SUMMIN and SUMMAX into the sum filter file. It does so only if that file
    ''' already exists with exactly 2 * 87 bytes; otherwise it silently does nothing beyond the
    ''' beep.
    ''' </summary>
    Private Sub SaveSUMLimits()
        Beep()
        If Dir("SKORLOTO.FLT") = "SKORLOTO.FLT" Then
            If FileLen("SKORLOTO.FLT") = 2 * 87 Then
                If MsgBox("Şimdiki Toplam Limitleri'ni 'SKORLOTO.FLT' dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "TOPLAM Limitlerini TOPLAM Filtreleri olarak kayıtla") <> MsgBoxResult.Yes Then
                    Exit Sub
                End If
                DosyaNo = FreeFile()
                ' With a record length of 2 bytes, the two values go into records 83 and 84 (1 +
                ' 82 and 2 + 82). No other record of the file is touched.
                FileOpen(DosyaNo, "SKORLOTO.FLT", OpenMode.Random, , , 2)
                sum(1) = SUMMIN : sum(2) = SUMMAX
                FilePut(DosyaNo, sum(1), 1 + 2 * 41)
                FilePut(DosyaNo, sum(2), 2 + 2 * 41)
                FileClose(DosyaNo)
                Beep()
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Compares each record of the list or played file in the range against the last two results.
    ''' It reports, for each of them, the highest number of shared values and the first record that
    ''' reached it.
    ''' </summary>
    Private Sub SHBenzerlikleriGoster()
        'Show Similarities Screen
        Dim SonucNo As Short
        Dim SonSonuc(6) As Short
        Dim SKREC As Short, SKREC2 As Short
        Dim AyniSayisi As Short, EnCokAyni As Short, SonKyln As Short
        Dim AyniSayisi2 As Short, EnCokAyni2 As Short
        Dim OncekiSonuc(6) As Short, SimY As Boolean
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        '
        SonucNo = FreeFile()
        FileOpen(SonucNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        ' The record count comes from the file length divided by the record length. The last
        ' record is the latest result.
        SonKyln = FileLen("SKORLOTO.RES") / Len(Kolon)
        'To determine total record number SonKyln
        If SonKyln < 1 Then
            FileClose(SonucNo)
        Else
            FileGet(SonucNo, Kolon, SonKyln)
            SonSonuc(1) = Kolon.Sayi1
            SonSonuc(2) = Kolon.Sayi2
            SonSonuc(3) = Kolon.Sayi3
            SonSonuc(4) = Kolon.Sayi4
            SonSonuc(5) = Kolon.Sayi5
            SonSonuc(6) = Kolon.Sayi6
            ' With only one result, OncekiSonuc stays all zero and can match only a zero entry.
            If SonKyln > 1 Then
                FileGet(SonucNo, Kolon, (SonKyln - 1))
                OncekiSonuc(1) = Kolon.Sayi1
                OncekiSonuc(2) = Kolon.Sayi2
                OncekiSonuc(3) = Kolon.Sayi3
                OncekiSonuc(4) = Kolon.Sayi4
                OncekiSonuc(5) = Kolon.Sayi5
                OncekiSonuc(6) = Kolon.Sayi6
            End If
            FileClose(SonucNo)
            DosyaNo = FreeFile()
            ' RTYPE 0 never reaches here, because both callers require RTYPE above zero. So the
            ' choice is between the list file and the played file only.
            If RTYPE = 1 Then
                FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
            Else
                FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
            End If
            For dx = Baslama To Bitis
                'READ KOLON
                FileGet(DosyaNo, Kolon, dx)
                ' The GoTo leaves the inner loop at the first match, so each of the record's
                ' numbers adds at most one to AyniSayisi.
                For M = 1 To 6
                    If Kolon.Sayi1 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast
                Next M
AfterSimLast:
                For M = 1 To 6
                    If Kolon.Sayi2 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast2
                Next M
AfterSimLast2:
                For M = 1 To 6
                    If Kolon.Sayi3 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast3
                Next M
AfterSimLast3:
                For M = 1 To 6
                    If Kolon.Sayi4 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast4
                Next M
AfterSimLast4:
                For M = 1 To 6
                    If Kolon.Sayi5 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast5
                Next M
AfterSimLast5:
                For M = 1 To 6
                    If Kolon.Sayi6 = SonSonuc(M) Then AyniSayisi = AyniSayisi + 1 : GoTo AfterSimLast6
                Next M
AfterSimLast6:
                ' The strict comparison keeps the first record that reached the best count; later
                ' ties do not replace SKREC.
                If AyniSayisi > EnCokAyni Then EnCokAyni = AyniSayisi : SKREC = dx
                ' The counter is cleared per record. It starts at 0 because locals default to
                ' zero.
                AyniSayisi = 0
                For M = 1 To 6
                    If Kolon.Sayi1 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast_2
                Next M
AfterSimLast_2:
                For M = 1 To 6
                    If Kolon.Sayi2 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast22
                Next M
AfterSimLast22:
                For M = 1 To 6
                    If Kolon.Sayi3 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast32
                Next M
AfterSimLast32:
                For M = 1 To 6
                    If Kolon.Sayi4 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast42
                Next M
AfterSimLast42:
                For M = 1 To 6
                    If Kolon.Sayi5 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast52
                Next M
AfterSimLast52:
                For M = 1 To 6
                    If Kolon.Sayi6 = OncekiSonuc(M) Then AyniSayisi2 = AyniSayisi2 + 1 : GoTo AfterSimLast62
                Next M
AfterSimLast62:
                ' The same first-record rule applies to matches against the previous result.
                If AyniSayisi2 > EnCokAyni2 Then EnCokAyni2 = AyniSayisi2 : SKREC2 = dx
                AyniSayisi2 = 0
            Next dx
            ' The message appears only if some record shares at least one number with one of the
            ' two results.
            If EnCokAyni > 0 Or EnCokAyni2 > 0 Then SimY = True
        End If

        FileClose(DosyaNo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        If SimY Then
            Beep()
            If RTYPE = 1 Then
                MsgBox("Son Hafta ile ençok benzerlik= " & EnCokAyni & Chr(13) & "[ İlk Ençok Benzer Kolon= " & SKREC & " ]" & Chr(13) & Chr(13) & "Sondan 2. Hafta ile ençok benzerlik= " & EnCokAyni2 & Chr(13) & "[ İlk Ençok Benzer Kolon= " & SKREC2 & " ]", MsgBoxStyle.OkOnly, " Kombinasyonların Son Sonuçlarla Benzerlikleri")
            Else
                MsgBox("Son Hafta ile ençok benzerlik= " & EnCokAyni & Chr(13) & "[ İlk Ençok Benzer Kolon= " & SKREC & " ]" & Chr(13) & Chr(13) & "Sondan 2. Hafta ile ençok benzerlik= " & EnCokAyni2 & Chr(13) & "[ İlk Ençok Benzer Kolon= " & SKREC2 & " ]", MsgBoxStyle.OkOnly, " Oynananların Son Sonuçlarla Benzerlikleri")
            End If
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Restores the form title, showing which file type and which range are loaded. The print
    ''' routines call it to replace their temporary status text.
    ''' </summary>
    Private Sub ChangeFormHeader()
        If RTYPE = 0 Then
            Me.Text = " Top Tekrar Sayıları ve İstatistikler" & "   SONUÇLAR : " & Baslama & " - " & Bitis
        ElseIf RTYPE = 1 Then
            Me.Text = " Top Tekrar Sayıları ve İstatistikler" & "   KOMBİNASYONLAR : " & Baslama & " - " & Bitis
        Else
            Me.Text = " Top Tekrar Sayıları ve İstatistikler" & "   OYNANAN KOLONLAR : " & Baslama & " - " & Bitis
        End If
    End Sub

    ''' <summary>
    ''' Draws the sum, group and, for RTYPE 0, similarity figures on one page. Each line sits at the
    ''' top margin plus a fixed multiple of the font height, so blank rows come from skipped
    ''' multiples.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim topMargin As Single = 0.0!, leftMargin As Single
        'Şu anki cursorun y ekseni üzerindeki yerini tutacak değişken
        Dim y As Single = 0.0!
        Dim strLine As String = Nothing

        Dim font As New System.Drawing.Font("Microsoft Sans Serif", 11) 'yazının fontunu belirledik

        'Varsayılan olarak sayfa sol baş noktasındadır.
        'Yazdırılan her yeni satır bir alt satıra insin diye
        'dikey bir artış yapıyoruz.
        'Bu artış bir önceki satırın yüksekliği olacaktır.
        'Bunu da Graphics sınıfına ait GetHeight() metodunu kullanarak bulacağız.

        leftMargin = e.MarginBounds.Left 'sayfanın soluna yaslanma/boşluk bırakılmışsa sol taraftan uzaklığı alır

        topMargin = e.MarginBounds.Top 'sayfanın üst tarafından uzaklık/boşluk bırakılmışsa bu uzaklık alınır

        y = topMargin
        strLine = "< SKORLOTO 2005.NET Kombinatör >"
        ' Each line gets its own y from the top margin and a line index, rather than adding to the
        ' previous y.
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
        'sayfaya çıktı veriyoruz.
        y = topMargin + 2 * font.GetHeight(e.Graphics)
        If RTYPE = 0 Then
            strLine = "Sonuçların TOPLAM & GURUP DAĞILIMI & BENZERLİK Sayıları" & "  [ " & Date.Now.ToShortDateString & " ]"
        ElseIf RTYPE = 1 Then
            strLine = "Kombinasyonların TOPLAM & GURUP DAĞILIMI Sayıları" & "  [ " & Date.Now.ToShortDateString & " ]"
        Else
            strLine = "Oynanan Kolonların TOPLAM & GURUP DAĞILIMI Sayıları" & "  [ " & Date.Now.ToShortDateString & " ]"
        End If
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 4 * font.GetHeight(e.Graphics)
        strLine = "İlk Kolon = " & Baslama
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 5 * font.GetHeight(e.Graphics)
        strLine = "Son Kolon = " & Bitis
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 7 * font.GetHeight(e.Graphics)
        strLine = "En Yüksek TOPLAM = " & SUMMAX
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 8 * font.GetHeight(e.Graphics)
        strLine = "En Düşük TOPLAM = " & SUMMIN
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 9 * font.GetHeight(e.Graphics)
        ' Cutting SUMAVG and GAVG to three decimals here changes the shared values in place;
        ' applying it again to an already cut value leaves it unchanged.
        SUMAVG = Int(1000 * SUMAVG) / 1000
        strLine = "TOPLAM Ortalaması = " & SUMAVG
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 11 * font.GetHeight(e.Graphics)
        strLine = "01-09 Arası En Yüksek Çıkma = " & GMAX(0)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 12 * font.GetHeight(e.Graphics)
        strLine = "01-09 Arası En Düşük Çıkma = " & GMIN(0)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 13 * font.GetHeight(e.Graphics)
        GAVG(0) = Int(1000 * GAVG(0)) / 1000
        strLine = "01-09 Arası Çıkma Ortalaması = " & GAVG(0)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 14 * font.GetHeight(e.Graphics)
        strLine = "10-19 Arası En Yüksek Çıkma = " & GMAX(1)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 15 * font.GetHeight(e.Graphics)
        strLine = "10-19 Arası En Düşük Çıkma = " & GMIN(1)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 16 * font.GetHeight(e.Graphics)
        GAVG(1) = Int(1000 * GAVG(1)) / 1000
        strLine = "10-19 Arası Çıkma Ortalaması = " & GAVG(1)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 17 * font.GetHeight(e.Graphics)
        strLine = "20-29 Arası En Yüksek Çıkma = " & GMAX(2)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 18 * font.GetHeight(e.Graphics)
        strLine = "20-29 Arası En Düşük Çıkma = " & GMIN(2)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 19 * font.GetHeight(e.Graphics)
        GAVG(2) = Int(1000 * GAVG(2)) / 1000
        strLine = "20-29 Arası Çıkma Ortalaması = " & GAVG(2)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 20 * font.GetHeight(e.Graphics)
        strLine = "30-39 Arası En Yüksek Çıkma = " & GMAX(3)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 21 * font.GetHeight(e.Graphics)
        strLine = "30-39 Arası En Düşük Çıkma = " & GMIN(3)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 22 * font.GetHeight(e.Graphics)
        GAVG(3) = Int(1000 * GAVG(3)) / 1000
        strLine = "30-39 Arası Çıkma Ortalaması = " & GAVG(3)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 23 * font.GetHeight(e.Graphics)
        strLine = "40-49 Arası En Yüksek Çıkma = " & GMAX(4)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 24 * font.GetHeight(e.Graphics)
        strLine = "40-49 Arası En Düşük Çıkma = " & GMIN(4)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        y = topMargin + 25 * font.GetHeight(e.Graphics)
        GAVG(4) = Int(1000 * GAVG(4)) / 1000
        strLine = "40-49 Arası Çıkma Ortalaması = " & GAVG(4)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

        ' Similarity figures exist only for the results file, since Load computes them only when
        ' RTYPE is 0.
        If RTYPE = 0 Then
            y = topMargin + 27 * font.GetHeight(e.Graphics)
            strLine = "Son kolonun bir öncekiyle olan benzerliği = " & SML1
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

            y = topMargin + 28 * font.GetHeight(e.Graphics)
            strLine = "Son kolonun iki öncekiyle olan benzerliği = " & SML2
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

            y = topMargin + 29 * font.GetHeight(e.Graphics)
            strLine = "Son kolonun diğerleriyle en yüksek benzerliği = " & SMLMAX
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

            ' The averages are recomputed from SMA1 and SMA2, because SMAVG holds only the second
            ' one after Load.
            If SUMCOUNT1 > 0 Then SMAVG = SMA1 / SUMCOUNT1 Else SMAVG = 0
            SMAVG = Int(1000 * SMAVG) / 1000
            y = topMargin + 31 * font.GetHeight(e.Graphics)
            strLine = "Tüm kolonların bir öncekileriyle ortalama benzerliği = " & SMAVG
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

            If SUMCOUNT2 > 0 Then SMAVG = SMA2 / SUMCOUNT2 Else SMAVG = 0
            SMAVG = Int(1000 * SMAVG) / 1000
            y = topMargin + 32 * font.GetHeight(e.Graphics)
            strLine = "Tüm kolonların iki öncekileriyle ortalama benzerliği = " & SMAVG
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)

            y = topMargin + 33 * font.GetHeight(e.Graphics)
            strLine = "Tüm kolonların birbirleriyle en yüksek benzerliği = " & SMAMAX
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
        End If

        'Sayfaya daha fazla veri yoksa e.HasMorePages özelliğini false yap.
        e.HasMorePages = False
        ' The font is created on each page event and disposed here.
        font.Dispose()

    End Sub

    ''' <summary>
    ''' Prints every number with its count on a single page: from the highest count down to 1, then
    ''' the numbers with none, in the same order as List1.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim x As Short, Seviye As Short, n As Short
        Dim topMargin As Single = 0.0!, leftMargin As Single
        'Şu anki cursorun y ekseni üzerindeki yerini tutacak değişken
        Dim y As Single = 0.0!

        Dim strLine As String = Nothing, font As New System.Drawing.Font("Microsoft Sans Serif", 11) 'yazının fontunu belirledik
        'Varsayılan olarak sayfa sol baş noktasındadır.
        'Yazdırılan her yeni satır bir alt satıra insin diye
        'dikey bir artış yapıyoruz.
        'Bu artış bir önceki satırın yüksekliği olacaktır.
        'Bunu da Graphics sınıfına ait GetHeight() metodunu kullanarak bulacağız.

        leftMargin = e.MarginBounds.Left 'sayfanın soluna yaslanma/boşluk bırakılmışsa sol taraftan uzaklığı alır

        topMargin = e.MarginBounds.Top 'sayfanın üst tarafından uzaklık/boşluk bırakılmışsa bu uzaklık alınır
        ' Seviye starts at the highest count and steps down to 1.
        For x = 1 To 49
            ' Seviye starts at the highest value in tor, found afresh on each print.
            If tor(x) > Seviye Then Seviye = tor(x)
        Next
        strLine = "< SKORLOTO 2005.NET Kombinatör >   " & DateTime.Now.ToShortDateString
        y = topMargin
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
        'sayfaya çıktı veriyoruz.

        If RTYPE = 0 Then
            strLine = "ÇEKİLİŞLERDE ÇIKAN TOPLARIN TEKRAR SAYILARI" & "  [ Hafta= " & Baslama & " - " & Bitis & " ]"
        ElseIf RTYPE = 1 Then
            strLine = "KOMBİNASYON LİSTESİNDEKİ TOPLARIN TEKRAR SAYILARI" & "  [ Kolon= " & Baslama & " - " & Bitis & " ]"
        Else
            strLine = "OYNANAN KOLONLARDAKİ TOPLARIN TEKRAR SAYILARI" & "  [ Kolon= " & Baslama & " - " & Bitis & " ]"
        End If
        y = topMargin + 2 * font.GetHeight(e.Graphics)
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
        ' n is the row index. It is raised before each draw, so the first number lands on row 4,
        ' below the banner and title rows.
        n = 3
        Do Until Seviye < 1
            For x = 1 To 49
                If tor(x) = Seviye Then
                    n = n + 1
                    If x > 9 Then
                        strLine = " " & x & " : " & tor(x) & " kez..."
                    Else
                        strLine = " 0" & x & " : " & tor(x) & " kez..."
                    End If
                    y = topMargin + n * font.GetHeight(e.Graphics)
                    e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                End If
            Next
            Seviye = Seviye - 1
        Loop
        ' Numbers with no occurrences come last and are shown as 0 times.
        For x = 1 To 49
            If tor(x) = 0 Then
                n = n + 1
                If x > 9 Then
                    strLine = " " & x & " : 0 kez..."
                Else
                    strLine = " 0" & x & " : 0 kez..."
                End If
                y = topMargin + n * font.GetHeight(e.Graphics)
                e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
            End If
        Next
        'Sayfaya daha fazla veri yoksa e.HasMorePages özelliğini false yap.
        e.HasMorePages = False
        font.Dispose()

    End Sub

    ''' <summary>
    ''' Prints the pair counts over as many pages as needed. It keeps the pair cursor x, y, the
    ''' current count level buyuk and the page number sayfa in fields, so each page carries on where
    ''' the last one stopped.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' SNumL is the number of font-height rows that fit inside the margins. For example, 900
        ' units of height with rows 18 units tall gives 50.
        Dim SNumL As Single = 0.0!
        Dim topMargin As Single = 0.0!, leftMargin As Single
        Dim strLine As String = Nothing, font As New System.Drawing.Font("Microsoft Sans Serif", 11) 'yazının fontunu belirledik

        'Şu anki cursorun y ekseni üzerindeki yerini tutacak değişken
        Dim yPos As Single = 0.0!

        '\\LINE COUNT
        SNumL = e.MarginBounds.Height / font.GetHeight(e.Graphics)


        'Varsayılan olarak sayfa sol baş noktasındadır.
        'Yazdırılan her yeni satır bir alt satıra insin diye
        'dikey bir artış yapıyoruz.
        'Bu artış bir önceki satırın yüksekliği olacaktır.
        'Bunu da Graphics sınıfına ait GetHeight() metodunu kullanarak bulacağız.

        leftMargin = e.MarginBounds.Left 'sayfanın soluna yaslanma/boşluk bırakılmışsa sol taraftan uzaklığı alır

        topMargin = e.MarginBounds.Top 'sayfanın üst tarafından uzaklık/boşluk bırakılmışsa bu uzaklık alınır
        yPos = topMargin
        ' Only the first page has the banner, so its rows start at 4; later pages start at 2,
        ' right below the title.
        If sayfa = 1 Then
            strLine = "< SKORLOTO 2005.NET Kombinatör >   " & DateTime.Now.ToShortDateString
            e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
            'sayfaya çıktı veriyoruz.
            yPos = topMargin + 2 * font.GetHeight(e.Graphics)
            count = 4
        Else
            count = 2
        End If
        If RTYPE = 0 Then
            strLine = "ÇEKİLİŞLERDE ÇIKAN TOPLARIN İKİLİ TEKRAR SAYILARI" & "  [ Hafta= " & Baslama & " - " & Bitis & " ]" & "  Sayfa= " & sayfa
        ElseIf RTYPE = 1 Then
            strLine = "KOMBİNASYON LİSTESİNDEKİ TOPLARIN İKİLİ TEKRAR SAYILARI" & "  [ Kolon= " & Baslama & " - " & Bitis & " ]" & "  Sayfa= " & sayfa
        Else
            strLine = "OYNANAN KOLONLARDAKİ TOPLARIN İKİLİ TEKRAR SAYILARI" & "  [ Kolon= " & Baslama & " - " & Bitis & " ]" & "  Sayfa= " & sayfa
        End If
        e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
        ' Each pass advances the cursor over the upper triangle: first y, then the next x starting
        ' at y = x + 1. After the last cell (48,49) it lowers buyuk and starts again at (1,2). A
        ' row is used only when a pair matches the current level.
        Do While count < SNumL
            'Begin LoopBack :::::::::::::::::::::::::::::::::
            If y < 49 Then
                y = y + 1
            ElseIf x < 48 Then
                x = x + 1 : y = x + 1
            Else
                ' Finishing the pass for count 1 ends the job. Pairs with a count of zero are
                ' never printed here, unlike in List2.
                If buyuk < 2 Then
                    e.HasMorePages = False
                    font.Dispose()
                    Exit Sub
                End If
                ' Restarting at (1,2) lets every pair be tested again for the next lower count.
                buyuk = buyuk - 1 : x = 1 : y = 2
            End If
            ' Values from 10 up are assigned to Strx and Stry as numbers; Option Strict Off turns
            ' them into strings.
            If dual(x, y) = buyuk Then
                If x < 10 Then Strx = "0" & x Else Strx = x
                If y < 10 Then Stry = "0" & y Else Stry = y
                strLine = " " & Strx & ", " & Stry & " :  " & buyuk & " kez..."
                yPos = topMargin + count * font.GetHeight(e.Graphics)
                e.Graphics.DrawString(strLine, font, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
                count = count + 1
            End If
        Loop
        'End LoopBack :::::::::::::::::::::::::::::::::
        e.HasMorePages = True
        ' Reaching here means the page is full, so another page is requested and the page number
        ' used in the title goes up.
        sayfa = sayfa + 1
        font.Dispose()

    End Sub

    ''' <summary>
    ''' Menu route to the single-count printout, the same as F1.
    ''' </summary>
    Private Sub tekyazdirMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tekyazdirMenuItem.Click
        PrintRepetitions()
    End Sub

    ''' <summary>
    ''' Menu route to the pair printout, the same as F2.
    ''' </summary>
    Private Sub ikiliyazdirMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ikiliyazdirMenuItem.Click
        PrintDRepetitions()
    End Sub

    ''' <summary>
    ''' Shows the list of function keys and their actions.
    ''' </summary>
    Private Sub FunctionKeys()
        Beep()
        MsgBox("F1 = Tek Top Tekrar Sayılarını Bas" & Chr(13) & "F2 = İki Top (İkili) Tekrar Sayılarını Bas" & Chr(13) & "F3 = Toplam, Gurup Dağılımı ve Benzerlik Sayılarını bas" & Chr(13) & "F4 = Son 2 hafta sonucu ile benzerlikleri göster " & Chr(13) & "F5 = Uç olmayan toplam değerlerini göster" & Chr(13) & "F6 = Toplam limitlerini toplam filtreleri olarak kayıtla" & Chr(13) & Chr(13) & "F10 = Komut Tuşları / Yardım" & Chr(13) & Chr(13) & "ESC = Kapat", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")
    End Sub
    ''' <summary>
    ''' Menu route to the key help, the same as F10.
    ''' </summary>
    Private Sub FKeysMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKeysMenuItem.Click
        FunctionKeys()
    End Sub
    ''' <summary>
    ''' Menu route to closing the form, the same as ESC.
    ''' </summary>
    Private Sub EscMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EscMenuItem.Click
        'exit (function) key
        Me.Close()
    End Sub

    ''' <summary>
    ''' Menu route to the sum and group printout, the same as F3.
    ''' </summary>
    Private Sub ToplamYazMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToplamYazMenuItem.Click
        PrintSUMAndSIM()
    End Sub

    ''' <summary>
    ''' Applies the same RTYPE guard as F4 before comparing with the last two results.
    ''' </summary>
    Private Sub SonHaftaBenzMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonHaftaBenzMenuItem.Click
        'Show Similarities Screen
        If RTYPE > 0 Then
            SHBenzerlikleriGoster()
        Else
            Beep()
            MsgBox("Bu işlem Oynananlar'ın veya Kombinasyon Listesi'nin Sonuçlar'ın son iki haftasıyla benzerliğini göstermek içindir!", MsgBoxStyle.Exclamation, "SON 2 SONUÇ İLE BENZERLİK [ Diğer listeler için ]")
        End If
    End Sub

    ''' <summary>
    ''' Applies the same minimum of three records as F5.
    ''' </summary>
    Private Sub UcOlmayanMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcOlmayanMenuItem.Click
        Beep()
        If SonucSayisi > 2 Then
            EightyPerCentSUM()
        Else
            Beep()
            MsgBox("Değerlendirme yapabilmek için en az 3 sonuç gerekiyor!", MsgBoxStyle.Exclamation, "UÇ OLMAYAN TOPLAM DEĞERLERİ")
        End If
    End Sub

    ''' <summary>
    ''' Applies the same conditions as F6: results file and at least three records.
    ''' </summary>
    Private Sub ToplamLimitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToplamLimitMenuItem.Click
        If RTYPE = 0 And SonucSayisi > 2 Then
            SaveSUMLimits()
        Else
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Menu route to the version message, the same as F11.
    ''' </summary>
    Private Sub ProgramMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgramMenuItem.Click
        Program_Version()
    End Sub

    ''' <summary>
    ''' Shows the version message box.
    ''' </summary>
    Private Sub Program_Version()
        Beep()
        MsgBox("SKORLOTO Uyarlama 7.1 KOMBİNATÖR Uyarlama 5.1 (SKORLOTO 2005.NET Kombinatör)", MsgBoxStyle.OkOnly, "© Melvivik Tan [ Eylül 2006 ] www.solrera.org/skorloto/combinator.html")
    End Sub

    Private Sub ToplamlarMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToplamlarMenuItem.Click

    End Sub
End Class
