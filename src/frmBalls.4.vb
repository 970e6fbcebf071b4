Partial Friend Class frmBalls
    Inherits System.Windows.Forms.Form
#Region "Variables"
#End Region
#Region "Controls"
#End Region
#Region "Buttons"

    ''' <summary>
    ''' Every ball handler follows this pattern. A Tag of exactly "0" selects the ball, and any
    ''' other Tag value, including "1", takes the reset branch.
    ''' </summary>
    Private Sub cmdBall_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_11.Click
        ' The branch is chosen from the Tag as it stands before the call, so any state the called
        ' routine leaves in the Tag matters only on the next click. Tag is typed Object, so this =
        ' against a String is a late-bound comparison resolved at run time, which Visual Basic
        ' allows only with Option Strict Off.
        If cmdBall_11.Tag = "0" Then
            ' The number passed equals the suffix in the button's name, so the button and its ball
            ' number stay paired only while both are edited together.
            SetBallCell(11)
        Else
            ' Both branches pass the same number, 11, so the Tag decides only which routine runs,
            ' not which ball number it receives.
            ResetBallCell(11)
        End If
    End Sub

    ''' <summary>
    ''' The sender and e arguments are not read. The handler refers to cmdBall_12 by name, so
    ''' attaching it to another button through Handles would still test and pass the values for ball
    ''' 12.
    ''' </summary>
    Private Sub cmdBall_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_12.Click
        If cmdBall_12.Tag = "0" Then
            SetBallCell(12)
        Else
            ResetBallCell(12)
        End If
    End Sub

    Private Sub cmdBall_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_13.Click
        If cmdBall_13.Tag = "0" Then
            SetBallCell(13)
        Else
            ResetBallCell(13)
        End If
    End Sub

    Private Sub cmdBall_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_14.Click
        If cmdBall_14.Tag = "0" Then
            SetBallCell(14)
        Else
            ResetBallCell(14)
        End If
    End Sub

    Private Sub cmdBall_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_15.Click
        If cmdBall_15.Tag = "0" Then
            SetBallCell(15)
        Else
            ResetBallCell(15)
        End If
    End Sub

    ''' <summary>
    ''' The handler reads the Tag but never writes it, so successive clicks alternate between the
    ''' two branches only if SetBallCell and ResetBallCell change this Tag.
    ''' </summary>
    Private Sub cmdBall_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_16.Click
        If cmdBall_16.Tag = "0" Then
            SetBallCell(16)
        Else
            ResetBallCell(16)
        End If
    End Sub

    Private Sub cmdBall_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_17.Click
        If cmdBall_17.Tag = "0" Then
            SetBallCell(17)
        Else
            ResetBallCell(17)
        End If
    End Sub

    Private Sub cmdBall_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_18.Click
        If cmdBall_18.Tag = "0" Then
            SetBallCell(18)
        Else
            ResetBallCell(18)
        End If
    End Sub

    Private Sub cmdBall_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_19.Click
        If cmdBall_19.Tag = "0" Then
            SetBallCell(19)
        Else
            ResetBallCell(19)
        End If
    End Sub

    ''' <summary>
    ''' Under late-bound comparison a numeric Tag is compared as a number, with "0" converted to
    ''' Double, so a Tag holding the Integer 0 would also take the SetBallCell branch. A String Tag
    ''' of "00" or " 0" would not match and would go to ResetBallCell.
    ''' </summary>
    Private Sub cmdBall_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_20.Click
        If cmdBall_20.Tag = "0" Then
            SetBallCell(20)
        Else
            ResetBallCell(20)
        End If
    End Sub

    Private Sub cmdBall_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_21.Click
        If cmdBall_21.Tag = "0" Then
            SetBallCell(21)
        Else
            ResetBallCell(21)
        End If
    End Sub

    Private Sub cmdBall_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_22.Click
        If cmdBall_22.Tag = "0" Then
            SetBallCell(22)
        Else
            ResetBallCell(22)
        End If
    End Sub

    Private Sub cmdBall_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_23.Click
        If cmdBall_23.Tag = "0" Then
            SetBallCell(23)
        Else
            ResetBallCell(23)
        End If
    End Sub

    Private Sub cmdBall_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_24.Click
        If cmdBall_24.Tag = "0" Then
            SetBallCell(24)
        Else
            ResetBallCell(24)
        End If
    End Sub

    Private Sub cmdBall_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_25.Click
        If cmdBall_25.Tag = "0" Then
            SetBallCell(25)
        Else
            ResetBallCell(25)
        End If
    End Sub

    Private Sub cmdBall_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_26.Click
        If cmdBall_26.Tag = "0" Then
            SetBallCell(26)
        Else
            ResetBallCell(26)
        End If
    End Sub

    Private Sub cmdBall_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_27.Click
        If cmdBall_27.Tag = "0" Then
            SetBallCell(27)
        Else
            ResetBallCell(27)
        End If
    End Sub

    Private Sub cmdBall_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_28.Click
        If cmdBall_28.Tag = "0" Then
            SetBallCell(28)
        Else
            ResetBallCell(28)
        End If
    End Sub

    Private Sub cmdBall_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_29.Click
        If cmdBall_29.Tag = "0" Then
            SetBallCell(29)
        Else
            ResetBallCell(29)
        End If
    End Sub

    Private Sub cmdBall_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_30.Click
        If cmdBall_30.Tag = "0" Then
            SetBallCell(30)
        Else
            ResetBallCell(30)
        End If
    End Sub

    Private Sub cmdBall_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_31.Click
        If cmdBall_31.Tag = "0" Then
            SetBallCell(31)
        Else
            ResetBallCell(31)
        End If
    End Sub

    Private Sub cmdBall_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_32.Click
        If cmdBall_32.Tag = "0" Then
            SetBallCell(32)
        Else
            ResetBallCell(32)
        End If
    End Sub

    Private Sub cmdBall_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_33.Click
        If cmdBall_33.Tag = "0" Then
            SetBallCell(33)
        Else
            ResetBallCell(33)
        End If
    End Sub

    ''' <summary>
    ''' The ball number is written in several places in each handler: the control name, the Handles
    ''' clause and both calls. A copy-and-paste slip in any one of them sends clicks to the wrong
    ''' ball with no compile error.
    ''' </summary>
    Private Sub cmdBall_34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_34.Click
        If cmdBall_34.Tag = "0" Then
            SetBallCell(34)
        Else
            ResetBallCell(34)
        End If
    End Sub

    Private Sub cmdBall_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_35.Click
        If cmdBall_35.Tag = "0" Then
            SetBallCell(35)
        Else
            ResetBallCell(35)
        End If
    End Sub

    Private Sub cmdBall_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_36.Click
        If cmdBall_36.Tag = "0" Then
            SetBallCell(36)
        Else
            ResetBallCell(36)
        End If
    End Sub

    Private Sub cmdBall_37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_37.Click
        If cmdBall_37.Tag = "0" Then
            SetBallCell(37)
        Else
            ResetBallCell(37)
        End If
    End Sub

    Private Sub cmdBall_38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_38.Click
        If cmdBall_38.Tag = "0" Then
            SetBallCell(38)
        Else
            ResetBallCell(38)
        End If
    End Sub

    Private Sub cmdBall_39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_39.Click
        If cmdBall_39.Tag = "0" Then
            SetBallCell(39)
        Else
            ResetBallCell(39)
        End If
    End Sub

    ''' <summary>
    ''' A button whose Tag is "1" takes the reset branch here and reads as picked in
    ''' CheckBallCellStatus, so the two methods agree on what "1" means.
    ''' </summary>
    Private Sub cmdBall_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_40.Click
        If cmdBall_40.Tag = "0" Then
            SetBallCell(40)
        Else
            ResetBallCell(40)
        End If
    End Sub

    Private Sub cmdBall_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_41.Click
        If cmdBall_41.Tag = "0" Then
            SetBallCell(41)
        Else
            ResetBallCell(41)
        End If
    End Sub

    Private Sub cmdBall_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_42.Click
        If cmdBall_42.Tag = "0" Then
            SetBallCell(42)
        Else
            ResetBallCell(42)
        End If
    End Sub

    Private Sub cmdBall_43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_43.Click
        If cmdBall_43.Tag = "0" Then
            SetBallCell(43)
        Else
            ResetBallCell(43)
        End If
    End Sub

    ''' <summary>
    ''' frmBalls_Load calls SetBallCell for saved picks directly, without going through these
    ''' handlers, so the Tag test here plays no part while the form loads.
    ''' </summary>
    Private Sub cmdBall_44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_44.Click
        If cmdBall_44.Tag = "0" Then
            SetBallCell(44)
        Else
            ResetBallCell(44)
        End If
    End Sub

    Private Sub cmdBall_45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_45.Click
        If cmdBall_45.Tag = "0" Then
            SetBallCell(45)
        Else
            ResetBallCell(45)
        End If
    End Sub

    Private Sub cmdBall_46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_46.Click
        If cmdBall_46.Tag = "0" Then
            SetBallCell(46)
        Else
            ResetBallCell(46)
        End If
    End Sub

    Private Sub cmdBall_47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_47.Click
        If cmdBall_47.Tag = "0" Then
            SetBallCell(47)
        Else
            ResetBallCell(47)
        End If
    End Sub

    Private Sub cmdBall_48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_48.Click
        If cmdBall_48.Tag = "0" Then
            SetBallCell(48)
        Else
            ResetBallCell(48)
        End If
    End Sub
    ''' <summary>
    ''' Ball 49 is the last handler and matches the highest Case in CheckBallCellStatus. A ball past
    ''' 49 would need a new handler here and a new Case there, or CheckBallCellStatus returns False
    ''' for it.
    ''' </summary>
    Private Sub cmdBall_49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBall_49.Click
        If cmdBall_49.Tag = "0" Then
            SetBallCell(49)
        Else
            ResetBallCell(49)
        End If
    End Sub

