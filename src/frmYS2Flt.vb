' Counts how often each pair of the numbers 1 to 49 appears together across the six-number records
' in SKORLOTO.OKL, then writes the pairs that reach user-set thresholds to SKORLOTO.YS2 as
' two-byte codes. Command1_Click does all the work in one pass: it reads the thresholds, tallies
' pairs into dDual, optionally folds in the pairs already stored in the YS2 file, and then
' rewrites that file. Pairs whose two numbers share a decade (1-9, 10-19 and so on up to 40-49)
' are tested against the second threshold, and every other pair against the first. The key and
' focus handlers let the form be driven from the keyboard.
Option Strict Off
Option Explicit On
Friend Class frmYS2Flt
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Symmetric pair-count matrix: dDual(a,b) and dDual(b,a) are always changed together, and
	''' index 0 stays unused because the numbers start at 1.
	''' </summary>
	Private dDual(49, 49) As Integer 'Çiftlerin KORELASYONLARI Kombinasyonlar
	''' <summary>
	''' Counts how many records contain each number 1 to 49.
	''' </summary>
	Private dtor(49) As Integer
	
	Private OynananKolonSayisi As Integer
	Private Q As Integer
    Private x As Short
    Private y As Short
    Private t As Short
    Private z As Short
    Private r As Short
    ''' <summary>
    ''' File number and record count of the YS2 file while it is being read back or rewritten.
    ''' </summary>
    Private YS2F As Short
    Private Ys2SonKayit As Short
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		OKLDosyaNo = FreeFile
		
		' Random mode with a record length equal to Kolon, so FileGet by record number Q returns
		' one column, and the file length divided by that size gives the record count.
		FileOpen(OKLDosyaNo, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
		OynananKolonSayisi = FileLen("SKORLOTO.OKL") / Len(Kolon)
		
		Beep()
		
		' A value above the Short range is clamped to 32767, and the text box is updated to show
		' it.
		If Val(Text1.Text) < 32768 Then
			MinRep1 = Val(Text1.Text)
		Else
			Text1.Text = "32767"
			MinRep1 = Short.MaxValue
		End If
		
		If Val(Text2.Text) < 32768 Then
			MinRep2 = Val(Text2.Text)
		Else
			Text2.Text = "32767"
			MinRep2 = Short.MaxValue
		End If
		
		Command2.Text = "Kapat"
		
		' The counters are cleared on every run, so repeated clicks do not pile up counts.
		For x = 1 To 49
			dtor(x) = 0
            For y = 1 To 49
				dDual(x, y) = 0
			Next y
		Next x
		
		For Q = 1 To OynananKolonSayisi
			FileGet(OKLDosyaNo, Kolon, Q)
			
			' The t/z reassignments walk all 15 pairs of the six numbers: 1 with 2 to 6, then 2 to
			' 5 with 6, 5 with 2 to 4, 3 with 4, 2 with 4 and 2 with 3. Each pair increments both
			' mirrored cells.
			t = Kolon.Sayi1
			z = Kolon.Sayi2
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi3
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi4
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi5
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi6
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi2
            dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi3
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi4
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi5
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi2
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi3
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			z = Kolon.Sayi4
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi3
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			t = Kolon.Sayi2
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
            z = Kolon.Sayi3
			dDual(t, z) = dDual(t, z) + 1
			dDual(z, t) = dDual(z, t) + 1
			
			dtor(Kolon.Sayi1) = dtor(Kolon.Sayi1) + 1
			dtor(Kolon.Sayi2) = dtor(Kolon.Sayi2) + 1
			dtor(Kolon.Sayi3) = dtor(Kolon.Sayi3) + 1
			dtor(Kolon.Sayi4) = dtor(Kolon.Sayi4) + 1
			dtor(Kolon.Sayi5) = dtor(Kolon.Sayi5) + 1
            dtor(Kolon.Sayi6) = dtor(Kolon.Sayi6) + 1
			
			' Shows progress as a whole percent in the title bar.
			Me.Text = " % " & Int(100 * (Q / OynananKolonSayisi))
		Next Q
		
		Me.Text = " % 100"
		
		FileClose(OKLDosyaNo)
		
		' With Option1 checked, any earlier YS2 file is discarded; otherwise its pairs are merged
		' in first, and the file is then deleted and rebuilt.
		If Option1.Checked Then
			If Dir("SKORLOTO.YS2") = "SKORLOTO.YS2" Then
				Kill("SKORLOTO.YS2")
			End If
		Else
			YS2F = FreeFile
			FileOpen(YS2F, "SKORLOTO.YS2", OpenMode.Random, , , 2)
			Ys2SonKayit = FileLen("SKORLOTO.YS2") / 2
			If YS2F > 0 Then
				For x = 1 To Ys2SonKayit
					FileGet(YS2F, y, x)
					' Each record holds a pair as 50*first+second. Since the second number is at
					' most 49, integer division by 50 gives the first and the remainder gives the
					' second; for example, 563 gives 11 and 13. Codes outside 1..49 are skipped.
					t = Int(y / 50)
					z = y - 50 * t
					If t < 50 And t > 0 And z < 50 And z > 0 Then
						' For numbers within 9 of each other, the loop takes r as the first
						' multiple of 10 above t. If z lies in [r-10, r), the two share a decade
						' and get MinRep2, else MinRep1; for example, 11,13 gives r=20 and
						' MinRep2, while 9,12 gives r=10 and MinRep1. Setting the count exactly to
						' the threshold makes the old pair pass the >= tests below, so it is
						' written again.
						If Math.Abs(t - z) < 10 Then
							For r = 10 To 50 Step 10
								If t < r Then
									If (z < r) And (z >= r - 10) Then
										dDual(t, z) = MinRep2
										dDual(z, t) = MinRep2
									Else
										dDual(t, z) = MinRep1
										dDual(z, t) = MinRep1
									End If
									Exit For
								End If
							Next 
							' ###### AYNI GURUP ######
						Else
							' ###### FARKLI GURUP ######
							dDual(t, z) = MinRep1
							dDual(z, t) = MinRep1
						End If
					End If
				Next x
			End If
			FileClose(YS2F)
            Kill("SKORLOTO.YS2")
		End If

        ' The file starts empty here and r restarts at 1, so the output holds only the pairs
        ' chosen in this run.
        YS2F = FreeFile
        FileOpen(YS2F, "SKORLOTO.YS2", OpenMode.Random, , , 2)
        r = 0
        ' The five same-decade blocks loop over y > x only, so each unordered pair is written
        ' once, and they test MinRep2. For example, the pair 12,17 is stored as 617; the largest
        ' code, 50*48+49=2449, fits in a Short.
        For x = 1 To 8
            For y = x + 1 To 9
                If dDual(x, y) >= MinRep2 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 10 To 18
            For y = x + 1 To 19
                If dDual(x, y) >= MinRep2 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 20 To 28
            For y = x + 1 To 29
                If dDual(x, y) >= MinRep2 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 30 To 38
            For y = x + 1 To 39
                If dDual(x, y) >= MinRep2 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 40 To 48
            For y = x + 1 To 49
                If dDual(x, y) >= MinRep2 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
		
		' The cross-decade blocks pair x in one decade with every y in a later decade and test
		' MinRep1.
		For x = 1 To 9
            For y = 10 To 49
                If dDual(x, y) >= MinRep1 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 10 To 19
            For y = 20 To 49
                If dDual(x, y) >= MinRep1 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 20 To 29
            For y = 30 To 49
                If dDual(x, y) >= MinRep1 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
        For x = 30 To 39
            For y = 40 To 49
                If dDual(x, y) >= MinRep1 Then
                    t = 50 * x
                    z = t + y
                    r = r + 1
                    FilePut(YS2F, z, r)
                    Me.Text = " " & r & ". ikili kayıtlandı..."
                End If
            Next y
        Next x
		
		FileClose(YS2F)
		
		Me.Text = "OKL Yasak İkili Üreteci"
		
		Beep()
		
		' r now equals the number of records written.
		MsgBox(r & " ikili Yasak İkililer dosyası SKORLOTO.YS2'ye kayıtlandı ...", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")
		Me.Close()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Beep()
		Me.Close()
	End Sub
	
	Private Sub frmYS2Flt_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
				Me.Close()
			Case System.Windows.Forms.Keys.F1
				' F1 runs the same generation as clicking Command1.
				Call Command1_Click(Command1, New System.EventArgs())
			Case System.Windows.Forms.Keys.F10
				Beep()
				MsgBox("F1= Uygula" & Chr(13) & Chr(13) & "ESC= İptal/Kapat", MsgBoxStyle.OkOnly, " FONKSİYON TUŞLARI")
		End Select
	End Sub
	
	
	Private Sub frmYS2Flt_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Beep()
		
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Enter moves focus from Text1 to Text2, so both thresholds can be entered without the
		' mouse.
		If KeyAscii = 13 Then
			Text2.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			' Enter in the second box moves focus to Command1, so a following Enter starts the
			' run.
			Command1.Focus()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
		' Replaces the text with its numeric value on leaving, so non-numeric input becomes "0"
		' before Command1_Click reads it.
		Text1.Text = Val(Text1.Text)
	End Sub
	
	Private Sub Text2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Leave
		Text2.Text = Val(Text2.Text)
	End Sub
End Class
