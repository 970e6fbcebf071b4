' Loads the shared settings held in Main into this form's controls and routes the form's menu
' commands. ActivateOptions reads Main's integer codes, flags and arrays and sets the matching
' radio buttons, check boxes and text boxes. It also writes back to Main: it clamps the Sum bounds
' and uses up SPTC as it decodes it. Every menu handler except the random-column one either calls
' a button's Click handler or shows another form. The random-column command draws six balls into
' Main.NUMARA, redraws matches it finds and shows the result in the Text3 boxes.
Option Strict Off
Option Explicit On
Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Pushes Main's state into the controls one setting at a time. Each radio group ends in an
	''' Else branch, so an unexpected code still selects one button of that group instead of leaving
	''' the previous choice.
	''' </summary>
	Private Sub ActivateOptions()
		
		' REP codes 3 to 6 select Option2 to Option5 in order. Any other value, such as 0, 2 or 7,
		' lands on Option10.
		Select Case Main.REP
			
			Case 3
				
				Option2.Checked = True
				
			Case 4
				
				Option3.Checked = True
				
			Case 5
				
				Option4.Checked = True
				
			Case 6
				
				Option5.Checked = True
				
			Case Else
				Option10.Checked = True
		End Select
		
		' MRFL 1 to 4 select Option24 to Option27. Zero, negatives and values above 4 all select
		' Option1.
		Select Case Main.MRFL
			
			Case 1
				
				Option24.Checked = True
				
			Case 2
				
				Option25.Checked = True
				
			Case 3
				
				Option26.Checked = True
				
			Case 4
				
				Option27.Checked = True
				
			Case Else
				
				Option1.Checked = True
		End Select
		
		' A positive SP entry ticks its box and any other value clears it.
		Check1_0.Checked = Main.SP(0) > 0
		Check1_1.Checked = Main.SP(1) > 0
		Check1_2.Checked = Main.SP(2) > 0
		Check1_3.Checked = Main.SP(3) > 0
		Check1_4.Checked = Main.SP(4) > 0
		Check1_5.Checked = Main.SP(5) > 0
		Check1_6.Checked = Main.SP(6) > 0
		Check1_7.Checked = Main.SP(7) > 0
		Check1_8.Checked = Main.SP(8) > 0
		Check1_9.Checked = Main.SP(9) > 0
		Check1_10.Checked = Main.SP(10) > 0
		Check1_11.Checked = Main.SP(11) > 0
		Check1_12.Checked = Main.SP(12) > 0
		Check1_13.Checked = Main.SP(13) > 0
		Check1_14.Checked = Main.SP(14) > 0
		Check1_15.Checked = Main.SP(15) > 0
		Check1_16.Checked = Main.SP(16) > 0
		Check1_17.Checked = Main.SP(17) > 0
		Check1_18.Checked = Main.SP(18) > 0
		Check1_19.Checked = Main.SP(19) > 0
		Check1_20.Checked = Main.SP(20) > 0
		Check1_21.Checked = Main.SP(21) > 0
		Check1_22.Checked = Main.SP(22) > 0
		
		' SP2N and SP3N follow the same positive-only rule as the SP array, so a zero or negative
		' count leaves the box clear.
		If Main.SP2N > 0 Then
			Check2n.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2n.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SP3N > 0 Then
			Check3n.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check3n.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' From here the flags are tested for truth, so any nonzero or True value ticks the box.
		' Check4 mirrors Res1, and Check2_1 to Check2_13 each mirror one named flag in turn.
		If Main.Res1 Then
			Check4.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check4.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.B25 Then
			Check2_1.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SRK Then
			Check2_2.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.OGS Then
			Check2_3.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.S2HB Then
			Check2_4.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SH Then
			Check2_5.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If

        If Main.SHSF Then
            Check2_6.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            Check2_6.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If Main.SAAO Then
            Check2_7.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            Check2_7.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If Main.STAO Then
            Check2_8.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            Check2_8.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If Main.ASZ Then
            Check2_9.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            Check2_9.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
		
		If Main.OGDF Then
			Check2_10.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_10.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.DFEC2 Then
			Check2_11.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_11.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SEA3B Then
			Check2_12.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_12.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.LND5 Then
			Check2_13.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check2_13.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' Res3, Res4 and Res5 each map codes 0 to 3 to option buttons in descending number order
		' (for Res3, 0 selects Option9 and 3 selects Option6). Anything outside 0 to 3 picks the
		' group's fallback, which is Option11 here.
		If Main.Res3 = 0 Then
			Option9.Checked = True
		ElseIf Main.Res3 = 1 Then 
			Option8.Checked = True
		ElseIf Main.Res3 = 2 Then 
			Option7.Checked = True
		ElseIf Main.Res3 = 3 Then 
			Option6.Checked = True
		Else
			Option11.Checked = True
		End If
		
		' Same 0-to-3 pattern: 0 selects Option17 through 3 selecting Option14, and any other
		' value selects Option18.
		If Main.Res4 = 0 Then
			Option17.Checked = True
		ElseIf Main.Res4 = 1 Then 
			Option16.Checked = True
		ElseIf Main.Res4 = 2 Then 
			Option15.Checked = True
		ElseIf Main.Res4 = 3 Then 
			Option14.Checked = True
		Else
			Option18.Checked = True
		End If
		
		' 0 selects Option22 through 3 selecting Option19, and any other value selects Option23.
		If Main.Res5 = 0 Then
			Option22.Checked = True
		ElseIf Main.Res5 = 1 Then 
			Option21.Checked = True
		ElseIf Main.Res5 = 2 Then 
			Option20.Checked = True
		ElseIf Main.Res5 = 3 Then 
			Option19.Checked = True
		Else
			Option23.Checked = True
		End If
		
		' The sense is inverted here: a zero SPMF ticks Check6 and any nonzero value clears it.
		If Main.SPMF = 0 Then
			Check6.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check6.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' The Dg0x to Dg4x arrays fill a five-by-seven grid of boxes, where element i of DgNx
		' drives Check5_(5*i + N). For example, Dg3x(4) drives Check5_23. A box is ticked only
		' when its element is exactly -1, the integer form of True, so 1 or any other value leaves
		' it clear.
		If Main.Dg0x(0) = - 1 Then
			Check5_0.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_0.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(1) = - 1 Then
			Check5_5.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_5.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(2) = - 1 Then
			Check5_10.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_10.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(3) = - 1 Then
			Check5_15.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_15.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(4) = - 1 Then
			Check5_20.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_20.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(5) = - 1 Then
			Check5_25.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_25.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg0x(6) = - 1 Then
			Check5_30.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_30.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' This is the second grid column: Dg1x(i) drives Check5_(5*i + 1), giving Check5_1, 6, 11
		' and so on up to 31.
		If Main.Dg1x(0) = - 1 Then
			Check5_1.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_1.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(1) = - 1 Then
			Check5_6.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_6.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(2) = - 1 Then
			Check5_11.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_11.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(3) = - 1 Then
			Check5_16.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_16.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(4) = - 1 Then
			Check5_21.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_21.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(5) = - 1 Then
			Check5_26.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_26.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg1x(6) = - 1 Then
			Check5_31.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_31.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(0) = - 1 Then
			Check5_2.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_2.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(1) = - 1 Then
			Check5_7.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_7.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(2) = - 1 Then
			Check5_12.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_12.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(3) = - 1 Then
			Check5_17.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_17.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(4) = - 1 Then
			Check5_22.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_22.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(5) = - 1 Then
			Check5_27.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_27.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg2x(6) = - 1 Then
			Check5_32.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_32.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(0) = - 1 Then
			Check5_3.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_3.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(1) = - 1 Then
			Check5_8.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_8.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(2) = - 1 Then
			Check5_13.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_13.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(3) = - 1 Then
			Check5_18.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_18.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(4) = - 1 Then
			Check5_23.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_23.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(5) = - 1 Then
			Check5_28.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_28.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg3x(6) = - 1 Then
			Check5_33.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_33.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' The last column, N = 4, ends at Check5_34, the highest box in the grid.
		If Main.Dg4x(0) = - 1 Then
			Check5_4.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_4.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(1) = - 1 Then
			Check5_9.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_9.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(2) = - 1 Then
			Check5_14.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_14.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(3) = - 1 Then
			Check5_19.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_19.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(4) = - 1 Then
			Check5_24.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_24.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(5) = - 1 Then
			Check5_29.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_29.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.Dg4x(6) = - 1 Then
			Check5_34.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check5_34.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' The sum bounds are corrected in Main itself before display, so the stored values change
		' as well as the text boxes. Sum(1) gets only a lower limit of 21.
		If Main.Sum(1) < 21 Then Main.Sum(1) = 21
		
		' Sum(2) must lie in 21 to 279, and a value outside that range on either side becomes 279.
		' So 10 and 300 both end up as 279.
		If Main.Sum(2) > 279 Or Main.Sum(2) < 21 Then Main.Sum(2) = 279
		
		Text1.Text = CStr(Main.Sum(1))
		Text2.Text = CStr(Main.Sum(2))
		
		' A zero Sum(0) ticks Check3 and locks both bound boxes. A nonzero value unticks it and
		' unlocks them for editing.
		If Main.Sum(0) = 0 Then
			
			Check3.CheckState = System.Windows.Forms.CheckState.Checked
			
			Text1.Enabled = False
			Text2.Enabled = False
			
		Else
			
			Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
			
			Text1.Enabled = True
			Text2.Enabled = True
			
		End If
		
		' FDG chooses between two option buttons: Option12 when it is true and Option13 otherwise.
		If Main.FDG Then
			Option12.Checked = True
		Else
			Option13.Checked = True
		End If
		
		' SPTC is read as a 7-bit mask, and each bit ticks a mirrored pair of boxes (64 ticks 6_7
		' and 6_8, down to 1 ticking 6_1 and 6_14, as ApplyFilters adds them). The field is reduced
		' in place, so later code sees only the remainder. Example: 37 ticks the 32, 4 and 1 pairs
		' and leaves Main.SPTC at 1.
		If Main.SPTC >= 64 Then
			Check6_7.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_8.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 64
		Else
			Check6_7.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_8.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SPTC >= 32 Then
			Check6_6.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_9.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 32
		Else
			Check6_6.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_9.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SPTC >= 16 Then
			Check6_5.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_10.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 16
		Else
			Check6_5.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_10.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SPTC >= 8 Then
			Check6_4.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_11.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 8
		Else
			Check6_4.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_11.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SPTC >= 4 Then
			Check6_3.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_12.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 4
		Else
			Check6_3.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_12.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		If Main.SPTC >= 2 Then
			Check6_2.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_13.CheckState = System.Windows.Forms.CheckState.Checked
			Main.SPTC = Main.SPTC - 2
		Else
			Check6_2.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_13.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' The last test is > 0 rather than a subtraction. Any remainder left after the 2 step
		' ticks the 6_1/6_14 pair, including values above 127 that the 64 step reduced only once.
		If Main.SPTC > 0 Then
			Check6_1.CheckState = System.Windows.Forms.CheckState.Checked
			Check6_14.CheckState = System.Windows.Forms.CheckState.Checked
		Else
			Check6_1.CheckState = System.Windows.Forms.CheckState.Unchecked
			Check6_14.CheckState = System.Windows.Forms.CheckState.Unchecked
		End If
		
		' The sense is inverted like Check6: a true TCF clears Check7 and a false one ticks it.
		If Main.TCF Then
			Check7.CheckState = System.Windows.Forms.CheckState.Unchecked
		Else
			Check7.CheckState = System.Windows.Forms.CheckState.Checked
		End If
		
	End Sub
	
	''' <summary>
	''' Menu items reuse the button handlers by calling them directly, with the button as sender and
	''' a fresh EventArgs. Any change to a button's logic therefore applies to its menu entry too.
	''' </summary>
	Public Sub mnuShowPlayingList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowPlayingList.Click
		Call Command5_Click(Command5, New System.EventArgs())
	End Sub
	
	Public Sub mnuShowRes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowRes.Click
		
		' Show opens the form without blocking, so this handler returns at once.
		frmResults.Show()
		
	End Sub
	
	Public Sub mnuShowScores_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowScores.Click
		
		frmScores.Show()
		
	End Sub
	
	Public Sub mnuTestDoIt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestDoIt.Click
		Call Command8_Click(Command8, New System.EventArgs())
	End Sub
	
	Public Sub mnuTestNewColumn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestNewColumn.Click
		Call Command10_Click(Command10, New System.EventArgs())
	End Sub
	
	Public Sub mnuTestSaveOKL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestSaveOKL.Click
		Call Command9_Click(Command9, New System.EventArgs())
	End Sub
	
	Public Sub mnuTestShowRndColumn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuTestShowRndColumn.Click
		
        ' The warning fires only when BAG(0) holds at least one ball and BAG(0) plus BANKO(0) is
        ' under six. For example, 3 and 2 give 5 and stop here, while a BAG(0) of 0 skips the
        ' warning and goes on to draw.
        If Main.BAG(0) > 0 And Main.BAG(0) + Main.BANKO(0) < 6 Then

            ' The message says at least six balls must be chosen. Nothing in NUMARA or the Text3
            ' boxes changes on this path.
            Call Beep()
            MsgBox("En az 6 top seçmeniz gerekir !", MsgBoxStyle.Exclamation, "! SKORLOTO 2005 Kombinatör !")

        Else

            ' Seeds the random generator from Timer, the seconds elapsed since midnight, before
            ' any ball is drawn.
            Call Randomize(DateAndTime.Timer)

            ' Each of the six positions is drawn by passing its own position number, 1 to 6, to
            ' GetRandomSelectedBalls.
            Main.NUMARA(1) = Main.GetRandomSelectedBalls((1))
            Main.NUMARA(2) = Main.GetRandomSelectedBalls((2))
            Main.NUMARA(3) = Main.GetRandomSelectedBalls((3))
            Main.NUMARA(4) = Main.GetRandomSelectedBalls((4))
            Main.NUMARA(5) = Main.GetRandomSelectedBalls((5))
            Main.NUMARA(6) = Main.GetRandomSelectedBalls((6))

            ' This pairwise pass redraws NUMARA(y) for any x < y while it equals NUMARA(x). After
            ' a redraw, x is set to 1, so the while test and the rest of that inner pass compare
            ' against NUMARA(1), and the outer For then resumes at x = 2. For example, if ball 5
            ' matches ball 3, ball 5 is redrawn and then checked against ball 1, and ball 6 is
            ' also compared with ball 1.
            For x = 1 To 5

                For y = x + 1 To 6

                    Do While Main.NUMARA(y) = Main.NUMARA(x)
                        Main.NUMARA(y) = Main.GetRandomSelectedBalls(y)
                        x = 1
                    Loop

                Next

            Next

            ' A second beep marks a finished draw just before the numbers appear.
            Call Beep()

            ' NUMARA is read from index 1 while the boxes start at Text3_0, so box k shows
            ' NUMARA(k + 1).
            Text3_0.Text = CStr(Main.NUMARA(1))
            Text3_1.Text = CStr(Main.NUMARA(2))
            Text3_2.Text = CStr(Main.NUMARA(3))
            Text3_3.Text = CStr(Main.NUMARA(4))
            Text3_4.Text = CStr(Main.NUMARA(5))
            Text3_5.Text = CStr(Main.NUMARA(6))

        End If

	End Sub
	
	Public Sub mnuYasak2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuYasak2.Click
		
		' Opens frmYasak2 without blocking, in the same way as the results and scores menu items.
		frmYasak2.Show()
		
	End Sub
	
	Public Sub mnuYasak6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuYasak6.Click
		Call Command3_Click(Command3, New System.EventArgs())
	End Sub
End Class
