' Filters candidate sets of six numbers held in Numara and handles input on the prohibit form.
' Level2Filtering tests the set against pattern rules, each switched on by its own flag.
' SimilarityCheck compares the set with records read by FileGet from files SD, OD and A. Each
' returns True only when every enabled test passes, because any Exit Function leaves the Boolean
' default of False. Both share the variables Tekrar, StepX and Kolon with other code, so those
' hold new values after a call. The event handlers mirror paired check boxes, move focus on Enter,
' and clamp one text box value.
#Region "Imports directives"

Imports VB = Microsoft.VisualBasic
#End Region

Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The fourteen Check6 boxes are kept in mirrored pairs by the Click handlers further down.
	''' </summary>
	Public WithEvents Check6_1 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_2 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_3 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_4 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_5 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_6 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_7 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_8 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_9 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_10 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_11 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_12 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_13 As System.Windows.Forms.CheckBox
	Public WithEvents Check6_14 As System.Windows.Forms.CheckBox
	
	Private Sub Text2_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Leave
		' Val reads only the leading number. A value above 279 and a value below 21 are both
		' replaced with 279. A value smaller than Text1's is copied into Text1, so Text1 does not
		' exceed Text2 after leaving. For example, Text1 "100" and Text2 "50" make Text1 "50".
		If Val(Text2.Text) > 279 Then
			Beep()
			Text2.Text = "279"
		ElseIf Val(Text2.Text) < 21 Then 
			Beep()
			Text2.Text = "279"
		ElseIf Val(Text2.Text) < Val(Text1.Text) Then 
			Beep()
			Text1.Text = Text2.Text
		End If
	End Sub
	
	''' <summary>
	''' The rules run in a fixed order and the first one that fails ends the call. That means the
	''' slower rules that scan SD records never run for a set that is already rejected.
	''' </summary>
	Private Function Level2Filtering() As Boolean
		Dim Grup As Short
		Dim GS() As Short
		
		Dim I2 As Short
		Dim I3 As Short
		Dim GV3() As Boolean
		
		Dim TMP3 As Short
		Dim TMP4 As Short
		
		' 5+ 1-
		If LND5 Then
			' LND5 finds each last digit by subtracting the decade, which is valid below 50, and
			' counts digits from 5 to 9. The set is rejected when all six or none are high. For
			' example, 3,14,22,31,40,41 gives digits 3,4,2,1,0,1, a count of 0, so it is rejected.
			TMP3 = 0
			For I2 = 1 To 6
				If Numara(I2) < 10 Then
					TMP4 = Numara(I2)
				ElseIf Numara(I2) < 20 Then 
					TMP4 = Numara(I2) - 10
				ElseIf Numara(I2) < 30 Then 
					TMP4 = Numara(I2) - 20
				ElseIf Numara(I2) < 40 Then 
					TMP4 = Numara(I2) - 30
				Else
					TMP4 = Numara(I2) - 40
				End If
				If TMP4 > 4 Then
					TMP3 = TMP3 + 1
				End If
			Next 
			If TMP3 = 6 Or TMP3 = 0 Then
				Exit Function
			End If
		End If
		
		' 25+ 1-
		If B25 Then
			' B25 rejects the set when none of the numbers, or all six, exceed 25.
			TMP3 = 0
			For I2 = 1 To 6
				If Numara(I2) > 25 Then
					TMP3 = TMP3 + 1
				End If
			Next 
			If TMP3 = 0 Or TMP3 = 6 Then
				Exit Function
			End If
		End If
		
		' Same Rows of Keypad
		If SRK Then
			' SRK takes each of the first three numbers and counts later numbers exactly 10, 20,
			' 30 or 40 above it. Three matches reject the set. For example, 5,15,25,35 gives 3
			' matches from 5. Tekrar restarts for each starting number, and Exit For keeps the
			' value above 2 for the check after the loop.
			For I2 = 1 To 3
				Tekrar = 0
				For I3 = I2 + 1 To 6
					StepX = Numara(I3) - Numara(I2)
					If StepX = 10 Or StepX = 20 Or StepX = 30 Or StepX = 40 Then
						Tekrar = Tekrar + 1
					End If
				Next 
				If Tekrar > 2 Then
					Exit For
				End If
			Next 
			If Tekrar > 2 Then
				Exit Function
			End If
		End If
		
		' Occupy All Groups
		ReDim GV3(4)
		' OGS marks which of five ranges hold a number: 1-9, 10-19, 20-29, 30-39, and everything
		' else. Fewer than three occupied ranges rejects the set.
		If OGS Then
			For I2 = 1 To 6
				If Numara(I2) > 0 And Numara(I2) < 10 Then
					GV3(0) = True
				ElseIf Numara(I2) >= 10 And Numara(I2) < 20 Then 
					GV3(1) = True
				ElseIf Numara(I2) >= 20 And Numara(I2) < 30 Then 
					GV3(2) = True
				ElseIf Numara(I2) >= 30 And Numara(I2) < 40 Then 
					GV3(3) = True
				Else
					GV3(4) = True
				End If
			Next 
			TMP3 = 0
			For I2 = 0 To 4
				If GV3(I2) Then
					TMP3 = TMP3 + 1
				End If
			Next 
			If TMP3 < 3 Then
				Exit Function
			End If
		End If
		
		' Partitions Distribution of The Last XX Draws
		ReDim GS(4)
		
		If OGDF Then
			' OGDF makes GCURR count how many numbers fall in each decade index Int(n/10), from 0
			' to 4. For example, 3,12,18,27,33,45 gives 1,2,1,1,1.
			GCURR(0) = 0
			GCURR(1) = 0
			GCURR(2) = 0
			GCURR(3) = 0
			GCURR(4) = 0
			
			Grup = Int(Numara(1) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			Grup = Int(Numara(2) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			Grup = Int(Numara(3) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			Grup = Int(Numara(4) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			Grup = Int(Numara(5) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			Grup = Int(Numara(6) / 10)
			GCURR(Grup) = GCURR(Grup) + 1
			
			' Each of the SB records in SD gets the same decade counts in GS, which is cleared per
			' record because it accumulates. If all five counts match any record, the set is
			' rejected.
			For I2 = 1 To SB
				GS(0) = 0
				GS(1) = 0
				GS(2) = 0
				GS(3) = 0
				GS(4) = 0
				FileGet(SD, Kolon, I2)
				Grup = Int(Kolon.Sayi1 / 10)
				GS(Grup) = GS(Grup) + 1
				Grup = Int(Kolon.Sayi2 / 10)
				GS(Grup) = GS(Grup) + 1
				Grup = Int(Kolon.Sayi3 / 10)
				GS(Grup) = GS(Grup) + 1
				Grup = Int(Kolon.Sayi4 / 10)
				GS(Grup) = GS(Grup) + 1
				Grup = Int(Kolon.Sayi5 / 10)
				GS(Grup) = GS(Grup) + 1
				Grup = Int(Kolon.Sayi6 / 10)
				GS(Grup) = GS(Grup) + 1
				Tekrar = 0
				For I3 = 0 To 4
					If GCURR(I3) = GS(I3) Then
						Tekrar = Tekrar + 1
					End If
				Next 
				If Tekrar = 5 Then
					Exit Function
				End If
			Next 
		End If
		
		' Difference 1
		If DFEC2 Then
			' Forbidden
			For StepX = 1 To 16
				' DFEC2 takes each gap from 1 to 16 and counts the pairs whose later number
				' exceeds the earlier by exactly that gap. A third pair with the same gap rejects
				' the set. For example, 1,2,3,4 gives gap 1 three times. Tekrar restarts for each
				' gap.
				Tekrar = 0
				For I2 = 1 To 5
					For I3 = I2 + 1 To 6
						If Numara(I3) - Numara(I2) = StepX Then
							Tekrar = Tekrar + 1
							If Tekrar > 2 Then
								Exit Function
							End If
						End If
					Next 
				Next 
			Next 
		End If
		
		' Seriel Hot and Cold
		If S2HB Then
			' S2HB requires at least one number found in S2H(1..12). The first hit sets Tekrar to
			' 1 and stops both loops; with no hit the set is rejected.
			Tekrar = 0
			For I2 = 1 To 6
				For I3 = 1 To 12
					If Numara(I2) = S2H(I3) Then
						Tekrar = 1
						Exit For
					End If
				Next 
				If Tekrar > 0 Then
					Exit For
				End If
			Next 
			If Tekrar = 0 Then
				Exit Function
			End If
		End If
		
		' Hot and Cold
		If SH Then
			' SH counts numbers that match S2H(7..12). The count carries across all six numbers,
			' and the set is rejected as soon as it passes 2.
			Tekrar = 0
			For I2 = 1 To 6
				For I3 = 7 To 12
					If Numara(I2) = S2H(I3) Then
						Tekrar = Tekrar + 1
						If Tekrar > 2 Then
							Exit For
						End If
					End If
				Next 
				If Tekrar > 2 Then
					Exit Function
				End If
			Next 
		End If
		
		' Same Total Between First-Last
		If SHSF Then
			' SHSF rejects the set when the spread Numara(6) - Numara(1) equals SF.
			If (Numara(6) - Numara(1)) = SF Then
				Exit Function
			End If
		End If
		
		' Close Distance Between Adjacent Ones in Optimum
		If SAAO Then
			' SAAO rejects the set when an SD record has the same five successive differences.
			' That means the record equals the candidate shifted by a constant, for example
			' 1,4,9,12,20,30 against 3,6,11,14,22,32.
			For I2 = 1 To SB
				FileGet(SD, Kolon, I2)
				If (Kolon.Sayi2 - Kolon.Sayi1) = Numara(2) - Numara(1) AndAlso (Kolon.Sayi3 - Kolon.Sayi2) = Numara(3) - Numara(2) AndAlso (Kolon.Sayi4 - Kolon.Sayi3) = Numara(4) - Numara(3) AndAlso (Kolon.Sayi5 - Kolon.Sayi4) = Numara(5) - Numara(4) Then
					If (Kolon.Sayi6 - Kolon.Sayi5) = (Numara(6) - Numara(5)) Then
						Exit Function
					End If
				End If
			Next 
		End If
		
		' Same Total in Adjacent One of Optimum
		If STAO Then
			' STAO rejects the set when any SD record has the same total of its six numbers.
			TMP3 = Numara(1) + Numara(2) + Numara(3) + Numara(4) + Numara(5) + Numara(6)
			For I2 = 1 To SB
				FileGet(SD, Kolon, I2)
				If (Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6) = TMP3 Then
					Exit Function
				End If
			Next 
		End If
		
		' At Least One Prime
		If ASZ Then
			' ASZ requires at least one number from the listed primes up to 47.
			TMP3 = 0
			For I2 = 1 To 6
				Select Case Numara(I2)
					Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
						TMP3 = TMP3 + 1
				End Select
			Next 
			If TMP3 = 0 Then
				Exit Function
			End If
		End If
		
		' This line is reached only when every enabled rule has passed.
		Level2Filtering = True
	End Function
	
	''' <summary>
	''' Secili marks the six chosen numbers, indexes 0 to 49, so checking each record value is one
	''' array lookup. For each record, Remaining starts at 6 and drops for every shared number. The
	''' set is rejected once Remaining is at or below the threshold, that is, when a record shares 6
	''' minus the threshold or more numbers. A threshold of 3 rejects at 3 shared, 0 rejects only an
	''' exact match, and a negative threshold skips that file.
	''' </summary>
	Private Function SimilarityCheck() As Boolean
		Dim Secili(49) As Boolean
		Dim Excluded As Boolean
		Excluded = False
		
		Dim I2 As Short
		Dim Remaining As Short
		
		Secili(Numara(1)) = True
		Secili(Numara(2)) = True
		Secili(Numara(3)) = True
		Secili(Numara(4)) = True
		Secili(Numara(5)) = True
		Secili(Numara(6)) = True
		' Compares the set with the SB records of SD against threshold Res5.
		If Res5 >= 0 Then
			For C = 1 To SB
				Remaining = 6
				FileGet(SD, Kolon, C)
				If Secili(Kolon.Sayi1) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi2) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi3) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi4) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi5) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi6) Then
					Remaining = Remaining - 1
					If Remaining <= Res5 Then
						Exit Function
					End If
				End If
			Next 
		End If
		
		' Compares the set with the OB records of OD against threshold Res4.
		If Res4 >= 0 Then
			For B = 1 To OB
				Remaining = 6
				FileGet(OD, Kolon, B)
				If Secili(Kolon.Sayi1) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi2) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi3) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi4) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi5) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi6) Then
					Remaining = Remaining - 1
					If Remaining <= Res4 Then
						Exit Function
					End If
				End If
			Next 
		End If
		
		' Compares the set with the D records of file A against threshold Res3.
		If Res3 >= 0 Then
			For B = 1 To D
				Remaining = 6
				FileGet(A, Kolon, B)
				If Secili(Kolon.Sayi1) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi2) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi3) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi4) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi5) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
				If Secili(Kolon.Sayi6) Then
					Remaining = Remaining - 1
					If Remaining <= Res3 Then
						Exit Function
					End If
				End If
			Next 
		End If
		
		' SEA3B works the other way round: the set passes only if at least one SD record shares
		' three or more numbers. A record that reaches three leaves the loop with Tekrar above 2.
		' Otherwise Tekrar holds the last record's count, below 3, and Excluded is set. Only the
		' checks from Sayi3 onward can reach three, so only those exit.
		If SEA3B Then
			For I2 = 1 To SB
				Tekrar = 0
				FileGet(SD, Kolon, I2)
				If Kolon.Sayi1 = Numara(1) Or Kolon.Sayi1 = Numara(2) Or Kolon.Sayi1 = Numara(3) Or Kolon.Sayi1 = Numara(4) Or Kolon.Sayi1 = Numara(5) Or Kolon.Sayi1 = Numara(6) Then
					Tekrar = 1
				End If
				If Kolon.Sayi2 = Numara(1) Or Kolon.Sayi2 = Numara(2) Or Kolon.Sayi2 = Numara(3) Or Kolon.Sayi2 = Numara(4) Or Kolon.Sayi2 = Numara(5) Or Kolon.Sayi2 = Numara(6) Then
					Tekrar = Tekrar + 1
				End If
				If Kolon.Sayi3 = Numara(1) Or Kolon.Sayi3 = Numara(2) Or Kolon.Sayi3 = Numara(3) Or Kolon.Sayi3 = Numara(4) Or Kolon.Sayi3 = Numara(5) Or Kolon.Sayi3 = Numara(6) Then
					Tekrar = Tekrar + 1
					If Tekrar > 2 Then
						Exit For
					End If
				End If
				If Kolon.Sayi4 = Numara(1) Or Kolon.Sayi4 = Numara(2) Or Kolon.Sayi4 = Numara(3) Or Kolon.Sayi4 = Numara(4) Or Kolon.Sayi4 = Numara(5) Or Kolon.Sayi4 = Numara(6) Then
					Tekrar = Tekrar + 1
					If Tekrar > 2 Then
						Exit For
					End If
				End If
				If Kolon.Sayi5 = Numara(1) Or Kolon.Sayi5 = Numara(2) Or Kolon.Sayi5 = Numara(3) Or Kolon.Sayi5 = Numara(4) Or Kolon.Sayi5 = Numara(5) Or Kolon.Sayi5 = Numara(6) Then
					Tekrar = Tekrar + 1
					If Tekrar > 2 Then
						Exit For
					End If
				End If
				If Kolon.Sayi6 = Numara(1) Or Kolon.Sayi6 = Numara(2) Or Kolon.Sayi6 = Numara(3) Or Kolon.Sayi6 = Numara(4) Or Kolon.Sayi6 = Numara(5) Or Kolon.Sayi6 = Numara(6) Then
					Tekrar = Tekrar + 1
					If Tekrar > 2 Then
						Exit For
					End If
				End If
			Next 
			If Tekrar < 3 Then
				Excluded = True
			End If
		End If
		
		' Returns True unless SEA3B excluded the set. The earlier Exit Function paths have already
		' left False.
		If Not Excluded Then
			SimilarityCheck = True
		End If
	End Function
	
	Private Sub Text3_0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_0.KeyPress
		' Enter (key code 13) moves focus along Text3_0 to Text3_5 and then to Command8.
		If Asc(e.KeyChar) = 13 Then
			Text3_1.Focus()
		End If
	End Sub
	
	Private Sub Text3_1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_1.KeyPress
		If Asc(e.KeyChar) = 13 Then
			Text3_2.Focus()
		End If
	End Sub
	
	Private Sub Text3_2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_2.KeyPress
		If Asc(e.KeyChar) = 13 Then
			Text3_3.Focus()
		End If
	End Sub
	
	Private Sub Text3_3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_3.KeyPress
		If Asc(e.KeyChar) = 13 Then
			Text3_4.Focus()
		End If
	End Sub
	
	Private Sub Text3_4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_4.KeyPress
		If Asc(e.KeyChar) = 13 Then
			Text3_5.Focus()
		End If
	End Sub
	
	Private Sub Text3_5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text3_5.KeyPress
		If Asc(e.KeyChar) = 13 Then
			Command8.Focus()
		End If
	End Sub
	
	''' <summary>
	''' The boxes are mirrored in pairs whose numbers add to 15: 1-14, 2-13 and so on up to 7-8. A
	''' click on either box copies its state to the partner. Setting CheckState from code does not
	''' raise Click, so the copy does not bounce back.
	''' </summary>
	Private Sub Check6_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_1.Click
		Check6_14.CheckState = Check6_1.CheckState
	End Sub
	
	Private Sub Check6_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_14.Click
		Check6_1.CheckState = Check6_14.CheckState
	End Sub
	
	Private Sub Check6_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_2.Click
		Check6_13.CheckState = Check6_2.CheckState
	End Sub
	
	Private Sub Check6_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_13.Click
		Check6_2.CheckState = Check6_13.CheckState
	End Sub
	
	Private Sub Check6_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_12.Click
		Check6_3.CheckState = Check6_12.CheckState
	End Sub
	
	Private Sub Check6_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_3.Click
		Check6_12.CheckState = Check6_3.CheckState
	End Sub
	
	Private Sub Check6_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_11.Click
		Check6_4.CheckState = Check6_11.CheckState
	End Sub
	
	Private Sub Check6_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_4.Click
		Check6_11.CheckState = Check6_4.CheckState
	End Sub
	
	Private Sub Check6_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_5.Click
		Check6_10.CheckState = Check6_5.CheckState
	End Sub
	
	Private Sub Check6_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_10.Click
		Check6_5.CheckState = Check6_10.CheckState
	End Sub
	
	Private Sub Check6_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_6.Click
		Check6_9.CheckState = Check6_6.CheckState
	End Sub
	
	Private Sub Check6_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_9.Click
		Check6_6.CheckState = Check6_9.CheckState
	End Sub
	
	Private Sub Check6_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_7.Click
		Check6_8.CheckState = Check6_7.CheckState
	End Sub
	
	Private Sub Check6_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6_8.Click
		Check6_7.CheckState = Check6_8.CheckState
	End Sub
	
	Private Sub mnuShowBag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowBag.Click
		' Show opens frmBalls modeless, so this form stays usable.
		frmBalls.Show()
	End Sub
	
	Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
		' CheckedChanged fires on both checking and unchecking, and neither handler reads Checked.
		' ECL therefore ends up with the value from whichever handler runs last.
		ECL = False
	End Sub
	
	Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
		ECL = True
	End Sub
	
End Class
