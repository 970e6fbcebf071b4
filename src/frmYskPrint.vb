''' <summary>
''' Lists the fixed-length records of SKORLOTO.YSK, each holding six numbers, either to the printer
''' or to the text file SKORLOTO.TXT, depending on which option button is checked. Command1_Click
''' (also reached by F1) opens the record file and counts its records. It then either calls
''' WriteYskList or starts PrintDocument1, whose PrintPage handler draws one page per call. Both
''' outputs show a record as its zero-padded number, its six two-digit values and their sum.
''' Command1_Click sets the record count, the pad width and the open file number in shared state
''' before output begins, and the record file stays open until output ends.
''' </summary>
Friend Class frmYskPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Record currently being printed. It is kept across PrintPage calls so each page continues
    ''' where the previous one stopped, and WriteYskList also uses it as its loop counter.
    ''' </summary>
    Dim KayitNo As Integer
    Dim SonKayit As Integer
    ''' <summary>
    ''' Q is a shared scratch counter, reused as a loop variable in several methods. LenPSN is the
    ''' digit count of SonKayit, used as the pad width for record numbers.
    ''' </summary>
    Dim CSUM As Short, LenPSN As Short, Q As Short

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Kombinasyonların Kayıtlısı.

        Beep()
        If Option1.Checked Then
            If MsgBox("Yasak Kombinasyonlar Listesi'ni SKORLOTO.TXT dosyasına yazdırmak istiyormusunuz ?", _
														MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") _
															<> MsgBoxResult.Yes Then Exit Sub
            ' KLTDY picks the output path below: True writes the text file and False prints.
            KLTDY = True
        Else
            If MsgBox("Yasak Kombinasyonlar Listesi'ni printere bastırmak istiyormusunuz ?", _
														MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") _
															<> MsgBoxResult.Yes Then Exit Sub
            KLTDY = False
        End If

        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
        ' The byte length divided by the record length gives the record count. The Double result
        ' is converted implicitly to Integer.
        SonKayit = FileLen("SKORLOTO.YSK") / Len(Kolon)

        If KLTDY Then
            ' The text-file path skips the print setup and jumps to L0, which closes the record
            ' file.
            Call WriteYskList() : GoTo L0
        End If
        ' Installed only after the text-file branch, so only print errors reach L1.
        On Error GoTo L1
        Text = " Yazmaya hazırlanıyor..."

        ' If the dialog is cancelled, control goes to L0 and nothing is printed.
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Else : GoTo L0
        End If

        Text = " Yazıcıya gönderiliyor..."
        LenPSN = Len(CStr(SonKayit))
        ' Resets the shared cursor before Print, which raises PrintPage repeatedly until
        ' HasMorePages is False.
        KayitNo = 1 : count = 0 : sayfa = 1
        PrintDocument1.Print()
L0:
        FileClose(DosyaNo)
        Text = " Yasak Kombinasyonlar"
        Exit Sub
' Shows the message, then Resume Next continues with the statement after the one that failed.
L1:
        Beep()
        MsgBox("Printer hazır değil !", _
            MsgBoxStyle.OkOnly, "! HATA !")
        Resume Next
    End Sub
    ''' <summary>
    ''' Line slot on the current page where the next text goes, counted in font heights from the top
    ''' margin.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' Page number, starting at 1. It controls the extra title line and the number shown in each
    ''' header.
    ''' </summary>
    Dim sayfa As Integer


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim YCoordinate As Single = 0
        Dim LeftMargin As Single = e.MarginBounds.Left
        Dim TopMargin As Single = e.MarginBounds.Top
        Dim Satir As String = Nothing

        ' Create font.
        Dim printFont = New Font("Microsoft Sans Serif", 11)

        ' Calculate the number of lines per page.
        Dim linesPerPage As Single = e.MarginBounds.Height / _
           printFont.GetHeight(e.Graphics)

        ' Page 1 uses slot 0 for the title and slot 2 for the header, so records start at slot 4.
        ' Later pages put the header at slot 0 and start records at slot 2.
        If sayfa = 1 Then
            Satir = "< SKORLOTO 2005.NET Kombinatör >"
            YCoordinate = TopMargin
            ' Draw text to the printer.
            e.Graphics.DrawString(Satir, printFont, _
            System.Drawing.Brushes.Black, LeftMargin, YCoordinate, _
            New StringFormat())
            Satir = "Yasak Kombinasyonlar Listesi [ " & DateTime.Now.ToShortDateString & " ]  Sayfa 1"
            YCoordinate = TopMargin + (2 * printFont.GetHeight(e.Graphics))
            count = 4
        Else
            Satir = "Yasak Kombinasyonlar Listesi [ " & DateTime.Now.ToShortDateString & " ]  Sayfa " & sayfa
            YCoordinate = TopMargin
            count = 2
        End If
        e.Graphics.DrawString(Satir, printFont, _
             System.Drawing.Brushes.Black, LeftMargin, YCoordinate, _
             New StringFormat())

        ' Example: an 900-unit margin height with an 18-unit font gives 50 lines, so page 1 holds
        ' records in slots 4–49 (46 records) and later pages hold slots 2–49 (48 records).
        Do While count < linesPerPage
            Satir = CombinationLineStr(KayitNo)
            YCoordinate = TopMargin + (count * printFont.GetHeight(e.Graphics))
            ' Draw text to the printer.
            e.Graphics.DrawString(Satir, printFont, _
            System.Drawing.Brushes.Black, LeftMargin, YCoordinate, _
            New StringFormat())
            count += 1

            ' After the last record, count is bumped once more so one blank slot separates the
            ' records from the total line. Then printing stops.
            If KayitNo < SonKayit Then
                KayitNo += 1
            Else
                count += 1
                Satir = "< Toplam " & SonKayit & " kolon. >"
                YCoordinate = TopMargin + (count * printFont.GetHeight(e.Graphics))

                e.Graphics.DrawString(Satir, printFont, _
                 System.Drawing.Brushes.Black, LeftMargin, YCoordinate, _
                 New StringFormat())

                ' After the last line, signal that all the pages are printed.
                e.HasMorePages = False
                printFont.Dispose()
                Exit Sub
            End If
        Loop

        ' After print page, signal that the process should continue and the PrintPage event should be raised again.
        e.HasMorePages = True
        sayfa += 1
        printFont.Dispose()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Pencereyi kapat..
		Close()
	End Sub

    Private Sub frmYskPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Only KeyCode is tested below.
        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        'ESC....................
        If KeyCode = System.Windows.Forms.Keys.Escape Then 'ESC
            Close()
        ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then 'F1
            ' F1 runs the same list/print routine as clicking the button.
            Call Command1_Click(Command1, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then 'F10
            Beep()
			MsgBox("F1= Yaz/Bas" & Chr(13) & Chr(13) & "ESC= Kapat", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
        End If

    End Sub

    Private Sub frmYskPrint_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Beep()

    End Sub

    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' Keeps the button caption matched to the mode: "Yaz" writes the file and "Bas" prints.
		If eventSender.Checked Then
            Me.Command1.Text = "Yaz"
		End If
	End Sub

	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
            Me.Command1.Text = "Bas"
		End If
	End Sub
    Private StrKayitNo As String
    Private StrSayi(6) As String
    Private txtDocument As String

    ''' <summary>
    ''' Writes SKORLOTO.TXT one character at a time with FilePut at explicit 1-based positions,
    ''' reading records from the file that Command1_Click opened. Start holds the number of
    ''' characters already written, so each block goes at Start+1.
    ''' </summary>
    Private Sub WriteYskList()
        Dim Karakter As Char
        Dim TxtDosyaNo As Short = 0
        Try
        ' Deletes any existing file first, because binary writes by position would leave old
        ' trailing content in place.
        If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
        LenPSN = Len(CStr(SonKayit))
        TxtDosyaNo = FreeFile()
        FileOpen(TxtDosyaNo, "SKORLOTO.TXT", OpenMode.Binary, , , 1)

        txtDocument = "< SKORLOTO 2005 Kombinatör >" + Chr(13) + Chr(10) + "Yasak Kombinasyonlar Listesi [ " & DateTime.Now & " ]" + _
            Chr(13) + Chr(10) + Chr(13) + Chr(10)


        Q = Len(txtDocument)
        Dim sonByte As Integer
        Dim Start As Integer = Q

        Text = " Dosyaya yazılıyor..."

        ' The upper bound is evaluated once, before Q changes, so the loop covers the whole header
        ' length.
        For Q = 1 To Q
            Karakter = Mid$(txtDocument, Q, 1)
            FilePut(TxtDosyaNo, Karakter, Q)
            Text = " BYTE= " & Q
        Next Q

        For KayitNo = 1 To SonKayit

            StrKayitNo = KayitNo

            ' Left-pads with zeros to the width of the last record number. Example: SonKayit 1234
            ' and KayitNo 7 give Q=3, so the number becomes "0007".
            Q = LenPSN - Len(StrKayitNo)
            If Q > 0 Then
                For Q = 1 To Q
                    StrKayitNo = "0" + StrKayitNo
                Next Q
            End If

            FileGet(DosyaNo, Kolon, KayitNo)

            ' Sum of the six values. If it is shorter than three digits, one zero is prepended (21
            ' becomes "021").
            CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6

            StrSayi(0) = CSUM
            If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" + StrSayi(0)
            StrSayi(1) = Kolon.Sayi1
            StrSayi(2) = Kolon.Sayi2
            StrSayi(3) = Kolon.Sayi3
            StrSayi(4) = Kolon.Sayi4
            StrSayi(5) = Kolon.Sayi5
            StrSayi(6) = Kolon.Sayi6
            For Q = 1 To 6
                If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" + StrSayi(Q)
            Next Q


            ' Example line: "Kolon 0007 - 03, 11, 17, 25, 32, 40  [128]".
            txtDocument = "Kolon " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & _
                "  [" & StrSayi(0) & "]" + Chr(13) + Chr(10)

            For sonByte = 1 + Start To Start + Len(txtDocument)
                Karakter = Mid$(txtDocument, sonByte - Start, 1)
                FilePut(TxtDosyaNo, Karakter, sonByte)
            Next sonByte
            Text = " BYTE= " & sonByte

            ' Advances the write position so the next record follows this one directly.
            Start = Start + Len(txtDocument)

        Next KayitNo

        txtDocument = Chr(13) + Chr(10) & "< Toplam " & SonKayit & " kolon. >" + Chr(13) + Chr(10)

        For sonByte = 1 + Start To Start + Len(txtDocument)
            Karakter = Mid$(txtDocument, sonByte - Start, 1)
            FilePut(TxtDosyaNo, Karakter, sonByte)
            Text = " BYTE= " & sonByte
        Next sonByte

        FileClose(TxtDosyaNo)
        Text = " Yasak Kombinasyonlar"

        ' KayitNo is reused here to hold the final file size for the message.
        KayitNo = FileLen("SKORLOTO.TXT")
        Beep()
        MsgBox(Str(KayitNo) + " byte " + Chr(34) + "SKORLOTO.TXT" + Chr(34) + " dosyasına yazıldı.", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
        Catch ex As Exception
            ' Closes the text file only if it was opened. The record file is closed by the caller
            ' at L0.
            If TxtDosyaNo > 0 Then FileClose(TxtDosyaNo)
            Beep()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "! HATA !")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the printed line for record C, with the same padding as WriteYskList but wider
    ''' spacing. It relies on DosyaNo being open and on LenPSN being set by Command1_Click.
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
        If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" + StrSayi(0)
        StrSayi(1) = Kolon.Sayi1
        StrSayi(2) = Kolon.Sayi2
        StrSayi(3) = Kolon.Sayi3
        StrSayi(4) = Kolon.Sayi4
        StrSayi(5) = Kolon.Sayi5
        StrSayi(6) = Kolon.Sayi6
        For Q = 1 To 6
            If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" + StrSayi(Q)
        Next Q

        CombinationLineStr = "Kolon " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   [ " & StrSayi(0) & " ]"

    End Function
End Class
