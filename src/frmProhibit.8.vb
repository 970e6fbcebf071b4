' Filters a six-number lottery ticket held in Kolon against user-chosen rules kept in shared form
' fields, and saves the ball lists and those same rule fields to random-access files. Conditions
' runs its checks in a fixed order: odd-number count, sum range, per-decade counts, pair table,
' arithmetic and geometric runs, then Level2Filtering and SimilarityCheck. The first check that
' fails returns False. Along the way it rewrites Numara in ascending order, and the run checks
' depend on that order. The save handlers write the fields Conditions reads to numbered 2-byte
' records, so those record numbers define each file's layout.
Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form
    Private Function Conditions() As Boolean
        Dim x As Short, y As Short, c As Short
        ' Conditions starts False, so every Exit Function below rejects the ticket. Chk is indexed
        ' by ball value, and scanning it from 1 to 49 later refills Numara in sorted order.
        Dim Chk(49) As Boolean : Conditions = False
        Dim Given As LotoKolonu = Kolon
        Numara(1) = Kolon.Sayi1 : Numara(2) = Kolon.Sayi2 : Numara(3) = Kolon.Sayi3 : Numara(4) = Kolon.Sayi4 : Numara(5) = Kolon.Sayi5 : Numara(6) = Kolon.Sayi6
        Chk(Numara(1)) = True : Chk(Numara(2)) = True : Chk(Numara(3)) = True : Chk(Numara(4)) = True : Chk(Numara(5)) = True : Chk(Numara(6)) = True
        If TCF = True Then
            Dim TCbox(6) As Boolean
            ' Unpacks SPTC into seven flags: bit value 1 goes to TCbox(0) and 64 goes to TCbox(6).
            ' For example, SPTC = 8 sets only TCbox(3), so only tickets with exactly three odd
            ' numbers pass.
            Tekrar = SPTC
            If Tekrar >= 64 Then TCbox(6) = True : Tekrar = Tekrar - 64 Else TCbox(6) = False
            If Tekrar >= 32 Then TCbox(5) = True : Tekrar = Tekrar - 32 Else TCbox(5) = False
            If Tekrar >= 16 Then TCbox(4) = True : Tekrar = Tekrar - 16 Else TCbox(4) = False
            If Tekrar >= 8 Then TCbox(3) = True : Tekrar = Tekrar - 8 Else TCbox(3) = False
            If Tekrar >= 4 Then TCbox(2) = True : Tekrar = Tekrar - 4 Else TCbox(2) = False
            If Tekrar >= 2 Then TCbox(1) = True : Tekrar = Tekrar - 2 Else TCbox(1) = False
            If Tekrar > 0 Then TCbox(0) = True : Tekrar = 0 Else TCbox(0) = False
            ' Tekrar is 0 after unpacking and now counts the odd balls, from 0 to 6, which is then
            ' used as an index into TCbox.
            For x = 1 To 6
                For y = 1 To 49 Step 2
                    If Numara(x) = y Then Tekrar = Tekrar + 1 : Exit For
                Next
            Next
            If TCbox(Tekrar) = False Then Exit Function
        End If
        x = 0
        ' sum(0) = -1 switches the sum range on, and sum(3) is scratch space for this ticket's
        ' total.
        If sum(0) = -1 Then
            sum(3) = 0
            ' SPMF = -1 switches on the decade filter. Slot 7 of each dg array receives the count
            ' of balls in that decade, and slots 0 to 6 hold -1 for each count that is allowed.
            If SPMF = -1 Then
                dg0x(7) = 0 : dg1x(7) = 0 : dg2x(7) = 0 : dg3x(7) = 0 : dg4x(7) = 0
                For y = 1 To 9
                    If Chk(y) Then dg0x(7) = dg0x(7) + 1 : x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                For y = 10 To 19
                    If Chk(y) Then dg1x(7) = dg1x(7) + 1 : x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                For y = 20 To 29
                    If Chk(y) Then dg2x(7) = dg2x(7) + 1 : x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                For y = 30 To 39
                    If Chk(y) Then dg3x(7) = dg3x(7) + 1 : x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                For y = 40 To 49
                    If Chk(y) Then dg4x(7) = dg4x(7) + 1 : x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                ' The range is inclusive: with sum(1) = 100 and sum(2) = 200, a total of 200
                ' passes and 201 is rejected.
                If sum(3) < sum(1) Or sum(3) > sum(2) Then Exit Function
                ' If the ticket has two balls from 1 to 9, dg0x(7) = 2, so dg0x(2) must be -1 for
                ' the ticket to pass.
                If dg0x(dg0x(7)) <> -1 Then Exit Function
                If dg1x(dg1x(7)) <> -1 Then Exit Function
                If dg2x(dg2x(7)) <> -1 Then Exit Function
                If dg3x(dg3x(7)) <> -1 Then Exit Function
                If dg4x(dg4x(7)) <> -1 Then Exit Function
                ' When FDG is set, at least one decade must hold exactly FDGUL balls.
                If FDG = True Then If (dg0x(7) <> FDGUL) And (dg1x(7) <> FDGUL) And (dg2x(7) <> FDGUL) And (dg3x(7) <> FDGUL) And (dg4x(7) <> FDGUL) Then Exit Function
            Else
                For y = 1 To 49
                    If Chk(y) Then x = x + 1 : sum(3) = sum(3) + y : Numara(x) = y
                Next
                If sum(3) < sum(1) Or sum(3) > sum(2) Then Exit Function
            End If
        Else
            ' Runs the same decade checks as above, without the sum total.
            If SPMF = -1 Then
                dg0x(7) = 0 : dg1x(7) = 0 : dg2x(7) = 0 : dg3x(7) = 0 : dg4x(7) = 0
                For y = 1 To 9
                    If Chk(y) Then dg0x(7) = dg0x(7) + 1 : x = x + 1 : Numara(x) = y
                Next
                For y = 10 To 19
                    If Chk(y) Then dg1x(7) = dg1x(7) + 1 : x = x + 1 : Numara(x) = y
                Next
                For y = 20 To 29
                    If Chk(y) Then dg2x(7) = dg2x(7) + 1 : x = x + 1 : Numara(x) = y
                Next
                For y = 30 To 39
                    If Chk(y) Then dg3x(7) = dg3x(7) + 1 : x = x + 1 : Numara(x) = y
                Next
                For y = 40 To 49
                    If Chk(y) Then dg4x(7) = dg4x(7) + 1 : x = x + 1 : Numara(x) = y
                Next
                If dg0x(dg0x(7)) <> -1 Then Exit Function
                If dg1x(dg1x(7)) <> -1 Then Exit Function
                If dg2x(dg2x(7)) <> -1 Then Exit Function
                If dg3x(dg3x(7)) <> -1 Then Exit Function
                If dg4x(dg4x(7)) <> -1 Then Exit Function
                If FDG = True Then If (dg0x(7) <> FDGUL) And (dg1x(7) <> FDGUL) And (dg2x(7) <> FDGUL) And (dg3x(7) <> FDGUL) And (dg4x(7) <> FDGUL) Then Exit Function
            Else
                ' With no decade or sum rule in force, this scan only sorts Numara.
                For y = 1 To 49
                    If Chk(y) Then x = x + 1 : Numara(x) = y
                Next
            End If
        End If
        If Res1 = True Then
            Dim N1 As Short, N2 As Short, N3 As Short, N4 As Short, N5 As Short, N6 As Short
            N1 = Numara(1) : N2 = Numara(2) : N3 = Numara(3) : N4 = Numara(4) : N5 = Numara(5) : N6 = Numara(6)
            ' The ticket is rejected if any of its 15 pairs has a positive entry in dual.
            If dual(N1, N2) > 0 Or dual(N1, N3) > 0 Or dual(N1, N4) > 0 Or dual(N1, N5) > 0 Or dual(N1, N6) > 0 Or dual(N2, N3) > 0 Or dual(N2, N4) > 0 Or dual(N2, N5) > 0 Or dual(N2, N6) > 0 Or dual(N3, N4) > 0 Or dual(N3, N5) > 0 Or dual(N3, N6) > 0 Or dual(N4, N5) > 0 Or dual(N4, N6) > 0 Or dual(N5, N6) > 0 Then Exit Function
        End If
        If Res2 = False Then
            ' For each step y+1 from 1 to 23 with SP(y) > 0, this looks for an arithmetic run
            ' among the later balls. For example, with SP(0) = 2 and balls 5, 6, 7, 8, Tekrar
            ' reaches 3 at 8 and the ticket is rejected, whereas 5, 6, 7 alone passes.
            For y = 0 To 22
                If SP(y) > 0 Then
                    ' Start positions stop at 4 because a run starting at ball 5 has only one
                    ' later ball, so Tekrar cannot reach SP(y)+1, which is at least 2.
                    For x = 1 To 4
                        Tekrar = 0 : StepX = y + 1
                        For c = x + 1 To 6
                            ' In this single-line form, Else belongs to the inner If, so the
                            ' expected next term advances only when the ticket is not rejected.
                            If Numara(c) = Numara(x) + StepX Then Tekrar = Tekrar + 1 : If Tekrar = SP(y) + 1 Then Exit Function Else StepX = StepX + y + 1
                        Next
                    Next
                End If
            Next
            ' Looks for doubling runs in the same way. With SP2N = 1, the balls 3, 6, 12 make
            ' Tekrar reach 2 and the ticket is rejected.
            If SP2N > 0 Then
                For x = 1 To 4
                    Tekrar = 0 : StepX = 2
                    For c = x + 1 To 6
                        If Numara(c) = StepX * Numara(x) Then Tekrar = Tekrar + 1 : If Tekrar = SP2N + 1 Then Exit Function Else StepX = 2 * StepX
                    Next
                Next
            End If
            ' Works the same way with a ratio of 3, so with SP3N = 1 the balls 2, 6, 18 are
            ' rejected.
            If SP3N > 0 Then
                For x = 1 To 4
                    Tekrar = 0 : StepX = 3
                    For c = x + 1 To 6
                        If Numara(c) = StepX * Numara(x) Then Tekrar = Tekrar + 1 : If Tekrar = SP3N + 1 Then Exit Function Else StepX = 3 * StepX
                    Next
                Next
            End If
        End If
        If Level2Filtre = True Then
            ' The nested If calls SimilarityCheck only after Level2Filtering has passed.
            If Level2Filtering() = True Then If SimilarityCheck() = True Then Conditions = True
        Else
            If SimilarityCheck() = True Then Conditions = True
        End If
        ' Reached only when no earlier filter exited. Level2Filtering and SimilarityCheck read records
        ' into Kolon, so a rejected ticket gets Kolon back as given; a passing one is written back sorted.
        If Conditions Then Kolon.Sayi1 = Numara(1) : Kolon.Sayi2 = Numara(2) : Kolon.Sayi3 = Numara(3) : Kolon.Sayi4 = Numara(4) : Kolon.Sayi5 = Numara(5) : Kolon.Sayi6 = Numara(6) Else Kolon = Given
    End Function
    Public Sub mnuSaveBalls_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveBalls.Click
        ' At least six balls are needed across Bag and Banko combined before anything is saved.
        If Bag(0) + Banko(0) < 6 Then Exit Sub
        Beep()
        If MsgBox("Topları SKORLOTO.DAT dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton1, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        Dim DatFileNo As Short = FreeFile()
        ' Every record is 2 bytes long, so each FilePut below writes one value into one numbered
        ' slot.
        FileOpen(DatFileNo, "SKORLOTO.DAT", OpenMode.Random, OpenAccess.Default, OpenShare.Default, 2)
        ' Record 1 receives Bag(0), and Bag's entries follow from record 2 onward.
        For x = 0 To Bag(0)
            y = Bag(x)
            FilePut(DatFileNo, y, x + 1)
        Next
        ' Unused Bag slots up to record 50 are filled with zeros, so Banko always starts at record
        ' 51.
        If Bag(0) < 49 Then
            For x = Bag(0) + 1 To 49
                y = 0
                FilePut(DatFileNo, y, x + 1)
            Next
        End If
        For x = 0 To Banko(0)
            y = Banko(x)
            FilePut(DatFileNo, y, 51 + x)
        Next
        FileClose(DatFileNo)
        Beep()
        MsgBox("Seçilen toplar SKORLOTO.DAT dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
        Exit Sub
    End Sub
    Public Sub mnuSaveFilters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveFilters.Click
        Beep()
        If MsgBox("Şimdiki filtreleme seçimini 'SKORLOTO.FLT' dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton1, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
        ApplyFilters()
        ' Deleting the old file first ensures that no records from an earlier save remain beyond
        ' the new data.
        If Dir("SKORLOTO.FLT") = "SKORLOTO.FLT" Then Kill("SKORLOTO.FLT")
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.FLT", OpenMode.Random, OpenAccess.Default, OpenShare.Default, 2)
        ' Layout: Rep and MRFL in records 1 and 2, then SP(0..22) in records 3 to 25, then single
        ' settings in records 26 to 46.
        FilePut(DosyaNo, Rep, 1)
        FilePut(DosyaNo, MRFL, 2)
        For y = 0 To 22
            FilePut(DosyaNo, SP(y), y + 3)
        Next
        FilePut(DosyaNo, SP2N, 26)
        FilePut(DosyaNo, SP3N, 27)
        FilePut(DosyaNo, Res1, 28)
        FilePut(DosyaNo, TCF, 29)
        FilePut(DosyaNo, SPTC, 30)
        FilePut(DosyaNo, B25, 31)
        FilePut(DosyaNo, SRK, 32)
        FilePut(DosyaNo, OGS, 33)
        FilePut(DosyaNo, S2HB, 34)
        FilePut(DosyaNo, SH, 35)
        FilePut(DosyaNo, SHSF, 36)
        FilePut(DosyaNo, SAAO, 37)
        FilePut(DosyaNo, STAO, 38)
        FilePut(DosyaNo, ASZ, 39)
        FilePut(DosyaNo, OGDF, 40)
        FilePut(DosyaNo, DFEC2, 41)
        FilePut(DosyaNo, SEA3B, 42)
        FilePut(DosyaNo, Res3, 43)
        FilePut(DosyaNo, Res4, 44)
        FilePut(DosyaNo, Res5, 45)
        FilePut(DosyaNo, SPMF, 46)
        ' Only slots 0 to 6 of each dg array are saved, taking seven records per decade. Slot 7 is
        ' the working count that Conditions overwrites for every ticket.
        For y = 0 To 6
            FilePut(DosyaNo, dg0x(y), 47 + y)
        Next
        For y = 0 To 6
            FilePut(DosyaNo, dg1x(y), 54 + y)
        Next
        For y = 0 To 6
            FilePut(DosyaNo, dg2x(y), 61 + y)
        Next
        For y = 0 To 6
            FilePut(DosyaNo, dg3x(y), 68 + y)
        Next
        For y = 0 To 6
            FilePut(DosyaNo, dg4x(y), 75 + y)
        Next
        ' sum(3) is not saved because Conditions recomputes it for each ticket.
        FilePut(DosyaNo, sum(0), 82)
        FilePut(DosyaNo, sum(1), 83)
        FilePut(DosyaNo, sum(2), 84)
        FilePut(DosyaNo, FDG, 85)
        FilePut(DosyaNo, LND5, 86)
        ' Record 87, the last one, holds a fixed constant.
        y = &H3531 : FilePut(DosyaNo, y, 87)
        FileClose(DosyaNo)
        MsgBox("Filtreleme seçimi 'SKORLOTO.FLT' dosyasına kayıtlandı ...", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET Kombinatör")
    End Sub
    Public Sub mnuShowList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowList.Click
        ' Show opens the list without blocking, so this form stays usable while the list is open.
        frmComLst.Show()
    End Sub
End Class