#End Region
#Region "Functions"
    ''' <summary>
    ''' Reports whether ball number BallCell is picked. The result is True only when that button's
    ''' Tag is exactly "1".
    ''' </summary>
    Private Function CheckBallCellStatus(ByVal BallCell As Short) As Boolean
        ' A number outside 1 to 49 matches no Case and returns False, the default value of a
        ' Boolean function result. The same holds for a Tag other than "1", including "0".
        Select Case BallCell
            ' Select Case runs at most one branch per call, so for a number from 1 to 49 exactly
            ' one Tag is read, and for any other number none is read. Because BallCell is Short,
            ' an Integer argument outside the Short range fails at conversion before this point is
            ' reached.
            Case 1
                ' Assigning to the function name sets the return value without leaving the
                ' function. Execution then falls out of the Select Case, and End Function returns
                ' the value.
                If cmdBall_1.Tag = "1" Then CheckBallCellStatus = True
            Case 2
                If cmdBall_2.Tag = "1" Then CheckBallCellStatus = True
            Case 3
                If cmdBall_3.Tag = "1" Then CheckBallCellStatus = True
            Case 4
                If cmdBall_4.Tag = "1" Then CheckBallCellStatus = True
            Case 5
                If cmdBall_5.Tag = "1" Then CheckBallCellStatus = True
            Case 6
                If cmdBall_6.Tag = "1" Then CheckBallCellStatus = True
            Case 7
                If cmdBall_7.Tag = "1" Then CheckBallCellStatus = True
            Case 8
                If cmdBall_8.Tag = "1" Then CheckBallCellStatus = True
            Case 9
                If cmdBall_9.Tag = "1" Then CheckBallCellStatus = True
            Case 10
                If cmdBall_10.Tag = "1" Then CheckBallCellStatus = True
            Case 11
                ' A Tag of "0" gives False here and sends a click to SetBallCell, so a ball that
                ' reads as not picked is one whose next click takes the selecting branch.
                If cmdBall_11.Tag = "1" Then CheckBallCellStatus = True
            Case 12
                If cmdBall_12.Tag = "1" Then CheckBallCellStatus = True
            Case 13
                If cmdBall_13.Tag = "1" Then CheckBallCellStatus = True
            Case 14
                If cmdBall_14.Tag = "1" Then CheckBallCellStatus = True
            Case 15
                If cmdBall_15.Tag = "1" Then CheckBallCellStatus = True
            Case 16
                If cmdBall_16.Tag = "1" Then CheckBallCellStatus = True
            Case 17
                If cmdBall_17.Tag = "1" Then CheckBallCellStatus = True
            Case 18
                If cmdBall_18.Tag = "1" Then CheckBallCellStatus = True
            Case 19
                If cmdBall_19.Tag = "1" Then CheckBallCellStatus = True
            Case 20
                If cmdBall_20.Tag = "1" Then CheckBallCellStatus = True
            Case 21
                If cmdBall_21.Tag = "1" Then CheckBallCellStatus = True
            Case 22
                If cmdBall_22.Tag = "1" Then CheckBallCellStatus = True
            Case 23
                If cmdBall_23.Tag = "1" Then CheckBallCellStatus = True
            Case 24
                If cmdBall_24.Tag = "1" Then CheckBallCellStatus = True
            Case 25
                If cmdBall_25.Tag = "1" Then CheckBallCellStatus = True
            Case 26
                If cmdBall_26.Tag = "1" Then CheckBallCellStatus = True
            Case 27
                If cmdBall_27.Tag = "1" Then CheckBallCellStatus = True
            Case 28
                If cmdBall_28.Tag = "1" Then CheckBallCellStatus = True
            Case 29
                If cmdBall_29.Tag = "1" Then CheckBallCellStatus = True
            Case 30
                If cmdBall_30.Tag = "1" Then CheckBallCellStatus = True
            Case 31
                If cmdBall_31.Tag = "1" Then CheckBallCellStatus = True
            Case 32
                If cmdBall_32.Tag = "1" Then CheckBallCellStatus = True
            Case 33
                If cmdBall_33.Tag = "1" Then CheckBallCellStatus = True
            Case 34
                If cmdBall_34.Tag = "1" Then CheckBallCellStatus = True
            Case 35
                If cmdBall_35.Tag = "1" Then CheckBallCellStatus = True
            Case 36
                If cmdBall_36.Tag = "1" Then CheckBallCellStatus = True
            Case 37
                If cmdBall_37.Tag = "1" Then CheckBallCellStatus = True
            Case 38
                If cmdBall_38.Tag = "1" Then CheckBallCellStatus = True
            Case 39
                If cmdBall_39.Tag = "1" Then CheckBallCellStatus = True
            Case 40
                If cmdBall_40.Tag = "1" Then CheckBallCellStatus = True
            Case 41
                If cmdBall_41.Tag = "1" Then CheckBallCellStatus = True
            Case 42
                If cmdBall_42.Tag = "1" Then CheckBallCellStatus = True
            Case 43
                If cmdBall_43.Tag = "1" Then CheckBallCellStatus = True
            Case 44
                If cmdBall_44.Tag = "1" Then CheckBallCellStatus = True
            Case 45
                If cmdBall_45.Tag = "1" Then CheckBallCellStatus = True
            Case 46
                If cmdBall_46.Tag = "1" Then CheckBallCellStatus = True
            Case 47
                If cmdBall_47.Tag = "1" Then CheckBallCellStatus = True
            Case 48
                If cmdBall_48.Tag = "1" Then CheckBallCellStatus = True
            ' This comparison is late-bound like the one in the click handlers, so the same
            ' numeric rule applies here: a Tag holding the Integer 1 would also count as picked.
            Case 49
                If cmdBall_49.Tag = "1" Then CheckBallCellStatus = True

        End Select
    End Function
