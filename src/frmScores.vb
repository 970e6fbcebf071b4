' Shows the six numbers of a stored result and scores a file of Kolon records against them. Load
' reads the last .RES record into SN, and the first Activated event copies SN into the six Text2
' boxes. The paging keys move ResultNo and call ShowResult, which loads a different record the
' same way. Tara (Command1 or F1) validates the boxes back into SN. ShowScores then writes each
' .OKL record's hit count into its Referans field and lists the records with three or more hits in
' Text1, highest count first.
Option Strict Off
Option Explicit On
Friend Class frmScores
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' KayitNo is the .OKL record cursor used by ShowScores; Load resets it to 0.
    ''' </summary>
    Dim KayitNo As Integer
    ''' <summary>
    ''' X and Y are shared scratch values: ShowScores reuses X as box index, number index and phase
    ''' counter, and Y as box value and per-record hit count.
    ''' </summary>
    Dim X, Y As Short
    ''' <summary>
    ''' SN holds the current six numbers in slots 0 to 5; the Text2 boxes are filled from it and
    ''' validated into it.
    ''' </summary>
    Dim SN(5) As Short
    Dim SonKayit As Integer
    Dim YeniDosyaNo As Short
    Dim YeniKayitNo As Integer
    Dim ResDosyaNo As Short
    ''' <summary>
    ''' ReSonKayit is the .RES record count and the target of the End key; ResultNo is the 1-based
    ''' record shown, or 0 when Load found no results.
    ''' </summary>
    Dim ReSonKayit As Short
    Dim ResultNo As Short
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' Text1 is cleared here because ShowScores only appends to it.
		Text1.Text = ""
		Call Beep()
        Call ShowScores()
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
        Me.Close()
		
	End Sub
	
	Private Sub frmScores_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The Static flag fills the boxes only on the first activation, so returning to the form
        ' does not overwrite numbers the user typed.
        Static Gosterildi As Boolean
        If Gosterildi Then Exit Sub
        Gosterildi = True
		Text2(0).Text = CStr(SN(0))
		Text2(1).Text = CStr(SN(1))
		Text2(2).Text = CStr(SN(2))
		Text2(3).Text = CStr(SN(3))
		Text2(4).Text = CStr(SN(4))
		Text2(5).Text = CStr(SN(5))
        ' ResultNo is below 1 only when Load found no usable .RES file, so the boxes show zeros
        ' and the user is prompted to type a column.
        If ResultNo < 1 Then
            Text1.Text = "İsabet değerlendirmesini almak istediğiniz kolonu girin ve 'Tara' butonuna tıklayın yada 'F1' tuşuna basarak, taramayı başlatın."
            Call Text2(0).Focus()
        End If
	End Sub
	
	Private Sub frmScores_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000

		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape 'ESC TUŞU
				Me.Close()
			Case System.Windows.Forms.Keys.Next 'PAGEDOWN TUŞU
				' ShowResult clamps ResultNo into 1..ReSonKayit, so paging past either end lands
				' on the first or last record.
				ResultNo = ResultNo + 1
				Call ShowResult()
			Case System.Windows.Forms.Keys.Prior 'PAGEUP TUŞU
				ResultNo = ResultNo - 1
				Call ShowResult()
			Case System.Windows.Forms.Keys.Home 'HOME TUŞU
				ResultNo = 1
				Call ShowResult()
			Case System.Windows.Forms.Keys.End 'END TUŞU
				ResultNo = ReSonKayit
				Call ShowResult()
			Case System.Windows.Forms.Keys.F1 'F1 TUŞU
				Call Command1_Click(Command1, New System.EventArgs())
			Case System.Windows.Forms.Keys.F10 'F10 TUŞU
				Call Beep()
                MsgBox("FONKSİYON TUŞLARI:" & Chr(13) & Chr(13) & "F1= Tara (İkramiye İsabet Edenleri Bul)" & Chr(13) & Chr(13) & "F10= Yardım (Fonksiyon Tuşları)" & Chr(13) & Chr(13) & "HOME = İlk Kayıt" & Chr(13) & "PAGEUP = Önceki Kayıt" & Chr(13) & "PAGEDOWN = Sonraki Kayıt" & Chr(13) & "END = Son Kayıt" & Chr(13) & Chr(13) & "ESC= Kapat (Geri Dön)", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör © Jane Roe - 2005")
		End Select
		
	End Sub
	
	Private Sub frmScores_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Without the .RES file, SN keeps its zeros and ResultNo 0 triggers the prompt in
        ' Activated.
        If Dir("SKORLOTO.RES", FileAttribute.Normal) = "SKORLOTO.RES" Then
            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
            ' Record count is file length over record length. With 16-byte records, a 96-byte
            ' file holds 6, and record 6 is the latest result.
            ResultNo = FileLen("SKORLOTO.RES") / Len(Kolon)
            If ResultNo < 1 Then FileClose(DosyaNo) : Exit Sub
            KayitNo = 0
            ' The record numbered by the record count is the last one in the file.
            FileGet((DosyaNo), Kolon, ResultNo)
            SN(0) = Kolon.Sayi1
            SN(1) = Kolon.Sayi2
            SN(2) = Kolon.Sayi3
            SN(3) = Kolon.Sayi4
            SN(4) = Kolon.Sayi5
            SN(5) = Kolon.Sayi6
            FileClose(DosyaNo)
            ReSonKayit = ResultNo
        Else
            ResultNo = 0
        End If

	End Sub
	
	Private Sub ShowScores()
        ' Isabet first holds the best hit count, then counts the rows in each group.
        Dim Isabet As Short
        Dim i As Short

        ' Each box must hold 1 to 49 and differ from the earlier boxes. SN(0) to SN(X-1) already
        ' hold this pass's values, so the inner loop checks against them. A failure leaves those
        ' earlier slots updated and focuses the bad box.
        For X = 0 To 5
            Y = Val(Text2.Item(X).Text)
            If Y < 1 Or Y > 49 Then Call Beep() : MsgBox(Str(X + 1) & ". hücredeki top numarası GEÇERSİZ !... Düzeltin...", MsgBoxStyle.Exclamation, "! HATA !") : Call Text2(X).Focus() : Exit Sub
            For i = 0 To X - 1
                If SN(i) = Y Then Call Beep() : MsgBox(Str(X + 1) & ". hücredeki top numarası TEKRARLANIYOR !... Düzeltin...", MsgBoxStyle.Exclamation, "! HATA !") : Call Text2(X).Focus() : Exit Sub
            Next i
            SN(X) = Y
        Next X
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
        ' An empty .OKL file ends the scan with no message and Text1 left blank.
        SonKayit = FileLen("SKORLOTO.OKL") / Len(Kolon)
        If SonKayit < 1 Then FileClose(DosyaNo) : Exit Sub
        r = 0
        ' Phase 1 stores each record's hit count in Referans, so the later phases can filter by
        ' count without recounting.
        For KayitNo = 1 To SonKayit
            Y = 0
            FileGet((DosyaNo), Kolon, KayitNo)
            ' ElseIf counts each result number at most once per record, so Y ends as the count of
            ' shared numbers, 0 to 6. Example: SN 1,2,3,4,5,6 against 3,5,9,12,20,40 gives Y = 2.
            For X = 0 To 5
                If SN(X) = Kolon.Sayi1 Then
                    Y = Y + 1
                ElseIf SN(X) = Kolon.Sayi2 Then
                    Y = Y + 1
                ElseIf SN(X) = Kolon.Sayi3 Then
                    Y = Y + 1
                ElseIf SN(X) = Kolon.Sayi4 Then
                    Y = Y + 1
                ElseIf SN(X) = Kolon.Sayi5 Then
                    Y = Y + 1
                ElseIf SN(X) = Kolon.Sayi6 Then
                    Y = Y + 1
                End If
            Next X
            If Y > Isabet Then Isabet = Y
            Kolon.Referans = Y
            FilePut((DosyaNo), Kolon, KayitNo)
            Me.Text = "Faz 1 - Kolon= " & KayitNo
        Next KayitNo

        ' A best record with fewer than three hits means nothing is listed.
        If Isabet < 3 Then
            Text1.Text = Chr(13) & Chr(10) & " Hiç bir kolona ikramiye isabet etmedi..."
        Else
            On Error GoTo L1
            X = 2
            ' Each hit level gets one pass over all records, from the best count down to 3. With a
            ' best of 5, passes run for 5, 4 and 3 as phases 2, 3 and 4. Isabet is reused as the
            ' count found at level n, so the header is written only before that level's first
            ' match.
            For n = Isabet To 3 Step -1
                Isabet = 0
                For KayitNo = 1 To SonKayit
                    Me.Text = "Faz " & CStr(X) & " - Kolon= " & KayitNo
                    FileGet((DosyaNo), Kolon, KayitNo)
                    If Kolon.Referans = n Then
                        If Isabet = 0 Then
                            Text1.Text &= Chr(13) & Chr(10) & CStr(n) & " Tutturulan Kolonlar:" & Chr(13) & Chr(10) & " Kolon " & KayitNo & " :    " & Kolon.Sayi1 & " , " & Kolon.Sayi2 & " , " & Kolon.Sayi3 & " , " & Kolon.Sayi4 & " , " & Kolon.Sayi5 & " , " & Kolon.Sayi6 & Chr(13) & Chr(10)
                        Else
                            Text1.Text &= " Kolon " & KayitNo & " :    " & Kolon.Sayi1 & " , " & Kolon.Sayi2 & " , " & Kolon.Sayi3 & " , " & Kolon.Sayi4 & " , " & Kolon.Sayi5 & " , " & Kolon.Sayi6 & Chr(13) & Chr(10)
                        End If
                        Isabet = Isabet + 1
                    End If
                Next KayitNo
                X = X + 1
                ' r totals the listed records across all levels and is also shown by the error
                ' handler.
                r = r + Isabet
            Next n
            Text1.Text = Text1.Text & Chr(13) & Chr(10) & r & " kolona ikramiye isabet etti..."
        End If
' Both the normal path and the error handler close the .OKL file here.
L0:
        FileClose(DosyaNo)

        Me.Text = " İSABET LİSTESİ"
        Text1.Focus()
        Exit Sub
' Any run-time error during the listing passes lands here; the message shows the r reached so far,
' and Resume L0 leaves the handler.
L1:
        Call Beep() : MsgBox("İsabet listesi aşırı büyük olduğundan, hata oluştu !" & Chr(13) & Chr(10) & "[ İsabet Sayısı: " & r & " veya daha çok... ]", MsgBoxStyle.Exclamation, "! HATA !")
        Resume L0

	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' Enter moves focus to the Tara button.
		If KeyAscii = 13 Then Command1.Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
		
	End Sub
	
	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _Text2_0.KeyPress, _Text2_1.KeyPress, _Text2_2.KeyPress, _Text2_3.KeyPress, _Text2_4.KeyPress, _Text2_5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = Text2.GetIndex(eventSender)
		
		' Enter normalizes the box through Val, so "07" becomes "7" and non-numeric text becomes
		' "0". It then moves focus to the next box, or from the sixth box to the Tara button.
		If KeyAscii = 13 Then
			Text2(Index).Text = CStr(Val(Text2(Index).Text))
			If Index < 5 Then
				Text2(Index + 1).Focus()
			Else
				Command1.Focus()
			End If
		End If
		
	End Sub

    Private Sub ShowResult()

        Call Beep()
        If Dir("SKORLOTO.RES", FileAttribute.Normal) = "SKORLOTO.RES" Then
            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
            ' Unlike Load, this refreshes ReSonKayit on every call, so records added since the
            ' form opened become reachable.
            ReSonKayit = FileLen("SKORLOTO.RES") / Len(Kolon)
            If ReSonKayit < 1 Then FileClose(DosyaNo) : Exit Sub
            ' With 6 records, PageDown from 6 gives 7, which is set back to 6; PageUp from 1 gives
            ' 0, which becomes 1.
            If ResultNo > ReSonKayit Then ResultNo = ReSonKayit Else If ResultNo = 0 Then ResultNo = 1
            FileGet((DosyaNo), Kolon, ResultNo)
            SN(0) = Kolon.Sayi1
            SN(1) = Kolon.Sayi2
            SN(2) = Kolon.Sayi3
            SN(3) = Kolon.Sayi4
            SN(4) = Kolon.Sayi5
            SN(5) = Kolon.Sayi6
            For X = 0 To 5
                Text2(X).Text = CStr(SN(X))
            Next
            Frame1.Text = "SONUÇ= " & CStr(ResultNo)
            FileClose(DosyaNo)
        End If

    End Sub
	
End Class
