' Main filter screen of a lottery combinator that works with six numbers from 1 to 49. Its
' buttons, menu items and function keys open the other forms, start list generation or
' elimination, or save a hand-typed combination. Two menu items rebuild the ball bag and banko
' balls from past results in SKORLOTO.RES. The handlers share the Kolon record and the Numara, S,
' Bag and Banko arrays, so each handler resets what it tallies before using it. Bag(0), set by the
' bag step, changes how many bankos the banko step picks. SKORLOTO files hold fixed-length Kolon
' records, addressed by record number in Random mode, and record counts come from file length
' divided by Len(Kolon).
Option Strict Off
Option Explicit On
Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents Command7 As System.Windows.Forms.Button
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Both paths run the filter setup first. The ECL flag decides whether the existing
        ' SKORLOTO.LST is thinned or a new list is generated.
        If ECL Then mnuEliminateList_Click(mnuEliminateList, New System.EventArgs()) Else mnuGenerateList_Click(mnuGenerateList, New System.EventArgs())
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        frmComLst.Show()
    End Sub
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        frmYSK6.Show()
    End Sub
    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        frmYasak2.Show()
    End Sub
    Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
        frmOKLst.Show()
    End Sub
    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
        frmResults.Show()
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, not just this form. mnuClose and the Escape key lead to
    ''' the same result.
    ''' </summary>
    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
        End
    End Sub
    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        TestOneCombination()
    End Sub
    ''' <summary>
    ''' Clears all six entry boxes so a new combination can be typed, with focus returned to the
    ''' first box.
    ''' </summary>
    Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        Text3_0.Text = "" : Text3_1.Text = "" : Text3_2.Text = "" : Text3_3.Text = "" : Text3_4.Text = "" : Text3_5.Text = ""
        Text3_0.Focus()
    End Sub
    ''' <summary>
    ''' Validates the six typed numbers, sorts them ascending and appends them as a new Kolon record
    ''' to SKORLOTO.OKL after a Yes answer. Any out-of-range or repeated number aborts the save,
    ''' with the offending box focused and selected.
    ''' </summary>
    Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        Beep()
        If MsgBox("Görünen kombinasyonu oynanan kolonlara eklemek (SKORLOTO.OKL dosyasına kayıtlamak) istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 417 KOMBİNATÖR Uyarlama 4.5") <> MsgBoxResult.Yes Then Exit Sub
        ' Hata is shared with other code, so it must be cleared here or an earlier failure would
        ' block this save.
        Hata = False
        ' Val turns empty or non-numeric text into 0, which the range check below rejects.
        Numara(1) = Val(Text3_0.Text)
        Numara(2) = Val(Text3_1.Text)
        Numara(3) = Val(Text3_2.Text)
        Numara(4) = Val(Text3_3.Text)
        Numara(5) = Val(Text3_4.Text)
        Numara(6) = Val(Text3_5.Text)
        Dim i As Short
        ' On the first value outside 1..49 the loop exits with i pointing at that box. The message
        ' and the Select below use i to focus it.
        For i = 1 To 6
            If Numara(i) < 1 Or Numara(i) > 49 Then
                Hata = True
                Exit For
            End If
        Next i
        If Hata Then
            Beep()
            MsgBox(CStr(i) & ". kutudaki sayı geçerli değil! (Doğru girin!)", MsgBoxStyle.Exclamation, "! HATA !")
            Select Case i
                Case 1
                    Text3_0.Focus()
                    Text3_0.SelectAll()
                Case 2
                    Text3_1.Focus()
                    Text3_1.SelectAll()
                Case 3
                    Text3_2.Focus()
                    Text3_2.SelectAll()
                Case 4
                    Text3_3.Focus()
                    Text3_3.SelectAll()
                Case 5
                    Text3_4.Focus()
                    Text3_4.SelectAll()
                Case 6
                    Text3_5.Focus()
                    Text3_5.SelectAll()
                Case Else
                    Text3_0.Focus()
                    Text3_0.SelectAll()
            End Select
            Exit Sub
        End If
        ' Compares every pair once, with y as the earlier box and i as the later one. On a match
        ' both loops exit, so i and y name the two clashing boxes. For example, equal values in
        ' boxes 2 and 5 report box 5 as the same as box 2.
        For y = 1 To 5
            For i = y + 1 To 6
                If Numara(i) = Numara(y) Then
                    Hata = True
                    Exit For
                End If
            Next i
            If Hata Then Exit For
        Next y
        If Hata Then
            Beep()
            MsgBox(CStr(i) & ". kutudaki sayı " & CStr(y) & ". kutudaki ile aynı! (Değiştirin!)", MsgBoxStyle.Exclamation, "! HATA !")
            Select Case i
                Case 1
                    Text3_0.Focus()
                    Text3_0.SelectAll()
                Case 2
                    Text3_1.Focus()
                    Text3_1.SelectAll()
                Case 3
                    Text3_2.Focus()
                    Text3_2.SelectAll()
                Case 4
                    Text3_3.Focus()
                    Text3_3.SelectAll()
                Case 5
                    Text3_4.Focus()
                    Text3_4.SelectAll()
                Case 6
                    Text3_5.Focus()
                    Text3_5.SelectAll()
                Case Else
                    Text3_0.Focus()
                    Text3_0.SelectAll()
            End Select
            Exit Sub
        End If
        ' The sum is taken before sorting, which does not change it. For 30,5,12,7,49,1 it is 104,
        ' and it is stored as Kolon.Referans.
        Numara(0) = Numara(1) + Numara(2) + Numara(3) + Numara(4) + Numara(5) + Numara(6)
        ' Sorts by marking. S(1..49) is cleared, each chosen number is flagged with -1, and a walk
        ' from 1 to 49 rewrites Numara(1..6) in ascending order. For example, 30,5,12,7,49,1
        ' becomes 1,5,7,12,30,49. This relies on the six numbers being distinct, which was checked
        ' above.
        For i = 1 To 49
            S(i) = 0
        Next i
        For i = 1 To 6
            S(Numara(i)) = -1
        Next i
        y = 0
        For i = 1 To 49
            If S(i) = -1 Then
                y = y + 1
                Numara(y) = i
            End If
        Next i
        ' Shows the sorted order in the boxes so the screen matches the saved record.
        Text3_0.Text = CStr(Numara(1))
        Text3_1.Text = CStr(Numara(2))
        Text3_2.Text = CStr(Numara(3))
        Text3_3.Text = CStr(Numara(4))
        Text3_4.Text = CStr(Numara(5))
        Text3_5.Text = CStr(Numara(6))
        Dim DosyaNo As Short = FreeFile()
        ' Random mode with record length Len(Kolon) lets FilePut write by record number. The file
        ' is created if it is absent.
        FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
        Dim Kayit As Integer
        ' File length divided by record length gives the current record count, so adding 1
        ' appends. An empty file gives record 1; a file holding 3 records gives record 4.
        Kayit = FileLen("SKORLOTO.OKL") / Len(Kolon)
        Kayit = Kayit + 1
        Kolon.Referans = Numara(0)
        Kolon.Sayi1 = Numara(1)
        Kolon.Sayi2 = Numara(2)
        Kolon.Sayi3 = Numara(3)
        Kolon.Sayi4 = Numara(4)
        Kolon.Sayi5 = Numara(5)
        Kolon.Sayi6 = Numara(6)
        FilePut(DosyaNo, Kolon, Kayit)
        FileClose(DosyaNo)
        Beep()
        MsgBox("Kolon SKORLOTO.OKL dosyasına kayıtlandı." & vbCr & vbCr & "Kayıt Numarası= " & Kayit, MsgBoxStyle.OkOnly, " SKORLOTO 417 KOMBİNATÖR Uyarlama 4.5")
    End Sub
    ''' <summary>
    ''' Maps Escape and F1 to F12 to the same actions as the buttons and menu items. F7, F8 and F9
    ''' repeat Command4, Command3 and Command8.
    ''' </summary>
    Private Sub frmProhibit_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim ShiftKey As Short = eventArgs.KeyData \ &H10000
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Command7_Click(Command7, New System.EventArgs())
            Case System.Windows.Forms.Keys.F1
                Command1_Click(Command1, New System.EventArgs())
            Case System.Windows.Forms.Keys.F2
                Command2_Click(Command2, New System.EventArgs())
            Case System.Windows.Forms.Keys.F3
                Command6_Click(Command6, New System.EventArgs())
            Case System.Windows.Forms.Keys.F4
                Command5_Click(Command5, New System.EventArgs())
            Case System.Windows.Forms.Keys.F5
                mnuLoadFilters_Click(mnuLoadFilters, New System.EventArgs())
            Case System.Windows.Forms.Keys.F6
                mnuSaveFilters_Click(mnuSaveFilters, New System.EventArgs())
            Case System.Windows.Forms.Keys.F7
                frmYasak2.Show()
            Case System.Windows.Forms.Keys.F8
                frmYSK6.Show()
            Case System.Windows.Forms.Keys.F9
                TestOneCombination()
            Case System.Windows.Forms.Keys.F10
                FunctionKeys()
            Case System.Windows.Forms.Keys.F11
                mnuPurpose_Click(mnuPurpose, New System.EventArgs())
            Case System.Windows.Forms.Keys.F12
                mnuMeanings_Click(mnuMeanings, New System.EventArgs())
        End Select
    End Sub
    ''' <summary>
    ''' Only sounds a beep when the form loads; no shared state is prepared here.
    ''' </summary>
    Private Sub frmProhibit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Beep()
    End Sub
    Public Sub mnuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAbout.Click
        Beep()
        MsgBox("SKORLOTO 2005.NET KOMBİNATÖR 'SKORLOTO' adlı sayısal loto programının, VB.NET 2005 Express Edition ile yazılmış, 7.1 'maksimum destek' uyarlamasıdır. SKORLOTO'nun tam formüllü kombinasyon listesi üreteci içeren 7.1 uyarlaması, aynı zamanda, Skorloto'nun KOMBİNATÖR serisinin 5.1 uyarlamasıdır. Bu program oyun değildir! Rastgele veya formüllü kombinasyon listelerinde (genelde 'tesadüflerde düzenlilik olmaz' kuralına aykırı ve dolayısıyla çıkmaması beklenen) düzenlilikleri eleyerek, oynanacak kolon sayısını az tutmak (az kolonla çok iyi sonuç almak) amacıyla geliştirilmiştir." & vbCr & vbCr & "Bu programın ana web sayfası 'http://www.lotoyazilim.example/download/combinator.html' sayfasıdır." & vbCr & vbCr & "'SKORLOTO' programının otomatik kombinasyon listeleri düzenleme menülerini içermeyen basit uyarlaması SKORLOTO 2005.NET Randomizer'i kullanmak istiyorsanız, 'http://www.lotoyazilim.example/download/skorloto.html' web sayfasını ziyaret edin...", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör   © Kerem Aydın")
    End Sub
    ''' <summary>
    ''' Rebuilds the ball bag from the least often drawn balls in SKORLOTO.RES. Nothing changes
    ''' unless the file exists, is at least one record long and the user answers Yes.
    ''' </summary>
    Public Sub mnuApplyBag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuApplyBag.Click
        If Dir("SKORLOTO.RES", FileAttribute.Normal) = "SKORLOTO.RES" Then
            If FileLen("SKORLOTO.RES") / Len(Kolon) >= 1 Then
                Beep()
                If MsgBox("Topları önceden çıkan sonuçlara göre değiştirmek istiyormusunuz ?" & vbCr & vbCr & "UYARI! 'EVET' derseniz kombinasyon listesi ve aktif toplar (torba ve banko seçimi) etkilenecek...", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
                    DosyaNo = FreeFile()
                    FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
                    ' Counts how often each ball appears across all result records. S is cleared
                    ' from index 0 so the tally starts fresh.
                    For x = 0 To 49
                        S(x) = 0
                    Next x
                    y = FileLen("SKORLOTO.RES") / Len(Kolon)
                    For x = 1 To y
                        FileGet(DosyaNo, Kolon, x)
                        S(Kolon.Sayi1) = S(Kolon.Sayi1) + 1
                        S(Kolon.Sayi2) = S(Kolon.Sayi2) + 1
                        S(Kolon.Sayi3) = S(Kolon.Sayi3) + 1
                        S(Kolon.Sayi4) = S(Kolon.Sayi4) + 1
                        S(Kolon.Sayi5) = S(Kolon.Sayi5) + 1
                        S(Kolon.Sayi6) = S(Kolon.Sayi6) + 1
                    Next x
                    FileClose(DosyaNo)
                    ' Takes balls in rising order of frequency (count 0 first, then 1, and so on),
                    ' and by ball number within each level. It stops at 36 balls, or after the
                    ' first level that brings the total to 32 or more. Bag(0) ends equal to the
                    ' number taken. Example: 20 balls never drawn and 15 drawn once give 20, then
                    ' 35 balls in the bag.
                    t = 0
                    Bag(0) = 0
                    For x = 0 To y
                        For z = 1 To 49
                            If S(z) = x Then
                                t = t + 1
                                Bag(0) = Bag(0) + 1
                                Bag(t) = z
                                If t = 36 Then Exit For
                            End If
                        Next z
                        If t >= 32 Then Exit For
                    Next x
                    Beep()
                    MsgBox("Torbada " & CStr(Bag(0)) & " top var.", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Picks one or two banko balls from the least often drawn balls in SKORLOTO.RES, using the
    ''' same frequency tally as mnuApplyBag.
    ''' </summary>
    Public Sub mnuApplyBanko_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuApplyBanko.Click
        If Dir("SKORLOTO.RES", FileAttribute.Normal) <> "SKORLOTO.RES" Then Exit Sub
        If FileLen("SKORLOTO.RES") / Len(Kolon) < 1 Then Exit Sub
        Beep()
        If MsgBox("Banko topları (topu) önceden çıkan sonuçlara göre değiştirmek istiyormusunuz ?" & vbCr & vbCr & "UYARI! 'EVET' derseniz kombinasyon listesi ve aktif toplar (torba ve banko seçimi) etkilenecek...", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        For x = 0 To 49
            S(x) = 0
        Next x
        y = FileLen("SKORLOTO.RES") / Len(Kolon)
        For x = 1 To y
            FileGet(DosyaNo, Kolon, x)
            S(Kolon.Sayi1) = S(Kolon.Sayi1) + 1
            S(Kolon.Sayi2) = S(Kolon.Sayi2) + 1
            S(Kolon.Sayi3) = S(Kolon.Sayi3) + 1
            S(Kolon.Sayi4) = S(Kolon.Sayi4) + 1
            S(Kolon.Sayi5) = S(Kolon.Sayi5) + 1
            S(Kolon.Sayi6) = S(Kolon.Sayi6) + 1
        Next x
        FileClose(DosyaNo)
        Banko(0) = 0
        t = 0
        x = 0
        ' Scans frequency levels upward from 0 until some ball is found. When Bag(0) is below 35,
        ' the first ball found is the only banko; otherwise up to two balls from that same level
        ' are taken. Example: with Bag(0)=36 and balls 4 and 17 never drawn, the bankos are 4 and
        ' 17. With Bag(0)=20, only 4 is chosen.
        While True
            For z = 1 To 49
                If S(z) = x Then
                    Banko(0) = Banko(0) + 1
                    t = t + 1
                    Banko(t) = z
                    If Bag(0) < 35 Or t > 1 Then Exit For
                End If
            Next z
            ' Moves to the next frequency only while nothing has been found. If no ball turns up
            ' by the record count, the loop ends with Banko(0)=0 and no message is shown.
            If t = 0 And x < y Then
                x = x + 1
            Else : Exit While
            End If
        End While
        If Banko(0) = 2 Then
            Beep()
            MsgBox("Banko Toplar: " & Banko(1) & " , " & Banko(2), MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
        Else
            If Banko(0) = 1 Then
                MsgBox("Banko Top: " & Banko(1), MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Filters are always applied. The existing list is only processed when SKORLOTO.LST exists and
    ''' the user confirms.
    ''' </summary>
    Public Sub mnuEliminateList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEliminateList.Click
        ApplyFilters()
        If Dir("SKORLOTO.LST", FileAttribute.Normal) = "SKORLOTO.LST" Then
            If MsgBox("Filtreleri mevcut kombinasyon listesine uygulamak istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
                EliminateCombinationList()
            End If
        End If
    End Sub
    Public Sub mnuClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuClose.Click
        End
    End Sub
    ''' <summary>
    ''' Applies the current filters, then builds a new combination list from them.
    ''' </summary>
    Public Sub mnuGenerateList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuGenerateList.Click
        ApplyFilters()
        GenerateAutomaticList()
    End Sub
    ''' <summary>
    ''' Deletes SKORLOTO.LST only if it is present and the user confirms.
    ''' </summary>
    Public Sub mnuDeleteList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDeleteList.Click
        If Dir("SKORLOTO.LST", FileAttribute.Normal) = "SKORLOTO.LST" Then
            Beep()
            If MsgBox("'SKORLOTO.LST' dosyasını silmek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
                Kill("SKORLOTO.LST")
            End If
        End If
    End Sub
    Public Sub mnuFunctionKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFunctionKeys.Click
        FunctionKeys()
    End Sub
    ''' <summary>
    ''' Shows advice that repetition bans and forbidden-combination checks slow list generation and
    ''' elimination, with the cost growing with the number of columns.
    ''' </summary>
    Public Sub mnuTavsiye_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTavsiye.Click
        Beep()
        MsgBox("Bu menüdeki filtrelerde, 'Tekrarlama Yasakları' ve 'Yasak Kombinasyonlar' elemesi yeni kombinasyon listesi üretme ve kombinasyon listesi eleme hızını önemli ölçüde düşürür! (Bunlardan seçim yapılırsa, 6 benzer/aynı yasak seçimi daha çok hız keser, 3 benzer/aynı yasak seçimi biraz daha az hız keser.) Tekrarlama yasağını kullanmayın veya listeyi eleyip, kombinasyon sayısını iyice düşürdükten sonra kullanın. Çünkü program her 'n' kolon için tekrarlama yasağı taramasını '(n-1)+(n-2)+(n-3)...' kez yapar. Ayrıca, her 'n' kolon yasak kombinasyon yasak altılı kontrol işlemi süresini 'n' kat artırır." & vbCr & vbCr & "Keyfi Guruplama ve Kuantum filtreleri bu programa dahil değildir. Oluşturacağınız kombinasyon listesini, SKORLOTO 2005.NET GURUPLAYICI ve SKORLOTO 2005.NET KUANTUM programlarını kullanarak,  ayrıca filtreleyebilirsiniz." & vbCr & vbCr & "[ © Kerem Aydın - Eylül 2006 (SKORLOTO 417 u7.1, KOMBİNATÖR u5.1) ]", MsgBoxStyle.OkOnly, " http://www.lotoyazilim.example/download/combinator.html")
    End Sub
End Class
