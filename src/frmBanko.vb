''' <summary>
''' Lets the user choose up to five fixed ("banko") balls numbered 1 to 49, keeps them in the shared
''' Banko array, and saves them to or loads them from SKORLOTO.DAT. Banko(0) holds the count and
''' Banko(1) onward hold the balls. Option1 to Option6 pick how many input boxes (0 to 5) are shown.
''' Command1 reads the visible boxes, drops empty and repeated entries, packs the rest to the front,
''' and removes each chosen ball from the shared Bag array, whose count is in Bag(0). BankoGoster is
''' the one path from Banko back to the screen; it runs after apply, load and clear, and on Load.
''' The file holds 2-byte random-access records: record 51 is the count and the balls follow it.
''' </summary>
Friend Class frmBanko
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Scratch counters shared by every handler: loop indexes, packing cursors, and record values
	''' read from or written to the file. Command3 first uses x for the file's record count and then
	''' reuses it as its loop index.
	''' </summary>
	Dim x As Short
	Dim y As Short
	''' <summary>
	''' Scratch value for the five TextChanged handlers.
	''' </summary>
	Dim Textval As Short


	''' <summary>
	''' Builds Banko from the input boxes of the selected option. Each entry that repeats an earlier
	''' nonzero entry is set to 0. Banko(0) counts the nonzero entries, and when some are empty they
	''' are moved to the front so that Banko(1..count) are all real balls. Without that packing,
	''' BankoGoster and the Bag loop would read zeros.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Beep()
		
		' Single ball. Val of an empty box is 0, which gives a count of 0.
		If Option2.Checked = True Then
			Banko(1) = Val(Text1_1.Text)
			If Banko(1) = 0 Then
				Banko(0) = 0
			Else
				Banko(0) = 1
			End If
		ElseIf Option3.Checked = True Then 
			Banko(1) = Val(Text1_1.Text)
			Banko(2) = Val(Text1_2.Text)
			' Two boxes. If only the second box is filled, its value moves up. For example, (0, 7)
			' gives Banko(1)=7 and a count of 1. Banko(2) keeps 7, but because the count is 1 it
			' is ignored.
			If Banko(1) > 0 Then 
				Banko(0) = 1
				If Banko(2) = Banko(1) Then Banko(2) = 0
			Else
				Banko(0) = 0
				Banko(1) = Banko(2)
			End If
			If Banko(2) > 0 Then Banko(0) = (Banko(0) + 1)
		ElseIf Option4.Checked = True Then 
			Banko(0) = 0
			Banko(1) = Val(Text1_1.Text)
			Banko(2) = Val(Text1_2.Text)
			Banko(3) = Val(Text1_3.Text)
			If Banko(1) > 0 Then 
				Banko(0) = 1
				If Banko(2) = Banko(1) Then Banko(2) = 0
				If Banko(3) = Banko(1) Then Banko(3) = 0
			End If
			If Banko(2) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(3) = Banko(2) Then Banko(3) = 0
			End If
			If Banko(3) > 0 Then Banko(0) = (Banko(0) + 1)
			' Three boxes are packed by hand. For example, (5, 5, 8): Banko(2) is zeroed as a
			' repeat, so the count is 2, and Banko(2)=0 takes Banko(3), giving 5, 8. A count of 3
			' means nothing is empty, and 0 means nothing to pack.
			If Banko(0) <> 3 And Banko(0) > 0 Then 
				If Banko(1) = 0 Then 
					If Banko(2) > 0 Then 
						Banko(1) = Banko(2)
						Banko(2) = Banko(3)
					Else
						Banko(1) = Banko(3)
					End If
				ElseIf Banko(2) = 0 Then 
					Banko(2) = Banko(3)
				End If
			End If
		ElseIf Option5.Checked = True Then 
			Banko(0) = 0
			Banko(1) = Val(Text1_1.Text)
			Banko(2) = Val(Text1_2.Text)
			Banko(3) = Val(Text1_3.Text)
			Banko(4) = Val(Text1_4.Text)
			If Banko(1) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(2) = Banko(1) Then Banko(2) = 0
				If Banko(3) = Banko(1) Then Banko(3) = 0
				If Banko(4) = Banko(1) Then Banko(4) = 0
			End If
			If Banko(2) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(3) = Banko(2) Then Banko(3) = 0
				If Banko(4) = Banko(2) Then Banko(4) = 0
			End If
			If Banko(3) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(4) = Banko(3) Then Banko(4) = 0
			End If
			If Banko(4) > 0 Then Banko(0) = (Banko(0) + 1)
			' General packing: y is the next free slot and each nonzero entry is copied to it in
			' order. For example, (0, 4, 4, 9): the second 4 is zeroed, the count is 2, and the
			' entries become 4, 9.
			If Banko(0) < 4 And Banko(0) > 0 Then 
				y = 0
				For x = 1 To 4
					If Banko(x) > 0 Then 
						y = (y + 1)
						Banko(y) = Banko(x)
					End If
				Next x
			End If
		ElseIf Option6.Checked = True Then 
			Banko(0) = 0
			Banko(1) = Val(Text1_1.Text)
			Banko(2) = Val(Text1_2.Text)
			Banko(3) = Val(Text1_3.Text)
			Banko(4) = Val(Text1_4.Text)
			Banko(5) = Val(Text1_5.Text)
			' Same repeat removal and packing as the four-box case, widened to five boxes.
			If Banko(1) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(2) = Banko(1) Then Banko(2) = 0
				If Banko(3) = Banko(1) Then Banko(3) = 0
				If Banko(4) = Banko(1) Then Banko(4) = 0
				If Banko(5) = Banko(1) Then Banko(5) = 0
			End If
			If Banko(2) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(3) = Banko(2) Then Banko(3) = 0
				If Banko(4) = Banko(2) Then Banko(4) = 0
				If Banko(5) = Banko(2) Then Banko(5) = 0
			End If
			If Banko(3) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(4) = Banko(3) Then Banko(4) = 0
				If Banko(5) = Banko(3) Then Banko(5) = 0
			End If
			If Banko(4) > 0 Then 
				Banko(0) = (Banko(0) + 1)
				If Banko(5) = Banko(4) Then Banko(5) = 0
			End If
			If Banko(5) > 0 Then Banko(0) = (Banko(0) + 1)
			If Banko(0) < 5 And Banko(0) > 0 Then 
				y = 0
				For x = 1 To 5
					If Banko(x) > 0 Then 
						y = (y + 1)
						Banko(y) = Banko(x)
					End If
				Next x
			End If
		Else
			' Option1, or no option checked, means no banko balls.
			Banko(0) = 0
		End If
		
		' Clears every box so that BankoGoster refills only the ones in use. Hidden boxes do not
		' keep old numbers.
		Text1_1.Text = ""
		Text1_2.Text = ""
		Text1_3.Text = ""
		Text1_4.Text = ""
		Text1_5.Text = ""
		
		' Removes the banko balls from Bag. Each match is first marked -1, and then only positive
		' entries are kept. For example, Bag 3, 7, 12, 20 with Banko 7, 20 becomes 3, 12 with
		' Bag(0)=2.
		If Bag(0) > 0 And Banko(0) > 0 Then
			For x = 1 To Bag(0)
				For y = 1 To Banko(0)
					If Bag(x) = Banko(y) Then Bag(x) = -1
				Next y
			Next x
			y = 0
			For x = 1 To Bag(0)
				If Bag(x) > 0 Then 
					y = (y + 1)
					Bag(y) = Bag(x)
				End If
			Next x
			Bag(0) = y
		End If
		
		BankoGoster()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Loads a banko set saved by Command4. Nothing is read unless the file exists, has more than
	''' 50 two-byte records and the user answers Yes.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Beep()
		If Dir("SKORLOTO.DAT") = "SKORLOTO.DAT" Then
			' Record count, since each random-access record here is 2 bytes long.
			x = (FileLen("SKORLOTO.DAT") / 2)
			If x > 50 Then
				If MsgBox("Banko topları SKORLOTO.DAT dosyasından yüklemek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then 
					DosyaNo = FreeFile()
					FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
					' Record 51 holds the saved count. The file is reported as damaged when it has
					' fewer records than 51 plus that count.
					FileGet(DosyaNo, y, 51)
					If x < y + 51 Then 
						Beep()
						MsgBox("'SKORLOTO.DAT' dosyası bozuk !", MsgBoxStyle.Exclamation, "! HATA !")
					Else
						' Only counts from 1 to 5 are accepted. Any other value clears the banko
						' set.
						If y < 6 And y > 0 Then 
							Banko(0) = y
							' The For limit is evaluated once, so reusing y for each ball read
							' from record 51+x does not change the number of passes.
							For x = 1 To y
								FileGet(DosyaNo, y, 51 + x)
								Banko(x) = y
							Next x
						Else
							Banko(0) = 0
						End If
						Beep()
						Text1_1.Text = ""
						Text1_2.Text = ""
						Text1_3.Text = ""
						Text1_4.Text = ""
						Text1_5.Text = ""
						BankoGoster()
					End If
					FileClose(DosyaNo)
					' Same Bag pruning as in Command1. It runs after the file is closed, even when
					' the file was reported as damaged, using whatever is already in Banko.
					If Bag(0) > 0 And Banko(0) > 0 Then
						For x = 1 To Bag(0)
							For y = 1 To Banko(0)
								If Bag(x) = Banko(y) Then Bag(x) = -1
							Next y
						Next x
						y = 0
						For x = 1 To Bag(0)
							If Bag(x) > 0 Then 
								y = (y + 1)
								Bag(y) = Bag(x)
							End If
						Next x
						Bag(0) = y
					End If
				End If
			End If
		End If
	End Sub
	
	''' <summary>
	''' Saves the banko set. Command1 runs first so that what is typed is applied, checked for
	''' repeats and removed from Bag before it is written.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Beep()
		If MsgBox("Banko topları (topu) SKORLOTO.DAT dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then 
			Command1_Click(Command1, New System.EventArgs())
			
			DosyaNo = FreeFile()
			FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
			' Random mode creates a missing file, so a length under 2 bytes means a new or empty
			' file. Records 1 to 50 are then filled with zeros so that the banko block can start
			' at record 51, which is the layout Command3 expects.
			If FileLen("SKORLOTO.DAT") < 2 Then 
				For x = 1 To 50
					y = 0
					FilePut(DosyaNo, y, x)
				Next x
			End If
			' Writes the count to record 51 and the balls to records 52 onward. When the count is
			' 0, only record 51 is written.
			For x = 0 To Banko(0)
				y = Banko(x)
				FilePut(DosyaNo, y, 51 + x)
			Next x
			FileClose(DosyaNo)
			
			Beep()
			MsgBox("Seçilen toplar SKORLOTO.DAT dosyasına kayıtlandı...",  , " SKORLOTO 2005 Kombinatör")
		End If
	End Sub
	
	''' <summary>
	''' Keyboard shortcuts that mirror the buttons and menus listed in mnuFunctionKeys_Click.
	''' </summary>
	Private Sub frmBanko_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		Dim Shift As Short = eventArgs.KeyData \ &H10000
		
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then
			Command1_Click(Command1, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then
			Command3_Click(Command3, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then
			Command4_Click(Command4, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then
			' The handler is called directly because setting Checked raises CheckedChanged only
			' when the value changes. Without the call, an option that is already checked would
			' not refresh its boxes or focus.
			Option1.Checked = True
			Option1_CheckedChanged(Option1, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then
			Option2.Checked = True
			Option2_CheckedChanged(Option2, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then
			Option3.Checked = True
			Option3_CheckedChanged(Option3, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then
			Option4.Checked = True
			Option4_CheckedChanged(Option4, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F8 Then
			Option5.Checked = True
			Option5_CheckedChanged(Option5, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F9 Then
			Option6.Checked = True
			Option6_CheckedChanged(Option6, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then
			mnuFunctionKeys_Click(mnuFunctionKeys, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then
			mnuBankoNedir_Click(mnuBankoNedir, New System.EventArgs())
		End If
	End Sub
	
	''' <summary>
	''' Help text. The possibility counts it quotes are the binomial numbers C(49,6), C(36,6) and
	''' C(48,5).
	''' </summary>
	Public Sub mnuBankoNedir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuBankoNedir.Click
		Beep()
		MsgBox("'BANKO TOP' ifadesi tüm kombinasyonlarda mutlaka yer alacak topları belirtir..." &Chr(13)&Chr(13) & "Tüm toplar (bankosuz) torbaya konursa, 13983816 olasılık ortaya çıkar. Banko top kullanmadan, çıkması beklenen 36 top torbaya konursa, 1947792 olasılık ortaya çıkar..." &Chr(13)&Chr(13) & "Bir banko top seçilirse ve diğer 48 top torbaya konursa, 1712304 olasılık ortaya çıkar..." &Chr(13)&Chr(13) & "Bununla birlikte, banko top (veya toplar) 'Sayısal Loto' çekilişinde çıkmazsa, doğal olarak, 6 (veya 5) tutturulamaz...",  , " SKORLOTO 2005 Kombinatör  [ BANKO'NUN İŞLEVİ ]")
	End Sub
	
	''' <summary>
	''' Lists the same key bindings that frmBanko_KeyDown handles.
	''' </summary>
	Public Sub mnuFunctionKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFunctionKeys.Click
		Beep()
		MsgBox("Banko Menüsü FONKSİYON TUŞLARI : " &Chr(13)&Chr(13) & "F1=  Uygula (İstenen topu/topları banko top yap)" &Chr(13) & "F2=  Banko seçimini 'SKORLOTO.DAT' dosyasından yükle" &Chr(13) & "F3=  Banko seçimini 'SKORLOTO.DAT' dosyasına kayıtla" &Chr(13)&Chr(13) & "F4-F9= Banko top sayısı seçimi" &Chr(13)&Chr(13) & "F10= Yardım" &Chr(13) & "F11= 'Banko nedir ve niçin kullanılır' açıklaması" &Chr(13)&Chr(13) & "ESC= Kapat",  , " http://www.lottotools.example/download/combinator.html")
	End Sub
	
	Public Sub mnuKapat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKapat.Click
		Me.Close()
	End Sub
	
	Public Sub mnuKayitla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKayitla.Click
		Command4_Click(Command4, New System.EventArgs())
	End Sub
	
	''' <summary>
	''' Clears only the in-memory banko set. Bag and SKORLOTO.DAT are left unchanged.
	''' </summary>
	Public Sub mnuSil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSil.Click
		Banko(0) = 0
		BankoGoster()
	End Sub
	
	Public Sub mnuUygula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUygula.Click
		Command1_Click(Command1, New System.EventArgs())
	End Sub
	
	Public Sub mnuYukle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuYukle.Click
		Command3_Click(Command3, New System.EventArgs())
	End Sub
	
	''' <summary>
	''' Each OptionN handler shows exactly the first N-1 boxes and sets the label. The handler also
	''' fires when an option is unchecked, so nothing happens unless the sender is now checked.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' The local shadows the form's control and reads Checked late-bound from the sender.
		Dim Option1 As Object = eventSender
		If Option1.Checked Then
			Label2.Text = ""
			Text1_1.Visible = False
			Text1_2.Visible = False
			Text1_3.Visible = False
			Text1_4.Visible = False
			Text1_5.Visible = False
			' With no boxes visible, focus goes straight to the apply button.
			Command1.Focus()
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		Dim Option2 As Object = eventSender
		If Option2.Checked Then
			Label2.Text = "Banko Top :"
			Text1_1.Visible = True
			Text1_2.Visible = False
			Text1_3.Visible = False
			Text1_4.Visible = False
			Text1_5.Visible = False
			Text1_1.Focus()
		End If
	End Sub
	
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		Dim Option3 As Object = eventSender
		If Option3.Checked Then
			Label2.Text = "Banko Toplar :"
			Text1_1.Visible = True
			Text1_2.Visible = True
			Text1_3.Visible = False
			Text1_4.Visible = False
			Text1_5.Visible = False
			Text1_1.Focus()
		End If
	End Sub
	
	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		Dim Option4 As Object = eventSender
		If Option4.Checked Then
			Label2.Text = "Banko Toplar :"
			Text1_1.Visible = True
			Text1_2.Visible = True
			Text1_3.Visible = True
			Text1_4.Visible = False
			Text1_5.Visible = False
			Text1_1.Focus()
		End If
	End Sub
	
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		Dim Option5 As Object = eventSender
		If Option5.Checked Then
			Label2.Text = "Banko Toplar :"
			Text1_1.Visible = True
			Text1_2.Visible = True
			Text1_3.Visible = True
			Text1_4.Visible = True
			Text1_5.Visible = False
			Text1_1.Focus()
		End If
	End Sub
	
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
		Dim Option6 As Object = eventSender
		If Option6.Checked Then
			Label2.Text = "Banko Toplar :"
			Text1_1.Visible = True
			Text1_2.Visible = True
			Text1_3.Visible = True
			Text1_4.Visible = True
			Text1_5.Visible = True
			Text1_1.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Selects the option that matches Banko(0) and writes each ball into its box. Writing Text
	''' runs the TextChanged range check, and the option handler sets which boxes are visible.
	''' </summary>
	Private Sub BankoGoster()
		Select Case Banko(0)
			Case 0
				Option1.Checked = True
				Option1_CheckedChanged(Option1, New System.EventArgs())
			Case 1
				Option2.Checked = True
				Option2_CheckedChanged(Option2, New System.EventArgs())
				Text1_1.Text = Banko(1)
			Case 2
				Option3.Checked = True
				Option3_CheckedChanged(Option3, New System.EventArgs())
				Text1_1.Text = Banko(1)
				Text1_2.Text = Banko(2)
			Case 3
				Option4.Checked = True
				Option4_CheckedChanged(Option4, New System.EventArgs())
				Text1_1.Text = Banko(1)
				Text1_2.Text = Banko(2)
				Text1_3.Text = Banko(3)
			Case 4
				Option5.Checked = True
				Option5_CheckedChanged(Option5, New System.EventArgs())
				Text1_1.Text = Banko(1)
				Text1_2.Text = Banko(2)
				Text1_3.Text = Banko(3)
				Text1_4.Text = Banko(4)
			Case 5
				Option6.Checked = True
				Option6_CheckedChanged(Option6, New System.EventArgs())
				Text1_1.Text = Banko(1)
				Text1_2.Text = Banko(2)
				Text1_3.Text = Banko(3)
				Text1_4.Text = Banko(4)
				Text1_5.Text = Banko(5)
			' Any count outside 0 to 5 is shown the same way as no banko.
			Case Else
				Option1.Checked = True
				Option1_CheckedChanged(Option1, New System.EventArgs())
		End Select
	End Sub
	
	''' <summary>
	''' Enter moves focus to the next visible box, or to the apply button when there is none. The
	''' same pattern is repeated for boxes 2 to 4.
	''' </summary>
	Private Sub Text1_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1_1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			If Text1_2.Visible = True Then
				Text1_2.Focus()
			Else
				Command1.Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' 0, negatives and anything above 49 are blanked. Writing the number back turns "07" into
	''' "7". That write raises TextChanged again, but the second pass gives the same text, so it
	''' stops there.
	''' </summary>
	Private Sub Text1_1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1_1.TextChanged
		Textval = Math.Max(0, Val(Text1_1.Text))
		If Textval = 0 Or Textval > 49 Then
			Text1_1.Text = ""
		Else
			Text1_1.Text = Textval
		End If
	End Sub
	
	Private Sub Text1_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1_2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			If Text1_3.Visible = True Then
				Text1_3.Focus()
			Else
				Command1.Focus()
			End If
		End If
	End Sub
	
	''' <summary>
	''' Same 1-to-49 clamp as Text1_1_TextChanged. The handlers for boxes 3 to 5 repeat it.
	''' </summary>
	Private Sub Text1_2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1_2.TextChanged
		Textval = Math.Max(0, Val(Text1_2.Text))
		If Textval = 0 Or Textval > 49 Then
			Text1_2.Text = ""
		Else
			Text1_2.Text = Textval
		End If
	End Sub
	
	Private Sub Text1_3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1_3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			If Text1_4.Visible = True Then
				Text1_4.Focus()
			Else
				Command1.Focus()
			End If
		End If
	End Sub
	
	Private Sub Text1_3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1_3.TextChanged
		Textval = Math.Max(0, Val(Text1_3.Text))
		If Textval = 0 Or Textval > 49 Then
			Text1_3.Text = ""
		Else
			Text1_3.Text = Textval
		End If
	End Sub
	
	Private Sub Text1_4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1_4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			If Text1_5.Visible = True Then
				Text1_5.Focus()
			Else
				Command1.Focus()
			End If
		End If
	End Sub
	
	Private Sub Text1_4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1_4.TextChanged
		Textval = Math.Max(0, Val(Text1_4.Text))
		If Textval = 0 Or Textval > 49 Then
			Text1_4.Text = ""
		Else
			Text1_4.Text = Textval
		End If
	End Sub
	
	''' <summary>
	''' The last box has no next box, so Enter always goes to the apply button.
	''' </summary>
	Private Sub Text1_5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1_5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then
			Command1.Focus()
		End If
	End Sub
	
	Private Sub Text1_5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1_5.TextChanged
		Textval = Math.Max(0, Val(Text1_5.Text))
		If Textval = 0 Or Textval > 49 Then
			Text1_5.Text = ""
		Else
			Text1_5.Text = Textval
		End If
	End Sub
	
	''' <summary>
	''' Shows the banko set already held in Banko when the form opens.
	''' </summary>
	Private Sub frmBanko_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		BankoGoster()
	End Sub
End Class
