' Shows a paged list of six-number columns stored as fixed-length random-access records in the
' .OKL file, 25 rows per page in Label1, and lets the user add, edit and delete records, delete
' the whole file, or append every record to the .YSK file. KayitNo holds the zero-based offset of
' the first row shown, and SonKayit is the record count, recomputed from the file length each time
' the file is touched. Each routine opens the file, does its work and closes it again, so no
' handle stays open between events. The key handler and the menu items call the same routines,
' then usually redraw with ShowPage, which re-reads the file and clamps KayitNo back into range.
#If DEBUG Then
Option Explicit On
#Else
Option Explicit Off
#End If
Imports VB = Microsoft.VisualBasic
Friend Class frmOKLst
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Zero-based offset of the top row on screen; the record shown first is KayitNo + 1, and
	''' KayitYap edits that record.
	''' </summary>
	Dim KayitNo As Integer
	''' <summary>
	''' Record count, taken as file length divided by Len(Kolon); reset by ShowPage, KayitSil,
	''' KayitYap, YeniKayitYap, AddToYSKFile and DeleteOKLFile before they use it.
	''' </summary>
	Dim SonKayit As Integer
	Dim Sayfa As Integer
	Dim SS As Integer
	Dim CS As Integer
	Dim YeniDosyaNo As Short
	Dim YeniKayitNo As Integer
	Dim CSUM As Short
	Dim CX As Integer
	''' <summary>
	''' Flags for the numbers parsed from user input; index Q is set to -1 when Q appears, so
	''' duplicates collapse and reading indices 1 to 49 gives them in ascending order.
	''' </summary>
	Dim tor(49) As Short
	Dim LSTR As Short
	Dim LLR As Short
	''' <summary>
	''' Indices 1 to 6 hold the six accepted numbers in ascending order; index 0 is not used.
	''' </summary>
	Dim Numara(6) As Short
	Dim Q As Short
	Dim Sayi As Short
	Dim Sayilar As String
	
	Private Sub frmOKLst_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Click
		' Moves a full page with no upper bound; ShowPage pulls KayitNo back to the last page when
		' it passes SonKayit.
		KayitNo = KayitNo + 25
		ShowPage()
	End Sub
	
	Private Sub frmOKLst_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.Down Then
			' Down scrolls by one row, and it redraws even when the file is missing, because
			' ShowPage exits at once in that case.
			If KayitNo < SonKayit Then
				KayitNo = KayitNo + 1
			End If
			ShowPage()
		Else
			If KeyCode = System.Windows.Forms.Keys.Up Then
				If KayitNo > 0 Then
					KayitNo = KayitNo - 1
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.PageUp Then
				If KayitNo > 24 Then
					KayitNo = KayitNo - 25
				Else
					KayitNo = 0
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.End Then
				' With 60 records this sets KayitNo to 35, so records 36 to 60 fill the last page;
				' with 24 or fewer records the offset is left unchanged.
				If SonKayit > 24 Then
					KayitNo = SonKayit - 25
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.Home Then
				KayitNo = 0
			ElseIf KeyCode = System.Windows.Forms.Keys.PageDown Or KeyCode = System.Windows.Forms.Keys.Return Or KeyCode = System.Windows.Forms.Keys.Space Then  'PAGE DOWN, ENTER, SPACE
				' Advances only when at least 25 records lie past the offset: with 60 records and
				' offset 25, 35 > 24 gives offset 50, and the page then shows records 51 to 60.
				If SonKayit - KayitNo > 24 Then
					KayitNo = KayitNo + 25
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then  'F1 - NEW
				YeniKayitYap()
			ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then  'F2 - EDIT
				KayitYap()
			ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then  'F3 - DELETE
				KayitSil()
			ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then
				DeleteOKLFile()
			ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then  'F5 - Göster - İsabet İstatistikleri
				frmScores.Show()
			ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then  'F6 - Yasak İkililer - Filtreleme
				' F6 and F8 open their forms only when the file holds at least one full record; a
				' file that is missing beeps, while one that is too short does nothing.
				If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
					If FileLen("SKORLOTO.OKL") >= Len(Kolon) Then
						frmYS2Flt.Show()
					End If
				Else
					Beep()
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then
				AddToYSKFile()
			ElseIf KeyCode = System.Windows.Forms.Keys.F8 Then  'F8 - Printing
				If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
					If FileLen("SKORLOTO.OKL") >= Len(Kolon) Then
						frmOKPrint.Show()
					End If
				Else
					Beep()
				End If
			ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then
				FunctionKeys()
			ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then
				PlayingListHelp()
			ElseIf KeyCode = System.Windows.Forms.Keys.F12 Then
				' Fires the menu item on frmProhibit as if the user had clicked it.
				frmProhibit.mnuOKLRepetitions.PerformClick()
			End If
			
			' The redraw picks up any change made by the F1 to F4 and F7 routines; it is skipped
			' once F4 has removed the file, and DeleteOKLFile clears Label1 itself.
			If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
				ShowPage()
			End If
		End If
		
	End Sub

	Private Sub ShowPage()

		If Dir("SKORLOTO.OKL") <> "SKORLOTO.OKL" Then Exit Sub
		
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
		SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
		' An empty file resets the offset and draws nothing.
		If SonKayit < 1 Then
			KayitNo = 0
		Else
			' An offset past the end, for example after a mouse click or an append, snaps to the
			' last full page, or to 0 when there are fewer than 25 records.
			If KayitNo >= SonKayit Then
				If SonKayit > 24 Then
					KayitNo = SonKayit - 25
				Else
					KayitNo = 0
				End If
			End If
			SS = SonKayit - KayitNo
			If SS > 25 Then SS = 25
			' The page number follows the last row shown: offset 35 with 25 rows gives Int(84 /
			' 25) = 3, and offset 50 with 10 rows also gives 3.
			Sayfa = CInt(VB.Int((KayitNo + SS + 24) / 25))
			Me.Text = " Oynanan Kolonlar - Sayfa " & CStr(Sayfa)
			Label1.Text = ""
			' Width of the record count in digits, used to left-pad each row number; with 120
			' records, row 7 is shown as 007.
			LLR = CType(Len(CStr(SonKayit)), Short)
			For CS = 1 To SS
				CX = KayitNo + CS
				FileGet(DosyaNo, Kolon, CX)
				CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
				' CX is the 1-based record number; the string conversion is implicit.
				Sayilar = CX
				LSTR = Len(Sayilar)
				'Kolon numaralarını birbirlerine hizala
				Do While LSTR < LLR
					Sayilar = "0" & Sayilar
					LSTR = LSTR + 1
				Loop
				Label1.Text = Label1.Text & "Kolon - " & Sayilar & " :  "
                If Kolon.Sayi1 < 10 Then
                    Sayilar = "0" & CStr(Kolon.Sayi1)
                Else
                    Sayilar = CStr(Kolon.Sayi1)
                End If
                If Kolon.Sayi2 < 10 Then
                    Sayilar = Sayilar & "  0" & CStr(Kolon.Sayi2)
                Else
                    Sayilar = Sayilar & "  " & CStr(Kolon.Sayi2)
                End If
                If Kolon.Sayi3 < 10 Then
                    Sayilar = Sayilar & "  0" & CStr(Kolon.Sayi3)
                Else
                    Sayilar = Sayilar & "  " & CStr(Kolon.Sayi3)
                End If
                If Kolon.Sayi4 < 10 Then
                    Sayilar = Sayilar & "  0" & CStr(Kolon.Sayi4)
                Else
                    Sayilar = Sayilar & "  " & CStr(Kolon.Sayi4)
                End If
                If Kolon.Sayi5 < 10 Then
                    Sayilar = Sayilar & "  0" & CStr(Kolon.Sayi5)
                Else
                    Sayilar = Sayilar & "  " & CStr(Kolon.Sayi5)
                End If
                If Kolon.Sayi6 < 10 Then
                    Sayilar = Sayilar & "  0" & CStr(Kolon.Sayi6)
                Else
                    Sayilar = Sayilar & "  " & CStr(Kolon.Sayi6)
                End If
                ' Sums under 100 get one leading zero so the bracketed totals line up, for example
                ' 1+2+3+4+5+6 = 21 is shown as [021].
                If CSUM < 100 Then
                    Sayilar = Sayilar & "   [0" & CStr(CSUM) & "]"
                Else
                    Sayilar = Sayilar & "   [" & CStr(CSUM) & "]"
                End If

				Label1.Text = Label1.Text & Sayilar & Chr(13) & Chr(10)
			Next 
		End If
		FileClose(DosyaNo)
		
	End Sub
	
	Private Sub KayitSil()
		
		If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
			SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
			If SonKayit < 1 Then Exit Sub
		Else
			Exit Sub
		End If
		Beep()
		Dim EskiKayitNo As Integer = KayitNo
		' The user enters a 1-based record number; zero, text that Val reads as 0, Cancel, or a
		' number past the end restores the old offset and leaves the file untouched.
		KayitNo = CInt(Val(InputBox("Silmek istediğiniz kolon numarasını girin.", "Oynanan Kolon SİLME", "0")))
		If KayitNo <= 0 Or KayitNo > SonKayit Then
			KayitNo = EskiKayitNo
			Exit Sub
		End If
		' A backup copy of the whole file is made as .OLS before any change.
		FileCopy("SKORLOTO.OKL", "SKORLOTO.OLS")
		' When the only record is removed, the file is deleted rather than rewritten with zero
		' records.
		If SonKayit = 1 And KayitNo = 1 Then
			Kill("SKORLOTO.OKL")
			Label1.Text = ""
		Else
			DosyaNo = FreeFile
			FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
			YeniDosyaNo = FreeFile
			FileOpen(YeniDosyaNo, "SKORLOTO.YLS", OpenMode.Random, , , Len(Kolon))
			' After this loop ends, YeniKayitNo equals KayitNo, which is the next free slot;
			' deleting record 3 of 5 writes records 1 and 2, then records 4 and 5 go to slots 3
			' and 4.
			If KayitNo > 1 Then
				For YeniKayitNo = 1 To KayitNo - 1
					FileGet(DosyaNo, Kolon, YeniKayitNo)
					FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
				Next 
			Else
				YeniKayitNo = 1
			End If
			
			If KayitNo < SonKayit Then
				For CX = KayitNo + 1 To SonKayit
					FileGet(DosyaNo, Kolon, CX)
					FilePut(YeniDosyaNo, Kolon, YeniKayitNo)
					YeniKayitNo = YeniKayitNo + 1
				Next 
			End If
			FileClose(DosyaNo)
			FileClose(YeniDosyaNo)
			
			' The shorter temporary file replaces the original, and the temporary file is then
			' removed.
			FileCopy("SKORLOTO.YLS", "SKORLOTO.OKL")
			Kill("SKORLOTO.YLS")
			' With record 3 deleted, the offset becomes 2, so the top row shows the record that
			' moved into slot 3.
			KayitNo = KayitNo - 1
		End If
		
	End Sub
	
	Private Sub KayitYap()
		
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
		SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
		' Nothing is edited when the file is empty or the offset lies past the last record.
		If SonKayit < 1 Or SonKayit <= KayitNo Then
            FileClose(DosyaNo)
            Exit Sub
        End If
		FileGet(DosyaNo, Kolon, KayitNo + 1)
		Sayilar = CStr(Kolon.Sayi1) & ", " & CStr(Kolon.Sayi2) & ", " & CStr(Kolon.Sayi3) & ", " & CStr(Kolon.Sayi4) & ", " & CStr(Kolon.Sayi5) & ", " & CStr(Kolon.Sayi6)
		FileClose(DosyaNo)
		
		' The prompt is prefilled with the current six numbers, separated by commas.
		Sayilar = InputBox(CStr(KayitNo + 1) & " numaralı kolonda yer alacak 6 sayıyı aralarına virgül koyarak girin.", "Oynanan Kolon Değişikliği", Sayilar)
TryAgain: 
		' Val reads only the leading number, stopping at the first comma; an empty or non-numeric
		' first entry, or Cancel, gives 0 and leaves silently.
		Sayi = CType(Math.Max(Math.Min(Val(Sayilar), 50), 0), Short)
		'Number kontrolü başlıyor
		If Sayi <= 0 Or Sayi > 49 Then Exit Sub
		
		For Q = 0 To 49
			tor(Q) = 0
		Next 
		tor(Sayi) = -1
		
		' After each comma, Val of the rest of the string yields the next number, and Val skips
		' spaces, so "5, 3" gives 3. Values of 50 or more are clamped to 50 and then dropped.
		For Q = 1 To Len(Sayilar)
			If Mid(Sayilar, Q, 1) = "," Then
				Sayi = CType(Len(Sayilar), Short)
				If Q < Sayi Then
					Sayi = CType(Math.Max(Math.Min(Val(Mid(Sayilar, Q + 1, Sayi - Q)), 50), 0), Short)
					If Sayi > 0 And Sayi < 50 Then
						tor(Sayi) = -1
					End If
					' This skips the character after the comma, which is never itself a comma in
					' valid input.
					Q = Q + 1
				Else
					Exit For
				End If				
			End If
		Next 
		
		Sayilar = ""
		For Q = 1 To 49
			If tor(Q) = -1 Then Sayilar = Sayilar & CStr(Q) & ","
		Next 
		Q = Len(Sayilar)
		If VB.Right(Sayilar, 1) = "," Then Sayilar = VB.Left(Sayilar, Q - 1)
		
		Sayi = 0
		' Counts the distinct flagged numbers and copies the first six into Numara in ascending
		' order. For example, "5,3,3,12,40,7,9" yields 3,5,7,9,12,40, which is exactly six.
		For Q = 1 To 49
			If tor(Q) = -1 Then
				Sayi = Sayi + 1
				If Sayi < 7 Then
					Numara(Sayi) = Q
				End If
			End If
		Next 
		' Any count other than six asks again and jumps back to parse the new entry; an empty
		' answer or Cancel ends the loop through the check at TryAgain.
		If Sayi <> 6 Then
			Sayilar = InputBox("Sayıları yanlış girdiniz!" & Chr(13) & Chr(13) & "Aralarına virgül koyarak, 1 ile 49 arasında 6 sayı girin.", "Oynanan Kolon Değişikliği", "")
             GoTo TryAgain
        End If
		
		'Number kontrolü bitti
		
		Beep()
		If MsgBox("< " & Sayilar & " > kolonunu Oynanan Kolonlar dosyasına kayıtlamak istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " " & CStr(KayitNo + 1) & " numaralı kolon değişikliği ?") <> MsgBoxResult.Yes Then
			Exit Sub
		End If
		
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
		SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
		
		' The fixed value 417 is stored in Referans with every written record.
		Kolon.Referans = 417
		Kolon.Sayi1 = Numara(1)
		Kolon.Sayi2 = Numara(2)
		Kolon.Sayi3 = Numara(3)
		Kolon.Sayi4 = Numara(4)
		Kolon.Sayi5 = Numara(5)
		Kolon.Sayi6 = Numara(6)
		' The edited record overwrites the one at the top of the current page.
		FilePut(DosyaNo, Kolon, KayitNo + 1)
		
		FileClose(DosyaNo)
		
	End Sub
	
	Private Sub YeniKayitYap()

        Sayilar = InputBox("Kolonda yer alacak 6 sayıyı aralarına virgül koyarak girin.", "Yeni Kolon")
TryAgain: 
		' The parsing and validation repeat those in KayitYap; see the notes there.
		Sayi = CType(Math.Max(Math.Min(Val(Sayilar), 50), 0), Short)
		'Number kontrolü başlıyor
		If Sayi <= 0 Or Sayi > 49 Then Exit Sub
		
		For Q = 0 To 49
			tor(Q) = 0
		Next 
		tor(Sayi) = -1
		
		For Q = 1 To Len(Sayilar)
			If Mid(Sayilar, Q, 1) = "," Then
				Sayi = CType(Len(Sayilar), Short)
				If Q < Sayi Then
					Sayi = CType(Math.Max(Math.Min(Val(Mid(Sayilar, Q + 1, Sayi - Q)), 50), 0), Short)
					If Sayi > 0 And Sayi < 50 Then
						tor(Sayi) = -1
					End If
					Q = Q + 1
				Else
					Exit For
				End If
			End If
		Next 
		
		Sayilar = ""
		For Q = 1 To 49
			If tor(Q) = -1 Then Sayilar = Sayilar & CStr(Q) & ","
		Next 
		Q = Len(Sayilar)
		If VB.Right(Sayilar, 1) = "," Then Sayilar = VB.Left(Sayilar, Q - 1)
		
		Sayi = 0
		For Q = 1 To 49
			If tor(Q) = -1 Then
				Sayi = Sayi + 1
				If Sayi < 7 Then
					Numara(Sayi) = Q
				End If
			End If
		Next 
        If Sayi <> 6 Then
            Sayilar = InputBox("Sayıları yanlış girdiniz!" & Chr(13) & Chr(13) & "Aralarına virgül koyarak, 1 ile 49 arasında 6 sayı girin.", "Yeni Kolon", "")
            GoTo TryAgain
        End If
		
		'Number kontrolü bitti
		
		Beep()
        If MsgBox("< " & Sayilar & " > kolonunu Oynanan Kolonlar dosyasına eklemek istiyormusunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
            Exit Sub
        End If

		DosyaNo = FreeFile
        FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
        SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
		' Setting the offset past the end makes the next ShowPage jump to the last page: 30
		' records plus the new one gives 31, and the page then shows records 7 to 31.
		KayitNo = SonKayit + 1
		
		Kolon.Referans = 417
		Kolon.Sayi1 = Numara(1)
		Kolon.Sayi2 = Numara(2)
		Kolon.Sayi3 = Numara(3)
		Kolon.Sayi4 = Numara(4)
		Kolon.Sayi5 = Numara(5)
		Kolon.Sayi6 = Numara(6)
		' The new record is written one slot past the current end, which appends it to the file.
		FilePut(DosyaNo, Kolon, SonKayit + 1)
		
		FileClose(DosyaNo)
		
	End Sub
	
	Private Sub frmOKLst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
			' The list always opens at the first page.
			KayitNo = 0
			ShowPage()
		End If
	End Sub
	
	Private Sub AddToYSKFile()
		Beep()
		If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
			If FileLen("SKORLOTO.OKL") >= Len(Kolon) Then
				If MsgBox("Oynanan Kolonlar Listesi'ni Yasak Kombinasyonlar Listesi'ne eklemek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
					DosyaNo = FreeFile
					' A random-mode open creates .YSK if it is absent, so CX is 0 and the copies
					' start at slot 1.
					FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
					CX = CInt(FileLen("SKORLOTO.YSK") / Len(Kolon))
					
					YeniDosyaNo = FreeFile
					FileOpen(YeniDosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
					SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
					
					For YeniKayitNo = 1 To SonKayit
						FileGet(YeniDosyaNo, Kolon, YeniKayitNo)
						' Each record is appended after the existing CX records, and the .OKL file
						' itself is left unchanged.
						FilePut(DosyaNo, Kolon, CX + YeniKayitNo)
					Next 
					
					FileClose(YeniDosyaNo)
					FileClose(DosyaNo)
					MsgBox("Oynanan Kolonlar Yasak Altılılar Listesi'ne eklendi.",  , "SKORLOTO 2005 Kombinatör")
				End If
			End If
		End If
	End Sub
	
	Private Sub DeleteOKLFile()
		If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
			SonKayit = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
		Else
			Exit Sub
		End If
		' A file shorter than one record is removed without asking.
		If SonKayit < 1 Then
			Kill("SKORLOTO.OKL")
		Else
			Beep()
			If MsgBox("'SKORLOTO.OKL' dosyasını silmek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
				Kill("SKORLOTO.OKL")
			Else
				Exit Sub
			End If
		End If
		' Label1 is cleared here because the F4 key path skips ShowPage once the file is gone.
		Label1.Text = ""
		Beep()
		MsgBox("'SKORLOTO.OKL' silindi...",  , " SKORLOTO 2005 Kombinatör")
	End Sub
	
	Private Sub FunctionKeys()
		Beep()
		MsgBox("F1= Yeni kayıt yap" & Chr(13) & "F2= Seçilen kayıtı değiştir" & Chr(13) & "F3= Bir kolon sil" & Chr(13) & "F4= Oynanan Kolonlar dosyasını (SKORLOTO.OKL) sil" & Chr(13) & "F5= Oynanan Kolonlar Listesi'nin isabet durumunu göster" & Chr(13) & "F6= Otomatik Yasak İkililer oluştur" & Chr(13) & Chr(13) & "F7= Oynanan Kolonlar Listesi'ni Yasak Altılılar'a ekle" & Chr(13) & "F8= Oynanan Kolonlar Listesi'ni bas (SKORLOTO.TXT dosyasına yaz)" & Chr(13) & Chr(13) & "F10= Fonksiyon Tuşları (Yardım)" & Chr(13) & Chr(13) & "HOME= İlk Sayfa" & Chr(13) & "END= Son Sayfa" & Chr(13) & "PAGEDOWN= Sonraki Sayfa" & Chr(13) & "PAGEUP= Önceki Sayfa" & Chr(13) & Chr(13) & "ESC= Kapat/Çık",  , " Oynanan Kolonlar Listesi FONKSİYON TUŞLARI")
	End Sub

	Private Sub PrintMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMenuItem.Click
		If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
			' Same rule as F8: the form opens only when at least one full record exists.
			If FileLen("SKORLOTO.OKL") >= Len(Kolon) Then
				frmOKPrint.Show()
			End If
		Else
			Beep()
		End If

	End Sub

	Private Sub AboutOKLMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutOKLMenuItem.Click
		PlayingListHelp()
	End Sub

	Private Sub PlayingListHelp()
        Beep()
        MsgBox("Oynanan Kolonlar, loto kuponuna yazılmış veya yazılması için seçilmiş/belirlenmiş kombinasyonlar anlamındadır. Oynanan kolonlar tek tek veya SKORLOTO.LST (Kombinasyon Listesi) dosyasından kopyeleyerek (veya kombinasyon listesi dosya adını SKORLOTO.OKL yaparak) oluşturulur. Daha sonra, sonuçlar ve oynanan kolonlar değerlendirilerek, kombinasyon listesi filtrelenebilir. Oynanan kolonların, benzerlik yasağı maksatlı Yasak Altılılar (Kombinasyonlar) yapılması, ek bir filtreleme olanağı sağlar, ancak gerekli olmayabilir. Esas olarak, Oynanan Kolonlar, Yasak İkililer oluşturmak için kullanılabilir. Belirli bir sayıdan fazla tekrarlanan ikililer yasak ikililere eklenebilir (otomatik olarak veya elle). Başkasının oynadıkları Yasak Altılı yapılırsa, kullanıcı kendi oynadıklarını ayırmış olur. Bu maksatla, oynanan kolonlar Yasak Altılılar yapılabilmektedir.", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör [ OYNANAN KOLONLAR ]")
	End Sub

    Private Sub AddYskMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddYskMenuItem.Click
        AddToYSKFile()
    End Sub

    Private Sub NewOKMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewOKMenuItem.Click
        ' The list is redrawn so an appended record appears on the last page.
        YeniKayitYap()
        ShowPage()
    End Sub

    Private Sub ModifyOKMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyOKMenuItem.Click
        KayitYap()
        ShowPage()
    End Sub

    Private Sub DeleteOKMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteOKMenuItem.Click
        KayitSil()
        ShowPage()
    End Sub

    Private Sub OKLDeleteMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKLDeleteMenuItem.Click
        DeleteOKLFile()
    End Sub

    Private Sub HitStatusMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HitStatusMenuItem.Click
        frmScores.Show()
    End Sub

    Private Sub ESCMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESCMenuItem.Click
        Me.Close()
    End Sub

    Private Sub GenYS2MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenYS2MenuItem.Click
        ' Same checks as the F6 key.
        If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
            If FileLen("SKORLOTO.OKL") >= Len(Kolon) Then
                frmYS2Flt.Show()
            End If
        Else
            Beep()
        End If

    End Sub

    Private Sub FKeysMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKeysMenuItem.Click
        FunctionKeys()
    End Sub
End Class
