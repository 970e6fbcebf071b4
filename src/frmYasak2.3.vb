' Shows and records picks on a board of 49 check boxes named Check1_0 to Check1_48, where cell
' number k always maps to Check1_k. ResetAllBallCells returns every box to unchecked,
' regular-weight gray text. SetBallCell lights one box by checking it and making its text bold and
' black, then writes -1 into the form-level dual array at row AktifTop, column BallCell + 1, and
' at the mirrored position. The two methods share the check boxes and nothing else: a reset
' changes only how the board looks, so dual entries already set to -1 stay as they are.
' SetBallCell reads AktifTop at the moment of the call, so AktifTop has to hold the wanted row
' before a cell is set.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmYasak2
	Inherits System.Windows.Forms.Form
#Region "Ball Methods"
	''' <summary>
	''' Unchecks and dims all 49 cells in one straight pass with no loop, because each box is a
	''' separate named control and not an array element. A new cell added to the board needs its own
	''' three lines here and a matching case in SetBallCell.
	''' </summary>
	Private Sub ResetAllBallCells()
		' The With block only shortens member access; every line touches a control of this form,
		' so the method has to run on the thread that owns the form's controls.
		With Me
			' FontChangeBold builds a new Font from the current one with only the bold flag
			' changed, so the result must be assigned back to take effect; each box keeps its own
			' family and size.
			.Check1_0.Font = VB6.FontChangeBold(.Check1_0.Font, False)
			' QBColor(8) is gray in the standard 16-colour QBasic palette; FromOle turns the OLE
			' colour integer it returns into a System.Drawing.Color the control accepts.
			.Check1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			' Setting Checked to False raises CheckedChanged only for boxes that were checked, so
			' resetting a board that is already clear raises no events.
			.Check1_0.Checked = False
			.Check1_1.Font = VB6.FontChangeBold(.Check1_1.Font, False)
			.Check1_1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_1.Checked = False
			.Check1_2.Font = VB6.FontChangeBold(.Check1_2.Font, False)
			.Check1_2.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_2.Checked = False
			.Check1_3.Font = VB6.FontChangeBold(.Check1_3.Font, False)
			.Check1_3.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_3.Checked = False
			.Check1_4.Font = VB6.FontChangeBold(.Check1_4.Font, False)
			.Check1_4.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_4.Checked = False
			' Check1_5 is the box that SetBallCell(5) lights, so the three lines for cell k here
			' and case k there must always name the same control.
			.Check1_5.Font = VB6.FontChangeBold(.Check1_5.Font, False)
			.Check1_5.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_5.Checked = False
			.Check1_6.Font = VB6.FontChangeBold(.Check1_6.Font, False)
			.Check1_6.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_6.Checked = False
			.Check1_7.Font = VB6.FontChangeBold(.Check1_7.Font, False)
			.Check1_7.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_7.Checked = False
			.Check1_8.Font = VB6.FontChangeBold(.Check1_8.Font, False)
			.Check1_8.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_8.Checked = False
			.Check1_9.Font = VB6.FontChangeBold(.Check1_9.Font, False)
			.Check1_9.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_9.Checked = False
			' Check1_10 pairs with case 10 in SetBallCell, whose dual column is 11; the offset of
			' one between cell number and dual index holds for every cell.
			.Check1_10.Font = VB6.FontChangeBold(.Check1_10.Font, False)
			.Check1_10.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_10.Checked = False
			.Check1_11.Font = VB6.FontChangeBold(.Check1_11.Font, False)
			.Check1_11.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_11.Checked = False
			.Check1_12.Font = VB6.FontChangeBold(.Check1_12.Font, False)
			.Check1_12.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_12.Checked = False
			.Check1_13.Font = VB6.FontChangeBold(.Check1_13.Font, False)
			.Check1_13.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_13.Checked = False
			.Check1_14.Font = VB6.FontChangeBold(.Check1_14.Font, False)
			.Check1_14.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_14.Checked = False
			.Check1_15.Font = VB6.FontChangeBold(.Check1_15.Font, False)
			.Check1_15.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_15.Checked = False
			.Check1_16.Font = VB6.FontChangeBold(.Check1_16.Font, False)
			.Check1_16.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_16.Checked = False
			.Check1_17.Font = VB6.FontChangeBold(.Check1_17.Font, False)
			.Check1_17.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_17.Checked = False
			.Check1_18.Font = VB6.FontChangeBold(.Check1_18.Font, False)
			.Check1_18.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_18.Checked = False
			.Check1_19.Font = VB6.FontChangeBold(.Check1_19.Font, False)
			.Check1_19.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_19.Checked = False
			' Resetting a box does not undo its dual entries; this method never writes dual, so
			' clearing those entries takes a separate step.
			.Check1_20.Font = VB6.FontChangeBold(.Check1_20.Font, False)
			.Check1_20.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_20.Checked = False
			.Check1_21.Font = VB6.FontChangeBold(.Check1_21.Font, False)
			.Check1_21.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_21.Checked = False
			.Check1_22.Font = VB6.FontChangeBold(.Check1_22.Font, False)
			.Check1_22.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_22.Checked = False
			.Check1_23.Font = VB6.FontChangeBold(.Check1_23.Font, False)
			.Check1_23.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_23.Checked = False
			.Check1_24.Font = VB6.FontChangeBold(.Check1_24.Font, False)
			.Check1_24.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_24.Checked = False
			.Check1_25.Font = VB6.FontChangeBold(.Check1_25.Font, False)
			.Check1_25.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_25.Checked = False
			.Check1_26.Font = VB6.FontChangeBold(.Check1_26.Font, False)
			.Check1_26.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_26.Checked = False
			.Check1_27.Font = VB6.FontChangeBold(.Check1_27.Font, False)
			.Check1_27.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_27.Checked = False
			.Check1_28.Font = VB6.FontChangeBold(.Check1_28.Font, False)
			.Check1_28.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_28.Checked = False
			.Check1_29.Font = VB6.FontChangeBold(.Check1_29.Font, False)
			.Check1_29.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_29.Checked = False
			' Cells 0 to 48 give 49 boxes; the count here must match the 49 cases in SetBallCell,
			' or a cell could be lit and never reset.
			.Check1_30.Font = VB6.FontChangeBold(.Check1_30.Font, False)
			.Check1_30.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_30.Checked = False
			.Check1_31.Font = VB6.FontChangeBold(.Check1_31.Font, False)
			.Check1_31.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_31.Checked = False
			.Check1_32.Font = VB6.FontChangeBold(.Check1_32.Font, False)
			.Check1_32.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_32.Checked = False
			.Check1_33.Font = VB6.FontChangeBold(.Check1_33.Font, False)
			.Check1_33.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_33.Checked = False
			.Check1_34.Font = VB6.FontChangeBold(.Check1_34.Font, False)
			.Check1_34.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_34.Checked = False
			.Check1_35.Font = VB6.FontChangeBold(.Check1_35.Font, False)
			.Check1_35.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_35.Checked = False
			.Check1_36.Font = VB6.FontChangeBold(.Check1_36.Font, False)
			.Check1_36.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_36.Checked = False
			.Check1_37.Font = VB6.FontChangeBold(.Check1_37.Font, False)
			.Check1_37.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_37.Checked = False
			.Check1_38.Font = VB6.FontChangeBold(.Check1_38.Font, False)
			.Check1_38.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_38.Checked = False
			.Check1_39.Font = VB6.FontChangeBold(.Check1_39.Font, False)
			.Check1_39.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_39.Checked = False
			.Check1_40.Font = VB6.FontChangeBold(.Check1_40.Font, False)
			.Check1_40.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_40.Checked = False
			.Check1_41.Font = VB6.FontChangeBold(.Check1_41.Font, False)
			.Check1_41.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_41.Checked = False
			.Check1_42.Font = VB6.FontChangeBold(.Check1_42.Font, False)
			.Check1_42.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_42.Checked = False
			.Check1_43.Font = VB6.FontChangeBold(.Check1_43.Font, False)
			.Check1_43.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_43.Checked = False
			.Check1_44.Font = VB6.FontChangeBold(.Check1_44.Font, False)
			.Check1_44.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_44.Checked = False
			.Check1_45.Font = VB6.FontChangeBold(.Check1_45.Font, False)
			.Check1_45.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_45.Checked = False
			.Check1_46.Font = VB6.FontChangeBold(.Check1_46.Font, False)
			.Check1_46.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_46.Checked = False
			.Check1_47.Font = VB6.FontChangeBold(.Check1_47.Font, False)
			.Check1_47.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_47.Checked = False
			' Check1_48 is the last cell; SetBallCell(48) pairs it with dual index 49, the highest
			' index written through the check-box cases.
			.Check1_48.Font = VB6.FontChangeBold(.Check1_48.Font, False)
			.Check1_48.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(8))
			.Check1_48.Checked = False
		End With
	End Sub
	
	''' <summary>
	''' Lights one cell by number and marks it in dual against AktifTop. BallCell picks the control
	''' directly: 0 means Check1_0 and 48 means Check1_48. Earlier cells are not cleared, so several
	''' boxes can be lit at once unless ResetAllBallCells runs first.
	''' </summary>
	Private Sub SetBallCell(ByVal BallCell As Short)
		' Only the values 0 to 48 match a case; any other value changes no check box and falls
		' straight through to the two dual writes after End Select.
		Select Case BallCell
			' Each case repeats the same three steps for its own box, the mirror image of the
			' matching group in ResetAllBallCells.
			Case 0
				' With Me gives the short .Check1_0 form; the block closes before the next Case,
				' so nothing carries over from one case to another.
				With Me
					' Bold is switched on by building a fresh Font from the box's current one,
					' keeping its family and size.
					.Check1_0.Font = VB6.FontChangeBold(.Check1_0.Font, True)
					' QBColor(0) is black, which stands out against the gray of QBColor(8) used
					' for cells that are not set.
					.Check1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					' Checking the box raises CheckedChanged if it was clear, so any handler on
					' that event runs while the cell is being set and before dual is written.
					.Check1_0.Checked = True
				End With
			Case 1
				With Me
					.Check1_1.Font = VB6.FontChangeBold(.Check1_1.Font, True)
					.Check1_1.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_1.Checked = True
				End With
			Case 2
				With Me
					.Check1_2.Font = VB6.FontChangeBold(.Check1_2.Font, True)
					.Check1_2.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_2.Checked = True
				End With
			Case 3
				With Me
					.Check1_3.Font = VB6.FontChangeBold(.Check1_3.Font, True)
					.Check1_3.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_3.Checked = True
				End With
			Case 4
				With Me
					.Check1_4.Font = VB6.FontChangeBold(.Check1_4.Font, True)
					.Check1_4.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_4.Checked = True
				End With
			Case 5
				With Me
					.Check1_5.Font = VB6.FontChangeBold(.Check1_5.Font, True)
					.Check1_5.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_5.Checked = True
				End With
			Case 6
				With Me
					.Check1_6.Font = VB6.FontChangeBold(.Check1_6.Font, True)
					.Check1_6.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_6.Checked = True
				End With
			Case 7
				With Me
					.Check1_7.Font = VB6.FontChangeBold(.Check1_7.Font, True)
					.Check1_7.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_7.Checked = True
				End With
			Case 8
				With Me
					.Check1_8.Font = VB6.FontChangeBold(.Check1_8.Font, True)
					.Check1_8.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_8.Checked = True
				End With
			Case 9
				With Me
					.Check1_9.Font = VB6.FontChangeBold(.Check1_9.Font, True)
					.Check1_9.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_9.Checked = True
				End With
			Case 10
				With Me
					.Check1_10.Font = VB6.FontChangeBold(.Check1_10.Font, True)
					.Check1_10.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_10.Checked = True
				End With
			Case 11
				With Me
					.Check1_11.Font = VB6.FontChangeBold(.Check1_11.Font, True)
					.Check1_11.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_11.Checked = True
				End With
			Case 12
				With Me
					.Check1_12.Font = VB6.FontChangeBold(.Check1_12.Font, True)
					.Check1_12.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_12.Checked = True
				End With
			' Example: SetBallCell(13) bolds and checks Check1_13, then with AktifTop = 2 writes
			' -1 to dual(2, 14) and dual(14, 2).
			Case 13
				With Me
					.Check1_13.Font = VB6.FontChangeBold(.Check1_13.Font, True)
					.Check1_13.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_13.Checked = True
				End With
			Case 14
				With Me
					.Check1_14.Font = VB6.FontChangeBold(.Check1_14.Font, True)
					.Check1_14.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_14.Checked = True
				End With
			Case 15
				With Me
					.Check1_15.Font = VB6.FontChangeBold(.Check1_15.Font, True)
					.Check1_15.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_15.Checked = True
				End With
			Case 16
				With Me
					.Check1_16.Font = VB6.FontChangeBold(.Check1_16.Font, True)
					.Check1_16.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_16.Checked = True
				End With
			Case 17
				With Me
					.Check1_17.Font = VB6.FontChangeBold(.Check1_17.Font, True)
					.Check1_17.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_17.Checked = True
				End With
			Case 18
				With Me
					.Check1_18.Font = VB6.FontChangeBold(.Check1_18.Font, True)
					.Check1_18.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_18.Checked = True
				End With
			Case 19
				With Me
					.Check1_19.Font = VB6.FontChangeBold(.Check1_19.Font, True)
					.Check1_19.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_19.Checked = True
				End With
			Case 20
				With Me
					.Check1_20.Font = VB6.FontChangeBold(.Check1_20.Font, True)
					.Check1_20.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_20.Checked = True
				End With
			Case 21
				With Me
					.Check1_21.Font = VB6.FontChangeBold(.Check1_21.Font, True)
					.Check1_21.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_21.Checked = True
				End With
			Case 22
				With Me
					.Check1_22.Font = VB6.FontChangeBold(.Check1_22.Font, True)
					.Check1_22.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_22.Checked = True
				End With
			Case 23
				With Me
					.Check1_23.Font = VB6.FontChangeBold(.Check1_23.Font, True)
					.Check1_23.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_23.Checked = True
				End With
			' Cell 24 sits midway in the 0 to 48 range; its dual index is 25, whatever value
			' AktifTop holds.
			Case 24
				With Me
					.Check1_24.Font = VB6.FontChangeBold(.Check1_24.Font, True)
					.Check1_24.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_24.Checked = True
				End With
			Case 25
				With Me
					.Check1_25.Font = VB6.FontChangeBold(.Check1_25.Font, True)
					.Check1_25.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_25.Checked = True
				End With
			Case 26
				With Me
					.Check1_26.Font = VB6.FontChangeBold(.Check1_26.Font, True)
					.Check1_26.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_26.Checked = True
				End With
			Case 27
				With Me
					.Check1_27.Font = VB6.FontChangeBold(.Check1_27.Font, True)
					.Check1_27.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_27.Checked = True
				End With
			Case 28
				With Me
					.Check1_28.Font = VB6.FontChangeBold(.Check1_28.Font, True)
					.Check1_28.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_28.Checked = True
				End With
			Case 29
				With Me
					.Check1_29.Font = VB6.FontChangeBold(.Check1_29.Font, True)
					.Check1_29.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_29.Checked = True
				End With
			Case 30
				With Me
					.Check1_30.Font = VB6.FontChangeBold(.Check1_30.Font, True)
					.Check1_30.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_30.Checked = True
				End With
			Case 31
				With Me
					.Check1_31.Font = VB6.FontChangeBold(.Check1_31.Font, True)
					.Check1_31.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_31.Checked = True
				End With
			Case 32
				With Me
					.Check1_32.Font = VB6.FontChangeBold(.Check1_32.Font, True)
					.Check1_32.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_32.Checked = True
				End With
			Case 33
				With Me
					.Check1_33.Font = VB6.FontChangeBold(.Check1_33.Font, True)
					.Check1_33.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_33.Checked = True
				End With
			Case 34
				With Me
					.Check1_34.Font = VB6.FontChangeBold(.Check1_34.Font, True)
					.Check1_34.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_34.Checked = True
				End With
			Case 35
				With Me
					.Check1_35.Font = VB6.FontChangeBold(.Check1_35.Font, True)
					.Check1_35.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_35.Checked = True
				End With
			Case 36
				With Me
					.Check1_36.Font = VB6.FontChangeBold(.Check1_36.Font, True)
					.Check1_36.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_36.Checked = True
				End With
			Case 37
				With Me
					.Check1_37.Font = VB6.FontChangeBold(.Check1_37.Font, True)
					.Check1_37.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_37.Checked = True
				End With
			Case 38
				With Me
					.Check1_38.Font = VB6.FontChangeBold(.Check1_38.Font, True)
					.Check1_38.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_38.Checked = True
				End With
			Case 39
				With Me
					.Check1_39.Font = VB6.FontChangeBold(.Check1_39.Font, True)
					.Check1_39.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_39.Checked = True
				End With
			Case 40
				With Me
					.Check1_40.Font = VB6.FontChangeBold(.Check1_40.Font, True)
					.Check1_40.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_40.Checked = True
				End With
			Case 41
				With Me
					.Check1_41.Font = VB6.FontChangeBold(.Check1_41.Font, True)
					.Check1_41.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_41.Checked = True
				End With
			Case 42
				With Me
					.Check1_42.Font = VB6.FontChangeBold(.Check1_42.Font, True)
					.Check1_42.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_42.Checked = True
				End With
			Case 43
				With Me
					.Check1_43.Font = VB6.FontChangeBold(.Check1_43.Font, True)
					.Check1_43.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_43.Checked = True
				End With
			Case 44
				With Me
					.Check1_44.Font = VB6.FontChangeBold(.Check1_44.Font, True)
					.Check1_44.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_44.Checked = True
				End With
			Case 45
				With Me
					.Check1_45.Font = VB6.FontChangeBold(.Check1_45.Font, True)
					.Check1_45.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_45.Checked = True
				End With
			Case 46
				With Me
					.Check1_46.Font = VB6.FontChangeBold(.Check1_46.Font, True)
					.Check1_46.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_46.Checked = True
				End With
			Case 47
				With Me
					.Check1_47.Font = VB6.FontChangeBold(.Check1_47.Font, True)
					.Check1_47.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_47.Checked = True
				End With
			' 48 is the highest cell with a case; for it the dual writes use index 49.
			Case 48
				With Me
					.Check1_48.Font = VB6.FontChangeBold(.Check1_48.Font, True)
					.Check1_48.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(0))
					.Check1_48.Checked = True
				End With
		End Select
		' The column index is BallCell + 1, so cell 0 lands at index 1 and cell 48 at index 49;
		' the row is whatever AktifTop holds when the call is made. The value -1 is written
		' regardless of what the entry held before, so repeat calls for the same pair leave it
		' unchanged.
		dual(AktifTop, BallCell + 1) = -1
		' The mirrored write keeps dual symmetric for this pair: with AktifTop = 4 and BallCell =
		' 9, both dual(4, 10) and dual(10, 4) become -1. When AktifTop equals BallCell + 1, both
		' lines write the same entry.
		dual(BallCell + 1, AktifTop) = -1
	End Sub
#End Region 
End Class
