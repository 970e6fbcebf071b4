' Handles the forbidden-pairs menu and button actions on this form, all working on the shared
' 49×49 dual matrix and the currently shown ball AktifTop. The text export builds a report one
' character at a time with FilePut at explicit byte positions, and Konum carries the running
' position between sections. The reset actions clear entries of the matrix and then call
' ShowYasak2ler, so the display always follows the change. Loading, saving and auto-generation
' pass control to Command5, Command6 and frmYS2Flt after checking that their files exist.
Imports System.Windows.Forms.Application
Partial Friend Class frmYasak2
	Inherits System.Windows.Forms.Form
	
	' F3 '
	Private Sub WriteYsk2List()
		' FF is the file number, and n first holds the header length before it becomes the ball
		' counter.
		Dim FF, n As Short
		Dim B As Char
		Dim tmp As String
		Dim Konum As Short
		
		Beep()
		If MsgBox("Yasak İkilileri SKORLOTO.TXT dosyasına yazdırmak istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "SKORLOTO 2005.NET Kombinatör") = MsgBoxResult.Yes Then
			B = vbNullChar
			Try
			' Binary-mode writes overwrite bytes in place without truncating the file, so the old
			' file is deleted first to keep a longer earlier report from leaving stale bytes at
			' the end.
			If Dir("SKORLOTO.TXT", FileAttribute.Normal) = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
			FF = FreeFile()
			FileOpen(FF, "SKORLOTO.TXT", OpenMode.Binary, , , 1)
			
			tmp = "< SKORLOTO 2005.NET Kombinatör >" & vbCrLf & "Yasak İkililer [ " & Now & " ]" & vbCrLf
			Konum = Len(tmp)
			n = Konum
			Text = " Dosyaya yazılıyor..."
			' The loop counter reuses Konum, which ends one past the header length. That is why
			' the length is saved in n and restored afterwards as the running write position.
			For Konum = 1 To Konum
				B = Mid(tmp, Konum, 1)
				FilePut(FF, B, Konum)
				Text = " BYTE= " & Konum
			Next 
			Konum = n
			
			Dim ii, i As Short
			' Each ball's heading is prefixed with the line breaks carried over from the previous
			' section, starting with one break after the header.
			tmp = vbCrLf
			For n = 1 To 49 ' Balls
				tmp = tmp & n & " ile yanyana gelmesi yasak olan toplar :" & vbCrLf
				ii = Len(tmp)
				' Positions continue from the bytes already written. Subtracting Konum maps
				' them back to characters 1..ii of tmp.
				For i = Konum + 1 To Konum + ii
					B = Mid(tmp, i - Konum, 1)
					FilePut(FF, B, i)
				Next 
				Konum = Konum + ii
				Text = " BYTE= " & Konum
				
				tmp = ""
				For i = 1 To 49
					' A pair counts if either orientation is set, so dual(3,7)<>0 lists 7 under
					' ball 3 and also 3 under ball 7. A ball never lists itself.
					If (dual(n, i) <> 0 Or dual(i, n) <> 0) And i <> n Then tmp = tmp & "," & i
				Next 
				ii = Len(tmp)
				' tmp is empty when the ball has no forbidden partners, so ii>1 means at least one
				' partner was found.
				If ii > 1 Then
					tmp = tmp & vbCrLf
					' tmp begins with a comma that is skipped. For ",5,9" (ii=4) plus CrLf, ii
					' becomes 5 and characters 2..6 are written, giving "5,9" and CrLf.
					ii = ii + 1
					For i = Konum + 1 To Konum + ii
						B = Mid(tmp, i + 1 - Konum, 1)
						FilePut(FF, B, i)
					Next 
					Konum = Konum + ii
					Text = " BYTE= " & Konum
					' The trailing break is not written here; it is carried into the next heading.
					' A ball with no list gets an extra blank line instead.
					tmp = vbCrLf
				Else
					tmp = vbCrLf & vbCrLf
				End If
			Next 
			
			' A final CR LF is written just past the last used position.
			Konum = Konum + 1
			B = vbCr
			FilePut(FF, B, Konum)
			Konum = Konum + 1
			B = vbLf
			FilePut(FF, B, Konum)
			
			Text = " BYTE= " & Konum
			FileClose(FF)
			
			' The reported size is the real file length. CShort throws above 32767, and the Catch
			' block then shows that error.
			Konum = CShort(FileLen("SKORLOTO.TXT"))
			Text = " Yasak İkililer"
			Beep()
			MsgBox(Str(Konum) & " byte ""SKORLOTO.TXT"" dosyasına yazıldı.", MsgBoxStyle.OKOnly, "SKORLOTO 2005.NET Kombinatör")
			Text = " " & AktifTop & " ile yanyana gelmesi yasak olan toplar."
			Catch ex As Exception
				' FF is still 0 if the failure came before FreeFile, so the close is skipped then.
				If FF > 0 Then FileClose(FF)
				Text = " " & AktifTop & " ile yanyana gelmesi yasak olan toplar."
				Beep()
				MsgBox(ex.Message, MsgBoxStyle.OkOnly, "! HATA !")
			End Try
		End If
	End Sub
	
	Private Sub FunctionKeys()
		Beep()
		MsgBox("F1 = Yasak ikilileri dosyadan yükle" & vbCr & "F2 = Yasak ikilileri dosyaya kayıtla" & vbCr & "F3 = Yasak ikilileri SKORLOTO.TXT dosyasına yaz" & vbCr & "F4 = Yasak ikililer dosyasını sil" & vbCr & "F5 = Aktif topun yasak ikincilerini sil (reset yap)" & vbCr & "F6 = Tüm topların yasak ikincilerini sil (reset yap)" & vbCr & "F7 = Oynananlardan otomatik Yasak İkililer üret" & vbCr & vbCr & "F10 = Komut yardımı" & vbCr & "F11 = Yasak İkililer açıklaması" & vbCr & vbCr & "HOME = 1 numaralı topun yasak ikincileri" & vbCr & "PAGEUP = Önceki topun yasak ikincileri" & vbCr & "PAGEDOWN = Sonraki topun yasak ikincileri" & vbCr & "END = 49 numaralı topun yasak ikincileri" & vbCr & vbCr & "ESC = Kapat", MsgBoxStyle.OKOnly, " Yasak İkililer FONKSİYON TUŞLARI")
	End Sub
	
	Private Sub FKeysMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FKeysMenuItem.Click
		FunctionKeys()
	End Sub
	
	Private Sub AboutYS2()
		Beep()
		MsgBox("SKORLOTO KOMBİNATÖR programında 'Yasak İkililer', her bir kombinasyonda yer alacak herhangi bir sayı ile birlikte bulunması yasak olan diğer sayıları belirtir. Örneğin: 7 ile birlikte olması yasak olan sayılar 7'nin yasak ikincileridir. Bu şekilde olan her ikiliye yasak ikili denir. Programda yasak ikililer penceresinden girilen veya oynanan kolonlardan otomatik olarak üretilen yasak ikililer değerlendirilir. Belirli bir sayıda oynanmış veya tekrarlanması uygun görülmeyen ikililer yasak ikili yapılır; bu şekilde kombinasyon listesi elenir. Hangi tekrar sayısından sonra yasak ikili olması gerektiği hususunda, oynanacak kolon sayısına, hedefe, daha önceki bankolara ve oynanmışların tekrar sayılarına bakarak, karar verilmelidir.", MsgBoxStyle.OKOnly, " SKORLOTO 2005.NET Kombinatör [ YASAK İKİLİLER ]")
	End Sub
	
	Private Sub AboutYS2MenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutYS2MenuItem.Click
		AboutYS2()
	End Sub
	
	' MenuItem: Load From File
	
	Private Sub YukleMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YukleMenuItem.Click
		' The menu item reuses the button handler so both paths share the same existence and size
		' checks.
		Command5_Click(Command5, New System.EventArgs())
	End Sub
	
	' Button; Load From File
	
	Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
		' Loading only runs when the .YS2 file exists and holds at least 2 bytes; otherwise the
		' user only hears a beep.
		If Dir("SKORLOTO.YS2", FileAttribute.Normal) = "SKORLOTO.YS2" Then
			If FileLen("SKORLOTO.YS2") >= 2 Then
				Beep()
				Yasak2leriYukle()
				ShowYasak2ler()
			Else
				Beep()
			End If
		Else
			Beep()
		End If
	End Sub
	
	' MenuItem: Save to File
	
	Private Sub KayitlaMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KayitlaMenuItem.Click
		Command6_Click(Command6, New System.EventArgs())
	End Sub
	
	' MenuItem: Write to TXT File
	
	Private Sub TXTYazMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXTYazMenuItem.Click
		WriteYsk2List()
	End Sub
	
	' MenuItem: Delete .YS2 File
	
	Private Sub DeleteYS2File()
		Beep()
		If MsgBox("'SKORLOTO.YS2' dosyasını silmek istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then
			' A missing file ends the action with a beep after the user has already confirmed.
			If Dir("SKORLOTO.YS2", FileAttribute.Normal) <> "SKORLOTO.YS2" Then Beep() : Exit Sub
			Kill("SKORLOTO.YS2")
			Beep()
			MsgBox("'SKORLOTO.YS2' dosyası silindi...", MsgBoxStyle.OKOnly, " SKORLOTO 2005 Kombinatör")
		End If
	End Sub
	
	Private Sub YS2SilMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YS2SilMenuItem.Click
		DeleteYS2File()
	End Sub
	
	' MenuItem: Delete this ball duals
	
	Private Sub ResetThisBallDuals()
		' Both the row and the column are cleared because the report and the pair check in the
		' export treat either orientation as forbidden.
		For x = 1 To 49 ' All balls
			dual(AktifTop, x) = 0
			dual(x, AktifTop) = 0
		Next 
		ShowYasak2ler()
	End Sub
	
	Private Sub Bu2liSilMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bu2liSilMenuItem.Click
		ResetThisBallDuals()
	End Sub
	
	' MenuItem: Delete all duals
	
	Private Sub ResetAllDuals()
		' Every cell is zeroed, including the diagonal, which the export ignores anyway.
		For x = 1 To 49 ' All balls
			For y = 1 To 49 ' All balls
				dual(x, y) = 0
			Next 
		Next 
		ShowYasak2ler()
	End Sub
	
	Private Sub Tum2liSilMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tum2liSilMenuItem.Click
		ResetAllDuals()
	End Sub
	
	' MenuItem: Auto (Played) Ysk2 Generation
	
	Private Sub AutoDualsGenMenu()
		If Dir("SKORLOTO.OKL", FileAttribute.Normal) = "SKORLOTO.OKL" Then
			' The played-columns file must hold at least one full Kolon record before the
			' generation form is opened.
			If FileLen("SKORLOTO.OKL") < Len(Kolon) Then Exit Sub
			frmYS2Flt.Show()
		Else
			Beep()
		End If
	End Sub
	
	Private Sub Otomatik2liMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Otomatik2liMenuItem.Click
		AutoDualsGenMenu()
	End Sub
End Class
