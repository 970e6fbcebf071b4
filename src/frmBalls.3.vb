' Turns a set of numbered buttons into on/off toggles. Each button's state is kept in its Tag as
' the string "1" (selected) or "0" (cleared), and shown through font weight and background colour.
' Each click handler reads its button's Tag and calls SetBallCell or ResetBallCell with that
' button's number. The two painters map a number from 1 to 49 onto one named button through a
' Select Case and ignore any other number. Option Strict Off is needed because the handlers
' compare Tag, which is an Object, directly with a String, and that comparison does not compile
' under strict typing.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmBalls
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Marks one button as selected: bold font, system Window background and Tag "1". For example
	''' SetBallCell(7) changes only cmdBall_7, and every other button keeps its look and Tag.
	''' Calling it on a button that is already selected repeats the same assignments and leaves the
	''' button selected.
	''' </summary>
	Private Sub SetBallCell(ByVal BallCell As Short)
		
		
		' Each button is a separately named control, so the number is matched case by case rather
		' than used as an index. A new button needs a case here and a matching case in
		' ResetBallCell.
		Select Case BallCell
			
			' FontChangeBold returns a new Font with only the bold style changed and does not
			' alter the existing one. The result must be assigned back to the button for the
			' change to show.
			Case 1
				cmdBall_1.Font = VB6.FontChangeBold(cmdBall_1.Font, True)
				' The Window colour differs from the Control colour that a cleared button gets.
				' Together with the bold text, this is the visible sign of selection.
				cmdBall_1.BackColor = System.Drawing.SystemColors.Window
				' Writing "1" moves the button out of the "0" state that the click handlers test,
				' so its next click goes to ResetBallCell.
				cmdBall_1.Tag = "1"
				
			Case 2
				cmdBall_2.Font = VB6.FontChangeBold(cmdBall_2.Font, True)
				cmdBall_2.BackColor = System.Drawing.SystemColors.Window
				cmdBall_2.Tag = "1"
				
			Case 3
				cmdBall_3.Font = VB6.FontChangeBold(cmdBall_3.Font, True)
				cmdBall_3.BackColor = System.Drawing.SystemColors.Window
				cmdBall_3.Tag = "1"
				
			Case 4
				cmdBall_4.Font = VB6.FontChangeBold(cmdBall_4.Font, True)
				cmdBall_4.BackColor = System.Drawing.SystemColors.Window
				cmdBall_4.Tag = "1"
				
			Case 5
				cmdBall_5.Font = VB6.FontChangeBold(cmdBall_5.Font, True)
				cmdBall_5.BackColor = System.Drawing.SystemColors.Window
				cmdBall_5.Tag = "1"
				
			Case 6
				cmdBall_6.Font = VB6.FontChangeBold(cmdBall_6.Font, True)
				cmdBall_6.BackColor = System.Drawing.SystemColors.Window
				cmdBall_6.Tag = "1"
				
			Case 7
				cmdBall_7.Font = VB6.FontChangeBold(cmdBall_7.Font, True)
				cmdBall_7.BackColor = System.Drawing.SystemColors.Window
				cmdBall_7.Tag = "1"
				
			Case 8
				cmdBall_8.Font = VB6.FontChangeBold(cmdBall_8.Font, True)
				cmdBall_8.BackColor = System.Drawing.SystemColors.Window
				cmdBall_8.Tag = "1"
				
			Case 9
				cmdBall_9.Font = VB6.FontChangeBold(cmdBall_9.Font, True)
				cmdBall_9.BackColor = System.Drawing.SystemColors.Window
				cmdBall_9.Tag = "1"
				
			Case 10
				cmdBall_10.Font = VB6.FontChangeBold(cmdBall_10.Font, True)
				cmdBall_10.BackColor = System.Drawing.SystemColors.Window
				cmdBall_10.Tag = "1"
				
			Case 11
				cmdBall_11.Font = VB6.FontChangeBold(cmdBall_11.Font, True)
				cmdBall_11.BackColor = System.Drawing.SystemColors.Window
				cmdBall_11.Tag = "1"
				
			Case 12
				cmdBall_12.Font = VB6.FontChangeBold(cmdBall_12.Font, True)
				cmdBall_12.BackColor = System.Drawing.SystemColors.Window
				cmdBall_12.Tag = "1"
				
			Case 13
				cmdBall_13.Font = VB6.FontChangeBold(cmdBall_13.Font, True)
				cmdBall_13.BackColor = System.Drawing.SystemColors.Window
				cmdBall_13.Tag = "1"
				
			Case 14
				cmdBall_14.Font = VB6.FontChangeBold(cmdBall_14.Font, True)
				cmdBall_14.BackColor = System.Drawing.SystemColors.Window
				cmdBall_14.Tag = "1"
				
			Case 15
				cmdBall_15.Font = VB6.FontChangeBold(cmdBall_15.Font, True)
				cmdBall_15.BackColor = System.Drawing.SystemColors.Window
				cmdBall_15.Tag = "1"
				
			Case 16
				cmdBall_16.Font = VB6.FontChangeBold(cmdBall_16.Font, True)
				cmdBall_16.BackColor = System.Drawing.SystemColors.Window
				cmdBall_16.Tag = "1"
				
			Case 17
				cmdBall_17.Font = VB6.FontChangeBold(cmdBall_17.Font, True)
				cmdBall_17.BackColor = System.Drawing.SystemColors.Window
				cmdBall_17.Tag = "1"
				
			Case 18
				cmdBall_18.Font = VB6.FontChangeBold(cmdBall_18.Font, True)
				cmdBall_18.BackColor = System.Drawing.SystemColors.Window
				cmdBall_18.Tag = "1"
				
			Case 19
				cmdBall_19.Font = VB6.FontChangeBold(cmdBall_19.Font, True)
				cmdBall_19.BackColor = System.Drawing.SystemColors.Window
				cmdBall_19.Tag = "1"
				
			Case 20
				cmdBall_20.Font = VB6.FontChangeBold(cmdBall_20.Font, True)
				cmdBall_20.BackColor = System.Drawing.SystemColors.Window
				cmdBall_20.Tag = "1"
				
			Case 21
				cmdBall_21.Font = VB6.FontChangeBold(cmdBall_21.Font, True)
				cmdBall_21.BackColor = System.Drawing.SystemColors.Window
				cmdBall_21.Tag = "1"
				
			Case 22
				cmdBall_22.Font = VB6.FontChangeBold(cmdBall_22.Font, True)
				cmdBall_22.BackColor = System.Drawing.SystemColors.Window
				cmdBall_22.Tag = "1"
				
			Case 23
				cmdBall_23.Font = VB6.FontChangeBold(cmdBall_23.Font, True)
				cmdBall_23.BackColor = System.Drawing.SystemColors.Window
				cmdBall_23.Tag = "1"
				
			Case 24
				cmdBall_24.Font = VB6.FontChangeBold(cmdBall_24.Font, True)
				cmdBall_24.BackColor = System.Drawing.SystemColors.Window
				cmdBall_24.Tag = "1"
				
			Case 25
				cmdBall_25.Font = VB6.FontChangeBold(cmdBall_25.Font, True)
				cmdBall_25.BackColor = System.Drawing.SystemColors.Window
				cmdBall_25.Tag = "1"
				
			Case 26
				cmdBall_26.Font = VB6.FontChangeBold(cmdBall_26.Font, True)
				cmdBall_26.BackColor = System.Drawing.SystemColors.Window
				cmdBall_26.Tag = "1"
				
			Case 27
				cmdBall_27.Font = VB6.FontChangeBold(cmdBall_27.Font, True)
				cmdBall_27.BackColor = System.Drawing.SystemColors.Window
				cmdBall_27.Tag = "1"
				
			Case 28
				cmdBall_28.Font = VB6.FontChangeBold(cmdBall_28.Font, True)
				cmdBall_28.BackColor = System.Drawing.SystemColors.Window
				cmdBall_28.Tag = "1"
				
			Case 29
				cmdBall_29.Font = VB6.FontChangeBold(cmdBall_29.Font, True)
				cmdBall_29.BackColor = System.Drawing.SystemColors.Window
				cmdBall_29.Tag = "1"
				
			Case 30
				cmdBall_30.Font = VB6.FontChangeBold(cmdBall_30.Font, True)
				cmdBall_30.BackColor = System.Drawing.SystemColors.Window
				cmdBall_30.Tag = "1"
				
			Case 31
				cmdBall_31.Font = VB6.FontChangeBold(cmdBall_31.Font, True)
				cmdBall_31.BackColor = System.Drawing.SystemColors.Window
				cmdBall_31.Tag = "1"
				
			Case 32
				cmdBall_32.Font = VB6.FontChangeBold(cmdBall_32.Font, True)
				cmdBall_32.BackColor = System.Drawing.SystemColors.Window
				cmdBall_32.Tag = "1"
				
			Case 33
				cmdBall_33.Font = VB6.FontChangeBold(cmdBall_33.Font, True)
				cmdBall_33.BackColor = System.Drawing.SystemColors.Window
				cmdBall_33.Tag = "1"
				
			Case 34
				cmdBall_34.Font = VB6.FontChangeBold(cmdBall_34.Font, True)
				cmdBall_34.BackColor = System.Drawing.SystemColors.Window
				cmdBall_34.Tag = "1"
				
			Case 35
				cmdBall_35.Font = VB6.FontChangeBold(cmdBall_35.Font, True)
				cmdBall_35.BackColor = System.Drawing.SystemColors.Window
				cmdBall_35.Tag = "1"
				
			Case 36
				cmdBall_36.Font = VB6.FontChangeBold(cmdBall_36.Font, True)
				cmdBall_36.BackColor = System.Drawing.SystemColors.Window
				cmdBall_36.Tag = "1"
				
			Case 37
				cmdBall_37.Font = VB6.FontChangeBold(cmdBall_37.Font, True)
				cmdBall_37.BackColor = System.Drawing.SystemColors.Window
				cmdBall_37.Tag = "1"
				
			Case 38
				cmdBall_38.Font = VB6.FontChangeBold(cmdBall_38.Font, True)
				cmdBall_38.BackColor = System.Drawing.SystemColors.Window
				cmdBall_38.Tag = "1"
				
			Case 39
				cmdBall_39.Font = VB6.FontChangeBold(cmdBall_39.Font, True)
				cmdBall_39.BackColor = System.Drawing.SystemColors.Window
				cmdBall_39.Tag = "1"
				
			Case 40
				cmdBall_40.Font = VB6.FontChangeBold(cmdBall_40.Font, True)
				cmdBall_40.BackColor = System.Drawing.SystemColors.Window
				cmdBall_40.Tag = "1"
				
			Case 41
				cmdBall_41.Font = VB6.FontChangeBold(cmdBall_41.Font, True)
				cmdBall_41.BackColor = System.Drawing.SystemColors.Window
				cmdBall_41.Tag = "1"
				
			Case 42
				cmdBall_42.Font = VB6.FontChangeBold(cmdBall_42.Font, True)
				cmdBall_42.BackColor = System.Drawing.SystemColors.Window
				cmdBall_42.Tag = "1"
				
			Case 43
				cmdBall_43.Font = VB6.FontChangeBold(cmdBall_43.Font, True)
				cmdBall_43.BackColor = System.Drawing.SystemColors.Window
				cmdBall_43.Tag = "1"
				
			Case 44
				cmdBall_44.Font = VB6.FontChangeBold(cmdBall_44.Font, True)
				cmdBall_44.BackColor = System.Drawing.SystemColors.Window
				cmdBall_44.Tag = "1"
				
			Case 45
				cmdBall_45.Font = VB6.FontChangeBold(cmdBall_45.Font, True)
				cmdBall_45.BackColor = System.Drawing.SystemColors.Window
				cmdBall_45.Tag = "1"
				
			Case 46
				cmdBall_46.Font = VB6.FontChangeBold(cmdBall_46.Font, True)
				cmdBall_46.BackColor = System.Drawing.SystemColors.Window
				cmdBall_46.Tag = "1"
				
			Case 47
				cmdBall_47.Font = VB6.FontChangeBold(cmdBall_47.Font, True)
				cmdBall_47.BackColor = System.Drawing.SystemColors.Window
				cmdBall_47.Tag = "1"
				
			Case 48
				cmdBall_48.Font = VB6.FontChangeBold(cmdBall_48.Font, True)
				cmdBall_48.BackColor = System.Drawing.SystemColors.Window
				cmdBall_48.Tag = "1"
				
			' 49 is the highest number mapped to a button.
			Case 49
				cmdBall_49.Font = VB6.FontChangeBold(cmdBall_49.Font, True)
				cmdBall_49.BackColor = System.Drawing.SystemColors.Window
				cmdBall_49.Tag = "1"
				
			' Numbers outside 1 to 49, such as 0, a negative value or 50, land here and change
			' nothing. No error is raised, so the caller gets no sign that the number was out of
			' range.
			Case Else
				
		End Select
		
		
	End Sub
	
	''' <summary>
	''' Reverses SetBallCell for one button: regular weight, the system Control background and Tag
	''' "0", which is the value the click handlers treat as cleared. Both Select Case blocks must
	''' map each number to the same button, or a button could be set but never cleared.
	''' </summary>
	Private Sub ResetBallCell(ByVal BallCell As Short)
		
		
		Select Case BallCell
			
			Case 1
				' Clearing bold also goes through FontChangeBold, which keeps the button's font
				' family and size and drops only the bold style.
				cmdBall_1.Font = VB6.FontChangeBold(cmdBall_1.Font, False)
				' SystemColors.Control is the standard button face colour, so a cleared button
				' looks like one that was never clicked.
				cmdBall_1.BackColor = System.Drawing.SystemColors.Control
				' Writing "0" is what lets the next click on this button select it again.
				cmdBall_1.Tag = "0"
				
			Case 2
				cmdBall_2.Font = VB6.FontChangeBold(cmdBall_2.Font, False)
				cmdBall_2.BackColor = System.Drawing.SystemColors.Control
				cmdBall_2.Tag = "0"
				
			Case 3
				cmdBall_3.Font = VB6.FontChangeBold(cmdBall_3.Font, False)
				cmdBall_3.BackColor = System.Drawing.SystemColors.Control
				cmdBall_3.Tag = "0"
				
			Case 4
				cmdBall_4.Font = VB6.FontChangeBold(cmdBall_4.Font, False)
				cmdBall_4.BackColor = System.Drawing.SystemColors.Control
				cmdBall_4.Tag = "0"
				
			Case 5
				cmdBall_5.Font = VB6.FontChangeBold(cmdBall_5.Font, False)
				cmdBall_5.BackColor = System.Drawing.SystemColors.Control
				cmdBall_5.Tag = "0"
				
			Case 6
				cmdBall_6.Font = VB6.FontChangeBold(cmdBall_6.Font, False)
				cmdBall_6.BackColor = System.Drawing.SystemColors.Control
				cmdBall_6.Tag = "0"
				
			Case 7
				cmdBall_7.Font = VB6.FontChangeBold(cmdBall_7.Font, False)
				cmdBall_7.BackColor = System.Drawing.SystemColors.Control
				cmdBall_7.Tag = "0"
				
			Case 8
				cmdBall_8.Font = VB6.FontChangeBold(cmdBall_8.Font, False)
				cmdBall_8.BackColor = System.Drawing.SystemColors.Control
				cmdBall_8.Tag = "0"
				
			Case 9
				cmdBall_9.Font = VB6.FontChangeBold(cmdBall_9.Font, False)
				cmdBall_9.BackColor = System.Drawing.SystemColors.Control
				cmdBall_9.Tag = "0"
				
			Case 10
				cmdBall_10.Font = VB6.FontChangeBold(cmdBall_10.Font, False)
				cmdBall_10.BackColor = System.Drawing.SystemColors.Control
				cmdBall_10.Tag = "0"
				
			Case 11
				cmdBall_11.Font = VB6.FontChangeBold(cmdBall_11.Font, False)
				cmdBall_11.BackColor = System.Drawing.SystemColors.Control
				cmdBall_11.Tag = "0"
				
			Case 12
				cmdBall_12.Font = VB6.FontChangeBold(cmdBall_12.Font, False)
				cmdBall_12.BackColor = System.Drawing.SystemColors.Control
				cmdBall_12.Tag = "0"
				
			Case 13
				cmdBall_13.Font = VB6.FontChangeBold(cmdBall_13.Font, False)
				cmdBall_13.BackColor = System.Drawing.SystemColors.Control
				cmdBall_13.Tag = "0"
				
			Case 14
				cmdBall_14.Font = VB6.FontChangeBold(cmdBall_14.Font, False)
				cmdBall_14.BackColor = System.Drawing.SystemColors.Control
				cmdBall_14.Tag = "0"
				
			Case 15
				cmdBall_15.Font = VB6.FontChangeBold(cmdBall_15.Font, False)
				cmdBall_15.BackColor = System.Drawing.SystemColors.Control
				cmdBall_15.Tag = "0"
				
			Case 16
				cmdBall_16.Font = VB6.FontChangeBold(cmdBall_16.Font, False)
				cmdBall_16.BackColor = System.Drawing.SystemColors.Control
				cmdBall_16.Tag = "0"
				
			Case 17
				cmdBall_17.Font = VB6.FontChangeBold(cmdBall_17.Font, False)
				cmdBall_17.BackColor = System.Drawing.SystemColors.Control
				cmdBall_17.Tag = "0"
				
			Case 18
				cmdBall_18.Font = VB6.FontChangeBold(cmdBall_18.Font, False)
				cmdBall_18.BackColor = System.Drawing.SystemColors.Control
				cmdBall_18.Tag = "0"
				
			Case 19
				cmdBall_19.Font = VB6.FontChangeBold(cmdBall_19.Font, False)
				cmdBall_19.BackColor = System.Drawing.SystemColors.Control
				cmdBall_19.Tag = "0"
				
			Case 20
				cmdBall_20.Font = VB6.FontChangeBold(cmdBall_20.Font, False)
				cmdBall_20.BackColor = System.Drawing.SystemColors.Control
				cmdBall_20.Tag = "0"
				
			Case 21
				cmdBall_21.Font = VB6.FontChangeBold(cmdBall_21.Font, False)
				cmdBall_21.BackColor = System.Drawing.SystemColors.Control
				cmdBall_21.Tag = "0"
				
			Case 22
				cmdBall_22.Font = VB6.FontChangeBold(cmdBall_22.Font, False)
				cmdBall_22.BackColor = System.Drawing.SystemColors.Control
				cmdBall_22.Tag = "0"
				
			Case 23
				cmdBall_23.Font = VB6.FontChangeBold(cmdBall_23.Font, False)
				cmdBall_23.BackColor = System.Drawing.SystemColors.Control
				cmdBall_23.Tag = "0"
				
			Case 24
				cmdBall_24.Font = VB6.FontChangeBold(cmdBall_24.Font, False)
				cmdBall_24.BackColor = System.Drawing.SystemColors.Control
				cmdBall_24.Tag = "0"
				
			Case 25
				cmdBall_25.Font = VB6.FontChangeBold(cmdBall_25.Font, False)
				cmdBall_25.BackColor = System.Drawing.SystemColors.Control
				cmdBall_25.Tag = "0"
				
			Case 26
				cmdBall_26.Font = VB6.FontChangeBold(cmdBall_26.Font, False)
				cmdBall_26.BackColor = System.Drawing.SystemColors.Control
				cmdBall_26.Tag = "0"
				
			Case 27
				cmdBall_27.Font = VB6.FontChangeBold(cmdBall_27.Font, False)
				cmdBall_27.BackColor = System.Drawing.SystemColors.Control
				cmdBall_27.Tag = "0"
				
			Case 28
				cmdBall_28.Font = VB6.FontChangeBold(cmdBall_28.Font, False)
				cmdBall_28.BackColor = System.Drawing.SystemColors.Control
				cmdBall_28.Tag = "0"
				
			Case 29
				cmdBall_29.Font = VB6.FontChangeBold(cmdBall_29.Font, False)
				cmdBall_29.BackColor = System.Drawing.SystemColors.Control
				cmdBall_29.Tag = "0"
				
			Case 30
				cmdBall_30.Font = VB6.FontChangeBold(cmdBall_30.Font, False)
				cmdBall_30.BackColor = System.Drawing.SystemColors.Control
				cmdBall_30.Tag = "0"
				
			Case 31
				cmdBall_31.Font = VB6.FontChangeBold(cmdBall_31.Font, False)
				cmdBall_31.BackColor = System.Drawing.SystemColors.Control
				cmdBall_31.Tag = "0"
				
			Case 32
				cmdBall_32.Font = VB6.FontChangeBold(cmdBall_32.Font, False)
				cmdBall_32.BackColor = System.Drawing.SystemColors.Control
				cmdBall_32.Tag = "0"
				
			Case 33
				cmdBall_33.Font = VB6.FontChangeBold(cmdBall_33.Font, False)
				cmdBall_33.BackColor = System.Drawing.SystemColors.Control
				cmdBall_33.Tag = "0"
				
			Case 34
				cmdBall_34.Font = VB6.FontChangeBold(cmdBall_34.Font, False)
				cmdBall_34.BackColor = System.Drawing.SystemColors.Control
				cmdBall_34.Tag = "0"
				
			Case 35
				cmdBall_35.Font = VB6.FontChangeBold(cmdBall_35.Font, False)
				cmdBall_35.BackColor = System.Drawing.SystemColors.Control
				cmdBall_35.Tag = "0"
				
			Case 36
				cmdBall_36.Font = VB6.FontChangeBold(cmdBall_36.Font, False)
				cmdBall_36.BackColor = System.Drawing.SystemColors.Control
				cmdBall_36.Tag = "0"
				
			Case 37
				cmdBall_37.Font = VB6.FontChangeBold(cmdBall_37.Font, False)
				cmdBall_37.BackColor = System.Drawing.SystemColors.Control
				cmdBall_37.Tag = "0"
				
			Case 38
				cmdBall_38.Font = VB6.FontChangeBold(cmdBall_38.Font, False)
				cmdBall_38.BackColor = System.Drawing.SystemColors.Control
				cmdBall_38.Tag = "0"
				
			Case 39
				cmdBall_39.Font = VB6.FontChangeBold(cmdBall_39.Font, False)
				cmdBall_39.BackColor = System.Drawing.SystemColors.Control
				cmdBall_39.Tag = "0"
				
			Case 40
				cmdBall_40.Font = VB6.FontChangeBold(cmdBall_40.Font, False)
				cmdBall_40.BackColor = System.Drawing.SystemColors.Control
				cmdBall_40.Tag = "0"
				
			Case 41
				cmdBall_41.Font = VB6.FontChangeBold(cmdBall_41.Font, False)
				cmdBall_41.BackColor = System.Drawing.SystemColors.Control
				cmdBall_41.Tag = "0"
				
			Case 42
				cmdBall_42.Font = VB6.FontChangeBold(cmdBall_42.Font, False)
				cmdBall_42.BackColor = System.Drawing.SystemColors.Control
				cmdBall_42.Tag = "0"
				
			Case 43
				cmdBall_43.Font = VB6.FontChangeBold(cmdBall_43.Font, False)
				cmdBall_43.BackColor = System.Drawing.SystemColors.Control
				cmdBall_43.Tag = "0"
				
			Case 44
				cmdBall_44.Font = VB6.FontChangeBold(cmdBall_44.Font, False)
				cmdBall_44.BackColor = System.Drawing.SystemColors.Control
				cmdBall_44.Tag = "0"
				
			Case 45
				cmdBall_45.Font = VB6.FontChangeBold(cmdBall_45.Font, False)
				cmdBall_45.BackColor = System.Drawing.SystemColors.Control
				cmdBall_45.Tag = "0"
				
			Case 46
				cmdBall_46.Font = VB6.FontChangeBold(cmdBall_46.Font, False)
				cmdBall_46.BackColor = System.Drawing.SystemColors.Control
				cmdBall_46.Tag = "0"
				
			Case 47
				cmdBall_47.Font = VB6.FontChangeBold(cmdBall_47.Font, False)
				cmdBall_47.BackColor = System.Drawing.SystemColors.Control
				cmdBall_47.Tag = "0"
				
			Case 48
				cmdBall_48.Font = VB6.FontChangeBold(cmdBall_48.Font, False)
				cmdBall_48.BackColor = System.Drawing.SystemColors.Control
				cmdBall_48.Tag = "0"
				
			Case 49
				cmdBall_49.Font = VB6.FontChangeBold(cmdBall_49.Font, False)
				cmdBall_49.BackColor = System.Drawing.SystemColors.Control
				cmdBall_49.Tag = "0"
				
			' As in SetBallCell, an unknown number is ignored without any effect.
			Case Else
				
		End Select
		
		
	End Sub
	
	
	''' <summary>
	''' Toggles button 1. With Tag "0", a click calls SetBallCell(1), giving bold text, Window
	''' background and Tag "1". A second click finds "1", takes the Else branch, and
	''' ResetBallCell(1) restores regular text, Control background and Tag "0".
	''' </summary>
	Private Sub cmdBall_1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_1.Click
		' With Option Strict Off this is a late-bound comparison of the Tag object against the
		' string "0". A Tag holding any other value, including an unset Tag, counts as selected.
		' So the first click on such a button clears it and writes "0" instead of selecting it.
		If cmdBall_1.Tag = "0" Then
			' The number passed must match this button, because SetBallCell picks the control by
			' number, not by the event sender.
			Call SetBallCell(1)
		Else
			' Reached for "1" and for any other Tag that is not "0". ResetBallCell(1) writes "0",
			' so after this click the button is in the state the If expects before selecting.
			Call ResetBallCell(1)
		End If
		
	End Sub
	
	''' <summary>
	''' Same toggle for button 2. eventSender is not read, so the button is identified only by which
	''' handler runs and the literal number it passes.
	''' </summary>
	Private Sub cmdBall_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_2.Click
		If cmdBall_2.Tag = "0" Then
			Call SetBallCell(2)
		Else
			Call ResetBallCell(2)
		End If
	End Sub
	
	''' <summary>
	''' Button 3 follows the same rule: only an exact "0" leads to selection, and any other Tag
	''' leads to clearing.
	''' </summary>
	Private Sub cmdBall_3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_3.Click
		If cmdBall_3.Tag = "0" Then
			Call SetBallCell(3)
		Else
			Call ResetBallCell(3)
		End If
	End Sub
	
	''' <summary>
	''' For button 4, the handler, the Tag test and both painter calls must refer to the same
	''' number. A mismatch would repaint a different button while this button's Tag stays unchanged.
	''' </summary>
	Private Sub cmdBall_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_4.Click
		If cmdBall_4.Tag = "0" Then
			Call SetBallCell(4)
		Else
			Call ResetBallCell(4)
		End If
	End Sub
	
	''' <summary>
	''' Button 5: each click flips the state once, so an even number of clicks starting from "0"
	''' leaves it cleared.
	''' </summary>
	Private Sub cmdBall_5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_5.Click
		If cmdBall_5.Tag = "0" Then
			Call SetBallCell(5)
		Else
			Call ResetBallCell(5)
		End If
	End Sub
	
	''' <summary>
	''' Button 6 toggles the same way. Its state lives only in cmdBall_6.Tag, so changing that Tag
	''' directly also changes what the next click does.
	''' </summary>
	Private Sub cmdBall_6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_6.Click
		If cmdBall_6.Tag = "0" Then
			Call SetBallCell(6)
		Else
			Call ResetBallCell(6)
		End If
	End Sub
	
	''' <summary>
	''' Button 7: setting and clearing touch only cmdBall_7 and leave other buttons' Tags as they
	''' were.
	''' </summary>
	Private Sub cmdBall_7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_7.Click
		If cmdBall_7.Tag = "0" Then
			Call SetBallCell(7)
		Else
			Call ResetBallCell(7)
		End If
	End Sub
	
	''' <summary>
	''' Button 8: same toggle, with the number 8 passed to both painters.
	''' </summary>
	Private Sub cmdBall_8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_8.Click
		If cmdBall_8.Tag = "0" Then
			Call SetBallCell(8)
		Else
			Call ResetBallCell(8)
		End If
	End Sub
	
	''' <summary>
	''' Button 9: same toggle. A Tag of "1", or any other value that is not "0", is cleared on the
	''' next click.
	''' </summary>
	Private Sub cmdBall_9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_9.Click
		If cmdBall_9.Tag = "0" Then
			Call SetBallCell(9)
		Else
			Call ResetBallCell(9)
		End If
	End Sub
	
	''' <summary>
	''' Button 10 uses the same pattern. The literal 10 is a constant that fits the Short parameter,
	''' so it passes without any conversion code.
	''' </summary>
	Private Sub cmdBall_10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBall_10.Click
		If cmdBall_10.Tag = "0" Then
			Call SetBallCell(10)
		Else
			' Clicking button 10 while it is selected ends here, returning it to the cleared look
			' and Tag "0".
			Call ResetBallCell(10)
		End If
	End Sub
	
End Class