#End Region
    ''' <summary>
    ''' Bag and Banko are read as counted lists: element 0 holds the count and elements 1 to count
    ''' hold the numbers. Saved picks that also appear in Banko are dropped, and the remaining picks
    ''' are then marked on the buttons.
    ''' </summary>
    Private Sub frmBalls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With a count of zero or less, no button is marked.
        If Main.Bag(0) > 0 Then
            ' When Banko has no entries, the filtering is skipped and every saved pick is marked.
            If Main.Banko(0) > 0 Then
                ' Pass 1 flags matches with -1 so that pass 2 can drop them. Pass 1 must run first
                ' because pass 2 removes only entries that are not greater than zero. For example,
                ' Bag(0)=4 with 7, 12, 30, 45 and Banko(0)=2 with 12, 45 gives 7, -1, 30, -1.
                For x = 1 To Main.Bag(0)
                    ' The inner loop keeps running after a match instead of exiting, so each Bag
                    ' entry costs Banko(0) comparisons. Once Bag(x) is -1, the later tests compare
                    ' -1 with the remaining Banko numbers. With Bag(0)=4 and Banko(0)=2, that is
                    ' eight comparisons.
                    For y = 1 To Main.Banko(0)
                        ' Duplicate picks equal to a Banko number are all flagged, because every
                        ' Bag entry is compared with every Banko entry.
                        If Main.Bag(x) = Main.Banko(y) Then
                            ' -1 serves only as a marker that the later > 0 test rejects, and any
                            ' zero or negative value would be dropped the same way. The change is
                            ' written into Main.Bag itself, so the filtered list stays after this
                            ' form closes, and a later Load starts from it.
                            Main.Bag(x) = -1
                        End If
                    Next y
                Next x
                ' Pass 2 compacts Bag in place. y is the write index and x is the read index.
                ' Because y never passes x, no unread entry is overwritten. In the example this
                ' gives Bag(1)=7, Bag(2)=30 and Bag(0)=2.
                y = 0
                ' Bag(0) still holds the old count here and is not changed inside this loop, so
                ' every original entry is read. The new count is stored only after the loop ends.
                For x = 1 To Main.Bag(0)
                    ' This test drops zero and negative entries that were already in Bag, not only
                    ' the -1 flags from pass 1.
                    If Main.Bag(x) > 0 Then
                        ' y advances only for kept entries, so it counts the survivors. In the
                        ' example it becomes 1 at x=1, stays 1 at x=2, becomes 2 at x=3 and stays
                        ' 2 at x=4.
                        y = y + 1
                        ' When nothing before x has been dropped, y equals x and the entry is
                        ' copied onto itself. In the example, x=1 copies 7 onto Bag(1), and x=3
                        ' moves 30 down into Bag(2).
                        Main.Bag(y) = Main.Bag(x)
                    End If
                Next x
                ' Slots after the new count keep their old values, so in the example Bag(3) and
                ' Bag(4) still hold 30 and -1. Only the first Bag(0) entries are meaningful after
                ' this point.
                Main.Bag(0) = y
                ' When every pick matched Banko, nothing is left to mark. Bag(0) has already been
                ' saved as 0.
                If y = 0 Then Exit Sub
            End If
            ' SetBallCell is called once for each remaining entry. A repeated number that is not
            ' in Banko therefore gets one call per copy.
            For x = 1 To Main.Bag(0)
                ' Pass 2 runs only when Banko has entries. When Banko(0) is zero or less, any zero
                ' or negative numbers already in Bag reach SetBallCell unchanged. Numbers above 49
                ' are passed as stored, because nothing here checks their range.
                SetBallCell(Main.Bag(x))
            Next
        End If
    End Sub
End Class
