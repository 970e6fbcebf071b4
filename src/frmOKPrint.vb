' Lists the records of a random-access file, either into a text file or onto printed pages.
' Command1_Click asks for confirmation and opens the record file on the shared file number. It
' then either calls WriteOKList or resets the paging fields and starts PrintDocument1, whose
' PrintPage handler draws one page per call. Both paths pad the same way: the record number to the
' width of the last record number, each of the six values to two digits, and their sum to three.
' The record file is closed only after either path returns.
Option Strict Off
Option Explicit On
Friend Class frmOKPrint
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Next record for the print job, kept between PrintPage calls; WriteOKList also uses it as its
	''' loop counter and then for the final file size.
	''' </summary>
	Private KayitNo As Integer
	Private SonKayit As Integer
	''' <summary>
	''' LenPSN is the digit count of SonKayit, the width every record number is padded to.
	''' </summary>
	Private CSUM, LenPSN, Q As Short
	''' <summary>
	''' count is the line index on the current page, and sayfa is the page number.
	''' </summary>
	Private count, sayfa As Integer
	Private StrKayitNo As String
	''' <summary>
	''' Slot 0 holds the padded sum and slots 1 to 6 hold the padded values.
	''' </summary>
	Private StrSayi(6) As String
	Private txtDocument As String
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Beep()
		
		' Option1 selects the text file and Option2 the printer.
		If Option1.Checked = True Then
			If MsgBox("Oynanan Kolonlar Listesi'ni SKORLOTO.TXT dosyasına yazdırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
			KLTDY = True
		Else
			If MsgBox("Oynanan Kolonlar Listesi'ni printere bastırmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
			KLTDY = False
		End If
		
		' The record file stays open through WriteOKList or the whole print job, because both read
		' records by number from it.
		DosyaNo = FreeFile
		
		FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
		
		' Whole records in the file: a 1120-byte file with 16-byte records gives 70.
		SonKayit = FileLen("SKORLOTO.OKL") / Len(Kolon)
		
		If KLTDY = True Then
			WriteOKList()
			GoTo L0
		End If
		
		' From here on, an error shows the printer message at L1 and resumes at the next
		' statement.
		On Error GoTo L1
		Me.Text = " Yazmaya hazırlanıyor..."
		
		PrintDialog1.Document = PrintDocument1
		If PrintDialog1.ShowDialog() <> DialogResult.OK Then
			GoTo L0
		End If
		
		Me.Text = " Yazıcıya gönderiliyor..."
		
		' With SonKayit = 70 this gives 2, so record 7 prints as "07".
		LenPSN = Len(CStr(SonKayit))
		
		' Reset before every job so a second run starts at record 1 on page 1.
		KayitNo = 1
		count = 0
		sayfa = 1
		
		' Print raises PrintPage repeatedly until HasMorePages is False, so the file is still open
		' while pages are drawn.
		PrintDocument1.Print()
		
L0: 
		FileClose(DosyaNo)
		
		Me.Text = " Oynanan Kolonlar"
		Exit Sub
		
L1: 
		Beep()
		MsgBox("Printer hazır değil !",  , "! HATA !")
		Resume Next
		
	End Sub
	
	''' <summary>
	''' Draws one page: a heading, then records from KayitNo until the page is full or the last
	''' record is reached.
	''' </summary>
	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim LeftMargin As Single
		Dim TopMargin As Single
		Dim CurrentY As Single
		Dim PrintString As String
		Dim printFont As Font
		Dim LinesPerPage As Single = 0
		LeftMargin = e.MarginBounds.Left
		TopMargin = e.MarginBounds.Top
		PrintString = Nothing
		printFont = New Font("Microsoft Sans Serif", 11)
		' For example, a 900-unit-high area with an 18-unit font gives 50 lines.
		LinesPerPage = e.MarginBounds.Height / _
			printFont.GetHeight(e.Graphics)
		
		If sayfa = 1 Then
			PrintString = "< SKORLOTO 2005.NET Kombinatör >"
			CurrentY = TopMargin
			e.Graphics.DrawString(PrintString, printFont, _
				 Brushes.Black, LeftMargin, CurrentY, _
				 New StringFormat())
			PrintString = "Oynanan Kolonlar Listesi [ " & DateTime.Now.ToShortDateString & " ]  Sayfa 1"
			CurrentY = TopMargin + (2 * printFont.GetHeight(e.Graphics))
			count = 4
		Else
			PrintString = "Oynanan Kolonlar Listesi [ " & DateTime.Now.ToShortDateString & " ]  Sayfa " & sayfa
			CurrentY = TopMargin
			count = 2
		End If
		
		e.Graphics.DrawString(PrintString, printFont, _
			 Brushes.Black, LeftMargin, CurrentY, _
			 New StringFormat())
		
		While count < LinesPerPage
			
			PrintString = CombinationLineStr(KayitNo)
			CurrentY = TopMargin + _
				 (count * printFont.GetHeight(e.Graphics))
			e.Graphics.DrawString(PrintString, _
								printFont, Brushes.Black, _
								LeftMargin, CurrentY, New StringFormat())

			count = count + 1
			
			' After the last record one line is skipped, the total is printed, and the job ends.
			If KayitNo < SonKayit Then
				KayitNo = KayitNo + 1
			Else
				count = count + 1
				PrintString = "< Toplam " & SonKayit & " kolon. >"
				CurrentY = TopMargin + _
						 (count * printFont.GetHeight(e.Graphics))
				e.Graphics.DrawString(PrintString, _
									printFont, Brushes.Black, _
									LeftMargin, CurrentY, New StringFormat())

				e.HasMorePages = False
				printFont.Dispose()
				Exit Sub
			End If

		End While
		
		' The page is full, so the next call continues from the current KayitNo on a new page.
		e.HasMorePages = True
		sayfa = sayfa + 1
		printFont.Dispose()
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Escape closes the form, F1 acts like Command1, and F10 shows the key help.
	''' </summary>
	Private Sub frmOKPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Close()
			Return
		End If
		
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			Command1_Click(Command1, New System.EventArgs())
			Return
		End If
		
		If KeyCode = System.Windows.Forms.Keys.F10 Then
			Beep()
			MsgBox("F1= Yaz/Bas" & Chr(13) & Chr(13) & "ESC= Kapat",  , " FONKSİYON TUŞLARI")
			Return
		End If
	End Sub
	
	Private Sub frmOKPrint_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Beep()
	End Sub
	
	''' <summary>
	''' The Command1 caption follows the selected option.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If eventSender.Checked Then
			Command1.Text = "Yaz"
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Command1.Text = "Bas"
		End If
	End Sub
	
	''' <summary>
	''' Writes the header, one line per record and a total line with FilePut, one character at a
	''' time at explicit byte positions. LT counts the bytes written so far.
	''' </summary>
	Private Sub WriteOKList()
		
		Dim FL, LT As Integer
		Dim B As Char
		
		Dim DocumentFile As Short
		Try
		
		' Binary mode writes over an existing file without truncating it, so the old file is
		' deleted first.
		If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
		
		LenPSN = Len(CStr(SonKayit))
		
		DocumentFile = FreeFile
		
		' With a record length of 1, each FilePut position is a 1-based byte offset.
		FileOpen(DocumentFile, "SKORLOTO.TXT", OpenMode.Binary, , , 1)
		
		'Document e yazma başlıyor...
		
		txtDocument = "< SKORLOTO 2005 Kombinatör >" & Chr(13) & Chr(10) & "Oynanan Kolonlar Listesi [ " & Now & " ]" & Chr(13) & Chr(10) & Chr(13) & Chr(10)
		
		Q = Len(txtDocument)
		
		LT = Q
		
		Me.Text = " Dosyaya yazılıyor..."
		
		' The upper bound is read once, so this runs once for each header character.
		For Q = 1 To Q
			B = Mid(txtDocument, Q, 1)
			FilePut(DocumentFile, B, Q)
			Me.Text = " BYTE= " & CStr(Q)
		Next 
		
		For KayitNo = 1 To SonKayit
			
			StrKayitNo = CStr(KayitNo)
			
			' For example, LenPSN 3 and record 7 gives two zeros, "007".
			Q = LenPSN - Len(StrKayitNo)
			
			If Q > 0 Then
				
				For Q = 1 To Q
					StrKayitNo = "0" & StrKayitNo
				Next 
				
			End If
			
			' Kolonu aldış...
			
			FileGet(DosyaNo, Kolon, KayitNo)
			
			'Çıktıyı hazırlamada kullanacağı Stringleri hazırlıyor
			
			CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
			
			StrSayi(0) = CStr(CSUM)
			
			' For example, a sum of 45 becomes "045".
			If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
			
			StrSayi(1) = CStr(Kolon.Sayi1)
			StrSayi(2) = CStr(Kolon.Sayi2)
			StrSayi(3) = CStr(Kolon.Sayi3)
			StrSayi(4) = CStr(Kolon.Sayi4)
			StrSayi(5) = CStr(Kolon.Sayi5)
			StrSayi(6) = CStr(Kolon.Sayi6)
			
			For Q = 1 To 6
				If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
			Next 
			
			txtDocument = "Kolon " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]" & Chr(13) & Chr(10)
			
			' FL - LT turns the file position into a character index. With LT = 60, a 40-character
			' line fills bytes 61 to 100.
			For FL = LT + 1 To LT + Len(txtDocument)
				B = Mid(txtDocument, FL - LT, 1)
				FilePut(DocumentFile, B, FL)
			Next
			
			Me.Text = " BYTE= " & CStr(FL)
			
			LT = LT + Len(txtDocument)
			
		Next 
		
		txtDocument = Chr(13) & Chr(10) & "< Toplam " & SonKayit & " kolon. >" & Chr(13) & Chr(10)

		For FL = LT + 1 To LT + Len(txtDocument)
			B = Mid(txtDocument, FL - LT, 1)
			FilePut(DocumentFile, B, FL)
			Me.Text = " BYTE= " & CStr(FL)
		Next
		
		FileClose(DocumentFile)
		
		Me.Text = " Oynanan Kolonlar"
		
		' The final size is read back after closing, for the message.
		KayitNo = FileLen("SKORLOTO.TXT")
		
		Beep()
		
		MsgBox(Str(KayitNo) & " byte " & Chr(34) & "SKORLOTO.TXT" & Chr(34) & " dosyasına yazıldı.",  , "SKORLOTO 2005 Kombinatör")
		Catch ex As Exception
			' The text file is closed only if a file number was assigned before the failure.
			If DocumentFile > 0 Then FileClose(DocumentFile)
			Beep()
			MsgBox(ex.Message, MsgBoxStyle.OkOnly, "! HATA !")
		End Try
		
	End Sub
	
	''' <summary>
	''' Builds the printed line for record C, with the same padding as WriteOKList but spaces
	''' instead of commas. Main.DosyaNo must already be open on the record file.
	''' </summary>
	Private Function CombinationLineStr(ByVal C As Integer) As String
		
		StrKayitNo = CStr(C)

		Q = LenPSN - Len(StrKayitNo)

		If Q > 0 Then

			For Q = 1 To Q
				StrKayitNo = "0" & StrKayitNo
			Next

		End If

		' Kolonu aldış...
		FileGet(Main.DosyaNo, Main.Kolon, C)

		'Çıktıyı hazırlamada kullanacağı Stringleri hazırlıyor

		CSUM = Main.Kolon.Sayi1 + Main.Kolon.Sayi2 + Main.Kolon.Sayi3 + Main.Kolon.Sayi4 + Main.Kolon.Sayi5 + Main.Kolon.Sayi6

		StrSayi(0) = CStr(CSUM)

		If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)

		StrSayi(1) = CStr(Main.Kolon.Sayi1)
		StrSayi(2) = CStr(Main.Kolon.Sayi2)
		StrSayi(3) = CStr(Main.Kolon.Sayi3)
		StrSayi(4) = CStr(Main.Kolon.Sayi4)
		StrSayi(5) = CStr(Main.Kolon.Sayi5)
		StrSayi(6) = CStr(Main.Kolon.Sayi6)

		For Q = 1 To 6
			If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
		Next Q

		CombinationLineStr = "Kolon " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   [ " & StrSayi(0) & " ]"

	End Function

End Class
