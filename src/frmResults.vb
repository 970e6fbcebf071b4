' Lets the user browse, enter, edit and delete 6/49 draw results, each stored as a fixed-length
' random-access record in the .RES file with six numbers and an encoded draw date in Referans.
' Every operation opens the file with FreeFile and FileOpen, reads or writes through the
' module-level Kolon record, and closes it again. Bitis is recomputed as file length divided by
' record length, and RecordNo marks the record on screen while List1 mirrors the file row by row.
' The same records feed a .LST copy, an append to .YSK, a text listing, printed pages and a rule
' test that briefly overwrites Referans in the file.
Imports sl2005k.Main

Friend Class frmResults
	Inherits System.Windows.Forms.Form
    
    ''' <summary>
    ''' Current 1-based record; Bitis + 1 marks a new entry not yet written, and 0 follows
    ''' DeleteAllResults so SaveRecord refuses until F1 sets a real number again.
    ''' </summary>
    Dim RecordNo As Short
    ''' <summary>
    ''' Yil, Ay and Gun hold the year, month and day decoded from or encoded into Kolon.Referans;
    ''' LenPSN is the digit count of Bitis used to zero-pad record numbers; M is the record cursor
    ''' PrintPage advances between pages and is also reused as a counter in WriteToTxtFile and
    ''' ResultsTesting.
    ''' </summary>
    Dim CSUM As Short, Yil, Ay, Gun As Integer, LenPSN, Q, M As Short
    ''' <summary>
    ''' count is the line slot on the page being printed and sayfa the page number; both persist
    ''' between PrintPage calls and are reset by PrintResults.
    ''' </summary>
    Dim count, sayfa As Integer
    ''' <summary>
    ''' Three-character cells for the list box, a space plus a two-digit number, so the columns line
    ''' up.
    ''' </summary>
    Dim T1, T2, T3, T4, T5, T6 As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(3)
	Dim StrKayitNo As String
	''' <summary>
	''' StrSayi(0) holds the three-digit sum and StrSayi(1) to StrSayi(6) the two-digit numbers of
	''' the record being formatted.
	''' </summary>
	Dim StrSayi(6) As String
	''' <summary>
	''' Next byte position in the test report; it carries over between the calls
	''' WriteResultEvaluationTxt gets for items 0 to 11 and is reset only by item 0.
	''' </summary>
	Dim LL As Integer
    ''' <summary>
    ''' TxtDosyaNo is the report file number kept open across those calls; SM(1) to SM(6) hold the
    ''' current result sorted ascending for ResultsTesting, with SM(0) unused.
    ''' </summary>
    Dim TxtDosyaNo, SM(6) As Short
	''' <summary>
	''' Loop counters shared by WriteResultEvaluationTxt and ResultsTesting, so a call to
	''' ResultsTesting changes their values for the caller.
	''' </summary>
	Dim x, y, z As Short
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		RecordNo = 1
		ShowRecord()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Stepping below 1 is left to ShowRecord, which clamps RecordNo back to 1 and returns
		' without reloading the boxes.
		RecordNo = RecordNo - 1
		ShowRecord()
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Stepping past Bitis is clamped by ShowRecord to the last record, again without
		' reloading.
		RecordNo = RecordNo + 1
		ShowRecord()
	End Sub

	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		RecordNo = Bitis
		ShowRecord()
	End Sub

	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		AddNewRecord()
	End Sub

	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		SaveRecord()
	End Sub

	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		DeleteRecord()
	End Sub
	
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
		ShowRepetitions()
	End Sub

	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
		Me.Close()
	End Sub
	
	Private Sub frmResults_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		Select Case KeyCode

	Case System.Windows.Forms.Keys.Escape
	Me.Close()
	' PageDown, PageUp, Home and End run the same handlers as the navigation buttons, so keyboard
	' and mouse paths share one behaviour.
	Case System.Windows.Forms.Keys.PageDown
	Command3_Click(Command3, New System.EventArgs())
	Case System.Windows.Forms.Keys.PageUp
	Command2_Click(Command2, New System.EventArgs())
	Case System.Windows.Forms.Keys.Home
	Command1_Click(Command1, New System.EventArgs())
	Case System.Windows.Forms.Keys.End
	Command4_Click(Command4, New System.EventArgs())
	Case System.Windows.Forms.Keys.F1
	AddNewRecord()
	Case System.Windows.Forms.Keys.F2
	SaveRecord()
	Case System.Windows.Forms.Keys.F3
	DeleteRecord()
	Case System.Windows.Forms.Keys.F4
	DeleteAllResults()
	Case System.Windows.Forms.Keys.F5
	ShowRepetitions()
	Case System.Windows.Forms.Keys.F6
	SaveAsCombLst()
	Case System.Windows.Forms.Keys.F7
	AddToProhibited6s()
	Case System.Windows.Forms.Keys.F8
    ' The text export and printing only run when the file holds at least one record.
    If Bitis > 0 Then WriteToTxtFile()
	Case System.Windows.Forms.Keys.F9
    If Bitis > 0 Then PrintResults()
	Case System.Windows.Forms.Keys.F10
	FunctionKeys()
	Case System.Windows.Forms.Keys.F11
	AboutResults()
    Case System.Windows.Forms.Keys.F12
        Beep()
        If MsgBox("Sonuçların 10 adet filtreye uygunluğunu test etmek istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
            ' The .RES file stays open across all twelve calls because each test reads and
            ' rewrites its records through ResFileNo.
            ResFileNo = FreeFile()
            FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
            ' Item 0 creates the report and writes its header, items 1 to 10 run one rule each,
            ' and 11 falls into Case Else, which writes the total and closes the report; the order
            ' matters because LL and TxtDosyaNo carry over from call to call.
            For Q = 0 To 11
                Call WriteResultEvaluationTxt(Q)
            Next
            FileClose(ResFileNo)
        End If

	End Select
	End Sub

	' Other windows' statistics set Baslama and Bitis to their own file's count, so they are read
	' back from the .RES file each time this window comes to the front.
	Private Sub frmResults_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Baslama = 1
		Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
	End Sub

	Private Sub frmResults_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' Day, month and year choices; TarihKoy also accepts a typed year from 2003 to 2010.
		For Q = 1 To 31
			Combo1.Items.Add(CStr(Q))
		Next Q
		
		For Q = 1 To 12
			Combo2.Items.Add(CStr(Q))
		Next Q
		
		For Q = 2005 To 2010
			Combo3.Items.Add(CStr(Q))
		Next Q
		
		' Opening in Random mode creates an empty .RES file when none exists, so the FileLen call
		' below finds the file on the first run.
		ResFileNo = FreeFile()
		FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
		
		Baslama = 1
		Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
		
		If Bitis > 0 Then
			' UpdateListBox reads through ResFileNo, so it must run before the file is closed; it
			' also leaves RecordNo at Bitis + 1, hence the reset to 1 afterwards.
			Call UpdateListBox()
		End If
		
		FileClose(ResFileNo)
		RecordNo = 1
		ShowRecord()
	End Sub

    ''' <summary>
    ''' Loads record RecordNo into the six boxes and the date combos. Out-of-range requests are
    ''' clamped and return without touching the screen: above Bitis it moves to the last record,
    ''' below 1 or on an empty file it moves to 1, so the next press shows a valid record.
    ''' </summary>
    Private Sub ShowRecord()
        If RecordNo > Bitis Then
            RecordNo = Bitis
            Exit Sub
        End If
        If (RecordNo < 1) Or (Bitis = 0) Then
            RecordNo = 1
            Exit Sub
        End If
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        If RecordNo <= Bitis Then
            FileGet(ResFileNo, Kolon, RecordNo)
            Text1(0).Text = CStr(Kolon.Sayi1)
            Text1(1).Text = CStr(Kolon.Sayi2)
            Text1(2).Text = CStr(Kolon.Sayi3)
            Text1(3).Text = CStr(Kolon.Sayi4)
            Text1(4).Text = CStr(Kolon.Sayi5)
            Text1(5).Text = CStr(Kolon.Sayi6)
            ' TarihAl decodes the Referans of the record just read into the three combos.
            Call TarihAl()
            Me.Text = " 6/49 Sonuçları...  Kolon= " & RecordNo
        End If
        FileClose(ResFileNo)
    End Sub
	
    ''' <summary>
    ''' Validates the six boxes, sorts them, attaches the date and writes record RecordNo; when
    ''' RecordNo is Bitis + 1, as AddNewRecord leaves it, the FilePut lands one past the end and
    ''' appends a new record.
    ''' </summary>
    Private Sub SaveRecord()
        Dim E, H, Gecici As Short
        Dim FF() As Short
        Beep()
        ' RecordNo is 0 only after DeleteAllResults; saving then waits until AddNewRecord gives a
        ' real record number.
        If RecordNo = 0 Then
            Text1(0).Focus()
            Exit Sub
        End If
        ReDim FF(5)
        ' Every value must be 1 to 49; Val turns empty or non-numeric text into 0, which is
        ' rejected here with the cell number in the message.
        For E = 0 To 5
            FF(E) = Val(Text1(E).Text)
            If (FF(E) < 1) Or (FF(E) > 49) Then
                MsgBox("Kolon GEÇERSİZ değer nedeniyle kayıtlanamadı. Hücre: " & E + 1 & " ( " & FF(E) & " ) !", MsgBoxStyle.Exclamation, "! HATA !")
                Text1(E).Focus()
                Exit Sub
            End If
        Next E
        ' Checks all 15 pairs; the message and focus point at the later cell of the first
        ' duplicate found.
        For E = 0 To 4
            For H = E + 1 To 5
                If FF(H) = FF(E) Then
                    MsgBox("Kolon TOP TEKRARI nedeniyle kayıtlanamadı. Top: " & FF(H) & "  Hücre: " & H + 1 & " !", MsgBoxStyle.Exclamation, "! HATA !")
                    Text1(H).Focus()
                    Exit Sub
                End If
            Next H
        Next E
        ' Bubble sort with six passes over the five adjacent pairs, more than six values need, so
        ' 30, 5, 12, 49, 1, 7 is stored and shown as 1, 5, 7, 12, 30, 49.
        For E = 1 To 6
            For H = 0 To 5 - 1
                If FF(H) > FF(H + 1) Then
                    Gecici = FF(H)
                    FF(H) = FF(H + 1)
                    FF(H + 1) = Gecici
                End If
            Next H
        Next E
        Text1(0).Text = CStr(FF(0))
        Text1(1).Text = CStr(FF(1))
        Text1(2).Text = CStr(FF(2))
        Text1(3).Text = CStr(FF(3))
        Text1(4).Text = CStr(FF(4))
        Text1(5).Text = CStr(FF(5))
        Kolon.Sayi1 = FF(0)
        Kolon.Sayi2 = FF(1)
        Kolon.Sayi3 = FF(2)
        Kolon.Sayi4 = FF(3)
        Kolon.Sayi5 = FF(4)
        Kolon.Sayi6 = FF(5)
        ' TarihKoy sets Kolon.Referans from the combos before the write, so the date travels in
        ' the same record as the numbers.
        Call TarihKoy()
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        FilePut(ResFileNo, Kolon, RecordNo)
        FileClose(ResFileNo)
        ' The file is reopened because UpdateListBox reads through ResFileNo and Bitis may have
        ' grown by one after an append.
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        ' E keeps RecordNo because UpdateListBox uses RecordNo as its loop counter and leaves it
        ' at Bitis + 1.
        E = RecordNo
        List1.Items.Clear()
        Call UpdateListBox()
        FileClose(ResFileNo)
        RecordNo = E
        Me.Text = "Kayıtlandı...  Kayıt No= " & RecordNo
    End Sub

    ''' <summary>
    ''' Removes record RecordNo by copying every other record, in order, to a scratch .YRS file,
    ''' keeping the old .RES as .ORS, and copying the scratch file over .RES, so each later record
    ''' moves up by one.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim YrsDosyaNo As Short
        Beep()
        If RecordNo < 1 Then
            Text1(0).Focus()
            Exit Sub
        End If
        ' A new unsaved entry (RecordNo = Bitis + 1) lands here, so F3 or Delete on it simply
        ' returns to the last saved record without asking.
        If RecordNo > Bitis Then
            RecordNo = Bitis
            ShowRecord()
            Exit Sub
        End If
        If MsgBox(CStr(RecordNo) & " numaralı kolonu silmek istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        Dim SiraNo, YN As Short
        SiraNo = RecordNo
        ' The scratch file is removed first so it holds no records from an earlier run beyond the
        ' new count.
        If Dir$("SKORLOTO.YRS") = "SKORLOTO.YRS" Then Kill("SKORLOTO.YRS")
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        YrsDosyaNo = FreeFile()
        FileOpen(YrsDosyaNo, "SKORLOTO.YRS", OpenMode.Random, , , Len(Kolon))
        ' After the first loop YN ends at RecordNo, the slot the next kept record takes; deleting
        ' record 3 of 5 copies 1 and 2 in place, then 4 and 5 into slots 3 and 4.
        If RecordNo > 1 Then
            For YN = 1 To RecordNo - 1
                FileGet(ResFileNo, Kolon, YN)
                FilePut(YrsDosyaNo, Kolon, YN)
            Next YN
        Else
            ' Deleting record 1: the following records start at slot 1.
            YN = 1
        End If
        If RecordNo < Bitis Then
            ' RecordNo is reused as the loop variable here; SiraNo keeps the deleted position for
            ' after the rewrite.
            For RecordNo = RecordNo + 1 To Bitis
                FileGet(ResFileNo, Kolon, RecordNo)
                FilePut(YrsDosyaNo, Kolon, YN)
                YN = YN + 1
            Next RecordNo
        End If
        FileClose(ResFileNo)
        FileClose(YrsDosyaNo)
        ' The previous contents survive as .ORS, the same backup DeleteAllResults makes.
        FileCopy("SKORLOTO.RES", "SKORLOTO.ORS")
        FileCopy("SKORLOTO.YRS", "SKORLOTO.RES")
        Kill("SKORLOTO.YRS")
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        Text1(0).Text = ""
        Text1(1).Text = ""
        Text1(2).Text = ""
        Text1(3).Text = ""
        Text1(4).Text = ""
        Text1(5).Text = ""
        List1.Items.Clear()
        Call UpdateListBox()
        FileClose(ResFileNo)
        ' Restores the deleted position so the record that moved into it is shown; when the last
        ' record was deleted the line below clamps it to the new last one.
        RecordNo = SiraNo
        Beep()
        MsgBox("Kolon " & RecordNo & " SİLİNDİ...", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
        If RecordNo > Bitis Then RecordNo = Bitis
        Call ShowRecord()
    End Sub
	
    ''' <summary>
    ''' Adds one List1 row per record in file order, so row index + 1 equals the record number; it
    ''' does not clear the list, so callers clear it first, and ResFileNo must already be open. 3,
    ''' 11, 19, 27, 35, 44 becomes " 03, 11, 19, 27, 35, 44   [ 139 ]". RecordNo is the loop counter
    ''' and ends at Bitis + 1.
    ''' </summary>
    Private Sub UpdateListBox()
        For RecordNo = 1 To Bitis
            FileGet(ResFileNo, Kolon, RecordNo)
            CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
            If Kolon.Sayi1 < 10 Then
                T1.Value = " 0" & CStr(Kolon.Sayi1)
            Else
                T1.Value = " " & CStr(Kolon.Sayi1)
            End If
            If Kolon.Sayi2 < 10 Then
                T2.Value = " 0" & CStr(Kolon.Sayi2)
            Else
                T2.Value = " " & CStr(Kolon.Sayi2)
            End If
            If Kolon.Sayi3 < 10 Then
                T3.Value = " 0" & CStr(Kolon.Sayi3)
            Else
                T3.Value = " " & CStr(Kolon.Sayi3)
            End If
            If Kolon.Sayi4 < 10 Then
                T4.Value = " 0" & CStr(Kolon.Sayi4)
            Else
                T4.Value = " " & CStr(Kolon.Sayi4)
            End If
            If Kolon.Sayi5 < 10 Then
                T5.Value = " 0" & CStr(Kolon.Sayi5)
            Else
                T5.Value = " " & CStr(Kolon.Sayi5)
            End If
            If Kolon.Sayi6 < 10 Then
                T6.Value = " 0" & CStr(Kolon.Sayi6)
            Else
                T6.Value = " " & CStr(Kolon.Sayi6)
            End If
            ' Saved results sum to at least 21 (1 + 2 + ... + 6), so a single leading zero is
            ' enough to give every sum three digits.
            If CSUM > 99 Then
                List1.Items.Add(T1.Value & "," & T2.Value & "," & T3.Value & "," & T4.Value & "," & T5.Value & "," & T6.Value & "   [ " & CSUM & " ]")
            Else
                List1.Items.Add(T1.Value & "," & T2.Value & "," & T3.Value & "," & T4.Value & "," & T5.Value & "," & T6.Value & "   [ 0" & CSUM & " ]")
            End If
        Next RecordNo
    End Sub

    Private Sub ShowRepetitions()

        ' No window is opened when the file holds no results.
        If Bitis < 1 Then Exit Sub
        RTYPE = 0
        frmRep.Show()
    End Sub

    Private Sub DeleteAllResults()
        Beep()
        If MsgBox("Sonuçlar ('SKORLOTO.RES') dosyasını silmek istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
            ' The current results are kept as .ORS before the file is deleted.
            FileCopy("SKORLOTO.RES", "SKORLOTO.ORS")
            Kill("SKORLOTO.RES")
            ' Opening and closing at once recreates an empty .RES so later FileLen and FileOpen
            ' calls find the file.
            ResFileNo = FreeFile()
            FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
            FileClose(ResFileNo)
            Bitis = 0
            ' RecordNo 0 makes SaveRecord refuse until F1 starts a new record.
            RecordNo = 0
            List1.Items.Clear()
            Text1(0).Text = ""
            Text1(1).Text = ""
            Text1(2).Text = ""
            Text1(3).Text = ""
            Text1(4).Text = ""
            Text1(5).Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Decodes Kolon.Referans, stored as 1000 × year + 50 × month + day, into the three combos:
    ''' 2005165 gives year 2005, month Int(165 / 50) = 3 and day 165 - 150 = 15. The bounds 2003051
    ''' and 2010631 are the codes of 1/1/2003 and 31/12/2010; any value outside them leaves all
    ''' three combos at 0.
    ''' </summary>
    Private Sub TarihAl()
        ' Zeros first, so any early exit leaves the combos showing no date.
        Combo1.Text = "0"
        Combo2.Text = "0"
        Combo3.Text = "0"
        If Kolon.Referans < 2003051 Or Kolon.Referans > 2010631 Then Exit Sub
        Yil = Int(Kolon.Referans / 1000)
        If Yil > 2002 And Yil < 2011 Then
            ' Days never exceed 31, below the step of 50, so integer division by 50 separates the
            ' month from the day.
            Ay = Int((Kolon.Referans - 1000 * Yil) / 50)
            If Ay > 0 And Ay < 13 Then
                Gun = Int(Kolon.Referans - (1000 * Yil + 50 * Ay))
                If Gun > 0 And Gun < 32 Then
                    Combo1.Text = Gun
                    Combo2.Text = Ay
                    Combo3.Text = Yil
                End If
            End If
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Encodes the combos into Kolon.Referans as 1000 × year + 50 × month + day, so 15, 3, 2005
    ''' becomes 2005165. When day, month or year is out of range it stores 417, below TarihAl's
    ''' lower bound so no date is shown later, and zeros only the first offending combo.
    ''' </summary>
    Private Sub TarihKoy()
        Gun = Val(Combo1.Text)
        If Gun < 1 Or Gun > 31 Then
            Kolon.Referans = 417
            Combo1.Text = "0"
            Exit Sub
        End If
        Ay = Val(Combo2.Text)
        If Ay < 1 Or Ay > 12 Then
            Kolon.Referans = 417
            Combo2.Text = "0"
            Exit Sub
        End If
        Yil = Val(Combo3.Text)
        If Yil > 2002 And Yil < 2011 Then
            Kolon.Referans = 1000 * Yil + 50 * Ay + Gun
        Else
            Kolon.Referans = 417
            Combo3.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Enter walks through the six cells and from the last one to Command6, the save button; Escape
    ''' calls ShowRecord, which reloads the stored record and discards the edits. The other five
    ''' cell handlers follow the same pattern.
    ''' </summary>
    Private Sub _Text1_0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_0.KeyPress
        If e.KeyChar = ChrW(13) Then
            _Text1_1.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub
    Private Sub _Text1_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_1.KeyPress
        If e.KeyChar = ChrW(13) Then
            _Text1_2.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub
    Private Sub _Text1_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_2.KeyPress
        If e.KeyChar = ChrW(13) Then
            _Text1_3.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub
    Private Sub _Text1_3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_3.KeyPress
        If e.KeyChar = ChrW(13) Then
            _Text1_4.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub
    Private Sub _Text1_4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_4.KeyPress
        If e.KeyChar = ChrW(13) Then
            _Text1_5.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub
    Private Sub _Text1_5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text1_5.KeyPress
        If e.KeyChar = ChrW(13) Then
            Command6.Focus()
        ElseIf e.KeyChar = ChrW(27) Then
            Call ShowRecord()
        End If
    End Sub

    Private Sub List1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List1.Click
		
		' Rows were added in record order, so index 0 is record 1; with no selection the index is
		' -1, giving 0, which ShowRecord clamps to 1.
		RecordNo = List1.SelectedIndex + 1
		ShowRecord()
	End Sub

    Private Sub List1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles List1.KeyDown
        If e.KeyCode = Keys.Delete Then
            DeleteRecord()
        End If
    End Sub

    ''' <summary>
    ''' Copies every .RES record into a fresh .LST file with the same record length, after keeping
    ''' any existing .LST as .OLD. It needs at least two results; with one or none it returns
    ''' without asking.
    ''' </summary>
    Private Sub SaveAsCombLst()

        Beep()
        If Bitis > 1 Then
            If MsgBox("Sonuç Listesi içeren 'SKORLOTO.RES' dosyasını Kombinasyon Listesi içeren 'SKORLOTO.LST' olarak kayıtlamak istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        If Dir$("SKORLOTO.LST") = "SKORLOTO.LST" Then
            FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
            Kill("SKORLOTO.LST")
        End If
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        ' r advances together with n, so each record keeps its position in the new file.
        r = 0
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
        For n = 1 To Bitis
            FileGet(ResFileNo, Kolon, n)
            r = r + 1
            FilePut(DosyaNo, Kolon, r)
        Next n
        FileClose(DosyaNo)
        FileClose(ResFileNo)
        Beep()
        MsgBox("SKORLOTO.RES dosyası SKORLOTO.LST olarak kayıtlandı ...", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET Kombinatör")
    End Sub

    ''' <summary>
    ''' Appends every .RES record after the records already in .YSK: with 10 records there and 4
    ''' results, the results go to slots 11 to 14. Like SaveAsCombLst it needs at least two results.
    ''' </summary>
    Private Sub AddToProhibited6s()

        Beep()
        If Bitis > 1 Then
            If MsgBox("Sonuçları Yasak Kombinasyonlar Listesi'ne eklemek istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
        Dim i As Integer
        ' Existing record count in .YSK, derived from its byte length the same way as Bitis.
        Dim Ysk6 As Integer = FileLen("SKORLOTO.YSK") / (Len(Kolon))
        For i = 1 To Bitis
            FileGet(ResFileNo, Kolon, i)
            FilePut(DosyaNo, Kolon, Ysk6 + i)
        Next i
        FileClose(DosyaNo)
        FileClose(ResFileNo)
        Beep()
        MsgBox(Bitis & " kombinasyon Yasak Kombinasyonlar dosyası SKORLOTO.YSK'ye eklendi ...", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")
    End Sub

    ''' <summary>
    ''' Prepares an empty entry at Bitis + 1 without touching the file; nothing is written until
    ''' SaveRecord, and DeleteRecord on it just returns to the last record.
    ''' </summary>
    Private Sub AddNewRecord()
        Beep()
        ' RecordNo is a Short, so record numbers cannot go past Short.MaxValue.
        If Bitis >= Short.MaxValue Then
            MsgBox("32767 sonuç kolonu var... Yeni bir kolon ekleyemezsiniz !", MsgBoxStyle.Exclamation, "! HATA !")
        Else
            Combo1.Text = "0"
            Combo2.Text = "0"
            Combo3.Text = "0"
            RecordNo = Bitis + 1
            Me.Text = "Yeni Kolon...   Kayıt No= " & RecordNo
            Text1(0).Text = ""
            Text1(1).Text = ""
            Text1(2).Text = ""
            Text1(3).Text = ""
            Text1(4).Text = ""
            Text1(5).Text = ""
            Text1(0).Focus()
        End If
    End Sub

    ''' <summary>
    ''' Writes a text listing of all results to .TXT: a header, one line per record with zero-padded
    ''' record number, numbers, three-digit sum and the draw date when it decodes, then the total.
    ''' The file is opened in Binary mode and filled one character at a time at explicit positions,
    ''' Toplam counting the characters already written. Any exception closes every open file and
    ''' shows its message.
    ''' </summary>
    Private Sub WriteToTxtFile()
        Beep()
        If Bitis < 1 Then Exit Sub
        If MsgBox("Sonuç Listesi'ni SKORLOTO.TXT dosyasına yazdırmak istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005.NET Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        Try
        ' The old report is deleted first; Binary mode does not truncate, so a shorter new text
        ' would otherwise leave old characters at the end.
        If Dir$("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)
        ' Width for record numbers: 150 results gives 3, so record 7 is written as 007.
        LenPSN = Len(CStr(Bitis))
        Dim Yazi As String = "< SKORLOTO 2005.NET Kombinatör >" & ChrW(13) & ChrW(10) & "SAYISAL LOTO Sonuçları [ " & Date.Now & " ]" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10)
        ' Local file number, separate from the TxtDosyaNo field used by the test report.
        Dim TxtDosyaNo As Short = FreeFile()
        FileOpen(TxtDosyaNo, "SKORLOTO.TXT", OpenMode.Binary, , , 1)
        Q = Len(Yazi)
        Dim T, Toplam As Integer
        Dim A As Char
        Toplam = Q
        Me.Text = " Dosyaya yazılıyor..."
        ' The end value is taken once when the loop starts, so it covers every header character
        ' even though Q is also the counter.
        For Q = 1 To Q
            A = Mid(Yazi, Q, 1)
            FilePut(TxtDosyaNo, A, Q)
            Me.Text = " BYTE= " & Q
        Next Q
        For M = 1 To Bitis
            StrKayitNo = "" & M
            Q = LenPSN - Len(StrKayitNo)
            If Q > 0 Then
                ' Prepends one zero per missing digit; the end value was fixed before Q was reused
                ' as the counter.
                For Q = 1 To Q
                    StrKayitNo = "0" & StrKayitNo
                Next Q
            End If
            FileGet(ResFileNo, Kolon, M)
            CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
            StrSayi(0) = "" & CSUM
            ' Saved results sum to 21 or more, so one zero pads the sum to three digits.
            If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
            StrSayi(1) = "" & Kolon.Sayi1
            StrSayi(2) = "" & Kolon.Sayi2
            StrSayi(3) = "" & Kolon.Sayi3
            StrSayi(4) = "" & Kolon.Sayi4
            StrSayi(5) = "" & Kolon.Sayi5
            StrSayi(6) = "" & Kolon.Sayi6
            For Q = 1 To 6
                If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
            Next
            ' Same decoding as TarihAl; Yil = 0 marks a record without a valid date, whose line
            ' then omits the date.
            If Kolon.Referans < 2003051 Or Kolon.Referans > 2010631 Then
                Yil = 0
            Else
                Yil = Int(Kolon.Referans / 1000)
                If Yil > 2002 And Yil < 2011 Then
                    Ay = Int((Kolon.Referans - 1000 * Yil) / 50)
                    If Ay > 0 And Ay < 13 Then
                        Gun = Int(Kolon.Referans - (1000 * Yil + 50 * Ay))
                        If Gun < 1 Or Gun > 31 Then Yil = 0
                    Else
                        Yil = 0
                    End If
                Else
                    Yil = 0
                End If
            End If
            If Yil > 0 Then
                Yazi = "Sonuç " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]  Çekiliş Tarihi: " & Gun & "/" & Ay & "/" & Yil & ChrW(13) & ChrW(10)
            Else
                Yazi = "Sonuç " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]" & ChrW(13) & ChrW(10)
            End If
            ' Positions continue after Toplam, so each line follows the previous one: a
            ' 60-character line after 100 characters fills positions 101 to 160.
            For T = Toplam + 1 To Toplam + Len(Yazi)
                A = Mid(Yazi, T - Toplam, 1)
                FilePut(TxtDosyaNo, A, T)
            Next T
            Me.Text = " BYTE= " & T
            Toplam = Toplam + Len(Yazi)
        Next M
        Yazi = ChrW(13) & ChrW(10) & "< Toplam " & Bitis & " sonuç. >" & ChrW(13) & ChrW(10)
        For T = Toplam + 1 To Toplam + Len(Yazi)
            A = Mid(Yazi, T - Toplam, 1)
            FilePut(TxtDosyaNo, A, T)
            Me.Text = " BYTE= " & T
        Next T
        FileClose(TxtDosyaNo)
        FileClose(ResFileNo)
        Me.Text = " 6/49 Sonuçları...  Kolon= " & RecordNo
        T = FileLen("SKORLOTO.TXT")
        Beep()
        MsgBox(T & " byte ""SKORLOTO.TXT"" dosyasına yazıldı.", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET Kombinatör")
        Catch ex As Exception
            ' FileClose with no arguments closes every file the program has open, including .RES
            ' and .TXT.
            FileClose()
            Me.Text = " 6/49 Sonuçları...  Kolon= " & RecordNo
            Beep()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "! HATA !")
        End Try
    End Sub

    Private Sub YeniSonuçEkleF1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YeniToolStripMenuItem.Click
        Call AddNewRecord()
    End Sub

    Private Sub F11ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F11ToolStripMenuItem.Click
        Call AboutResults()
    End Sub

    Private Sub FunctionKeys()
        Beep()
        MsgBox("F1 = Yeni bir Sonuç Ekle" & ChrW(13) & "F2 = Aktif Kolonu Kayıtla" & ChrW(13) & "F3 = Aktif Kolonu Sil" & ChrW(13) & "F4 = Tüm Sonuçları/Kolonları Sil" & ChrW(13) & "F5 = Çıkan Kolonları (Tekrar Sayılarını) Göster" & ChrW(13) & "F6 = Sonuçları Kombinasyon Listesi olarak kayıtla" & ChrW(13) & "F7 = Sonuçları Yasak Altılılar Listesi'ne ekle" & ChrW(13) & "F8 = Sonuçları SKORLOTO.TXT dosyasına yazdır" & ChrW(13) & "F9 = Sonuçları yazıcıya gönder." & ChrW(13) & ChrW(13) & "F10 = Komut Yardımı" & ChrW(13) & ChrW(13) & "F11 = Sonuçlar Açıklaması" & ChrW(13) & ChrW(13) & "HOME = İlk Kayıt" & ChrW(13) & "PAGEUP = Önceki Kayıt" & ChrW(13) & "PAGEDOWN = Sonraki Kayıt" & ChrW(13) & "END = Son Kayıt" & ChrW(13) & ChrW(13) & "ESC = Kapat" & ChrW(13) & ChrW(13) & "NOT: Yeni bir kayıtı iptal etmek için, 'Sil' butonuna yada 'F3' tuşuna basın...", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör   © Kemal Demir")
    End Sub

    Private Sub AboutResults()
        Beep()
        MsgBox("Sonuçlar oynanacak haftadan önceki Sayısal Loto çekilişlerinde çıkmış olan sonuçlardır. Programa bu formdan girilir. Sonuç girişi istenilen eski çekilişten başlatılabilir. Sonuçlar çekiliş sırasına göre girilmelidir. İlk girilen sonucu program 1. sonuç veya 1. hafta kabul eder. Bu şekilde isimlendirme SKORLOTO KOMBİNATÖR programı kullanıcısını şaşırtmamalıdır; birinci hafta daima kayıtlanmış ilk sonuç, sonuncu hafta daima kayıtlanmış son sonuçtur. En az 3 aylık sonuçların tarihleriyle birlikte girilmesinde fayda vardır. Çünkü, SKORLOTO KOMBİNATÖR programı istatistik, değerlendirme ve (benzerlik) elemelerini girilen sonuçlara göre yapacaktır.", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör [ SONUÇLAR ]")
    End Sub

    Private Sub KayitlaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KayitlaToolStripMenuItem.Click
        Call SaveRecord()
    End Sub

    Private Sub SilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SilToolStripMenuItem.Click
        Call DeleteRecord()
    End Sub

    Private Sub DosyaSilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DosyaSilToolStripMenuItem.Click
        Call DeleteAllResults()
    End Sub

    Private Sub TekrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TekrarToolStripMenuItem.Click
        Call ShowRepetitions()
    End Sub

    Private Sub LstYapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstYapToolStripMenuItem.Click
        Call SaveAsCombLst()
    End Sub

    Private Sub Ysk6EkleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ysk6EkleToolStripMenuItem.Click
        Call AddToProhibited6s()
    End Sub

    Private Sub TXTyapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTyapToolStripMenuItem.Click
        Call WriteToTxtFile()
    End Sub

    Private Sub F10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F10ToolStripMenuItem.Click
        Call FunctionKeys()
    End Sub

    ''' <summary>
    ''' Builds the printed line for record C in the same format as WriteToTxtFile, without the line
    ''' break. It reads through ResFileNo and pads with LenPSN, so both must already be set, as
    ''' PrintResults does; it also overwrites Kolon and the shared Q, CSUM, Yil, Ay and Gun.
    ''' </summary>
    Private Function CombinationLineStr(ByVal C As Short) As String
        StrKayitNo = CStr(C)
        Q = LenPSN - Len(StrKayitNo)
        If Q > 0 Then
            For Q = 1 To Q
                StrKayitNo = "0" & StrKayitNo
            Next Q
        End If
        FileGet(ResFileNo, Kolon, C)
        CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
        StrSayi(0) = "" & CSUM
        If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
        StrSayi(1) = "" & Kolon.Sayi1
        StrSayi(2) = "" & Kolon.Sayi2
        StrSayi(3) = "" & Kolon.Sayi3
        StrSayi(4) = "" & Kolon.Sayi4
        StrSayi(5) = "" & Kolon.Sayi5
        StrSayi(6) = "" & Kolon.Sayi6
        For Q = 1 To 6
            If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
        Next
        If Kolon.Referans < 2003051 Or Kolon.Referans > 2010631 Then
            Yil = 0
        Else
            Yil = Int(Kolon.Referans / 1000)
            If Yil > 2002 And Yil < 2011 Then
                Ay = Int((Kolon.Referans - 1000 * Yil) / 50)
                If Ay > 0 And Ay < 13 Then
                    Gun = Int(Kolon.Referans - (1000 * Yil + 50 * Ay))
                    If Gun < 1 Or Gun > 31 Then Yil = 0
                Else
                    Yil = 0
                End If
            Else
                Yil = 0
            End If
        End If
        If Yil > 0 Then
            Return "Sonuç " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]  Çekiliş Tarihi: " & Gun & "/" & Ay & "/" & Yil
        Else
            Return "Sonuç " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]"
        End If
    End Function

    ''' <summary>
    ''' Draws one page per call, continuing from record M. Page 1 has a title line and a header two
    ''' lines down, so results start at line slot 4; later pages put the header at the top and start
    ''' at slot 2. After record Bitis it skips a line, draws the total and sets HasMorePages False;
    ''' if the page fills first it sets HasMorePages True and advances sayfa for the next call.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As System.Drawing.Font
        Dim LeftMargin As Single = 0
        Dim TopMargin As Single = 0
        Dim LineCount As Single = 0
        LeftMargin = e.MarginBounds.Left
        TopMargin = e.MarginBounds.Top
        Dim s As String = Nothing
        f = New System.Drawing.Font("Microsoft Sans Serif", 11)
        ' Number of font-height lines that fit the margin area; a 900-unit tall area with an
        ' 18-unit line gives 50 slots.
        LineCount = e.MarginBounds.Height / f.GetHeight(e.Graphics)
        Dim YP As Single = 0
        If sayfa = 1 Then
            s = "< SKORLOTO 2005.NET Kombinatör >"
            YP = TopMargin
            e.Graphics.DrawString(s, f, System.Drawing.Brushes.Black, LeftMargin, YP, New System.Drawing.StringFormat())
            s = "SAYISAL LOTO Sonuçları [ " & DateTime.Now.ToShortDateString & " ]  Sayfa 1"
            YP = TopMargin + 2 * (f.GetHeight(e.Graphics))
            count = 4
        Else
            s = "SAYISAL LOTO Sonuçları [ " & DateTime.Now.ToShortDateString & " ]  Sayfa " & sayfa
            YP = TopMargin
            count = 2
        End If
        e.Graphics.DrawString(s, f, System.Drawing.Brushes.Black, LeftMargin, YP, New System.Drawing.StringFormat())
        Do While count < LineCount
            s = CombinationLineStr(M)
            YP = TopMargin + (count * f.GetHeight(e.Graphics))
            e.Graphics.DrawString(s, f, System.Drawing.Brushes.Black, LeftMargin, YP, New System.Drawing.StringFormat())
            count = count + 1
            If M < Bitis Then
                M = M + 1
            Else
                ' The extra increment leaves a blank line before the total.
                count = count + 1
                s = "< Toplam " & Bitis & " sonuç. >"
                YP = TopMargin + (count * f.GetHeight(e.Graphics))
                e.Graphics.DrawString(s, f, System.Drawing.Brushes.Black, LeftMargin, YP, New System.Drawing.StringFormat())
                e.HasMorePages = False
                f.Dispose()
                Exit Sub
            End If
        Loop
        e.HasMorePages = True
        sayfa = sayfa + 1
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Opens .RES, asks for a printer and prints through PrintDocument1; PrintPage pulls records
    ''' through ResFileNo, so the file is closed only after Print returns. M, count and sayfa are
    ''' reset here because PrintPage carries them from page to page. An error shows a message and
    ''' resumes at the next statement, so the closing steps still run.
    ''' </summary>
    Private Sub PrintResults()
        Beep()
        If MsgBox("Sonuç Listesi'ni printere bastırmak istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        ResFileNo = FreeFile()
        FileOpen(ResFileNo, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
        Bitis = FileLen("SKORLOTO.RES") / Len(Kolon)

        On Error GoTo PrinterOFF

        Me.Text = " Yazmaya hazırlanıyor..."
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        Else
            ' Cancelling the dialog skips printing but still closes the file.
            GoTo Canceled
        End If
        Me.Text = " Yazıcıya gönderiliyor..."
        LenPSN = Len(CStr(Bitis))
        M = 1
        count = 0
        sayfa = 1
        PrintDocument1.Print()
Canceled:
        FileClose(ResFileNo)
        Me.Text = " 6/49 Sonuçları...  Kolon= " & RecordNo
        On Error GoTo 0
        Exit Sub

PrinterOFF:
        Beep()
        MsgBox("Printer hazır değil !", MsgBoxStyle.OkOnly, "! HATA !")
        Resume Next

    End Sub

    Private Sub YazdirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YazdirToolStripMenuItem.Click
        If Bitis > 0 Then Call PrintResults()
    End Sub

    ''' <summary>
    ''' Runs one step of the rule report chosen by TestItem, with ResFileNo already open on .RES.
    ''' Item 0 creates .TXT and writes the header; items 1 to 10 each test results Baslama to Bitis
    ''' in three phases; any other item writes the total and closes the report. Phase 1 writes each
    ''' test outcome into Referans, phase 2 lists the results whose outcome is 0 and restores their
    ''' dates, phase 3 writes the share that failed.
    ''' </summary>
    Private Sub WriteResultEvaluationTxt(ByVal TestItem As Short)
        Dim A As Char
        Dim Yazi As String
        Dim D As Short
        ' Each record's draw date, kept while the test outcome stands in its place.
        Dim Tarih(Bitis) As Integer
        Select Case TestItem
            Case 0
                ' LL restarts at 0 so the first character lands at position 1.
                LL = 0
                If Dir$("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
                TxtDosyaNo = FreeFile()
                FileOpen(TxtDosyaNo, "SKORLOTO.TXT", OpenMode.Binary, , , 1)
                Yazi = "SKORLOTO 2005.NET Kombinatör" & ChrW(13) & ChrW(10) & "<Sonuçların Kaos Filtreleriyle Uygunluğu>  [" & Date.Now.ToShortDateString & " ]" & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10)
                For y = 1 To Len(Yazi)
                    A = Mid(Yazi, y, 1)
                    LL = LL + 1
                    FilePut(TxtDosyaNo, A, LL)
                Next y
                Me.Text = "TEST 0"
                Exit Sub
            Case 1
                Yazi = "* 17'den küçük en az 1, 25'den büyük en az 1 sayı koşulu:" & ChrW(13) & ChrW(10)
            Case 2
                Yazi = "* 3 top 1'er veya 2'şer farkla sıralı olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 3
                Yazi = "* 3 ikilinin veya 4 topun sayı farkı aynı olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 4
                Yazi = "* 3 topta 2'ye katlama olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 5
                Yazi = "* 3 topta 3'e katlama olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 6
                Yazi = "* Son rakamların tamamı 4'den büyük yada 5'den küçük olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 7
                Yazi = "* Onluk gurupların sayısı 3'den az olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case 8
                Yazi = "* Her bir onluk guruptan en çok 3 top olabilir koşulu:" & ChrW(13) & ChrW(10)
            Case 9
                Yazi = "* 5'den az sayı farklı en az 2 ve 10'lu sayı farklı en az 1 ikili koşulu:" & ChrW(13) & ChrW(10)
            Case 10
                Yazi = "* 6 tek sayı veya 6 çift sayı olamaz koşulu:" & ChrW(13) & ChrW(10)
            Case Else
                ' Count of tested results: Baslama 1 and Bitis 40 gives 40.
                Yazi = ChrW(13) & ChrW(10) & "<Toplam " & (1 + Bitis - Baslama) & " sonuç (" & Baslama & "-" & Bitis & ") test edildi.>" & ChrW(13) & ChrW(10)
                For y = 1 To Len(Yazi)
                    A = Mid(Yazi, y, 1)
                    LL = LL + 1
                    FilePut(TxtDosyaNo, A, LL)
                Next y
                FileClose(TxtDosyaNo)
                Beep()
                MsgBox(LL & " byte 'SKORLOTO.TXT' dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör")
                Me.Text = " 6/49 Sonuçları...  Kolon= " & RecordNo
                Exit Sub
        End Select
        Me.Text = "TEST " & TestItem & "  Faz= 1"
        For D = Baslama To Bitis
            FileGet(ResFileNo, Kolon, D)
            SM(1) = Kolon.Sayi1
            SM(2) = Kolon.Sayi2
            SM(3) = Kolon.Sayi3
            SM(4) = Kolon.Sayi4
            SM(5) = Kolon.Sayi5
            SM(6) = Kolon.Sayi6
            ' Sorted ascending because ResultsTesting assumes SM(1) is the smallest number and
            ' SM(6) the largest.
            For x = 1 To 6
                For y = 1 To 5
                    If SM(y) > SM(y + 1) Then
                        z = SM(y)
                        SM(y) = SM(y + 1)
                        SM(y + 1) = z
                    End If
                Next y
            Next x
            ' Overwrites Referans in SKORLOTO.RES with the test outcome, 0 when the rule fails and
            ' TestItem when it passes, and stores the six numbers back in ascending order. Phase 2
            ' reads this value back from the file and puts the draw date back.
            Tarih(D) = Kolon.Referans
            Kolon.Referans = ResultsTesting(TestItem)
            Kolon.Sayi1 = SM(1)
            Kolon.Sayi2 = SM(2)
            Kolon.Sayi3 = SM(3)
            Kolon.Sayi4 = SM(4)
            Kolon.Sayi5 = SM(5)
            Kolon.Sayi6 = SM(6)
            FilePut(ResFileNo, Kolon, D)
        Next D
        ' The rule title is written after phase 1, so the failing results listed in phase 2 appear
        ' under it.
        For y = 1 To Len(Yazi)
            A = Mid(Yazi, y, 1)
            LL = LL + 1
            FilePut(TxtDosyaNo, A, LL)
        Next y
        Me.Text = "TEST " & TestItem & "  Faz= 2"
        ' Width for padding record numbers in the list, 3 when Bitis is 150.
        n = Len(CStr(Bitis))
        r = 0
        For D = Baslama To Bitis
            FileGet(ResFileNo, Kolon, D)
            ' Nothing equals 0 for a numeric field, so this picks the results the rule rejected.
            If Kolon.Referans = Nothing Then
                Yazi = CStr(D)
                z = Len(Yazi)
                If z < n Then
                    For z = z + 1 To n
                        Yazi = "0" & Yazi
                    Next z
                End If
                Yazi = "    Sonuç " & Yazi
                If Kolon.Sayi1 < 10 Then
                    Yazi = Yazi & "-  0" & Kolon.Sayi1 & ", "
                Else
                    Yazi = Yazi & "-  " & Kolon.Sayi1 & ", "
                End If
                If Kolon.Sayi2 < 10 Then
                    Yazi = Yazi & "0" & Kolon.Sayi2 & ", "
                Else
                    Yazi = Yazi & Kolon.Sayi2 & ", "
                End If
                If Kolon.Sayi3 < 10 Then
                    Yazi = Yazi & "0" & Kolon.Sayi3 & ", "
                Else
                    Yazi = Yazi & Kolon.Sayi3 & ", "
                End If
                If Kolon.Sayi4 < 10 Then
                    Yazi = Yazi & "0" & Kolon.Sayi4 & ", "
                Else
                    Yazi = Yazi & Kolon.Sayi4 & ", "
                End If
                If Kolon.Sayi5 < 10 Then
                    Yazi = Yazi & "0" & Kolon.Sayi5 & ", "
                Else
                    Yazi = Yazi & Kolon.Sayi5 & ", "
                End If
                If Kolon.Sayi6 < 10 Then
                    Yazi = Yazi & "0" & Kolon.Sayi6
                Else
                    Yazi = Yazi & Kolon.Sayi6
                End If
                Yazi = Yazi & ChrW(13) & ChrW(10)
                For y = 1 To Len(Yazi)
                    A = Mid(Yazi, y, 1)
                    LL = LL + 1
                    FilePut(TxtDosyaNo, A, LL)
                Next y
                r = r + 1
            End If
            Kolon.Referans = Tarih(D)
            FilePut(ResFileNo, Kolon, D)
        Next D
        Me.Text = "TEST " & TestItem & "  Faz= 3"
        If r > 0 Then
            ' Failing share truncated to a tenth of a percent: 7 failures among 30 results gives
            ' Int(233.33) = 233, shown as about 23.3.
            Yazi = "    Koşula Uymayan= % " & ((Int(1000 * r / (1 + Bitis - Baslama))) / 1000 * 100) & ChrW(13) & ChrW(10)
        Else
            Yazi = "    Koşula Uymayan= YOK" & ChrW(13) & ChrW(10)
        End If
        For y = 1 To Len(Yazi)
            A = Mid(Yazi, y, 1)
            LL = LL + 1
            FilePut(TxtDosyaNo, A, LL)
        Next y
    End Sub

    ''' <summary>
    ''' Checks the sorted numbers in SM(1) to SM(6) against rule TestItem, returning TestItem when
    ''' the result passes and 0 when it fails; an item outside 1 to 10 gets the default 0. It uses
    ''' the shared x, y, z and M as counters.
    ''' </summary>
    Private Function ResultsTesting(ByVal TestItem As Short) As Short
        Dim KriterR, KriterT, D As Short
        Dim GurupSayisi(4) As Short
        Dim TAF(15) As Short
        Dim YBK(4) As Short
        Select Case TestItem
            Case 1
                ' Passes only when the smallest number is 17 or less and the largest 26 or more: 3
                ' ... 30 passes, 18 ... 40 fails.
                If SM(6) < 26 Or SM(1) > 17 Then Return 0
                Return TestItem
            Case 2
                ' For steps of 1 and then 2, D walks from SM(x) + M to SM(x) + 2M; a second hit
                ' means three numbers in a run with that step, such as 4, 5, 6 or 7, 9, 11, which
                ' fails.
                For M = 1 To 2
                    For x = 1 To 4
                        D = M
                        z = 0
                        For y = x + 1 To 6
                            If SM(y) = SM(x) + D Then
                                z = z + 1
                                If z > 1 Then Return 0
                                D = D + M
                            End If
                        Next y
                    Next x
                Next M
                Return TestItem
            Case 3
                ' For each gap from 1 to 16, counts pairs with that gap; a third pair fails, so 5,
                ' 10, 15, 20 fails on gap 5. Gaps above 16 are not counted.
                For D = 1 To 16
                    z = 0
                    For x = 1 To 5
                        For y = x + 1 To 6
                            If SM(y) - SM(x) = D Then
                                z = z + 1
                                If z > 2 Then Return 0
                            End If
                        Next y
                    Next x
                Next D
                Return TestItem
            Case 4
                ' Skipped when the smallest is 13 or more, since then x, 2x and 4x cannot all be
                ' 49 or less (13 × 4 = 52). Otherwise finding 2x and then 4x after some x fails,
                ' as in 3, 6, 12.
                If SM(1) < 13 Then
                    For x = 1 To 4
                        z = 0
                        D = 2
                        For y = x + 1 To 6
                            If SM(y) = D * SM(x) Then
                                z = z + 1
                                If z > 1 Then Return 0
                                D = 2 * D
                            End If
                        Next y
                    Next x
                End If
                Return TestItem
            Case 5
                ' Same pattern with factors 3 and 9; below 6 is needed because 6 × 9 = 54. 2, 6,
                ' 18 fails.
                If SM(1) < 6 Then
                    For x = 1 To 4
                        z = 0
                        D = 3
                        For y = x + 1 To 6
                            If SM(y) = D * SM(x) Then
                                z = z + 1
                                If z > 1 Then Return 0
                                D = 3 * D
                            End If
                        Next y
                    Next x
                End If
                Return TestItem
            Case 6
                ' y counts numbers whose last digit is 5 to 9, the tens being removed by
                ' subtraction so 37 gives 7; all six or none fails.
                y = 0
                For x = 1 To 6
                    If SM(x) < 10 Then
                        z = SM(x)
                    ElseIf SM(x) < 20 Then
                        z = SM(x) - 10
                    ElseIf SM(x) < 30 Then
                        z = SM(x) - 20
                    ElseIf SM(x) < 40 Then
                        z = SM(x) - 30
                    Else
                        z = SM(x) - 40
                    End If
                    If z > 4 Then y = y + 1
                Next x
                If (y = 6) Or (y = 0) Then
                    Return 0
                Else
                    Return TestItem
                End If
            Case 7
                ' Groups 1 to 9, 10 to 19, 20 to 29, 30 to 39 and everything above; fewer than
                ' three groups in use fails, as in 1, 2, 3, 11, 12, 13.
                For x = 1 To 6
                    If SM(x) > 0 And SM(x) < 10 Then
                        GurupSayisi(0) = GurupSayisi(0) + 1
                    ElseIf SM(x) >= 10 And SM(x) < 20 Then
                        GurupSayisi(1) = GurupSayisi(1) + 1
                    ElseIf SM(x) >= 20 And SM(x) < 30 Then
                        GurupSayisi(2) = GurupSayisi(2) + 1
                    ElseIf SM(x) >= 30 And SM(x) < 40 Then
                        GurupSayisi(3) = GurupSayisi(3) + 1
                    Else
                        GurupSayisi(4) = GurupSayisi(4) + 1
                    End If
                Next x
                y = 0
                For x = 0 To 4
                    If GurupSayisi(x) > 0 Then y = y + 1
                Next x
                If y < 3 Then
                    Return 0
                Else
                    Return TestItem
                End If
            Case 8
                ' Same groups; four or more numbers in one group fails, as in 1, 3, 5, 7, 20, 30.
                For x = 1 To 6
                    If SM(x) > 0 And SM(x) < 10 Then
                        YBK(0) = YBK(0) + 1
                    ElseIf SM(x) >= 10 And SM(x) < 20 Then
                        YBK(1) = YBK(1) + 1
                    ElseIf SM(x) >= 20 And SM(x) < 30 Then
                        YBK(2) = YBK(2) + 1
                    ElseIf SM(x) >= 30 And SM(x) < 40 Then
                        YBK(3) = YBK(3) + 1
                    Else
                        YBK(4) = YBK(4) + 1
                    End If
                Next x
                For x = 0 To 4
                    If YBK(x) > 3 Then Return 0
                Next x
                Return TestItem
            Case 9
                ' All 15 pairwise gaps, none negative because SM is sorted.
                TAF(1) = SM(2) - SM(1)
                TAF(2) = SM(3) - SM(1)
                TAF(3) = SM(4) - SM(1)
                TAF(4) = SM(5) - SM(1)
                TAF(5) = SM(6) - SM(1)
                TAF(6) = SM(3) - SM(2)
                TAF(7) = SM(4) - SM(2)
                TAF(8) = SM(5) - SM(2)
                TAF(9) = SM(6) - SM(2)
                TAF(10) = SM(4) - SM(3)
                TAF(11) = SM(5) - SM(3)
                TAF(12) = SM(6) - SM(3)
                TAF(13) = SM(5) - SM(4)
                TAF(14) = SM(6) - SM(4)
                TAF(15) = SM(6) - SM(5)
                KriterR = 0
                KriterT = 0
                ' KriterR counts gaps of 5 or less, KriterT gaps from 10 to 19; passing needs two
                ' small gaps and one in the teens, so 1, 3, 6, 20, 35, 49 passes with small gaps
                ' 2, 3 and 5 and teen gaps such as 14 and 17.
                For z = 1 To 15
                    If TAF(z) <= 5 Then KriterR = KriterR + 1
                    If TAF(z) > 9 And TAF(z) < 20 Then KriterT = KriterT + 1
                Next
                If KriterR < 2 Or KriterT = 0 Then Return 0
                Return TestItem
            Case 10
                z = 0
                ' z counts even numbers by matching each against 2, 4, ..., 48; all odd or all
                ' even fails.
                For x = 1 To 6
                    For y = 2 To 48 Step 2
                        If SM(x) = y Then
                            z = z + 1
                            Exit For
                        End If
                    Next y
                Next x
                If (z = 0) Or (z = 6) Then Return 0
                Return TestItem
        End Select
    End Function

End Class
