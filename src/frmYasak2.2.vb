' Shows which balls from 1 to 49 may not appear next to a chosen active ball, reading the shared
' dual matrix, where any nonzero entry marks a forbidden pair. On load the matrix is cleared,
' refilled from SKORLOTO.YS2 and shown for ball 1. Buttons and keys change AktifTop and redraw
' through ShowYasak2ler. Saving stores each pair once as 50*x+y in two-byte random records, and
' loading splits that number back into the pair.
Option Strict Off
Option Explicit On
Partial Friend Class frmYasak2
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

	Private Sub ShowYasak2ler()
		
		' Keeps stepping past either end on ball 1 or 49, so dual is never indexed out of range.
		If AktifTop > 49 Then
			AktifTop = 49
		ElseIf AktifTop < 1 Then 
			AktifTop = 1
		End If
		
		ResetAllBallCells()
		
		Me.Label1.Text = "[ " & CStr(AktifTop) & " ]"
		Me.Text = " " & CStr(AktifTop) & " ile yanyana gelmesi yasak olan toplar."
		
		' ShowOldActiveBall runs while EskiAktifTop still holds the previous ball, so the
		' assignment must stay between the two calls.
		If AktifTop <> EskiAktifTop Then
			ShowOldActiveBall()
			EskiAktifTop = AktifTop
			HideActiveBall()
		End If
		
		For x = 1 To 49
			' Both orders are checked because a pair may be stored either way. Cells are
			' zero-based, so ball 5 marks cell 4.
			If dual(AktifTop, x) <> 0 Or dual(x, AktifTop) <> 0 Then SetBallCell((x - 1))
		Next 
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		
		AktifTop = AktifTop - 1
		ShowYasak2ler()
		
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		
		Me.Close()
		
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		
		AktifTop = AktifTop + 1
		ShowYasak2ler()
		
	End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		
		Beep()
		If MsgBox("Yasak ikilileri 'SKORLOTO.YS2' dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
		
		' Deleting first stops old records beyond the new count from surviving in the file.
		If Dir("SKORLOTO.YS2") = "SKORLOTO.YS2" Then Kill("SKORLOTO.YS2")
		Beep()
		DosyaNo = FreeFile()
		FileOpen(DosyaNo, "SKORLOTO.YS2", OpenMode.Random, , , 2)
		
		r = 1
		' Only pairs with x<y are written, so each pair is saved once; 48*49/2 gives the 1176
		' possible pairs that loading accepts.
		For x = 1 To 48
			For y = x + 1 To 49
				If dual(x, y) <> 0 Then
					' Pair (3,17) becomes 150+17=167. The largest, (48,49), gives 2449, which fits
					' a two-byte record.
					n = (50 * x) + y
					FilePut(DosyaNo, n, r)
					r = r + 1
				End If
			Next 
		Next 
		FileClose(DosyaNo)
		
		Me.Text = "Yasak İkililer 'SKORLOTO.YS2' dosyasına kayıtlandı..."
		
	End Sub
	
	Private Sub frmYasak2_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Escape Then 
			Me.Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.Home Then 
			AktifTop = 1
			ShowYasak2ler()
		ElseIf KeyCode = System.Windows.Forms.Keys.End Then 
			AktifTop = 49
			ShowYasak2ler()
		ElseIf KeyCode = System.Windows.Forms.Keys.PageUp Then 
			Command2_Click(Command2, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.PageDown Then 
			Command3_Click(Command2, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then 
			Command5_Click(Command5, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then 
			Command6_Click(Command6, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then 
			WriteYsk2List()
		ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then 
			DeleteYS2File()
		ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then 
			ResetThisBallDuals()
		ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then 
			ResetAllDuals()
		ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then 
			AutoDualsGenMenu()
		ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then 
			FunctionKeys()
		ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then 
			AboutYS2()
		End If
	End Sub
	
	Private Sub frmYasak2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Clearing first leaves only the pairs read from the file.
		For x = 1 To 49
			For y = 1 To 49
				dual(x, y) = 0
			Next 
		Next 
		
		Yasak2leriYukle()
		
		AktifTop = 1
		HideActiveBall()
		EskiAktifTop = 1
		
		ShowYasak2ler()
		
	End Sub
	
	Private Sub Yasak2leriYukle()
		
		DosyaNo = FreeFile()
		FileOpen(DosyaNo, "SKORLOTO.YS2", OpenMode.Random, , , 2)
		
		' Each record is two bytes, so the byte length divided by two is the record count.
		KayitNo = FileLen("SKORLOTO.YS2") / 2
		
		' More records than possible pairs counts as an invalid file, which is deleted, leaving
		' the matrix empty.
		If KayitNo > 1176 Then
			FileClose(DosyaNo)
			Kill("SKORLOTO.YS2")
			Exit Sub
		End If
		
		If KayitNo > 0 Then
			For x = 1 To KayitNo
				FileGet(DosyaNo, y, x)
				' 167 splits into n=3 and r=17. Values outside 1..49 are skipped.
				n = Int(y / 50)
				r = y - (50 * n)
				If n < 50 And n > 0 And r < 50 And r > 0 Then dual(n, r) = - 1
			Next 
		End If
		FileClose(DosyaNo)
		
	End Sub
	
End Class
