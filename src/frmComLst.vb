Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmComLst
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' KayitNo is the 0-based offset of the first shown record for ShowPage. It is reused as a
    ''' 1-based record number when deleting a column and as the output counter during a rebuild.
    ''' Each of these resets it before ShowPage runs.
    ''' </summary>
    Dim KayitNo, SonKayit, Sayfa, SS, CS As Integer
    Dim YeniDosyaNo As Short
    Dim YeniKayitNo, CX As Integer
    Dim CSUM As Short
    ''' <summary>
    ''' tor and dual are indexed directly by the column numbers, so each stored number must lie in 0
    ''' to 49.
    ''' </summary>
    Dim tor(49) As Short, dual(49, 49) As Short
    Dim LSTR, LLR As Short
    Dim SayiStr As String

    Private Sub frmComLst_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        ' PROGRAM ACTİVE OLUNCA
        ' KOMBİNASYON LİSTESİ DOSYASI MEVCUTSA GÖSTER
        '
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            '
            KayitNo = 0
            ' Activated fires again each time the form gets focus back, for example after a
            ' message box closes, so the view returns to the first page each time.
            ShowPage()

        Else
            ' SONUÇ YOKSA KAPAT
            '
            Me.Close()
        End If

    End Sub

    Private Sub frmComLst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
        '
        ' Fare ile klikleyince bir sonraki sayfaya gidecek
        KayitNo = KayitNo + 25
        ' There is no upper bound here; ShowPage pulls an offset past the end back to the last
        ' page.
        ShowPage()
        '
    End Sub

    Private Sub frmComLst_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        '
        If KeyCode = System.Windows.Forms.Keys.Escape Then
            ' ESC ile kapat
            Me.Close()
            ' Return at once so the redraw at the end of this handler does not run on a closing
            ' form.
            Exit Sub
        ElseIf KeyCode = System.Windows.Forms.Keys.Down Then
            ' AŞAĞI OK ile BİR SONRAKİ
            If KayitNo < SonKayit Then
                ' Moves the view one record down. Navigation keys only change the offset, and the
                ' redraw at the end of this handler shows the result.
                KayitNo = KayitNo + 1
            End If
        ElseIf KeyCode = System.Windows.Forms.Keys.Up Then
            ' YUKARI OK ile BİR ÖNCEKİ
            If KayitNo > 0 Then
                KayitNo = KayitNo - 1
            End If
        ElseIf KeyCode = System.Windows.Forms.Keys.PageUp Then
            ' PAGEUP ile BİR ÖNCEKİ SAYFA
            If KayitNo > 24 Then
                KayitNo = KayitNo - 25
            Else
                KayitNo = 0
            End If
            '
        ElseIf KeyCode = System.Windows.Forms.Keys.End Then
            ' END ile SON SAYFA
            If SonKayit > 24 Then KayitNo = SonKayit - 25
        ElseIf KeyCode = System.Windows.Forms.Keys.Home Then
            ' HOME ile İLK SAYFA
            KayitNo = 0
        ElseIf KeyCode = System.Windows.Forms.Keys.PageDown Or KeyCode = System.Windows.Forms.Keys.Enter Or KeyCode = System.Windows.Forms.Keys.Space Then
            ' PAGEDOWN, ENTER veya BOŞLUK ile BİR SONRAKİ SAYFA
            If SonKayit - KayitNo > 24 Then
                ' PageDown moves only when at least 25 records remain from the current offset. A
                ' move that overshoots the end is pulled back by ShowPage.
                KayitNo = KayitNo + 25
            End If
            '
        ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then
            ' F3= KOMBİNASYON LİSTESİNİ KAYITLA
            '
            SaveAsOKLFile()                     ' Kombinasyon listesini kaydet

        ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then
            ' F10= Fonksiyon Tuşları (yardım)
            '
            FunctionKeys()                      ' Fonksiyon tuşları (help)

        ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then
            ' F1 = Kombinasyonları bir text dosyasına yaz

            SaveAsTextFile()

        ElseIf KeyCode = System.Windows.Forms.Keys.F8 Then
            ' F8 = İstenen ikilileri ele
            '
            DeleteDualNegative()
            '
        ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then
            ' F4 = Kombinasyon listesi dosyasını sil

            DeleteCombinationList()

        ElseIf KeyCode = System.Windows.Forms.Keys.F9 Then
            ' F9 = Bir kolon sil
            '
            DeleteComListColumn()

        ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then
            ' F5 = İstenmeyen sayıları ele
            '
            DeleteColumnsPositive()

        ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then
            ' F6 = İstenen sayıları ele
            '
            DeleteColumnsNegative()

        ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then
            ' F7 = İstenmeyen ikilileri ele
            '
            DeleteDualPositive()

        ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then
            ' F2 = Kombinasyon listesini bas
            '
            PrintCombinationList()
            '

        ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then
            ' F11 = Kombinasyon Listesi Bilgisi

            MsgAboutCombinationList()

        ElseIf KeyCode = System.Windows.Forms.Keys.F12 Then
            ' F12=SIRALI ELEME FİLTRELERİNİ SEÇ VE AYARLA

            frmDCFilters.Show()

        End If

        ' Program dosyasını tekrar kontrol et
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            ' Listeyi göster
            ShowPage()
        End If

    End Sub

    Private Sub DeleteComListColumn()
        '
        ' KOMBİNASYON LİSTESİ KOLONUNU SİL

        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            ' Listede kombinasyon var
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
        Else
            ' Listede kombinasyon yok
            Exit Sub

        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            '
            Exit Sub
            '
        Else
            '
            Beep()      ' Sesli uyar
            '
            ' Kaçıncı kombinasyonu silmek istiyorsunuz?
            Dim EskiKayitNo As Integer = KayitNo
            KayitNo = Val(InputBox("Silmek istediğiniz kolon numarasını girin.", "Kolon SİLME", "0"))

            ' The entered number is 1-based. A default "0", a cancelled box or text that is not a
            ' number gives 0 and changes nothing.
            If KayitNo > 0 And KayitNo <= SonKayit Then
                ' Girilen silinecek sıra numarası uygun. Silebiliriz.
                '
                ' Öncelikle eski dosyadan bir yedek çıkaralım
                FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
                '
                If SonKayit = 1 And KayitNo = 1 Then
                    ' Listede sadece bir kombinasyon var ve o silinecek. Dosyanın kendisini siliyoruz.
                    '
                    Kill("SKORLOTO.LST")
                    Label1.Text = ""
                    '   
                Else
                    ' Listede silince birşey kalıyor. Dosya açılsın.
                    DosyaNo = FreeFile()
                    ' Records are copied one by one into a new file with the chosen record left
                    ' out. The .OLD copy above is the backup.
                    FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
                    '
                    ' Yeni dosya yaratalım
                    YeniDosyaNo = FreeFile()
                    FileOpen(YeniDosyaNo, "SKORLOTO.YLS", OpenMode.Random, , , Len(Kolon))
                    '
                    ' Silinecekten önceki kolonları yeni dosyaya gönderelim
                    If KayitNo > 1 Then
                        ' After this loop YeniKayitNo equals KayitNo, the next free slot, so the
                        ' second loop continues from there.
                        For YeniKayitNo = 1 To KayitNo - 1
                            FileGet(DosyaNo, Kolon, YeniKayitNo)
                            FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
                        Next YeniKayitNo
                    Else
                        ' Dosyanın birinci kaydı silinecek. Diğerlerini kopyalamaya devam edeceğiz
                        YeniKayitNo = 1
                    End If
                    '
                    ' Silinecek hariç diğer kayıtları kopyalayalım
                    If KayitNo < SonKayit Then
                        ' Records after the deleted one move up by one. Deleting record 3 of 5
                        ' writes old records 4 and 5 to slots 3 and 4.
                        For CX = KayitNo + 1 To SonKayit
                            FileGet(DosyaNo, Kolon, CX)
                            FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
                            YeniKayitNo = YeniKayitNo + 1
                        Next CX
                    End If
                    '
                    ' Dosyaları kapatalım
                    FileClose(DosyaNo)
                    ' Both files are closed before the copy, so the written records are on disk
                    ' and the list file is not held open.
                    FileClose(YeniDosyaNo)
                    '
                    ' Yeni dosyayı eski isimle kopyalayalım.
                    FileCopy("SKORLOTO.YLS", "SKORLOTO.LST")
                    '
                    ' Yeni dosyayı kullanmadığımızdan dolayı kill ile siliyoruz
                    Kill("SKORLOTO.YLS")
                    '
                    KayitNo = KayitNo - 1
                End If
            Else
                KayitNo = EskiKayitNo
            End If

        End If
        '
    End Sub

    Private Sub DeleteColumnsPositive()
        '
        ' İstenmeyen sayıların yer aldığı kolonları kombinasyon listesinden sil
        '
        Dim CX2 As Integer                      ' Fazlar için For-next parametresi
        Dim CS As Short
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            ' The / operator gives a Double that is rounded when stored as an Integer, so the
            ' count is exact only when the file length is a whole multiple of the record length.
            ' For example, 400 bytes with 16-byte records gives 25.
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If
        '
        Beep()      ' Sesli uyar
        '
        ' İstenmeyen sayıları alalım
        SayiStr = InputBox("İstemediğiniz sayıları (aralarına virgül koyarak) girin.", "Kolon SİLME", "")
        '
        ' Girilen sayıyı, anlamlıysa kullan
        ' Varsayılan değeri atayalım
        CS = Math.Max(Math.Min(Val(SayiStr), 50), 0)
        ' The first number must be 1 to 49, or the method does nothing even when later numbers are
        ' valid. For example, "0,5" or ",5" exits here.
        If CS <= 0 Or CS > 49 Then Exit Sub
        '
        ' Torbayı temizleyelim
        For CX = 0 To 49
            tor(CX) = 0
        Next
        '
        ' Temizlenen torbaya ilk sayıyı koyalım
        tor(CS) = -1
        '
        ' Tüm sayı karakterleri sırayla tarayalım
        For CX = 1 To Len(SayiStr)
            ' Parsing: the first number comes from Val of the whole string. At each comma, Val
            ' reads the next number from the text after it. With "5,12,40" this marks 5, 12 and
            ' 40.
            If Mid(SayiStr, CX, 1) = "," Then
                ' Virgülle ayrılmış sayıyı ele alalım
                CS = Len(SayiStr)
                If CX < CS Then
                    ' Sayı karakteri varsa ele alalım
                    ' Bu sayı dışındaki sayı karakterlerini alalım
                    CS = Math.Max(Math.Min(Val(Mid(SayiStr, CX + 1, CS - CX)), 50), 0)
                    ' A later number outside 1 to 49 is skipped without notice, and the remaining
                    ' numbers are still read.
                    If CS > 0 And CS < 50 Then
                        ' Ele alınması ile ilgili bilgiyi torbaya anlamlı ise kaydedelim. 
                        tor(CS) = -1
                        '
                    End If
                    ' Bu sayı karakteri alındığı için bir sonrakine geçelim
                    CX = CX + 1
                Else
                    ' Ele alınması gereken bir başka sayı yok.
                    Exit For
                End If
            End If
        Next CX
        '
        ' Girilen kontroldan geçirdiğimiz sayı karakterlerini toplayalım
        SayiStr = ""
        ' The marks are rebuilt as an ascending list without duplicates. "40,5,5" becomes "5,40".
        For CX = 1 To 49
            If tor(CX) = -1 Then
                SayiStr = SayiStr & CX & ","
            End If
        Next CX

        ' Son virgülü atalım
        CX = Len(SayiStr)
        ' CX keeps the length including the trailing comma, so CX < 4 means a single number. "5,"
        ' has length 2 and "12," has length 3; two numbers make at least 4.
        If Microsoft.VisualBasic.Right(SayiStr, 1) = "," Then
            SayiStr = Microsoft.VisualBasic.Left(SayiStr, CX - 1)
        End If
        '
        If CX > 1 Then
            '
            Beep()          ' Sesli uyar
            '
            If CX < 4 Then
                ' Tekil sayı
                If MsgBox("'" & SayiStr & "' numaralı topun yer aldığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            Else
                ' Sayı listesi
                If MsgBox("'" & SayiStr & "' numaralı topların yer aldığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            End If
            '
            ' Dosyayı kopyelemeden önce yedekleyelim
            FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            '
            ' Önemsizleri işaretliyoruz
            ' FAZ 1
            '
            DosyaNo = FreeFile()
            ' SKORLOTO.LST dosyasını Aç
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, OpenAccess.Default, , Len(Kolon))
            '
            ' Kayıt sayısını bul
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit > 0 Then
                ' Dosya boş değilse, her bir kaydı ele al
                '
                YeniKayitNo = SonKayit
                '
                For CX2 = 1 To SonKayit
                    ' Her bir kayıt için
                    FileGet(DosyaNo, Kolon, CX2)
                    ' Referans numarasına 417 koy (varsayılan)
                    Kolon.Referans = 417
                    ' Kayıt numarası değişmeden referans numarasını değiştir
                    FilePut(DosyaNo, Kolon, CX2)
                    '
                    ' Kolon sayılarından biri bile istenmeyense, yeni referans numarasına
                    ' önemsiz kaydedelim
                    If tor(Kolon.Sayi1) = -1 Or tor(Kolon.Sayi2) = -1 Or tor(Kolon.Sayi3) = -1 Or tor(Kolon.Sayi4) = -1 Or tor(Kolon.Sayi5) = -1 Or tor(Kolon.Sayi6) = -1 Then
                        ' Önemsizleri '-1' olarak işaretleyelim
                        Kolon.Referans = -1
                        ' YeniKayitNo counts down from SonKayit to the number of columns that will
                        ' be kept. At zero, the list file is deleted instead of rebuilt.
                        YeniKayitNo = YeniKayitNo - 1
                        ' Geriye kalan önemlilerin toplamını hesaplamak için önemsizleri sayalım
                        FilePut(DosyaNo, Kolon, CX2)
                    End If
                    '
                    Text = " FAZ 1 - Kolon : " & YeniKayitNo & " [ " & CX2 & " ]"
                    '
                Next CX2
                '
            End If
            '
            If CX2 > 0 Then
                '
                If YeniKayitNo < 1 Then
                    ' Yeni kayıt miktarı boş
                    ' Dosyayı kapat
                    FileClose(DosyaNo)
                    ' Dosyayı sil
                    Kill("SKORLOTO.LST")
                    '
                Else
                    ' Yeni kombinasyon listesi yaz
                    ' FAZ 2
                    '
                    ' eğer varsa eski işlem dosyasını sil
                    If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then
                        ' Random mode writes into an existing file without shortening it, so an
                        ' old .TMP is removed first. Otherwise its records beyond the new count
                        ' would remain.
                        Kill("SKORLOTO.TMP")
                    End If
                    '
                    ' Yeni dosya yaratalım
                    YeniDosyaNo = FreeFile()
                    FileOpen(YeniDosyaNo, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))
                    '
                    KayitNo = 0
                    '
                    For CX2 = 1 To SonKayit
                        ' Dosyadaki tüm kombinasyonları tekrar gözden geçirerek geçersizler hariç kopyeleyelim
                        FileGet(DosyaNo, Kolon, CX2)
                        ' The default 417 is written to every record before the test, so kept
                        ' records also end up with Referans 417.
                        If Kolon.Referans <> -1 Then
                            ' Geçerli kombinasyonlar için
                            ' Yeni kayıt numarasını artırarak kopyeleyelim
                            KayitNo = KayitNo + 1
                            FilePut(YeniDosyaNo, Kolon, KayitNo)
                            '
                        End If
                        '
                        ' Alınan geçerli kombinasyonun yerine göre nereye kadar tarandığını göstersin
                        Text = " Faz 2 - Kolon : " & KayitNo & " [ " & YeniKayitNo & " ]"
                        '
                    Next CX2
                    ' Bütün kayıtlar tarandı
                    ' Eski dosyayı kapatalım
                    FileClose(DosyaNo)
                    ' Yeni dosyayı kapatalım
                    FileClose(YeniDosyaNo)
                    ' Her iki dosya da kapatıldığına göre, kopyeleme yapabiliriz
                    ' Yeni kopyayı eski adla yapacağız.
                    FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
                    ' SKORLOTO.TMP gereksizdir. Silebiliriz
                    Kill("SKORLOTO.TMP")
                End If
                '
                Me.Text = " 6/49 Kombinasyon Listesi"
                ' Kombinasyon listesi gösterme başlangıcı
                KayitNo = 0
                ShowPage()
                '
            Else
                ' Hiç kayıt yoksa
                FileClose(DosyaNo)
            End If
        End If
        '
    End Sub

    Private Sub DeleteColumnsNegative()
        '
        ' İstenen sayıların hiç birinin geçmediği kombinasyonları kombinasyon listesinden sil
        '
        Dim CX2 As Integer                      ' Fazlar için For-next parametresi
        Dim CS As Short
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If
        '
        Beep()      ' Sesli uyar
        '
        ' İstenen sayıları alalım
        SayiStr = InputBox("İstediğiniz sayıları (aralarına virgül koyarak) girin." & Chr(13) & "(Herhangi biri olan kolonlar seçilecek.)", "Kolon SİLME", "")
        '
        ' Girilen sayıyı, anlamlıysa kullan
        ' Varsayılan değeri atayalım
        CS = Math.Max(Math.Min(Val(SayiStr), 50), 0)
        ' The first number must be 1 to 49, or the method does nothing even when later numbers are
        ' valid.
        If CS <= 0 Or CS > 49 Then Exit Sub
        '
        ' Torbayı temizleyelim
        For CX = 0 To 49
            tor(CX) = 0
        Next
        '
        ' Temizlenen torbaya ilk sayıyı koyalım
        tor(CS) = -1
        '
        ' Tüm sayı karakterleri sırayla tarayalım
        For CX = 1 To Len(SayiStr)
            ' The same comma parsing as the unwanted-number filter. With "5,12,40" it marks 5, 12
            ' and 40.
            If Mid(SayiStr, CX, 1) = "," Then
                ' Virgülle ayrılmış sayıyı ele alalım
                CS = Len(SayiStr)
                If CX < CS Then
                    ' Sayı karakteri varsa ele alalım
                    ' Bu sayı dışındaki sayı karakterlerini alalım
                    CS = Math.Max(Math.Min(Val(Mid(SayiStr, CX + 1, CS - CX)), 50), 0)
                    ' A later number outside 1 to 49 is skipped without notice.
                    If CS > 0 And CS < 50 Then
                        ' Ele alınması ile ilgili bilgiyi torbaya anlamlı ise kaydedelim. 
                        tor(CS) = -1
                        '
                    End If
                    ' Bu sayı karakteri alındığı için bir sonrakine geçelim
                    CX = CX + 1
                Else
                    ' Ele alınması gereken bir başka sayı yok.
                    Exit For
                End If
            End If
        Next CX
        '
        ' Girilen kontroldan geçirdiğimiz sayı karakterlerini toplayalım
        SayiStr = ""
        For CX = 1 To 49
            If tor(CX) = -1 Then
                SayiStr = SayiStr & CX & ","
            End If
        Next CX

        ' Son virgülü atalım
        CX = Len(SayiStr)
        ' CX keeps the length including the trailing comma, so CX < 4 means a single number, as in
        ' "5," or "12,".
        If Microsoft.VisualBasic.Right(SayiStr, 1) = "," Then
            SayiStr = Microsoft.VisualBasic.Left(SayiStr, CX - 1)
        End If
        '
        If CX > 1 Then
            '
            Beep()          ' Sesli uyar
            '
            If CX < 4 Then
                ' Tekil sayı
                If MsgBox("'" & SayiStr & "' numaralı topun yer almadığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            Else
                ' Sayı listesi
                If MsgBox("'" & SayiStr & "' numaralı topların hiç birinin yer almadığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            End If
            '
            ' Dosyayı kopyelemeden önce yedekleyelim
            FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            '
            ' Önemsizleri işaretliyoruz
            ' FAZ 1
            '
            DosyaNo = FreeFile()
            ' SKORLOTO.LST dosyasını Aç
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, OpenAccess.Default, , Len(Kolon))
            '
            ' Kayıt sayısını bul
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit > 0 Then
                ' Dosya boş değilse, her bir kaydı ele al
                '
                YeniKayitNo = SonKayit
                '
                For CX2 = 1 To SonKayit
                    ' Her bir kayıt için
                    FileGet(DosyaNo, Kolon, CX2)
                    ' Referans numarasına -1 koy (varsayılan)
                    Kolon.Referans = -1
                    ' Kayıt numarası değişmeden referans numarasını değiştir
                    FilePut(DosyaNo, Kolon, CX2)
                    '
                    ' Kolon sayılarından biri bile istenense, yeni referans numarasına
                    ' önemli kaydedelim
                    If tor(Kolon.Sayi1) = -1 Or tor(Kolon.Sayi2) = -1 Or tor(Kolon.Sayi3) = -1 Or tor(Kolon.Sayi4) = -1 Or tor(Kolon.Sayi5) = -1 Or tor(Kolon.Sayi6) = -1 Then
                        ' Önemlileri 417 olarak işaretleyelim
                        Kolon.Referans = 417
                        ' A column is kept when it holds any one of the wanted numbers. Dropped
                        ' columns keep the -1 that was already written.
                        FilePut(DosyaNo, Kolon, CX2)
                        '
                    Else
                        ' Gerçekten Önemsizler
                        ' Geriye kalan önemlilerin toplamını hesaplamak için önemsizleri sayalım
                        YeniKayitNo = YeniKayitNo - 1
                        '
                    End If
                    ' Kayıt okunurken, yeni kombinasyon sayısına göre nereye kadar tarandığını göstersin
                    Text = " FAZ 1 - Kolon : " & YeniKayitNo & " [ " & CX2 & " ]"
                    '
                Next CX2
                '
            End If
            '
            If CX2 > 0 Then
                '
                If YeniKayitNo < 1 Then
                    ' Yeni kayıt miktarı boş
                    ' Dosyayı kapat
                    FileClose(DosyaNo)
                    ' Dosyayı sil
                    Kill("SKORLOTO.LST")
                    '
                Else
                    ' Yeni kombinasyon listesi yaz
                    ' FAZ 2
                    '
                    ' eğer varsa eski işlem dosyasını sil
                    If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then
                        ' Random mode writes into an existing file without shortening it, so an
                        ' old .TMP is removed first. Otherwise its records beyond the new count
                        ' would remain.
                        Kill("SKORLOTO.TMP")
                    End If
                    '
                    ' Yeni dosya yaratalım
                    YeniDosyaNo = FreeFile()
                    FileOpen(YeniDosyaNo, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))
                    '
                    KayitNo = 0
                    '
                    For CX2 = 1 To SonKayit
                        ' Dosyadaki tüm kombinasyonları tekrar gözden geçirerek geçersizler hariç kopyeleyelim
                        FileGet(DosyaNo, Kolon, CX2)
                        ' Kept records carry 417 and dropped ones -1, so the test on -1 keeps
                        ' exactly the columns with a wanted number.
                        If Kolon.Referans <> -1 Then
                            ' Geçerli kombinasyonlar için
                            ' Yeni kayıt numarasını artırarak kopyeleyelim
                            KayitNo = KayitNo + 1
                            FilePut(YeniDosyaNo, Kolon, KayitNo)
                            '
                        End If
                        '
                        ' Alınan geçerli kombinasyonun yerine göre nereye kadar tarandığını göstersin
                        Text = " FAZ 2 - Kolon : " & KayitNo & " [ " & YeniKayitNo & " ]"
                        '
                    Next CX2
                    ' Bütün kayıtlar tarandı
                    ' Eski dosyayı kapatalım
                    FileClose(DosyaNo)
                    ' Yeni dosyayı kapatalım
                    FileClose(YeniDosyaNo)
                    ' Her iki dosya da kapatıldığına göre, kopyeleme yapabiliriz
                    ' Yeni kopyayı eski adla yapacağız.
                    FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
                    ' SKORLOTO.TMP gereksizdir. Silebiliriz
                    Kill("SKORLOTO.TMP")
                End If
                '
                Me.Text = " 6/49 Kombinasyon Listesi"
                ' Kombinasyon listesi gösterme başlangıcı
                KayitNo = 0
                ShowPage()
                '
            Else
                ' Hiç kayıt yoksa
                FileClose(DosyaNo)
            End If
        End If
        '
    End Sub

    Private Sub DeleteDualPositive()
        '
        ' İstenmeyen ikilileri kombinasyon listesinden sil
        '
        Dim CX2 As Integer                      ' Fazlar için For-next parametresi
        Dim CS As Short
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If
        '
        Beep()      ' Sesli uyar
        '
        ' Birlikteliklerinden kurtulmak istediğiniz ikiliyi girin
        SayiStr = InputBox("İstemediğiniz ikiliyi (sayıların arasına tire/eksi işareti koyarak) girin.", "Kolon SİLME", "")
        '
        ' Girilen sayıyı, anlamlıysa kullan
        ' Varsayılan değeri atayalım
        CS = Math.Max(Math.Min(Val(SayiStr), 50), 0)
        If CS <= 0 Or CS > 49 Then Exit Sub
        '
        ' Torbayı temizleyelim
        For CX = 0 To 49
            tor(CX) = 0
        Next
        '
        ' Temizlenen torbaya ilk sayıyı koyalım
        tor(CS) = -1
        '
        ' Tüm sayı karakterleri sırayla tarayalım
        For CX = 1 To Len(SayiStr)
            If Mid(SayiStr, CX, 1) = "-" Then
                ' Eksi ile ayrılmış sayıyı ele alalım
                CS = Len(SayiStr)
                If CX < CS Then
                    ' Sayı karakteri varsa ele alalım
                    ' Bu sayı dışındaki sayı karakterlerini alalım
                    CS = Math.Max(Math.Min(Val(Mid(SayiStr, CX + 1, CS - CX)), 50), 0)
                    If CS > 0 And CS < 50 Then
                        ' Ele alınması ile ilgili bilgiyi torbaya anlamlı ise kaydedelim. 
                        tor(CS) = -1
                        ' CS doubles as a status flag: 0 means a valid second number was marked,
                        ' -1 means the second number was out of range. If no dash is found it
                        ' keeps the first number, which is non-zero, so the block below is skipped
                        ' and nothing happens.
                        CS = 0
                        Exit For
                        '
                    Else
                        ' İkinci sayı geçersiz.
                        CS = -1
                    End If
                End If
            End If
        Next CX
        '
        If CS = 0 Then
            ' İkili kısmı normal
            ' Şimdi ikilileri bir araya getirelim
            '
            CX = 1
            '
            Do
                ' Numbers are scanned upward, so the confirmation shows the pair lowest first.
                ' "30-4" is shown as "4-30".
                If tor(CX) = -1 Then
                    ' Bu sayı seçiliyor mu?
                    If CS = 0 Then
                        ' İlk sayıymış. Bulduğumuz diğer seçiliyi ikili yapalım
                        CS = CX
                    Else
                        ' İkinci sayıymış. İkiliyi yazı olarak saklayalım
                        SayiStr = CS & "-" & CX
                        ' Leaving at the second marked number keeps SayiStr as the two-number
                        ' text; the Do condition would otherwise end at 49.
                        Exit Do
                    End If
                End If
                '
                CX = CX + 1
                '
            Loop Until CX > 49
            '
            Beep()          ' Sesli uyar
            '
            If MsgBox("'" & SayiStr & "' numaralı topların (ikisinin de) yer aldığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            '
            ' Dosyayı kopyelemeden önce yedekleyelim
            FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            '
            ' Önemsizleri işaretliyoruz
            ' FAZ 1
            '
            DosyaNo = FreeFile()
            ' SKORLOTO.LST dosyasını Aç
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, OpenAccess.Default, , Len(Kolon))
            '
            ' Kayıt sayısını bul
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit > 0 Then
                ' Dosya boş değilse, her bir kaydı ele al
                '
                YeniKayitNo = SonKayit
                '
                For CX2 = 1 To SonKayit
                    ' Her bir kayıt için
                    FileGet(DosyaNo, Kolon, CX2)
                    ' Referans numarasına 417 koy (varsayılan)
                    Kolon.Referans = 417
                    ' Kayıt numarası değişmeden referans numarasını değiştir
                    FilePut(DosyaNo, Kolon, CX2)
                    '
                    CX = 0
                    ' İkilinin sayılarını kolonda sayalım
                    If tor(Kolon.Sayi1) = -1 Then CX = CX + 1
                    ' CX counts how many of the two marked numbers the column holds. A count above
                    ' one means both are present.
                    If tor(Kolon.Sayi2) = -1 Then CX = CX + 1
                    If tor(Kolon.Sayi3) = -1 Then CX = CX + 1
                    If tor(Kolon.Sayi4) = -1 Then CX = CX + 1
                    If tor(Kolon.Sayi5) = -1 Then CX = CX + 1
                    If tor(Kolon.Sayi6) = -1 Then CX = CX + 1
                    '
                    ' İkilinin iki sayısı da kolonda varsa
                    If CX > 1 Then
                        ' Önemsizleri '-1' olarak işaretleyelim
                        Kolon.Referans = -1
                        YeniKayitNo = YeniKayitNo - 1
                        ' Geriye kalan önemlilerin toplamını hesaplamak için önemsizleri sayalım
                        FilePut(DosyaNo, Kolon, CX2)
                        '
                    End If
                    ' Kayıt okunurken, yeni kombinasyon sayısına göre nereye kadar tarandığını göstersin
                    Text = " FAZ 1 - Kolon : " & YeniKayitNo & " [ " & CX2 & " ]"
                    '
                Next CX2
                '
            End If
            '
            If CX2 > 0 Then
                '
                If YeniKayitNo < 1 Then
                    ' Yeni kayıt miktarı boş
                    ' Dosyayı kapat
                    FileClose(DosyaNo)
                    ' Dosyayı sil
                    '
                    ' Eski kombinasyon listesi dosyasını sileriz.
                    Kill("SKORLOTO.LST")
                    '
                Else
                    ' Yeni kombinasyon listesi yaz
                    ' FAZ 2
                    '
                    ' eğer varsa eski işlem dosyasını sil
                    If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then
                        ' Random mode writes into an existing file without shortening it, so an
                        ' old .TMP is removed first. Otherwise its records beyond the new count
                        ' would remain.
                        Kill("SKORLOTO.TMP")
                    End If
                    '
                    ' Yeni dosya yaratalım
                    YeniDosyaNo = FreeFile()
                    FileOpen(YeniDosyaNo, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))
                    '
                    KayitNo = 0
                    '
                    For CX2 = 1 To SonKayit
                        ' Dosyadaki tüm kombinasyonları tekrar gözden geçirerek geçersizler hariç kopyeleyelim
                        FileGet(DosyaNo, Kolon, CX2)
                        ' Every record was first rewritten with 417, so only the -1 marks set for
                        ' matching columns are dropped here.
                        If Kolon.Referans <> -1 Then
                            ' Geçerli kombinasyonlar için
                            ' Yeni kayıt numarasını artırarak kopyeleyelim
                            KayitNo = KayitNo + 1
                            FilePut(YeniDosyaNo, Kolon, KayitNo)
                            '
                        End If
                        '
                        ' Alınan geçerli kombinasyonun yerine göre nereye kadar tarandığını göstersin
                        Text = " Faz 2 - Kolon : " & KayitNo & " [ " & YeniKayitNo & " ]"
                        '
                    Next CX2
                    ' Bütün kayıtlar tarandı
                    ' Eski dosyayı kapatalım
                    FileClose(DosyaNo)
                    ' Yeni dosyayı kapatalım
                    FileClose(YeniDosyaNo)
                    ' Eski kombinasyon listesi dosyasını sileriz.
                    Kill("SKORLOTO.LST")
                    ' eski dosyayı sildikten sonra yeni ismi eskisiyle değişmeliyiz
                    Rename("SKORLOTO.TMP", "SKORLOTO.LST")
                End If
                '
                Me.Text = " 6/49 Kombinasyon Listesi"
                ' Kombinasyon listesi gösterme başlangıcı
                KayitNo = 0
                ShowPage()
                '
            Else
                ' Hiç kayıt yoksa
                FileClose(DosyaNo)
            End If
        End If
        '
    End Sub

    Private Sub DeleteDualNegative()
        '
        ' İSTENEN İKİLİLERİN HİÇ BİRİNİN BULUNMADIĞI KOLONLARI KOMBİNASYON LİSTESİNDEN SİL
        '
        Dim SS As Boolean
        Dim BS, ES As String
        Dim TS, BV, EV As Short
        Dim CX2 As Integer                      ' Fazlar için For-next parametresi
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If
        '
        Beep()      ' Sesli uyar
        '
        ES = ""
        'Seçim sıfırlama (hepsi 0 olmalı)
        For TS = 0 To 49
            ' dual and tor are cleared together because both are class-level and still hold marks
            ' from earlier filters.
            For BV = 0 To 49
                dual(TS, BV) = 0
            Next
            tor(TS) = 0
        Next
        '
        ' En az birinin yer alması istenen ikilileri girin
        SayiStr = InputBox("En az birinin her bir kombinasyon içinde yer almasını istediğiniz ikililerin sayılarının arasına tire/eksi koyarak ve ikililerin aralarına virgül koyarak girin.", "Kolon SİLME", "")
        '
        SS = False      ' Henüz ikili alınmadı
        '
        Do
            ' ****
            ' Önce sayıyı alalım
            ' Yazı uzunluğu minimum 3 olması lazım (1-2)
            TS = Len(SayiStr)
            '
            If TS > 2 Then
                ' En az bir hane eksi işareti olacaktır.
                For BV = 1 To TS
                    ' Eksi işaretini bulalım
                    If Mid(SayiStr, BV, 1) = "-" Then Exit For
                Next
                '
                If BV > 1 And BV < TS Then
                    ' Temel hatalar yok. Sayıları dizileyelim
                    '
                    BS = Microsoft.VisualBasic.Left(SayiStr, BV - 1)
                    ' With input "3-7,12-20" the first pass finds the dash at position 2, so BS is
                    ' "3" and ES is "7,12-20"; Val reads ES only up to the comma, so EV is 7.
                    ES = Microsoft.VisualBasic.Right(SayiStr, TS - BV)
                    '
                    BV = Val(BS)
                    EV = Val(ES)
                    '
                Else
                    ' İki sayı arasında eksi yok
                    BV = 0
                End If
                '
            Else
                ' Yazı ilk şartı taşımıyor. Yani 2 ve daha az karakter
                BV = 0
            End If
            '
            ' Sayıları aldık ve ikiye bölerek BV ve EV değişkenlerine koyduk. Kontrol edelim.
            If BV > 0 And EV > 0 And BV < 50 And EV < 50 Then
                ' Yeni sayı alınmış ve temel kontrolden geçmiş.
                '
                ' En az bir ikili alındı
                SS = True
                '
                ' Bu iki sayı için dual matrisinde iki sayıya da -1 koyalım
                dual(BV, EV) = -1
                ' The matrix is filled both ways so the column test below finds a pair whatever
                ' order its two numbers appear in the column.
                dual(EV, BV) = -1
                '
                ' Ve ilk sayıyı varsayılan 0 değerine çekelim
                BV = 0
                '
                ' Bir sonraki sayıyı almak için yazımızı boşaltalım
                SayiStr = ""
                '
                ' Kalan yazı virgülden sonra bir sonraki ikiliyi barındırıyor olabilir
                TS = Len(ES)
                ' The text after the first comma becomes the next input only if at least three
                ' characters follow it, the shortest pair being "1-2". In the example ES "7,12-20"
                ' yields "12-20" for the second pass, and ES "20" of that pass leaves SayiStr
                ' empty, which ends the loop.
                If TS > 2 Then
                    ' İkili kısmı içinde tekrar kontrol edelim
                    For BV = 1 To TS - 2
                        ' Bir sonraki ikiliyi aramaya başlayalım
                        If Mid(ES, BV, 1) = "," Then
                            ' Geriye kalan sayı karakterini ele alalım
                            If BV < TS - 2 Then
                                '
                                SayiStr = Microsoft.VisualBasic.Right(ES, TS - BV)
                            End If
                            ' Only the first comma is acted on; the rest of the string is parsed
                            ' again from the top of the loop.
                            Exit For
                        End If
                    Next
                End If
            Else
                ' Geçerli başka ikili yok
                Exit Do
            End If
            '
        Loop
        '
        If SS Then
            '
            ' Girilen ikilileri listeleyelim
            SayiStr = ""
            ' Only the upper triangle is read, so each pair is listed once with the lower number
            ' first. "12-3" shows as "3-12", and a pair typed twice shows once.
            For TS = 1 To 48
                For BV = TS + 1 To 49
                    ' İstenilen birlikteliklerden dual matriks sayesinde öğrenelim ve dizisine ilave edelim
                    If dual(TS, BV) = -1 Then SayiStr = SayiStr & TS & "-" & BV & ", "
                Next
            Next
            '
            If Microsoft.VisualBasic.Right(SayiStr, 2) = ", " Then SayiStr = Microsoft.VisualBasic.Left(SayiStr, Len(SayiStr) - 2)
            '
            Beep()          ' Sesli uyar
            '
            If MsgBox("'" & SayiStr & "'  ikililerinin hiç bulunmadığı kolonları silmek istiyormusunuz?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            '
            ' Dosyayı kopyelemeden önce yedekleyelim
            FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            '
            ' Önemsizleri işaretliyoruz
            ' FAZ 1
            '
            DosyaNo = FreeFile()
            ' SKORLOTO.LST dosyasını Aç
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, OpenAccess.Default, , Len(Kolon))
            '
            ' Kayıt sayısını bul
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit > 0 Then
                ' Dosya boş değilse, her bir kaydı ele al
                '
                YeniKayitNo = SonKayit
                '
                For CX2 = 1 To SonKayit
                    ' Her bir kayıt için
                    FileGet(DosyaNo, Kolon, CX2)

                    ' istenen ikililerden en az biri kolonda var mı?
                    If dual(Kolon.Sayi1, Kolon.Sayi2) = -1 Or dual(Kolon.Sayi1, Kolon.Sayi3) = -1 Or dual(Kolon.Sayi1, Kolon.Sayi4) = -1 Or dual(Kolon.Sayi1, Kolon.Sayi5) = -1 Or dual(Kolon.Sayi1, Kolon.Sayi6) = -1 Or dual(Kolon.Sayi2, Kolon.Sayi3) = -1 Or dual(Kolon.Sayi2, Kolon.Sayi4) = -1 Or dual(Kolon.Sayi2, Kolon.Sayi5) = -1 Or dual(Kolon.Sayi2, Kolon.Sayi6) = -1 Or dual(Kolon.Sayi3, Kolon.Sayi4) = -1 Or dual(Kolon.Sayi3, Kolon.Sayi5) = -1 Or dual(Kolon.Sayi3, Kolon.Sayi6) = -1 Or dual(Kolon.Sayi4, Kolon.Sayi5) = -1 Or dual(Kolon.Sayi4, Kolon.Sayi6) = -1 Or dual(Kolon.Sayi5, Kolon.Sayi6) = -1 Then
                        ' İstenilen ikililerden birinin yer aldığı kombinasyonlar önemlidir. Bu kombinasyonlara
                        ' geçici bir önemli referans numarası verelim ki, 2. fazda seçip kullanacağız.
                        Kolon.Referans = 417
                        '
                    Else
                        ' Gerçekten önemsizleri müsamahasızca işaretleyelim
                        Kolon.Referans = -1
                        ' Geriye kalan önemlilerin toplamını hesaplamak için önemsizleri sayalım
                        YeniKayitNo = YeniKayitNo - 1
                        '
                    End If
                    ' Her bir kolonu dikkate alınışı sonucu (önemliyse=417 değilse -1), kolon kayıtlarının
                    ' üzerinde işlem yapmak için açtığımız dosyaya aynı yere işaret ettiğimiz kayıt numarasına geri koyalım
                    FilePut(DosyaNo, Kolon, CX2)
                    '
                    ' Kayıt okunurken, yeni kombinasyon sayısına göre nereye kadar tarandığını göstersin
                    Text = " FAZ 1 - Kolon : " & YeniKayitNo & " [ " & CX2 & " ]"
                    '
                Next CX2
                '
                If YeniKayitNo > 0 Then
                    ' Dosya gereksizleri '-1' olarak işaretleyip, seçilecekleri 417 ile işaretlediysek
                    ' dosyada hala birşeyler duruyor
                    ' FAZ 2: SEÇİLMİŞ KOMBİNASYONLARI AYRI YENİ BİR DOSYAYA YAZ
                    '
                    ' eğer varsa eski işlem dosyasını sil
                    If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then
                        Kill("SKORLOTO.TMP")
                    End If
                    '
                    ' Yeni dosya yaratalım
                    YeniDosyaNo = FreeFile()
                    FileOpen(YeniDosyaNo, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))
                    '
                    KayitNo = 0
                    '
                    For CX2 = 1 To SonKayit
                        ' Dosyadaki tüm kombinasyonları tekrar gözden geçirerek geçersizler hariç kopyeleyelim
                        FileGet(DosyaNo, Kolon, CX2)
                        ' Only records tagged 417 are copied, so every kept record leaves this
                        ' method with Referans 417.
                        If Kolon.Referans = 417 Then
                            ' Geçerli kombinasyonlar için
                            ' Yeni kayıt numarasını artırarak kopyeleyelim
                            KayitNo = KayitNo + 1
                            '
                            FilePut(YeniDosyaNo, Kolon, KayitNo)
                            '
                        End If
                        '
                        ' Alınan geçerli kombinasyonun yerine göre nereye kadar tarandığını göstersin
                        Text = " Faz 2 - Kolon : " & KayitNo & " [ " & YeniKayitNo & " ]"
                        '
                    Next CX2
                    ' Bütün kayıtlar tarandı
                    ' Eski dosyayı kapatalım
                    FileClose(DosyaNo)
                    ' Yeni dosyayı kapatalım
                    FileClose(YeniDosyaNo)
                    ' Her iki dosya da kapatıldığına göre, kopyeleme yapabiliriz
                    ' Yeni kopyayı eski adla yapacağız.
                    FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
                    ' SKORLOTO.TMP gereksizdir. Silebiliriz
                    Kill("SKORLOTO.TMP")
                Else
                    ' Yeni kayıt miktarı boş
                    ' Dosyayı kapat
                    FileClose(DosyaNo)
                    ' Dosyayı sil
                    Kill("SKORLOTO.LST")
                End If
                '
            Else
                ' Hiç kayıt yoksa
                FileClose(DosyaNo)
                ' A file with zero records is removed here as well, unlike the other filters.
                Kill("SKORLOTO.LST")
                '
            End If
            '
            Me.Text = " 6/49 Kombinasyon Listesi"
            ' Kombinasyon listesi gösterme başlangıcı
            KayitNo = 0
            ShowPage()
            '
        End If
        '
    End Sub

    Private Sub FunctionKeys()
        '
        Beep()      ' Sesli uyar
        MsgBox("F1= Kombinasyon listesini text yap" & Chr(13) & _
        "F2= Kombinasyon listesini bas" & Chr(13) & _
        "F3= Kombinasyon listesini 'SKORLOTO.OKL' dosyasına kayıtla" & Chr(13) & _
        "F4= Kombinasyon listesini (SKORLOTO.LST dosyasını) sil" & Chr(13) & _
        "F5= Kombinasyon listesini istenmeyen sayılar girişine göre ele" & Chr(13) & _
        "F6= Kombinasyon listesini istenen sayılar girişine göre ele" & Chr(13) & _
        "F7= Kombinasyon listesini istenmeyen ikililer girişine göre ele" & Chr(13) & _
        "F8= Kombinasyon listesini istenen ikililer girişine göre ele" & Chr(13) & _
        "F9= Bir kolon (kombinasyon) sil" & Chr(13) & Chr(13) & _
        "F10= Fonksiyon Tuşları (Yardım)" & Chr(13) & Chr(13) & _
        "F11= Kombinasyon listesi hakkında..." & Chr(13) & Chr(13) & _
        "HOME= İlk Sayfa" & Chr(13) & _
        "END= Son Sayfa" & Chr(13) & _
        "PAGEDOWN= Sonraki Sayfa" & Chr(13) & _
        "PAGEUP= Önceki Sayfa" & Chr(13) & Chr(13) & _
        "ESC= Kapat", MsgBoxStyle.OkOnly, " Kombinasyon Listesi FONKSİYON TUŞLARI")
        '
    End Sub

    Private Sub SaveAsTextFile()
        '
        ' Kombinasyon listesini TEXT dosyası olarak kaydetmek
        '
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If

        ' Kombinasyon listesini text dosyasına yaz
        KLTDY = True
        ' The shared KLTDY flag must be set before frmCLPrint opens. True here means text output;
        ' False in PrintCombinationList means printing.
        frmCLPrint.Show()

    End Sub

    Private Sub PrintCombinationList()
        '
        ' Kombinasyon listesinin tamamını basmak
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' Zaten içinde kayıt yok
            Exit Sub
        End If

        ' Kombinasyon listesini bas
        KLTDY = False
        frmCLPrint.Show()

    End Sub

    Private Sub SaveAsOKLFile()
        ' KOMBİNASYON LİSTESİNİ KAYDET
        '
        ' Eğer liste varsa işleme devam et
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            '
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit < 1 Then
                ' An empty list is not saved for play.
                Exit Sub
            End If
        Else
            Exit Sub
            '
        End If
        '
        Beep()      ' Sesli uyar
        '
        ' Eğer daha önce kayıtlı bir liste varsa, uyarı ver
        If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
            ' Önceden kayıtlı bir kombinasyon listesi varsa işleme devam et
            '
            If MsgBox("'SKORLOTO.LST' dosyasını 'SKORLOTO.OKL' dosyası olarak kayıtlamak istiyormusunuz?" & Chr(13) & Chr(13) & "(Mevcut 'SKORLOTO.OKL' dosyası silinecek!)", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") <> vbYes Then Exit Sub
            '
            ' Dosyayı yedekleyelim
            FileCopy("SKORLOTO.OKL", "SKORLOTO.OLS")
        End If
        '
        ' Dosyayı kombine dosyasına kopyele
        FileCopy("SKORLOTO.LST", "SKORLOTO.OKL")
        ' An existing .OKL is copied to .OLS before being overwritten, and only after the user
        ' agrees. The first save asks nothing.
        MsgBox("Kombinasyon Listesi 'SKORLOTO.OKL' oynananlar listesi dosyası olarak kayıtlandı.", vbOKOnly, " SKORLOTO 2005 Kombinatör")
        '
    End Sub

    Private Sub DeleteCombinationList()
        '
        ' Dosya gösterilirken sileceğiz
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        Else
            ' Kombinasyon listesi yoksa
            Exit Sub
            '
        End If
        '
        If SonKayit < 1 Then
            ' An empty list file is removed without asking and without the closing message.
            Kill("SKORLOTO.LST")
            Exit Sub
            '
        Else
            Beep()      ' Sesli uyar
            '
            If MsgBox("'SKORLOTO.LST' dosyasını silmek istiyormusunuz ?", vbQuestion + vbYesNo, " SKORLOTO 2005 Kombinatör") = vbYes Then Kill("SKORLOTO.LST") Else Exit Sub
            '
        End If
        '
        Beep()
        MsgBox("'SKORLOTO.LST' silindi...", vbOKOnly, " SKORLOTO 2005 Kombinatör")
        '
    End Sub

    Private Sub MsgAboutCombinationList()
        '
        Beep()      ' Sesli uyar
        '
        MsgBox("Kombinasyon listesi 6/49 Sayısal Loto kolonlarına karşılık gelen, 49 top arasından seçilmiş topların kombinasyonlarından oluşur." & Chr(13) & Chr(13) & "Torba adı verilen toplar kümesinde yer alan topların formüllü sıralanmasıyla ve bunlara banko (her bir kombinasyonda kesinlikle yer alacak) topların eklenmesiyle, kombinasyonlar oluşturulur." & Chr(13) & Chr(13) & "Formüllü kombinasyon listesi torbada yer alan topların toplam sayısı (n) ile banko harici seçilecek top sayısının (r) matematiksel tam kombinasyon sayısı kadar kombinasyondan oluşur." & Chr(13) & Chr(13) & "Formüllü kombinasyon listesi asıl olarak 'SKORLOTO.LST' dosyasına kayıtlanır ve her bir kombinasyon kayıtı 16 byte yer tutar. Bunun ilk 4 byte'ı SKORLOTO KOMBİNATÖR programı tarafından kullanılan referans numarası yeri, kalan 12 byte sırasıyla, 6*2 byte olmak üzere, 6 topun numara karşılığıdır." & Chr(13) & Chr(13) & "Kombinasyon listesi dosyası salt okunur (read only) iken program çalıştırılırsa, değişiklik yapılmak istendiğinde, programın hata verip sona ereceğini dikkate almak gerekir. Çünkü, program SKORLOTO dosyalarının ismine ve yazılabilir olmasına (salt okunur olmamasına) bağlı çalışmaktadır." & Chr(13) & Chr(13) & "SKORLOTO.LST dosyasında 13,983,816 kayıt olabilir. Ancak, her bir kayıt 16 byte olduğundan, büyük liste diskte büyük yer gerektirir ve işlem (filtreleme, eleme, kopyeleme v.s.) zamanı uzar.", vbOKOnly, " SKORLOTO 2005.NET Kombinatör [ 6/49 KOMBİNASYON LİSTESİ ]")
        '
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        SaveAsTextFile()
    End Sub

    ''' <summary>
    ''' This handler lists the same event twice in its Handles clause.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem2.Click
        PrintCombinationList()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        SaveAsOKLFile()
    End Sub

    Private Sub ToolStripMenuItemEsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemEsc.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        DeleteCombinationList()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        DeleteColumnsPositive()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        DeleteColumnsNegative()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        DeleteDualPositive()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        DeleteDualNegative()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        DeleteComListColumn()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        FunctionKeys()
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        MsgAboutCombinationList()
    End Sub

    Private Sub ShowPage()
        ' KOMBİNASYON LİSTESİNDEKİ KAYITLARI GÖSTER

        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            '
            DosyaNo = FreeFile()
            ' SKORLOTO.LST dosyasını Aç
            FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, OpenAccess.Default, , Len(Kolon))
            ' Kayıt sayısını bul
            SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
            '
            If SonKayit < 1 Then
                ' Zaten içinde kayıt yok
                ' Dosyayı kapat
                FileClose(DosyaNo)
                ' Uyarı ver
                Beep()      ' Sesli uyar
                ' An empty list file is reported and left on disk. The window closes first, as with
                ' no file: once the warning closes, the window would get the focus back and
                ' Activated would show the warning again.
                Me.Close()
                MsgBox("Kombinasyon listesi dosyası 'SKORLOTO.LST' boş!", MsgBoxStyle.Exclamation, " SKORLOTO 2005 Kombinatör")
                Exit Sub
                '
            End If
            '
            If KayitNo >= SonKayit Then
                ' Son kayıtla ilgili ilk turdaysa listelemeyi bir sayfa geriden başlat
                If SonKayit > 24 Then
                    ' With SonKayit = 60 the offset becomes 35, and records 36 to 60 are shown.
                    KayitNo = SonKayit - 25
                Else
                    ' Kayıt sayısı 25 ten azsa en başından başlat
                    KayitNo = 0
                End If
            End If
            '
            ' Sayfa sayfa gösterilecek kayıt sayısını saptayalım
            SS = SonKayit - KayitNo 'Sayfadaki kayıt sayısı
            ' Bir sayfada en çok 25 satır kayıt
            If SS > 25 Then SS = 25
            '
            Sayfa = Int((KayitNo + SS + 24) / 25)
            '
            ' Ne sayfasındayız?
            Me.Text = " Kombinasyon Listesi" & " - Sayfa " & Sayfa
            Label1.Text = ""
            '
            LLR = Len(CStr(SonKayit))
            '
            For CS = 1 To SS
                '
                CX = KayitNo + CS
                ' KayitNo is a 0-based offset, so the page shows records KayitNo + 1 through
                ' KayitNo + SS.
                FileGet(DosyaNo, Kolon, CX)
                ' The sum of six numbers up to 49 is at most 279, which fits in a Short.
                CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
                '
                '
                SayiStr = CX
                ' Kayıt numaralarını son kayıt numarasının hane sayısı kadar gösterelim
                LSTR = Len(SayiStr)
                ' Record numbers are zero-padded to the width of the last one. With 1500 records,
                ' record 7 shows as "0007".
                Do Until LSTR >= LLR
                    SayiStr = "0" & SayiStr
                    LSTR = LSTR + 1
                Loop
                '
                ' Her satır 'Kolon - 102 :  03  04  11  12  15  49   [094]' biçiminde
                ' sıra numarasını, kolon sayılarını ve sayıların toplamını tutar.
                Label1.Text = Label1.Text & "Kolon - " & SayiStr & " :  "
                ' Each number is padded to two digits so the columns line up.
                If Kolon.Sayi1 < 10 Then SayiStr = "0" & Kolon.Sayi1 Else SayiStr = "" & Kolon.Sayi1
                If Kolon.Sayi2 < 10 Then SayiStr = SayiStr & "  0" & Kolon.Sayi2 Else SayiStr = SayiStr & "  " & Kolon.Sayi2
                If Kolon.Sayi3 < 10 Then SayiStr = SayiStr & "  0" & Kolon.Sayi3 Else SayiStr = SayiStr & "  " & Kolon.Sayi3
                If Kolon.Sayi4 < 10 Then SayiStr = SayiStr & "  0" & Kolon.Sayi4 Else SayiStr = SayiStr & "  " & Kolon.Sayi4
                If Kolon.Sayi5 < 10 Then SayiStr = SayiStr & "  0" & Kolon.Sayi5 Else SayiStr = SayiStr & "  " & Kolon.Sayi5
                If Kolon.Sayi6 < 10 Then SayiStr = SayiStr & "  0" & Kolon.Sayi6 Else SayiStr = SayiStr & "  " & Kolon.Sayi6
                ' The smallest sum of six different numbers, 1 through 6, is 21, so one leading
                ' zero always gives three digits, as in "[021]".
                If CSUM < 100 Then SayiStr = SayiStr & "   [0" & CSUM & "]" Else SayiStr = SayiStr & "   [" & CSUM & "]"
                '
                Label1.Text = Label1.Text & SayiStr & Chr(13) & Chr(10)
            Next CS
            ' Dosyayı Kapat
            FileClose(DosyaNo)
            '
        End If
        '
    End Sub

End Class
