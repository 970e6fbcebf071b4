Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Partial Friend Class frmYasak2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Clears the pairing between the active ball and ball BallCell + 1. BallCell is the 0-based
	''' index of a box, 0 to 48, one below the ball number used by dual and AktifTop. The box is
	''' also returned to its plain look: not bold, gray and unchecked.
	''' </summary>
	Private Sub ResetBallCell(ByVal BallCell As Short) 'reset ball cell for evil two
		' Only cases 0 to 48 exist. Any other value changes no box, yet the two table entries
		' below are still written with BallCell + 1.
		Select Case BallCell
			' Index 0 is ball 1, so after this case the two writes below clear dual(AktifTop, 1)
			' and dual(1, AktifTop). Each of the 49 cases names its own box field directly. A box
			' added to the grid therefore also needs a case here, one in HideActiveBall, one in
			' ShowOldActiveBall and its own Click handler.
			Case 0
				' FontChangeBold returns a font with only the bold flag changed. Assigning it back
				' keeps the family and size.
				Check1_0.Font = VB6.FontChangeBold(Check1_0.Font, False)
				' QBColor(8) is gray in the 16-colour QuickBASIC palette. FromOle turns that OLE
				' colour value into a Color the control accepts.
				Check1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				' Setting Checked in code does not raise Click, so this does not re-enter the
				' box's handler. When called from a handler on a box that is already unchecked, it
				' only confirms that state.
				Check1_0.Checked = False
			' Index 1 is box Check1_1 and ball 2. From here to index 48, every case repeats the
			' same three assignments on its own box. A change to the plain look has to be made in
			' all 49 cases to keep the boxes alike.
			Case 1
				' Bold is set to False rather than toggled, so the box ends up not bold whatever
				' its earlier state was.
				Check1_1.Font = VB6.FontChangeBold(Check1_1.Font, False)
				Check1_1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				' Checked is set last in the case, and the table entries are only written after
				' the Select ends, so no table write happens before the box has been restyled.
				Check1_1.Checked = False
			' Index 2 is ball 3. With AktifTop 7, the writes after this case clear dual(7, 3) and
			' dual(3, 7).
			Case 2
				Check1_2.Font = VB6.FontChangeBold(Check1_2.Font, False)
				Check1_2.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_2.Checked = False
			Case 3
				Check1_3.Font = VB6.FontChangeBold(Check1_3.Font, False)
				Check1_3.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_3.Checked = False
			' Index 4 stands for ball 5, the case used in the worked example after the Select.
			Case 4
				Check1_4.Font = VB6.FontChangeBold(Check1_4.Font, False)
				Check1_4.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_4.Checked = False
			Case 5
				Check1_5.Font = VB6.FontChangeBold(Check1_5.Font, False)
				Check1_5.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_5.Checked = False
			' Index 6 is ball 7. If a handler passed an index other than its own box's, this
			' Select would restyle the wrong box and the writes below would clear the wrong ball's
			' pair.
			Case 6
				Check1_6.Font = VB6.FontChangeBold(Check1_6.Font, False)
				Check1_6.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_6.Checked = False
			Case 7
				Check1_7.Font = VB6.FontChangeBold(Check1_7.Font, False)
				Check1_7.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_7.Checked = False
			Case 8
				Check1_8.Font = VB6.FontChangeBold(Check1_8.Font, False)
				Check1_8.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_8.Checked = False
			' Index 9 is ball 10, the first two-digit ball number. The box names keep the 0-based
			' index, so Check1_9 is ball 10, not ball 9.
			Case 9
				Check1_9.Font = VB6.FontChangeBold(Check1_9.Font, False)
				Check1_9.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_9.Checked = False
			Case 10
				Check1_10.Font = VB6.FontChangeBold(Check1_10.Font, False)
				Check1_10.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_10.Checked = False
			Case 11
				Check1_11.Font = VB6.FontChangeBold(Check1_11.Font, False)
				Check1_11.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_11.Checked = False
			' Index 12 is ball 13. Box Check1_12 is also the one HideActiveBall hides when
			' AktifTop is 13, not 12.
			Case 12
				Check1_12.Font = VB6.FontChangeBold(Check1_12.Font, False)
				Check1_12.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_12.Checked = False
			Case 13
				Check1_13.Font = VB6.FontChangeBold(Check1_13.Font, False)
				Check1_13.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_13.Checked = False
			Case 14
				Check1_14.Font = VB6.FontChangeBold(Check1_14.Font, False)
				Check1_14.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_14.Checked = False
			Case 15
				Check1_15.Font = VB6.FontChangeBold(Check1_15.Font, False)
				Check1_15.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_15.Checked = False
			Case 16
				Check1_16.Font = VB6.FontChangeBold(Check1_16.Font, False)
				Check1_16.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_16.Checked = False
			Case 17
				Check1_17.Font = VB6.FontChangeBold(Check1_17.Font, False)
				Check1_17.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_17.Checked = False
			Case 18
				Check1_18.Font = VB6.FontChangeBold(Check1_18.Font, False)
				Check1_18.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_18.Checked = False
			Case 19
				Check1_19.Font = VB6.FontChangeBold(Check1_19.Font, False)
				Check1_19.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_19.Checked = False
			Case 20
				Check1_20.Font = VB6.FontChangeBold(Check1_20.Font, False)
				Check1_20.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_20.Checked = False
			Case 21
				Check1_21.Font = VB6.FontChangeBold(Check1_21.Font, False)
				Check1_21.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_21.Checked = False
			Case 22
				Check1_22.Font = VB6.FontChangeBold(Check1_22.Font, False)
				Check1_22.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_22.Checked = False
			Case 23
				Check1_23.Font = VB6.FontChangeBold(Check1_23.Font, False)
				Check1_23.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_23.Checked = False
			' Index 24 is ball 25, the middle of the 49 boxes. The gray colour here is the same
			' QBColor(8) as in every other case, so a reset box looks the same wherever it sits.
			Case 24
				Check1_24.Font = VB6.FontChangeBold(Check1_24.Font, False)
				Check1_24.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_24.Checked = False
			Case 25
				Check1_25.Font = VB6.FontChangeBold(Check1_25.Font, False)
				Check1_25.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_25.Checked = False
			Case 26
				Check1_26.Font = VB6.FontChangeBold(Check1_26.Font, False)
				Check1_26.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_26.Checked = False
			Case 27
				Check1_27.Font = VB6.FontChangeBold(Check1_27.Font, False)
				Check1_27.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_27.Checked = False
			Case 28
				Check1_28.Font = VB6.FontChangeBold(Check1_28.Font, False)
				Check1_28.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_28.Checked = False
			Case 29
				Check1_29.Font = VB6.FontChangeBold(Check1_29.Font, False)
				Check1_29.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_29.Checked = False
			' Index 30 is ball 31. With AktifTop 31, HideActiveBall has hidden this box, and a
			' hidden box receives no mouse clicks. If this case still runs with BallCell + 1 equal
			' to AktifTop, both writes below fall on the same diagonal entry, dual(31, 31).
			Case 30
				Check1_30.Font = VB6.FontChangeBold(Check1_30.Font, False)
				Check1_30.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_30.Checked = False
			Case 31
				Check1_31.Font = VB6.FontChangeBold(Check1_31.Font, False)
				Check1_31.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_31.Checked = False
			Case 32
				Check1_32.Font = VB6.FontChangeBold(Check1_32.Font, False)
				Check1_32.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_32.Checked = False
			Case 33
				Check1_33.Font = VB6.FontChangeBold(Check1_33.Font, False)
				Check1_33.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_33.Checked = False
			Case 34
				Check1_34.Font = VB6.FontChangeBold(Check1_34.Font, False)
				Check1_34.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_34.Checked = False
			Case 35
				Check1_35.Font = VB6.FontChangeBold(Check1_35.Font, False)
				Check1_35.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_35.Checked = False
			Case 36
				Check1_36.Font = VB6.FontChangeBold(Check1_36.Font, False)
				Check1_36.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_36.Checked = False
			Case 37
				Check1_37.Font = VB6.FontChangeBold(Check1_37.Font, False)
				Check1_37.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_37.Checked = False
			Case 38
				Check1_38.Font = VB6.FontChangeBold(Check1_38.Font, False)
				Check1_38.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_38.Checked = False
			Case 39
				Check1_39.Font = VB6.FontChangeBold(Check1_39.Font, False)
				Check1_39.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_39.Checked = False
			Case 40
				Check1_40.Font = VB6.FontChangeBold(Check1_40.Font, False)
				Check1_40.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_40.Checked = False
			Case 41
				Check1_41.Font = VB6.FontChangeBold(Check1_41.Font, False)
				Check1_41.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_41.Checked = False
			' Index 42 is ball 43. With AktifTop 1, the writes below clear dual(1, 43) and
			' dual(43, 1).
			Case 42
				Check1_42.Font = VB6.FontChangeBold(Check1_42.Font, False)
				Check1_42.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_42.Checked = False
			Case 43
				Check1_43.Font = VB6.FontChangeBold(Check1_43.Font, False)
				Check1_43.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_43.Checked = False
			Case 44
				Check1_44.Font = VB6.FontChangeBold(Check1_44.Font, False)
				Check1_44.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_44.Checked = False
			Case 45
				Check1_45.Font = VB6.FontChangeBold(Check1_45.Font, False)
				Check1_45.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_45.Checked = False
			Case 46
				Check1_46.Font = VB6.FontChangeBold(Check1_46.Font, False)
				Check1_46.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				Check1_46.Checked = False
			Case 47
				Check1_47.Font = VB6.FontChangeBold(Check1_47.Font, False)
				Check1_47.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				' Index 47 is ball 48, the second-to-last box.
				Check1_47.Checked = False
				
			' Index 48 is ball 49, so the writes below reach dual(AktifTop, 49). That is the
			' largest second index this method produces from any of its 49 boxes.
			Case 48
				Check1_48.Font = VB6.FontChangeBold(Check1_48.Font, False)
				Check1_48.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
				' After this, control leaves the Select, and both table writes run for ball 49
				' exactly as they do for every other index.
				Check1_48.Checked = False
				
		End Select
		
		' The table is kept symmetric: each pair is stored under both orders, so both entries are
		' cleared here. With AktifTop 12 and BallCell 4 (ball 5), this zeroes dual(12, 5) and
		' dual(5, 12). Clearing only one would leave the pair still recorded under the other
		' order.
		dual(AktifTop, BallCell + 1) = 0
		' With AktifTop 1 and BallCell 48, this line zeroes dual(49, 1), the mirror of dual(1, 49)
		' cleared just above. Writing zero to an entry that is already zero changes nothing, so
		' resetting a pair that was never set leaves the table as it was.
		dual(BallCell + 1, AktifTop) = 0
	End Sub
	
	''' <summary>
	''' Each box handler passes its own 0-based index. The branch follows the box's Checked state as
	''' it stands when Click is raised: a ticked box records the pair through SetBallCell, and an
	''' unticked box clears it through ResetBallCell.
	''' </summary>
	Private Sub Check1_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_0.Click
		' Comparing to True gives the same result as testing Checked alone. eventSender is not
		' used, and the box is read by its field name instead.
		If Check1_0.Checked = True Then
			' The extra parentheses make the argument an expression, so it is passed by value even
			' if the parameter were ByRef. With a literal, nothing could change either way.
			SetBallCell((0))
		Else
			' ResetBallCell takes a Short. The literal 0 is an Integer that narrows to it, which
			' Option Strict Off allows, and every index from 0 to 48 fits.
			ResetBallCell((0))
		End If
	End Sub
	''' <summary>
	''' Box 1 is ball 2. Each handler passes the same number that appears in its box's name, which
	''' is the number ResetBallCell's Select matches on.
	''' </summary>
	Private Sub Check1_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_1.Click
		If Check1_1.Checked = True Then
			SetBallCell((1))
		Else
			' Any state other than checked leads here, and ResetBallCell writes both table entries
			' on every call, so an unticked box clears its pair with the active ball.
			ResetBallCell((1))
		End If
	End Sub
	''' <summary>
	''' Box 2 is ball 3. Unticking it with ball 20 active clears dual(20, 3) and dual(3, 20).
	''' </summary>
	Private Sub Check1_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_2.Click
		If Check1_2.Checked = True Then
			SetBallCell((2))
		Else
			ResetBallCell((2))
		End If
	End Sub
	Private Sub Check1_3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_3.Click
		If Check1_3.Checked = True Then
			SetBallCell((3))
		Else
			ResetBallCell((3))
		End If
	End Sub
	''' <summary>
	''' Box 4 is ball 5. With ball 20 active, the Else branch clears dual(20, 5) and dual(5, 20).
	''' </summary>
	Private Sub Check1_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_4.Click
		If Check1_4.Checked = True Then
			SetBallCell((4))
		Else
			ResetBallCell((4))
		End If
	End Sub
	Private Sub Check1_5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_5.Click
		If Check1_5.Checked = True Then
			SetBallCell((5))
		Else
			ResetBallCell((5))
		End If
	End Sub
	Private Sub Check1_6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_6.Click
		If Check1_6.Checked = True Then
			SetBallCell((6))
		Else
			ResetBallCell((6))
		End If
	End Sub
	Private Sub Check1_7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_7.Click
		If Check1_7.Checked = True Then
			SetBallCell((7))
		Else
			ResetBallCell((7))
		End If
	End Sub
	Private Sub Check1_8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_8.Click
		If Check1_8.Checked = True Then
			SetBallCell((8))
		Else
			ResetBallCell((8))
		End If
	End Sub
	Private Sub Check1_9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_9.Click
		If Check1_9.Checked = True Then
			SetBallCell((9))
		Else
			ResetBallCell((9))
		End If
	End Sub
	''' <summary>
	''' Box 10 stands for ball 11. The name and the passed index both read 10, and the +1 is applied
	''' only inside ResetBallCell's table writes.
	''' </summary>
	Private Sub Check1_10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_10.Click
		If Check1_10.Checked = True Then
			SetBallCell((10))
		Else
			ResetBallCell((10))
		End If
	End Sub
	Private Sub Check1_11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_11.Click
		If Check1_11.Checked = True Then
			SetBallCell((11))
		Else
			ResetBallCell((11))
		End If
	End Sub
	Private Sub Check1_12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_12.Click
		If Check1_12.Checked = True Then
			SetBallCell((12))
		Else
			ResetBallCell((12))
		End If
	End Sub
	Private Sub Check1_13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_13.Click
		If Check1_13.Checked = True Then
			SetBallCell((13))
		Else
			ResetBallCell((13))
		End If
	End Sub
	''' <summary>
	''' Box 14 is ball 15. The branch tests this box's own Checked value, so the same box can record
	''' or clear its pair on alternate clicks.
	''' </summary>
	Private Sub Check1_14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_14.Click
		If Check1_14.Checked = True Then
			SetBallCell((14))
		Else
			ResetBallCell((14))
		End If
	End Sub
	Private Sub Check1_15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_15.Click
		If Check1_15.Checked = True Then
			SetBallCell((15))
		Else
			ResetBallCell((15))
		End If
	End Sub
	Private Sub Check1_16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_16.Click
		If Check1_16.Checked = True Then
			SetBallCell((16))
		Else
			ResetBallCell((16))
		End If
	End Sub
	Private Sub Check1_17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_17.Click
		If Check1_17.Checked = True Then
			SetBallCell((17))
		Else
			ResetBallCell((17))
		End If
	End Sub
	Private Sub Check1_18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_18.Click
		If Check1_18.Checked = True Then
			SetBallCell((18))
		Else
			ResetBallCell((18))
		End If
	End Sub
	Private Sub Check1_19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_19.Click
		If Check1_19.Checked = True Then
			SetBallCell((19))
		Else
			ResetBallCell((19))
		End If
	End Sub
	Private Sub Check1_20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_20.Click
		If Check1_20.Checked = True Then
			SetBallCell((20))
		Else
			ResetBallCell((20))
		End If
	End Sub
	Private Sub Check1_21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_21.Click
		If Check1_21.Checked = True Then
			SetBallCell((21))
		Else
			ResetBallCell((21))
		End If
	End Sub
	''' <summary>
	''' Box 22 is ball 23, handled in the same way as box 0, with its own index passed to both
	''' branches.
	''' </summary>
	Private Sub Check1_22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_22.Click
		If Check1_22.Checked = True Then
			SetBallCell((22))
		Else
			ResetBallCell((22))
		End If
	End Sub
	Private Sub Check1_23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_23.Click
		If Check1_23.Checked = True Then
			SetBallCell((23))
		Else
			ResetBallCell((23))
		End If
	End Sub
	Private Sub Check1_24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_24.Click
		If Check1_24.Checked = True Then
			SetBallCell((24))
		Else
			ResetBallCell((24))
		End If
	End Sub
	Private Sub Check1_25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_25.Click
		If Check1_25.Checked = True Then
			SetBallCell((25))
		Else
			ResetBallCell((25))
		End If
	End Sub
	Private Sub Check1_26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_26.Click
		If Check1_26.Checked = True Then
			SetBallCell((26))
		Else
			ResetBallCell((26))
		End If
	End Sub
	Private Sub Check1_27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_27.Click
		If Check1_27.Checked = True Then
			SetBallCell((27))
		Else
			ResetBallCell((27))
		End If
	End Sub
	Private Sub Check1_28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_28.Click
		If Check1_28.Checked = True Then
			SetBallCell((28))
		Else
			ResetBallCell((28))
		End If
	End Sub
	Private Sub Check1_29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_29.Click
		If Check1_29.Checked = True Then
			SetBallCell((29))
		Else
			ResetBallCell((29))
		End If
	End Sub
	''' <summary>
	''' Box 30 is ball 31. While ball 31 is active this box is hidden, so this handler gets no mouse
	''' clicks until another ball becomes active.
	''' </summary>
	Private Sub Check1_30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_30.Click
		If Check1_30.Checked = True Then
			SetBallCell((30))
		Else
			ResetBallCell((30))
		End If
	End Sub
	Private Sub Check1_31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_31.Click
		If Check1_31.Checked = True Then
			SetBallCell((31))
		Else
			ResetBallCell((31))
		End If
	End Sub
	Private Sub Check1_32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_32.Click
		If Check1_32.Checked = True Then
			SetBallCell((32))
		Else
			ResetBallCell((32))
		End If
	End Sub
	Private Sub Check1_33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_33.Click
		If Check1_33.Checked = True Then
			SetBallCell((33))
		Else
			ResetBallCell((33))
		End If
	End Sub
	Private Sub Check1_34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_34.Click
		If Check1_34.Checked = True Then
			SetBallCell((34))
		Else
			ResetBallCell((34))
		End If
	End Sub
	Private Sub Check1_35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_35.Click
		If Check1_35.Checked = True Then
			SetBallCell((35))
		Else
			ResetBallCell((35))
		End If
	End Sub
	
	''' <summary>
	''' Box 36 is ball 37. The index passed in both branches must stay equal, or ticking and
	''' unticking would touch different balls.
	''' </summary>
	Private Sub Check1_36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_36.Click
		If Check1_36.Checked = True Then
			SetBallCell((36))
		Else
			ResetBallCell((36))
		End If
	End Sub
	Private Sub Check1_37_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_37.Click
		If Check1_37.Checked = True Then
			SetBallCell((37))
		Else
			ResetBallCell((37))
		End If
	End Sub
	Private Sub Check1_38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_38.Click
		If Check1_38.Checked = True Then
			SetBallCell((38))
		Else
			ResetBallCell((38))
		End If
	End Sub
	Private Sub Check1_39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_39.Click
		If Check1_39.Checked = True Then
			SetBallCell((39))
		Else
			ResetBallCell((39))
		End If
	End Sub
	Private Sub Check1_40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_40.Click
		If Check1_40.Checked = True Then
			SetBallCell((40))
		Else
			ResetBallCell((40))
		End If
	End Sub
	Private Sub Check1_41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_41.Click
		If Check1_41.Checked = True Then
			SetBallCell((41))
		Else
			ResetBallCell((41))
		End If
	End Sub
	Private Sub Check1_42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_42.Click
		If Check1_42.Checked = True Then
			SetBallCell((42))
		Else
			ResetBallCell((42))
		End If
	End Sub
	Private Sub Check1_43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_43.Click
		If Check1_43.Checked = True Then
			SetBallCell((43))
		Else
			ResetBallCell((43))
		End If
	End Sub
	''' <summary>
	''' Box 44 is ball 45. Unticking it with ball 2 active clears dual(2, 45) and dual(45, 2).
	''' </summary>
	Private Sub Check1_44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_44.Click
		If Check1_44.Checked = True Then
			SetBallCell((44))
		Else
			ResetBallCell((44))
		End If
	End Sub
	Private Sub Check1_45_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_45.Click
		If Check1_45.Checked = True Then
			SetBallCell((45))
		Else
			ResetBallCell((45))
		End If
	End Sub
	Private Sub Check1_46_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_46.Click
		If Check1_46.Checked = True Then
			SetBallCell((46))
		Else
			ResetBallCell((46))
		End If
	End Sub
	Private Sub Check1_47_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_47.Click
		If Check1_47.Checked = True Then
			SetBallCell((47))
		Else
			ResetBallCell((47))
		End If
	End Sub
	''' <summary>
	''' Index 48 is ball 49, the last box. Its handler follows the same pattern as box 0.
	''' </summary>
	Private Sub Check1_48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1_48.Click
		' Box 48 is ball 49. If ball 49 is active, HideActiveBall has hidden this box, and
		' ShowOldActiveBall run with EskiAktifTop 49 shows it again.
		If Check1_48.Checked = True Then
			SetBallCell((48))
		Else
			ResetBallCell((48))
		End If
	End Sub
	
	
	''' <summary>
	''' Hides the box of the active ball so it cannot be ticked as its own partner, and clears its
	''' diagonal entry in the table.
	''' </summary>
	Private Sub HideActiveBall()
		' AktifTop is a 1-based ball number while the box names are 0-based, so ball N hides
		' Check1_(N-1); ball 12 hides Check1_11. A value outside 1 to 49 hides nothing, though the
		' diagonal entry below is still cleared.
		Select Case AktifTop
			' Ball 1 hides box Check1_0. Visible is only set to False in this method, so a box
			' hidden for an earlier ball stays hidden until ShowOldActiveBall runs for it.
			Case 1
				Check1_0.Visible = False
			Case 2
				Check1_1.Visible = False
			Case 3
				Check1_2.Visible = False
			Case 4
				Check1_3.Visible = False
			Case 5
				Check1_4.Visible = False
			Case 6
				Check1_5.Visible = False
			Case 7
				Check1_6.Visible = False
			Case 8
				Check1_7.Visible = False
			Case 9
				Check1_8.Visible = False
			Case 10
				Check1_9.Visible = False
			Case 11
				Check1_10.Visible = False
			Case 12
				Check1_11.Visible = False
			' Ball 13 hides Check1_12. This is the shift by one between ball numbers and box names
			' that every case in this Select keeps.
			Case 13
				Check1_12.Visible = False
			Case 14
				Check1_13.Visible = False
			Case 15
				Check1_14.Visible = False
			Case 16
				Check1_15.Visible = False
			Case 17
				Check1_16.Visible = False
			Case 18
				Check1_17.Visible = False
			Case 19
				Check1_18.Visible = False
			Case 20
				Check1_19.Visible = False
			Case 21
				Check1_20.Visible = False
			Case 22
				Check1_21.Visible = False
			Case 23
				Check1_22.Visible = False
			Case 24
				Check1_23.Visible = False
			' Ball 25 hides Check1_24, the middle box of the grid.
			Case 25
				Check1_24.Visible = False
			Case 26
				Check1_25.Visible = False
			Case 27
				Check1_26.Visible = False
			Case 28
				Check1_27.Visible = False
			Case 29
				Check1_28.Visible = False
			Case 30
				Check1_29.Visible = False
			Case 31
				Check1_30.Visible = False
			Case 32
				Check1_31.Visible = False
			Case 33
				Check1_32.Visible = False
			Case 34
				Check1_33.Visible = False
			Case 35
				Check1_34.Visible = False
			Case 36
				Check1_35.Visible = False
			' Ball 37 hides Check1_36. Only Visible changes, so the box keeps its Checked state
			' and look while hidden.
			Case 37
				Check1_36.Visible = False
			Case 38
				Check1_37.Visible = False
			Case 39
				Check1_38.Visible = False
			Case 40
				Check1_39.Visible = False
			Case 41
				Check1_40.Visible = False
			Case 42
				Check1_41.Visible = False
			Case 43
				Check1_42.Visible = False
			Case 44
				Check1_43.Visible = False
			Case 45
				Check1_44.Visible = False
			Case 46
				Check1_45.Visible = False
			Case 47
				Check1_46.Visible = False
			Case 48
				Check1_47.Visible = False
			Case 49
				' Ball 49 hides Check1_48, the last box. Command4 sets AktifTop to this value.
				Check1_48.Visible = False
				
		End Select
		
		' The diagonal is zeroed so the active ball is never recorded as paired with itself, even
		' if that entry had been set earlier.
		dual(AktifTop, AktifTop) = 0
	End Sub
	
	''' <summary>
	''' Makes the previously active ball's box visible again, because HideActiveBall hid it while
	''' that ball was active.
	''' </summary>
	Private Sub ShowOldActiveBall()
		' Same offset as HideActiveBall: ball N shows Check1_(N-1), so ball 30 shows Check1_29. A
		' value outside 1 to 49, such as 0, matches no case and shows nothing. If EskiAktifTop
		' equals AktifTop, running this after HideActiveBall makes the active ball visible again,
		' so the order of the two calls matters.
		Select Case EskiAktifTop
			' Ball 1 shows Check1_0 again. Only Visible is set here, and the table is not touched,
			' so the old ball's pair entries, and the box's Checked state and look, are left as
			' they were when it was hidden.
			Case 1
				Check1_0.Visible = True
			Case 2
				Check1_1.Visible = True
			Case 3
				Check1_2.Visible = True
			Case 4
				Check1_3.Visible = True
			Case 5
				Check1_4.Visible = True
			Case 6
				Check1_5.Visible = True
			Case 7
				Check1_6.Visible = True
			Case 8
				Check1_7.Visible = True
			Case 9
				Check1_8.Visible = True
			Case 10
				Check1_9.Visible = True
			Case 11
				Check1_10.Visible = True
			Case 12
				Check1_11.Visible = True
			Case 13
				Check1_12.Visible = True
			Case 14
				Check1_13.Visible = True
			' Ball 15 shows Check1_14, the same box HideActiveBall hides for ball 15.
			Case 15
				Check1_14.Visible = True
			Case 16
				Check1_15.Visible = True
			Case 17
				Check1_16.Visible = True
			Case 18
				Check1_17.Visible = True
			Case 19
				Check1_18.Visible = True
			Case 20
				Check1_19.Visible = True
			Case 21
				Check1_20.Visible = True
			Case 22
				Check1_21.Visible = True
			Case 23
				Check1_22.Visible = True
			Case 24
				Check1_23.Visible = True
			Case 25
				Check1_24.Visible = True
			Case 26
				Check1_25.Visible = True
			Case 27
				Check1_26.Visible = True
			Case 28
				Check1_27.Visible = True
			Case 29
				Check1_28.Visible = True
			' Ball 30 shows Check1_29, the case used in the example above.
			Case 30
				Check1_29.Visible = True
			Case 31
				Check1_30.Visible = True
			Case 32
				Check1_31.Visible = True
			Case 33
				Check1_32.Visible = True
			Case 34
				Check1_33.Visible = True
			Case 35
				Check1_34.Visible = True
			Case 36
				Check1_35.Visible = True
			Case 37
				Check1_36.Visible = True
			Case 38
				Check1_37.Visible = True
			Case 39
				Check1_38.Visible = True
			Case 40
				Check1_39.Visible = True
			Case 41
				Check1_40.Visible = True
				
			' Ball 42 shows Check1_41. The shift by one matches HideActiveBall case for case, so
			' the box hidden for ball N is the one shown when N is the old ball.
			Case 42
				Check1_41.Visible = True
			Case 43
				Check1_42.Visible = True
			Case 44
				Check1_43.Visible = True
			Case 45
				Check1_44.Visible = True
			Case 46
				Check1_45.Visible = True
			Case 47
				Check1_46.Visible = True
			Case 48
				Check1_47.Visible = True
			Case 49
				' Ball 49 shows Check1_48, the last box, which HideActiveBall hides for ball 49.
				Check1_48.Visible = True
				
		End Select
	End Sub
	
	''' <summary>
	''' Jumps straight to ball 1. AktifTop is assigned before ShowYasak2ler is called, so that call
	''' runs with the new ball already set.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' AktifTop is set directly, and EskiAktifTop is not touched here. Clicking this while ball
		' 1 is already active still calls ShowYasak2ler with the same value.
		AktifTop = 1
		' This call comes after the assignment, so it sees ball 1. Swapping the two lines would
		' run it for the ball that was active before the click.
		ShowYasak2ler()
	End Sub
	
	''' <summary>
	''' Jumps to ball 49, the upper end of the 1 to 49 range handled by HideActiveBall and
	''' ShowOldActiveBall.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		' Any value above 49 would match no case in HideActiveBall or ShowOldActiveBall, so 49 is
		' the largest value this button can use and still hide a box.
		AktifTop = 49
		' As in Command1_Click, the call follows the assignment, so ShowYasak2ler runs with ball
		' 49 already set as active.
		ShowYasak2ler()
	End Sub
End Class
