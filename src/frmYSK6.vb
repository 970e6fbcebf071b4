' Displays and edits SKORLOTO.YSK, a random-access file of six-number Kolon records, showing 25
' records per page in Label1. KayitNo is a zero-based offset into the file. Key presses and menu
' items either move that offset or call the add, edit, delete and export routines. ShowPage then
' reopens the file, pulls KayitNo back into range and rebuilds the page text. Each routine
' recomputes SonKayit from the file length divided by Len(Kolon) and opens and closes its own file
' number. The add and edit routines share tor, Numara and Sayilar as scratch space for parsing
' typed numbers.
Option Strict Off
Option Explicit On
Friend Class frmYSK6
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Zero-based offset: the page shows records KayitNo+1 through KayitNo+SS, so 0 starts the page
	''' at record 1.
	''' </summary>
	Dim KayitNo As Integer 'Görüntülenmek istenen kayıt numarası
	''' <summary>
	''' Record count, which is also the last 1-based record number; the routines refresh it from the
	''' file size before using it.
	''' </summary>
	Dim SonKayit As Integer 'YSK dosyasındaki son kayıt numarası
	Dim Sayfa As Integer ' Görüntülenen Sayfa Numarası
	''' <summary>
	''' Number of rows on the current page, at most 25; CS is the row loop counter.
	''' </summary>
	Dim SS As Integer
	Dim CS As Integer
	Dim YeniDosyaNo As Short
	Dim YeniKayitNo As Integer
	''' <summary>
	''' Sum of the six numbers of the record being drawn, shown in brackets after them.
	''' </summary>
	Dim CSUM As Short
	''' <summary>
	''' 1-based record number of the row being drawn; KayitSil also uses it as a copy loop counter.
	''' </summary>
	Dim CX As Integer
	''' <summary>
	''' Presence flags indexed by the numbers 1 to 49. A set flag holds -1, because True converts to
	''' Short that way, and the later tor(R) = True tests match that value.
	''' </summary>
	Dim tor(49) As Short
	''' <summary>
	''' LSTR is the current length and LLR the target width used to zero-pad record numbers.
	''' </summary>
	Dim LSTR As Short
	Dim LLR As Short
	''' <summary>
	''' Slots 1 to 6 receive the six parsed numbers in ascending order; slot 0 is not used.
	''' </summary>
	Dim Numara(6) As Short
	Dim R As Short
	Dim Sayi As Short
	''' <summary>
	''' Shared scratch string for typed input, the normalized number list and each formatted display
	''' row.
	''' </summary>
	Dim Sayilar As String
	
	Private Sub frmYSK6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
		' Advances a full page with no bound check. ShowPage pulls an offset at or past the end
		' back to the last page, so with 60 records an offset of 50 becomes 75 and then 35.
		KayitNo = KayitNo + 25
		Call ShowPage()
	End Sub
	
	Private Sub frmYSK6_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
			If KeyCode = System.Windows.Forms.Keys.Escape Then 'ESC tuş ise
                Close()
			ElseIf KeyCode = System.Windows.Forms.Keys.Down Then 'Ok Tuşu Aşağı ise
				' Down can raise KayitNo to SonKayit itself; ShowPage then moves it back to the
				' last full page.
				If KayitNo < SonKayit Then
					KayitNo = KayitNo + 1
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.Up Then  'Ok Tuşu Yukarı ise
				If KayitNo > 0 Then
					KayitNo = KayitNo - 1
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.PageUp Then  'PageUp tuş ise
				' Steps back 25 but never below 0, so offset 10 lands on 0.
				If KayitNo > 24 Then
					KayitNo = KayitNo - 25
				Else
					KayitNo = 0
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.End Then  'End tuş ise
				' Shows the last 25 records: 60 records give offset 35 and rows 36 to 60. With 24
				' or fewer records the offset is left as it is.
				If SonKayit > 24 Then
					KayitNo = SonKayit - 25
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.Home Then  'Home tuş ise
				KayitNo = 0
			ElseIf KeyCode = System.Windows.Forms.Keys.PageDown Or KeyCode = System.Windows.Forms.Keys.Enter Or KeyCode = System.Windows.Forms.Keys.Space Then  'PageDown/Enter/Space tuş ise
				' Advances only while at least 25 records lie past the offset. With 60 records,
				' offset 25 moves to 50 (rows 51 to 60), and from 50 it stays because only 10
				' remain.
				If SonKayit - KayitNo > 24 Then
					KayitNo = KayitNo + 25
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then  'F1 tuş ise
                Call YeniKayitYap()
			ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then  'F2 tuş ise
                Call KayitYap()
			ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then  'F3 tuş ise
                Call KayitSil()
			ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then  'F4 tuş ise
                Call DeleteYSKFile()
			ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then  'F5 tuş ise
                Call SaveAsLSTFile()
			ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then  'F6 tuş ise
				' Opens the print form only when the file holds at least one whole record. A
				' missing file just beeps, and a shorter file does nothing.
				If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
					If FileLen("SKORLOTO.YSK") >= Len(Kolon) Then
                        frmYskPrint.Show()
					End If
				Else
					Beep()
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then  'F10 tuş ise
                Call FunctionKeys()
			ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then  'F11 tuş ise
                Call Prohibited6sHelp()
			End If
			' Every key, including keys with no action, redraws the page while the file exists;
			' after F4 removes the file, the cleared label stays empty.
			If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
                Call Me.ShowPage()
			End If
	End Sub
	
	''' <summary>
	''' SaveAsTextFile and PrintYSK6List below differ only in the KLTDY value they set before
	''' showing frmYskPrint.
	''' </summary>
	Private Sub SaveAsTextFile()
		'SIRALI ALTILI LİSTESİNİ TEXT OLARAK DOSYAYA YAZDIRIR
		
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
			' A missing file or one without a whole record ends the routine before the form is
			' shown.
			SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
			If SonKayit < 1 Then Exit Sub
		Else
			Exit Sub
		End If
        KLTDY = True
		frmYskPrint.Show()
	End Sub
	
	
	Private Sub PrintYSK6List()
		'SIRALI ALTILI LİSTESİNİ PRİNTER'A YAZDIRIR
		
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
			SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
			If SonKayit < 1 Then Exit Sub
		Else
			Exit Sub
		End If
        KLTDY = False
		frmYskPrint.Show()
	End Sub
	
	
    Private Sub SaveAsLSTFile()
        'F5 TUŞU BASILDIĞINDA SKORLOTO.YSK dosyasını SKORLOTO.LST dosyası olarak kayıtlar

        If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
            SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
            If SonKayit < 1 Then Exit Sub
        Else
            Exit Sub
        End If

        Beep()
        ' An existing SKORLOTO.LST is replaced only after the user agrees, and it is first copied
        ' to SKORLOTO.OLD so the previous list survives one overwrite.
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            If MsgBox("'SKORLOTO.YSK' dosyasını 'SKORLOTO.LST' dosyası olarak kayıtlamak istiyormusunuz?" & vbCr & vbCr & "(Mevcut 'SKORLOTO.LST' dosyası silinecek!)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            Else
                FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            End If
        End If

        ' A byte copy, so the list file gets the same record layout as the YSK file.
        FileCopy("SKORLOTO.YSK", "SKORLOTO.LST")
        MsgBox("Yasak Kombinasyonlar Listesi 'SKORLOTO.LST' kombinasyon listesi dosyası olarak kayıtlandı.", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")

    End Sub
	
	Private Sub DeleteYSKFile()
        'F4 TUŞU BASILDIĞINDA SKORLOTO.YSK DOSYASI SİLİNİR

        If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
            SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
        Else
            Exit Sub
        End If

        ' A file too short to hold one record is removed without asking; otherwise the user must
        ' confirm.
        If SonKayit < 1 Then
            Kill("SKORLOTO.YSK")
        Else
            Beep()
            If MsgBox("'SKORLOTO.YSK' dosyasını silmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
            Kill("SKORLOTO.YSK")
        End If
        ' Clears the page here because ShowPage exits at once when the file is gone and would
        ' leave the old rows on screen.
        Label1.Text = ""
        Beep()
        MsgBox("'SKORLOTO.YSK' silindi...", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")
    End Sub
	
	Private Sub ShowPage()
		
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
		Else
			Exit Sub
		End If
		'Kolon Numarasına Göre Dosya Positionint Degeri Okunacak Sayıyı Kapsar
		DosyaNo = FreeFile
		' Random mode with record length Len(Kolon) lets FileGet fetch a record directly by its
		' 1-based number.
		FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
		SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
		If SonKayit < 1 Then
			KayitNo = 0
		Else
			' Pulls an offset at or beyond the end back to the last 25 records, or to 0 when there
			' are 24 or fewer.
			If KayitNo >= SonKayit Then
				If SonKayit > 24 Then
					KayitNo = SonKayit - 25
				Else
					KayitNo = 0
				End If
			End If
			SS = SonKayit - KayitNo
			If SS > 25 Then
				SS = 25
			End If
			' Page number of the last row shown, rounded up. Offset 35 with 25 rows gives
			' Int(84/25) = 3, and offset 0 with 10 rows gives Int(34/25) = 1.
			Sayfa = Int((KayitNo + SS + 24) / 25)
			Me.Text = " Yasak Kombinasyonlar - Sayfa " & Sayfa
			Label1.Text = ""
            ' Record numbers are left-padded with zeros to the digit count of SonKayit, so with
            ' 120 records, record 7 prints as 007 and the columns line up.
            LLR = Len(CStr(SonKayit))
            For CS = 1 To SS
                CX = KayitNo + CS
                FileGet(DosyaNo, Kolon, CX)
                CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
                Sayilar = CX
                LSTR = Len(Sayilar)
                While LSTR < LLR
                    Sayilar = "0" & Sayilar
                    LSTR = LSTR + 1
                End While
                Label1.Text = Label1.Text & "Kolon - " & Sayilar & " :  "
                ' Each number is padded to two digits and separated from the next by two spaces,
                ' so 3 and 17 become 03  17.
                If Kolon.Sayi1 < 10 Then
                    Sayilar = "0" & Kolon.Sayi1
                Else
                    Sayilar = CStr(Kolon.Sayi1)
                End If
                If Kolon.Sayi2 < 10 Then
                    Sayilar = Sayilar & "  0" & Kolon.Sayi2
                Else
                    Sayilar = Sayilar & "  " & Kolon.Sayi2
                End If
                If Kolon.Sayi3 < 10 Then
                    Sayilar = Sayilar & "  0" & Kolon.Sayi3
                Else
                    Sayilar = Sayilar & "  " & Kolon.Sayi3
                End If
                If Kolon.Sayi4 < 10 Then
                    Sayilar = Sayilar & "  0" & Kolon.Sayi4
                Else
                    Sayilar = Sayilar & "  " & Kolon.Sayi4
                End If
                If Kolon.Sayi5 < 10 Then
                    Sayilar = Sayilar & "  0" & Kolon.Sayi5
                Else
                    Sayilar = Sayilar & "  " & Kolon.Sayi5
                End If
                If Kolon.Sayi6 < 10 Then
                    Sayilar = Sayilar & "  0" & Kolon.Sayi6
                Else
                    Sayilar = Sayilar & "  " & Kolon.Sayi6
                End If
                ' The sum is padded to three digits when under 100, so 87 becomes [087].
                If CSUM < 100 Then
                    Sayilar = Sayilar & "   [0" & CSUM & "]"
                Else
                    Sayilar = Sayilar & "   [" & CSUM & "]"
                End If
                Label1.Text = Label1.Text & Sayilar & vbCrLf
            Next
			
		End If
		' Runs on both branches, including when the file holds no whole record and the label is
		' left unchanged.
		FileClose(DosyaNo)
	End Sub
	
	Private Sub Prohibited6sHelp()
		Beep()
        MsgBox("Yasak altılılar (Yasak kombinasyonlar), kombinasyon listesini elemek için kullanılacak istenmeyen kombinasyonlar anlamındadır. Yasak altılılarla belirlenen sayıda benzer olan kombinasyonlar elenir. Yasak altılıların herbirinin elemede kontrol edilmesi nedeniyle, yasak altılılar listesi kombinasyon listesinin oluşturulması ve elenmesi işlemlerinde süreyi çok uzatır. O nedenle yasak altılılar listesinin küçük tutulması veya kombinasyon listesi diğer filtrelerle iyice elendikten sonra, yasak altılılarla benzerlik elemesi yapılması gerekir. 'SKORLOTO.YSK' veya 'SKORLOTO.OKL' dosyasının adı 'SKORLOTO.YSK' olarak değiştirilirse yasak altılılar dosyası olur.", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör [ YASAK ALTILILAR ]")
	End Sub
	
	Private Sub FunctionKeys()
		Beep()
        MsgBox("F1 = Yeni Bir Yasak Altılı Ekle" & vbCr & "F2 = Seçilecek Kolonu Değiştir" & vbCr & "F3 = Seçilecek Kolonu Sil" & vbCr & "F4 = Tüm Yasak Altılıları/Kombinasyonları Sil" & vbCr & vbCr & "F5 = Yasak Altılıları Kombinasyon Listesi Olarak Kayıtla" & vbCr & vbCr & "F6 = Yasak Altılıları Dosyaya veya Printere Yazdır" & vbCr & vbCr & vbCr & "F10 = Komut Yardımı" & vbCr & "F11 = Yasak Altılılar Açıklaması" & vbCr & vbCr & "HOME = İlk Kayıt" & vbCr & "PAGEUP = Önceki Kayıt" & vbCr & "PAGEDOWN = Sonraki Kayıt" & vbCr & "END = Son Kayıt" & vbCr & vbCr & "ESC = Kapat", MsgBoxStyle.OkOnly, " Yasak Altılılar Listesi FONKSİYON TUŞLARI")
	End Sub
	
	Private Sub YeniKayitYap()
		'' NUMARALARI BELIRLE ''
		Sayilar = InputBox("Kolonda yer alacak 6 sayıyı aralarına virgül koyarak girin.", "Yasak Altılı Ekleme", "")
		Do 
			' Val reads the leading number and stops at the first comma, and the value is clamped
			' to 0..50. A value outside 1..49 ends the routine without saving; this includes an
			' empty or cancelled box.
			Sayi = Math.Max(Math.Min(Val(Sayilar), 50), 0)
			If (Sayi > 0 And Sayi <= 49) Then
				' Clears the flags left by any earlier entry before the first number is marked.
				For R = 0 To 49
					tor(R) = 0
				Next R
				tor(Sayi) = True
				' Each comma introduces the next number, which Val reads from the text after it.
				' Values outside 1..49 are skipped silently, a trailing comma stops the scan, and
				' R skips the character after the comma.
				For R = 1 To Len(Sayilar)
					If Mid(Sayilar, R, 1) = "," Then
						Sayi = Len(Sayilar)
						If R < Sayi Then
							Sayi = Math.Max(Math.Min(Val(Mid(Sayilar, R + 1, Sayi - R)), 50), 0)
							If (Sayi > 0 And Sayi < 50) Then tor(Sayi) = True
							R = R + 1
						Else
							Exit For 
						End If
					End If
				Next R
				' Rebuilds the text as a sorted list without duplicates and drops the final comma,
				' so 40,5,12 becomes 5,12,40.
				Sayilar = ""
				For R = 1 To 49
					If tor(R) = True Then
						Sayilar = Sayilar & R & ","
					End If
				Next R
				R = Len(Sayilar)
				If Strings.Right(Sayilar, 1) = "," Then Sayilar = Strings.Left(Sayilar, R - 1)
				Sayi = 0
				' Counts the distinct numbers and copies the first six in ascending order into
				' Numara. 3,9,17,22,30,41 gives exactly six, while 12,5,5,40,33,7 collapses to
				' five numbers and asks again.
				For R = 1 To 49
					If tor(R) = True Then
						Sayi = Sayi + 1
						If Sayi < 7 Then
							Numara(Sayi) = R
						End If
					End If
				Next R
                ' A re-entered text is parsed again from the top of the loop, and an empty reply
                ' exits.
                If Sayi <> 6 Then
                    Sayilar = InputBox("Sayıları yanlış girdiniz!" & vbCr & vbCr & "Aralarına virgül koyarak, 1 ile 49 arasında 6 sayı girin.", "Yasak Altılı Ekleme", "")
                Else
                    Exit Do
                End If
			Else
                Exit Sub
			End If
		Loop 
		
		'' Kaydet ''
		Beep()
        If MsgBox("< " & Sayilar & " > kolonunu Yasak Kombinasyonlar dosyasına eklemek istiyormusunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
            Exit Sub
        Else
            DosyaNo = FreeFile
            ' Random mode creates the file if it is absent, so the first record can be added to an
            ' empty list; the new record goes at SonKayit+1, right after the last one.
            FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
            SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
            ' Setting the offset to the new record count makes ShowPage clamp it to the last page,
            ' so the added record is visible after the refresh.
            KayitNo = SonKayit + 1
            ' Both the add and the edit routines write 417 into Referans.
            Kolon.Referans = 417
            Kolon.Sayi1 = Numara(1)
            Kolon.Sayi2 = Numara(2)
            Kolon.Sayi3 = Numara(3)
            Kolon.Sayi4 = Numara(4)
            Kolon.Sayi5 = Numara(5)
            Kolon.Sayi6 = Numara(6)
            FilePut(DosyaNo, Kolon, SonKayit + 1)
            FileClose(DosyaNo)
        End If
    End Sub
	
	Private Sub KayitSil()
		'Kolon Numarasına Göre Dosya Positionint Değeri Okunacak Sayıyı Kapsar
		
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
			SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
			If SonKayit < 1 Then Exit Sub
		Else
			Exit Sub
		End If
		'KayitNo = numara sor
		Beep()
		YeniKayitNo = Val(InputBox("Silmek istediğiniz kolon numarasını girin.", "Yasak Altılı SİLME", "0"))
		' YeniKayitNo holds the entered 1-based record number until it is checked. KayitNo then
		' takes it in place of the page offset.
		If YeniKayitNo <= 0 Or YeniKayitNo > SonKayit Then
			Exit Sub
		End If
		KayitNo = YeniKayitNo
		' Keeps the file as it was before the deletion in SKORLOTO.YS6.
		FileCopy("SKORLOTO.YSK", "SKORLOTO.YS6")
		
		'YÜKLE
		If SonKayit = 1 And KayitNo = 1 Then 
			Kill("SKORLOTO.YSK")
			Label1.Text = ""
		Else
			DosyaNo = FreeFile
			FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
			YeniDosyaNo = FreeFile
			FileOpen(YeniDosyaNo, "SKORLOTO.YLS", OpenMode.Random, , , Len(Kolon))

            ' Records before the deleted one are copied to the same positions in SKORLOTO.YLS, and
            ' the For loop leaves YeniKayitNo equal to KayitNo, the next free slot. With 5 records
            ' and record 3 deleted, records 1 and 2 copy across, then 4 and 5 become 3 and 4.
            If KayitNo > 1 Then
                For YeniKayitNo = 1 To KayitNo - 1
                    FileGet(DosyaNo, Kolon, YeniKayitNo)
                    FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
                Next YeniKayitNo
            Else
                ' Deleting record 1 leaves nothing in front of it, so writing starts at position
                ' 1.
                YeniKayitNo = 1
            End If
            If KayitNo < SonKayit Then
                For CX = KayitNo + 1 To SonKayit
                    FileGet(DosyaNo, Kolon, CX)
                    FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
                    YeniKayitNo = YeniKayitNo + 1
                Next CX
            End If
			FileClose(DosyaNo)
			FileClose(YeniDosyaNo)
			
			' The rebuilt copy replaces the original file, and the temporary file is then removed.
			FileCopy("SKORLOTO.YLS", "SKORLOTO.YSK")
			Kill("SKORLOTO.YLS")
            ' Turns the 1-based number into an offset one lower, so the next page starts with the
            ' record that moved into the deleted record's place.
            KayitNo = KayitNo - 1
		End If
	End Sub
	
	''' <summary>
	''' Edits the first record on the page, number KayitNo+1, and offers its current numbers as the
	''' default text.
	''' </summary>
	Private Sub KayitYap()
		' KOLON GİRİŞİ ''''
		' GİRİŞ VERİLERİ EKRANA YAZDIRILIYOR
		' GİRİLEN SAYILARIN UYGUNLUĞU KONTROL EDİLİYOR
		
		
		' DOSYANIN SON KAYIT NUMARASI VERİLİYOR
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
		SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
		' Nothing is edited when the file holds no whole record or the offset is past the end.
		If SonKayit < 1 Or SonKayit <= KayitNo Then
			FileClose(DosyaNo)
			Exit Sub
		End If
		FileGet(DosyaNo, Kolon, KayitNo + 1)
        Sayilar = Kolon.Sayi1 & ", " & Kolon.Sayi2 & ", " & Kolon.Sayi3 & ", " & Kolon.Sayi4 & ", " & Kolon.Sayi5 & ", " & Kolon.Sayi6
		FileClose(DosyaNo)
		Sayilar = InputBox((KayitNo + 1) & " numaralı kolonda yer alacak 6 sayıyı aralarına virgül koyarak girin.", "Yasak Altılı Değişikliği", Sayilar)
		Do 
			' Same parsing and validation as YeniKayitYap; a cancelled box gives an empty string,
			' Val returns 0 and the routine exits without saving.
			Sayi = Math.Max(Math.Min(Val(Sayilar), 50), 0)
			If (Sayi > 0 And Sayi <= 49) Then
				For R = 0 To 49
					tor(R) = 0
				Next R
				tor(Sayi) = True
				For R = 1 To Len(Sayilar)
					If Mid(Sayilar, R, 1) = "," Then
						Sayi = Len(Sayilar)
						If R < Sayi Then
							Sayi = Math.Max(Math.Min(Val(Mid(Sayilar, R + 1, Sayi - R)), 50), 0)
							If (Sayi > 0 And Sayi < 50) Then tor(Sayi) = True
							R = R + 1
						Else
							Exit For 
						End If
					End If
				Next R
				Sayilar = ""
				For R = 1 To 49
					If tor(R) = True Then Sayilar = Sayilar & R & ","
				Next R
				R = Len(Sayilar)
				If Strings.Right(Sayilar, 1) = "," Then Sayilar = Strings.Left(Sayilar, R - 1)
				Sayi = 0
				For R = 1 To 49
					If tor(R) = True Then
						Sayi = Sayi + 1
						If Sayi < 7 Then
							Numara(Sayi) = R
						End If
					End If
				Next R
                If Sayi <> 6 Then
                    Sayilar = InputBox("Sayıları yanlış girdiniz!" & vbCr & vbCr & "Aralarına virgül koyarak, 1 ile 49 arasında 6 sayı girin.", "Yasak Altılı Değişikliği", "")
                Else
                    Exit Do
                End If
			Else
                Exit Sub
			End If
		Loop 

        Beep()
        If MsgBox("< " & Sayilar & " > kolonunu Yasak Kombinasyonlar dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " " & KayitNo + 1 & " numaralı kolon değişikliği ?") <> MsgBoxResult.Yes Then
            Exit Sub
        Else
            DosyaNo = FreeFile
            FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
            SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)
            Kolon.Referans = 417
            Kolon.Sayi1 = Numara(1)
            Kolon.Sayi2 = Numara(2)
            Kolon.Sayi3 = Numara(3)
            Kolon.Sayi4 = Numara(4)
            Kolon.Sayi5 = Numara(5)
            Kolon.Sayi6 = Numara(6)
            ' Overwrites the record in place, so the file length and record count do not change.
            FilePut(DosyaNo, Kolon, KayitNo + 1)
            FileClose(DosyaNo)
        End If
	End Sub
	
	Private Sub YeniYasak6MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YeniYsk6MenuItem.Click
		' The menu items repeat the function keys; this one and the next two redraw the page
		' afterwards, as the key handler does.
		Call YeniKayitYap()
		Call ShowPage()
	End Sub
	
	Private Sub AkkDegMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AkkDegMenuItem.Click
		Call KayitYap()
		Call ShowPage()
	End Sub
	
	Private Sub KolonSilMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KolonSilMenuItem.Click
		Call KayitSil()
		Call ShowPage()
	End Sub
	
	Private Sub Ysk6SilMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ysk6SilMenuItem.Click
		' No redraw follows; DeleteYSKFile clears the label itself when it removes the file.
		Call DeleteYSKFile()
	End Sub
	
	Private Sub PrintMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMenuItem.Click
		
		' Same guard as F6: the print form opens only when at least one whole record exists.
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
			If FileLen("SKORLOTO.YSK") >= Len(Kolon) Then
                frmYskPrint.Show()
			End If
		Else
			Beep()
		End If
		
	End Sub
	
	Private Sub LSTYapMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLstMenuItem.Click
		Call SaveAsLSTFile()
	End Sub
	
	Private Sub FKeysMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKeysMenuItem.Click
		Call FunctionKeys()
	End Sub
	
	Private Sub Yasak6YardMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ysk6HlpMenuItem.Click
		Call Prohibited6sHelp()
	End Sub
	
	Private Sub frmYSK6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
			' Opens at the first page when the file exists; otherwise nothing is drawn.
			KayitNo = 0
			Call ShowPage()
		End If
	End Sub
	
	Private Sub ESCMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCMenuItem.Click
		Close()
	End Sub
	
End Class
