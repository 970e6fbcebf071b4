' Lets the user pick a range of fixed-length combination records and either writes them to a text
' file or prints them, depending on KLTDY. Load prefills the stop box with the record count.
' Command1_Click validates the range, opens the record file and then calls WriteCombinationList or
' starts PrintDocument1. In print mode, KayitNo, count, sayfa and LenPSN are set in Command1_Click
' and carried across successive PrintPage calls, which format rows through CombinationLineStr.
' Both paths zero-pad record numbers to the width of the stop number, pad each of the six values
' to two digits and append their sum.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmCLPrint
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' KayitNo is the next record to output and persists between PrintPage calls; SonKayit is the
	''' number of records in the record file.
	''' </summary>
	Dim KayitNo, PrintStartNum, PrintStopNum, SonKayit As Integer
	''' <summary>
	''' Q is reused by several methods as both a loop counter and a padding count; LenPSN is the
	''' digit width that record numbers are padded to.
	''' </summary>
	Dim CSUM, LenPSN, Q As Short
	Dim count, sayfa As Integer
	Dim StrKayitNo As String
	Dim StrSayi(6) As String
	Dim txtDocument As String

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		PrintStartNum = Val(Text1.Text)
		PrintStopNum = Val(Text2.Text)

		Text1.Text = " " & PrintStartNum
		Text2.Text = " " & PrintStopNum

		Beep()
		If KLTDY = True Then
			If MsgBox("Kombinasyon Listesi'ni SKORLOTO.TXT dosyasına yazdırmak istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "SKORLOTO 2005 Randomizer") <> MsgBoxResult.Yes Then GoTo E03
		Else
			If MsgBox("Kombinasyon Listesi'ni printere bastırmak istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "SKORLOTO 2005 Randomizer") <> MsgBoxResult.Yes Then GoTo E03
		End If

		' This is the count of fixed-length records; for example, 1600 bytes of 16-byte records
		' gives 100.
		SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)

		' An invalid start jumps to E04, which skips FileClose because the record file is not open
		' yet.
		If PrintStartNum < 1 Or PrintStartNum > SonKayit Then
			Beep()
			MsgBox("Başlangıç numarası GEÇERSİZ !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "! HATA !")
			GoTo E04
		End If

		' The stop number must lie between the start and SonKayit, so a one-record range such as 5
		' to 5 is accepted.
		If PrintStopNum < PrintStartNum Or PrintStopNum > SonKayit Then
			Beep()
			MsgBox("Bitiş Numarası GEÇERSİZ !", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "! HATA !")
			Text2.Focus()
			GoTo E04
		End If

		DosyaNo = FreeFile
		' Random mode with record length Len(Kolon) lets FileGet fetch any record by its 1-based
		' number.
		FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))

		If KLTDY = True Then
			WriteCombinationList()
		Else
			' Any later runtime error shows the printer message, and Resume Next continues after
			' the failing statement.
			On Error GoTo PErr
			Me.Text = " Yazmaya hazırlanıyor..."
			If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
				PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
			Else
				GoTo PrintEnd
			End If

			Me.Text = " Yazıcıya gönderiliyor..."

			' For a stop number of 250 this is 3, so record 7 prints as 007.
			LenPSN = Len(CStr(PrintStopNum))
			KayitNo = PrintStartNum
			count = 0
			sayfa = 1
			' Print raises PrintPage once per page until HasMorePages is False, so the record file
			' stays open until FileClose below.
			PrintDocument1.Print()
		End If

' Both output paths and a cancelled print dialog reach this label, so the record file is closed in
' each case.
PrintEnd:
		FileClose(DosyaNo)
		Me.Text = " Kombinasyon Listesi"
E04:
		Text1.Focus()
		Exit Sub

E03:
		Exit Sub

