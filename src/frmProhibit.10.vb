' Tests one hand-entered six-number combination against the form's filter settings, and keeps the
' filter check boxes and the Text1/Text2 range consistent. TestOneCombination validates and sorts
' the six boxes, checks them against the Bag and Banko lists, and opens the SKORLOTO data files.
' It loads the last records of SKORLOTO.RES into S2H and SF, puts the numbers in Kolon and reports
' the result of Conditions(). The array S is reused in turn for the sum, a sort table and a
' membership table. Handle/count pairs (E/C, A/D, OD/OB, SD/SB) decide which files get closed at
' the end.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each stage stops at its first error: a range error, then a duplicate error, then either of
    ''' the two Yes/No prompts returns without opening any file. Only a combination that passes
    ''' validation has the data files opened.
    ''' </summary>
    Private Sub TestOneCombination()

        Dim cnt As Short, tmp As Short
        ' Hata must start False because both error checks below only ever set it to True.
        Hata = False
        ' Val gives 0 for empty or non-numeric text, so a blank box fails the 1..49 range test
        ' below.
        Numara(1) = CShort(VB.Val(Text3_0.Text))
        Numara(2) = CShort(VB.Val(Text3_1.Text))
        Numara(3) = CShort(VB.Val(Text3_2.Text))
        Numara(4) = CShort(VB.Val(Text3_3.Text))
        Numara(5) = CShort(VB.Val(Text3_4.Text))
        Numara(6) = CShort(VB.Val(Text3_5.Text))
        For cnt = 1 To 6
            If Numara(cnt) < 1 Or Numara(cnt) > 49 Then
                Hata = True
                ' Exit For leaves cnt at the index of the first bad box (1..6), which the message
                ' and the Select below use.
                Exit For
            End If
        Next cnt
        If Hata Then
            Beep()
            MsgBox(CStr(cnt) & ". kutudaki sayı geçerli değil! (Doğru girin!)", MsgBoxStyle.Exclamation, "! HATA !")
            ' Maps the box index back to its text box so the user can retype the bad value at
            ' once.
            Select Case cnt
                Case 1
                    Text3_0.Focus()
                    Text3_0.SelectAll()
                Case 2
                    Text3_1.Focus()
                    Text3_1.SelectAll()
                Case 3
                    Text3_2.Focus()
                    Text3_2.SelectAll()
                Case 4
                    Text3_3.Focus()
                    Text3_3.SelectAll()
                Case 5
                    Text3_4.Focus()
                    Text3_4.SelectAll()
                Case 6
                    Text3_5.Focus()
                    Text3_5.SelectAll()
                Case Else
                    Text3_0.Focus()
                    Text3_0.SelectAll()
            End Select
        Else
            ' Compares every pair once, with the earlier box y and the later box cnt. For
            ' 5,12,5,20,30,40 the match is y=1, cnt=3, so the third box gets the focus.
            For y = 1 To 5
                For cnt = y + 1 To 6
                    If Numara(cnt) = Numara(y) Then
                        Hata = True
                        Exit For
                    End If
                Next cnt
                ' The inner Exit For only leaves the cnt loop, so this second exit keeps y and cnt
                ' at the matching pair.
                If Hata Then
                    Exit For
                End If
            Next y

            If Hata Then
                Beep()
                MsgBox(CStr(cnt) & ". kutudaki sayı " & CStr(y) & ". kutudaki ile aynı! (Değiştirin!)", MsgBoxStyle.Exclamation, "! HATA !")
                Select Case cnt
                    Case 1
                        Text3_0.Focus()
                        Text3_0.SelectAll()
                    Case 2
                        Text3_1.Focus()
                        Text3_1.SelectAll()
                    Case 3
                        Text3_2.Focus()
                        Text3_2.SelectAll()
                    Case 4
                        Text3_3.Focus()
                        Text3_3.SelectAll()
                    Case 5
                        Text3_4.Focus()
                        Text3_4.SelectAll()
                    Case 6
                        Text3_5.Focus()
                        Text3_5.SelectAll()
                    Case Else
                        Text3_0.Focus()
                        Text3_0.SelectAll()
                End Select
            Else
                ' S(0) holds the sum of the six numbers; every clearing loop in this method starts
                ' at 1, so the success message can still show it.
                S(0) = Numara(1) + Numara(2) + Numara(3) + Numara(4) + Numara(5) + Numara(6)
                For cnt = 1 To 49
                    S(cnt) = 0
                Next cnt
                ' Counting sort: each number marks its own slot, and the ascending scan rewrites
                ' Numara in order. 40,3,17,8,25,1 becomes 1,3,8,17,25,40, and exactly six slots
                ' are set because values are distinct and within 1..49.
                For cnt = 1 To 6
                    S(Numara(cnt)) = Numara(cnt)
                Next cnt
                y = 0
                For cnt = 1 To 49
                    If S(cnt) > 0 Then
                        y = y + 1
                        Numara(y) = cnt
                    End If
                Next cnt
                ' The boxes are refreshed so the user sees the sorted order that is tested.
                Text3_0.Text = CStr(Numara(1))
                Text3_1.Text = CStr(Numara(2))
                Text3_2.Text = CStr(Numara(3))
                Text3_3.Text = CStr(Numara(4))
                Text3_4.Text = CStr(Numara(5))
                Text3_5.Text = CStr(Numara(6))

                ApplyFilters()

                ' S now becomes a membership table for the union of the Bag and Banko numbers,
                ' indexed by value, so those values must lie within 1..49.
                For cnt = 1 To 49
                    S(cnt) = 0
                Next cnt
                If Bag(0) > 0 Then
                    For cnt = 1 To Bag(0)
                        S(Bag(cnt)) = Bag(cnt)
                    Next
                End If
                If Banko(0) > 0 Then
                    For cnt = 1 To Banko(0)
                        S(Banko(cnt)) = Banko(cnt)
                    Next cnt
                    ' tmp starts at 0 from its Dim and counts how many banko numbers appear among
                    ' the six. Any shortfall means at least one banko number is missing.
                    For cnt = 1 To Banko(0)
                        For y = 1 To 6
                            If Numara(y) = Banko(cnt) Then
                                tmp = tmp + 1
                                Exit For
                            End If
                        Next y
                    Next cnt
                    If tmp <> Banko(0) Then
                        Beep()
                        ' Any answer but Yes leaves before any file is opened, so nothing needs
                        ' closing.
                        If MsgBox("Test edilen kombinasyon banko koşuluna uymuyor!" & vbCr & vbCr & "Test (banko koşulu ihmal edilerek) devam etsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "! DİKKAT !") <> MsgBoxResult.Yes Then
                            Exit Sub
                        End If
                    End If
                    ' Reset so that the bag count below starts from zero.
                    tmp = 0
                End If
                ' Counts the numbers that are in Bag or Banko. With Bag 1..20 and no banko,
                ' 1,3,8,17,25,40 gives tmp=4, because 25 and 40 are missing.
                For cnt = 1 To 6
                    If S(Numara(cnt)) > 0 Then
                        tmp = tmp + 1
                    End If
                Next cnt
                ' When Bag and Banko are both empty, S is all zero and tmp is 0, so this prompt
                ' appears for every combination.
                If tmp <> 6 Then
                    Beep()
                    If MsgBox("Test edilen kombinasyondaki toplardan en az biri torbada yer almıyor!" & vbCr & vbCr & "Test (torba koşulu ihmal edilerek) devam etsin mi?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "! DİKKAT !") <> MsgBoxResult.Yes Then
                        Exit Sub
                    End If
                End If
                ' SKORLOTO.YS2 is read as 2-byte records only while Res1 is set.
                If Res1 AndAlso Dir("SKORLOTO.YS2", FileAttribute.Normal) = "SKORLOTO.YS2" Then
                    C = CShort(FileLen("SKORLOTO.YS2") / 2)
                    ' A record count outside 1..1176 turns Res1 off and deletes the file, so later
                    ' tests skip it.
                    If C < 1 Or C > 1176 Then
                        Res1 = False
                        Kill("SKORLOTO.YS2")
                    Else
                        E = FreeFile()
                        FileOpen(E, "SKORLOTO.YS2", OpenMode.Random, , , 2)
                        C = CShort(FileLen("SKORLOTO.YS2") / 2)
                        If C < 1 Or C > 1176 Then
                            Res1 = False
                        Else
                            ' dual is fully cleared first so pairs from an earlier run do not
                            ' survive.
                            For cnt = 1 To 49
                                For y = 1 To 49
                                    dual(cnt, y) = 0
                                Next y
                            Next cnt
                            For cnt = 1 To C
                                FileGet(E, y, cnt)
                                ' Each record packs two numbers as t*50+u. For example 1207 gives
                                ' t=24 and u=7, which sets dual(24,7) and dual(7,24).
                                t = CShort(Int(y / 50))
                                u = y - t * 50
                                'set_number_1 and set_number_2 intervals must be between 1 and 49 (inclusive)
                                If t > 0 And t < 50 And u > 0 And u < 50 Then
                                    dual(t, u) = 1
                                    dual(u, t) = 1
                                End If
                            Next cnt
                        End If
                        ' E is closed on both branches, so after this block only the dual table
                        ' carries the file's data.
                        FileClose(E)
                    End If
                End If
                If Res3 >= 0 Then
                    ' Afterwards Res3 >= 0 means handle A is open with D records. Both a missing
                    ' file and an empty one set Res3 to -1, and only the empty one is deleted.
                    If Dir("SKORLOTO.YSK", FileAttribute.Normal) = "SKORLOTO.YSK" Then
                        D = CInt(FileLen("SKORLOTO.YSK") / Len(Kolon))
                        If D < 1 Then
                            Res3 = -1
                            Kill("SKORLOTO.YSK")
                        Else
                            'Open the file "SKORLOTO.YSK"
                            A = FreeFile()
                            FileOpen(A, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
                            D = CInt(FileLen("SKORLOTO.YSK") / Len(Kolon))
                            If D < 1 Then
                                Res3 = -1
                                FileClose(A)
                            End If
                        End If
                    Else
                        Res3 = -1 'If the file "SKORLOTO.YSK" is not exist
                    End If
                End If
                ' Same scheme as above: Res4 >= 0 means handle OD is open with OB records.
                If Res4 >= 0 Then
                    If Dir("SKORLOTO.OKL", FileAttribute.Normal) = "SKORLOTO.OKL" Then
                        OB = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
                        If OB < 1 Then
                            Res4 = -1
                            Kill("SKORLOTO.OKL")
                        Else
                            'Open the file "SKORLOTO.OKL"
                            OD = FreeFile()
                            FileOpen(OD, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
                            OB = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
                            If OB < 1 Then
                                Res4 = -1
                                FileClose(OD)
                            End If
                        End If
                    Else
                        Res4 = -1 'If the file "SKORLOTO.OKL" is not exist
                    End If
                End If

                ' Throughout this block SB > 0 holds exactly when handle SD is open, which the
                ' final close relies on. An empty file is deleted and SB is left below 1.
                If Dir("SKORLOTO.RES", FileAttribute.Normal) = "SKORLOTO.RES" Then
                    SB = CShort(FileLen("SKORLOTO.RES") / Len(Kolon))
                    If SB < 1 Then
                        If Res5 >= 0 Then
                            Res5 = -1
                        End If
                        Kill("SKORLOTO.RES")
                    End If
                    If Res5 >= 0 Then
                        SD = FreeFile()
                        FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
                        SB = CShort(FileLen("SKORLOTO.RES") / Len(Kolon))
                        If SB < 1 Then
                            Res5 = -1
                            FileClose(SD)
                        End If
                    ElseIf SB > 0 Then
                        ' With Res5 negative and none of these flags set, SB is forced to 0 so the
                        ' file is neither opened nor closed.
                        If Not S2HB And Not SH And Not SHSF And Not SAAO And Not STAO And Not OGDF And Not SEA3B Then
                            SB = 0
                        Else
                            SD = FreeFile()
                            FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
                            SB = CShort(FileLen("SKORLOTO.RES") / Len(Kolon))
                            If SB < 1 Then
                                FileClose(SD)
                                Kill("SKORLOTO.RES")
                            End If
                        End If
                    End If
                Else
                    If Res5 >= 0 Then
                        Res5 = -1
                    End If
                    SB = 0
                End If

                ' S2H(1..6) receives the second-to-last record and S2H(7..12) the last one. Fewer
                ' than two records switches off both S2HB and SH.
                If S2HB Then
                    If SB > 1 Then
                        FileGet(SD, Kolon, SB - 1)
                        S2H(1) = Kolon.Sayi1
                        S2H(2) = Kolon.Sayi2
                        S2H(3) = Kolon.Sayi3
                        S2H(4) = Kolon.Sayi4
                        S2H(5) = Kolon.Sayi5
                        S2H(6) = Kolon.Sayi6
                        FileGet(SD, Kolon, SB)
                        S2H(7) = Kolon.Sayi1
                        S2H(8) = Kolon.Sayi2
                        S2H(9) = Kolon.Sayi3
                        S2H(10) = Kolon.Sayi4
                        S2H(11) = Kolon.Sayi5
                        S2H(12) = Kolon.Sayi6
                    Else
                        S2HB = False
                        SH = False
                    End If
                ElseIf SH Then
                    If SB >= 1 Then
                        FileGet(SD, Kolon, SB)
                        S2H(7) = Kolon.Sayi1
                        S2H(8) = Kolon.Sayi2
                        S2H(9) = Kolon.Sayi3
                        S2H(10) = Kolon.Sayi4
                        S2H(11) = Kolon.Sayi5
                        S2H(12) = Kolon.Sayi6
                    Else
                        SH = False
                    End If
                End If
                If SHSF Then
                    If SB >= 1 Then
                        FileGet(SD, Kolon, SB)
                        ' SF is the spread of the last record: a record running from 4 to 45 gives
                        ' 41.
                        SF = Kolon.Sayi6 - Kolon.Sayi1
                    Else
                        SHSF = False
                    End If
                End If
                ' Without RES records these filters are switched off, and they stay off after this
                ' method returns.
                If SB < 1 Then
                    If SAAO Then SAAO = False
                    If STAO Then STAO = False
                    If OGDF Then OGDF = False
                    If SEA3B Then SEA3B = False
                End If

                ' Kolon was the FileGet buffer above, so the test numbers must be loaded into it
                ' only after all record reads.
                Kolon.Sayi1 = Numara(1)
                Kolon.Sayi2 = Numara(2)
                Kolon.Sayi3 = Numara(3)
                Kolon.Sayi4 = Numara(4)
                Kolon.Sayi5 = Numara(5)
                Kolon.Sayi6 = Numara(6)
                ' The success message shows S(0), the sum computed before the sort.
                If Conditions() Then
                    Beep()
                    MsgBox("Test edilen Kombinasyon koşullara uygun." & vbCr & vbCr & "Sayı Toplamı= " & CStr(S(0)), MsgBoxStyle.OkOnly, "! UYGUN !")
                Else
                    Beep()
                    MsgBox("Test edilen Kombinasyon koşullara uygun değil.", MsgBoxStyle.OkOnly, "! UYGUN DEĞİL !")
                End If
                ' Each close follows the invariants set when opening: SB > 0 for SD, Res4 >= 0 for
                ' OD and Res3 >= 0 for A.
                If SB > 0 Then
                    FileClose(SD)
                End If
                If Res4 >= 0 Then
                    FileClose(OD)
                End If
                If Res3 >= 0 Then
                    FileClose(A)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables all the Check1_9..Check1_22 boxes together with Check2n and Check3n, leaving their
    ''' checked state as it is.
    ''' </summary>
    Private Sub Option24_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option24.CheckedChanged
        ' CheckedChanged fires for the button being cleared as well as the one being set, so only
        ' the newly checked button acts. The late-bound Checked access relies on Option Strict
        ' Off.
        If eventSender.Checked Then
            Check1_9.Enabled = True
            Check1_10.Enabled = True
            Check1_11.Enabled = True
            Check1_12.Enabled = True
            Check1_13.Enabled = True
            Check1_14.Enabled = True
            Check1_15.Enabled = True
            Check1_16.Enabled = True
            Check1_17.Enabled = True
            Check1_18.Enabled = True
            Check1_19.Enabled = True
            Check1_20.Enabled = True
            Check1_21.Enabled = True
            Check1_22.Enabled = True
            Check2n.Enabled = True
            Check3n.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps Check1_9..Check1_14 and Check2n available, and clears and disables
    ''' Check1_15..Check1_22 and Check3n.
    ''' </summary>
    Private Sub Option25_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option25.CheckedChanged
        If eventSender.Checked Then
            Check1_9.Enabled = True
            Check1_10.Enabled = True
            Check1_11.Enabled = True
            Check1_12.Enabled = True
            Check1_13.Enabled = True
            Check1_14.Enabled = True
            Check2n.Enabled = True
            ' Each box is unchecked before it is disabled, so no disabled box is left checked.
            Check1_15.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_15.Enabled = False
            Check1_16.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_16.Enabled = False
            Check1_17.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_17.Enabled = False
            Check1_18.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_18.Enabled = False
            Check1_19.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_19.Enabled = False
            Check1_20.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_20.Enabled = False
            Check1_21.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_21.Enabled = False
            Check1_22.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_22.Enabled = False
            Check3n.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3n.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps only Check1_9, Check1_10 and Check2n available; Check1_11..Check1_22 and Check3n are
    ''' cleared and disabled.
    ''' </summary>
    Private Sub Option26_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option26.CheckedChanged
        If eventSender.Checked Then
            Check1_9.Enabled = True
            Check1_10.Enabled = True
            Check2n.Enabled = True
            Check1_11.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_11.Enabled = False
            Check1_12.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_12.Enabled = False
            Check1_13.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_13.Enabled = False
            Check1_14.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_14.Enabled = False
            Check1_15.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_15.Enabled = False
            Check1_16.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_16.Enabled = False
            Check1_17.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_17.Enabled = False
            Check1_18.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_18.Enabled = False
            Check1_19.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_19.Enabled = False
            Check1_20.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_20.Enabled = False
            Check1_21.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_21.Enabled = False
            Check1_22.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_22.Enabled = False
            Check3n.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3n.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clears and disables every box in the group, including Check2n and Check3n.
    ''' </summary>
    Private Sub Option27_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option27.CheckedChanged
        If eventSender.Checked Then
            Check1_9.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_9.Enabled = False
            Check1_10.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_10.Enabled = False
            Check1_11.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_11.Enabled = False
            Check1_12.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_12.Enabled = False
            Check1_13.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_13.Enabled = False
            Check1_14.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_14.Enabled = False
            Check1_15.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_15.Enabled = False
            Check1_16.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_16.Enabled = False
            Check1_17.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_17.Enabled = False
            Check1_18.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_18.Enabled = False
            Check1_19.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_19.Enabled = False
            Check1_20.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_20.Enabled = False
            Check1_21.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_21.Enabled = False
            Check1_22.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check1_22.Enabled = False
            Check2n.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2n.Enabled = False
            Check3n.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3n.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps Text1 within 21..279: a value outside that range, including non-numeric text that Val
    ''' reads as 0, is reset to "21". For example 300 becomes 21.
    ''' </summary>
    Private Sub Text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
        If VB.Val(Text1.Text) < 21 Then
            Beep()
            Text1.Text = "21"
        ElseIf VB.Val(Text1.Text) > 279 Then
            Beep()
            Text1.Text = "21"
        Else
            ' Keeps Text2 at least Text1: leaving Text1 at 150 while Text2 holds 120 sets Text2 to
            ' "150".
            If VB.Val(Text1.Text) > VB.Val(Text2.Text) Then
                Beep()
                Text2.Text = Text1.Text
            End If
        End If
    End Sub

End Class