PErr:
		Beep()
		MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
		Resume Next
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub

	Private Sub frmCLPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				Me.Close()
			Case System.Windows.Forms.Keys.F1
				Call Command1_Click((Command1), New System.EventArgs())
			Case System.Windows.Forms.Keys.F10
				Beep()
				MsgBox("F1= Yazdır/Bastır" & Chr(13) & Chr(13) & "ESC= Kapat", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
		End Select
	End Sub

	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If KeyAscii = 13 Then Text2.Focus()

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

		If KeyAscii = 13 Then Command1.Focus()

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub WriteCombinationList()
		Dim NL As String
		Dim DosyaNo As Short
		Dim KL, LL As Integer
		Dim X As Char

		NL = Chr(13) & Chr(10)
		Try

		' Binary mode overwrites bytes in place, so an older, longer file is deleted first to
		' avoid leaving its tail behind.
		If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")

		LenPSN = Len(CStr(PrintStopNum))

		DosyaNo = FreeFile

		FileOpen(DosyaNo, "SKORLOTO.TXT", OpenMode.Binary, , , 1)

		txtDocument = "< SKORLOTO 2005 Randomizer >" & NL & "6/49 Kombinasyon Listesi [ " & Now & " ]" & NL & NL

		Q = Len(txtDocument)

		LL = Q

		Me.Text = " Dosyaya yazılıyor..."

		' The upper bound is evaluated once, so reusing Q as the counter still covers the whole
		' header.
		For Q = 1 To Q
			X = Mid(txtDocument, Q, 1)
			FilePut(DosyaNo, X, Q)
			Me.Text = " BYTE= " & Q

		Next Q

		For KayitNo = PrintStartNum To PrintStopNum

			StrKayitNo = KayitNo
			' Q becomes the number of zeros to prepend; with LenPSN 3 and record 42 it is 1,
			' giving 042.
			Q = LenPSN - Len(StrKayitNo)

			If Q > 0 Then
				For Q = 1 To Q
					StrKayitNo = "0" + StrKayitNo
				Next Q
			End If


			' Records are read through Main.DosyaNo because the local DosyaNo shadows it and holds
			' the text file.
			FileGet(Main.DosyaNo, Kolon, KayitNo)

			CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
			StrSayi(0) = CSUM
			' Only one zero is added, so a two-digit sum such as 87 becomes 087.
			If Len(StrSayi(0)) < 3 Then
				StrSayi(0) = "0" & StrSayi(0)
			End If

			StrSayi(1) = Kolon.Sayi1
			StrSayi(2) = Kolon.Sayi2
			StrSayi(3) = Kolon.Sayi3
			StrSayi(4) = Kolon.Sayi4
			StrSayi(5) = Kolon.Sayi5
			StrSayi(6) = Kolon.Sayi6

			For Q = 1 To 6
				If Len(StrSayi(Q)) < 2 Then
					StrSayi(Q) = "0" & StrSayi(Q)
				End If

			Next Q

			txtDocument = "Kolon " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]" & NL


			' LL counts the characters already written, so this line starts at position LL + 1 and
			' KL - LL indexes into it.
			For KL = LL + 1 To LL + Len(txtDocument)
				X = Mid(txtDocument, KL - LL, 1)
				FilePut(DosyaNo, X, KL)
			Next KL
			Me.Text = " BYTE= " & KL

			LL = LL + Len(txtDocument)

		Next KayitNo

		' The total counts the range inclusively: start 3 and stop 7 give 5.
		txtDocument = NL & "< Toplam " & 1 + PrintStopNum - PrintStartNum & " kolon. >" & NL

		For KL = LL + 1 To LL + Len(txtDocument)
			X = Mid(txtDocument, KL - LL, 1)
			FilePut(DosyaNo, X, KL)
			Me.Text = " BYTE= " & KL
		Next KL

		FileClose(DosyaNo)

		Me.Text = " Kombinasyon Listesi"

		KayitNo = FileLen("SKORLOTO.TXT")
		Beep()
		MsgBox(Str(KayitNo) & " byte " & Chr(34) & "SKORLOTO.TXT" & Chr(34) & " dosyasına yazıldı.", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Randomizer")
		Catch ex As Exception
			' DosyaNo stays 0 until FreeFile assigns it, so the text file is closed only if it was
			' opened.
			If DosyaNo > 0 Then FileClose(DosyaNo)
			Beep()
			MsgBox(ex.Message, MsgBoxStyle.OkOnly, "! HATA !")
		End Try

	End Sub

	Private Sub frmCLPrint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If KLTDY = True Then
			Label4.Text = "SKORLOTO.TXT dosyasına yazılacak."
		Else
			Label4.Text = "Liste yazıcıya gönderilecek..."
		End If

		SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)

		' The stop box defaults to the last record.
		Text2.Text = SonKayit
	End Sub
	Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim linesPerPage As Single = 0
		Dim yPos As Single = 0
		Dim leftMargin As Single
		Dim topMargin As Single
		Dim line As String
		Dim printFont As Font

		leftMargin = e.MarginBounds.Left
		topMargin = e.MarginBounds.Top
		line = Nothing
		printFont = New System.Drawing.Font("Microsoft Sans Serif", 11)

		' This is the number of line slots inside the margins; a height of 900 with 18-unit lines
		' gives 50.
		linesPerPage = e.MarginBounds.Height / printFont.GetHeight(e.Graphics)

		' Page 1 has a title in slot 0 and the dated header in slot 2, with rows starting at slot
		' 4; later pages put the header in slot 0 and rows start at slot 2.
		If sayfa = 1 Then
			line = "< SKORLOTO 2005.NET Kombinatör >"
			yPos = topMargin
			e.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
			line = "6/49 Kombinasyon Listesi [ " & Date.Now.ToShortDateString() & " ]" & "  Sayfa 1"
			yPos = topMargin + (2 * printFont.GetHeight(e.Graphics))
			count = 4
		Else
			line = "6/49 Kombinasyon Listesi [ " & Date.Now.ToShortDateString() & " ]" & "  Sayfa " & sayfa
			yPos = topMargin
			count = 2
		End If

		e.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)

		While count < linesPerPage

			line = CombinationLineStr(KayitNo)

			yPos = topMargin + (count * printFont.GetHeight(e.Graphics))

			e.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
			count += 1

			' After the stop record, one blank slot is skipped, the total line is drawn and the
			' job ends.
			If KayitNo < PrintStopNum Then
				KayitNo += 1
			Else
				count += 1
				line = "< Toplam " & 1 + PrintStopNum - PrintStartNum & " kolon. >"
				yPos = topMargin + (count * printFont.GetHeight(e.Graphics))
				e.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat)
				e.HasMorePages = False
				printFont.Dispose()
				Exit Sub
			End If
		End While

		' The page filled up before the stop record was reached, so another page is requested;
		' KayitNo already points at the next record.
		e.HasMorePages = True
		sayfa += 1
		printFont.Dispose()
	End Sub
	''' <summary>
	''' Builds one printed row for record C, padded like the text file but with wider spacing and no
	''' commas; it reads through DosyaNo, so the record file must be open.
	''' </summary>
	Private Function CombinationLineStr(ByVal C As Integer) As String
		StrKayitNo = C
		Q = LenPSN - Len(StrKayitNo)

		If Q > 0 Then
			For Q = 1 To Q
				StrKayitNo = "0" + StrKayitNo
			Next Q
		End If

		FileGet(DosyaNo, Kolon, C)

		CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
		StrSayi(0) = CSUM
		If Len(StrSayi(0)) < 3 Then
			StrSayi(0) = "0" & StrSayi(0)
		End If

		StrSayi(1) = Kolon.Sayi1
		StrSayi(2) = Kolon.Sayi2
		StrSayi(3) = Kolon.Sayi3
		StrSayi(4) = Kolon.Sayi4
		StrSayi(5) = Kolon.Sayi5
		StrSayi(6) = Kolon.Sayi6

		For Q = 1 To 6
			If Len(StrSayi(Q)) < 2 Then
				StrSayi(Q) = "0" & StrSayi(Q)
			End If

		Next Q

		CombinationLineStr = "Kolon " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   [ " & StrSayi(0) & " ]"
	End Function
End Class
