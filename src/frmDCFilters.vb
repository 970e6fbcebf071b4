''' <summary>
''' A form that lets the user switch ten filters on and off and applies them to a file of six-number
''' combinations. Each combination is read as one record of the .LST file into Kolon, copied into
''' SM(1..6) and sorted ascending, and then judged by IsProper against every checked filter.
''' TestCList only counts the combinations that pass, while DCF_EliminateCombinationList rewrites
''' the list so that it keeps only those. The checkbox states are mirrored into the shared DCF
''' array, so they survive reopening the form, and they can be saved to or loaded from the .DCF
''' file. The shared counters x, y and z are used both by the callers' sort loops and inside
''' IsProper; this works because the sort has finished before IsProper runs.
''' </summary>
Friend Class frmDCFilters
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' SM is used from index 1 to 6 and holds the current combination in sorted order. Every filter
    ''' in IsProper relies on that sorted order.
    ''' </summary>
    Dim SonKayit As Integer, KayitNo As Integer, UygunKayit As Integer, SM(6) As Short, x As Short, y As Short, z As Short

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub TestCList()
        Beep()

        If Dir("SKORLOTO.LST") <> "SKORLOTO.LST" Then Exit Sub
        ' The record count is the file length divided by the record length of Kolon. An empty or
        ' missing list stops the method before anything is opened.
        SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        If SonKayit <= 0 Then Exit Sub
        If MsgBox("Kombinasyon listesinin seçilen filtrelere uygunluğunu sınamak istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005.NET Kombinatör") <> MsgBoxResult.Yes Then Exit Sub

        Me.Text = " " & SonKayit & " kombinasyonun uygunluğu sınanıyor..."

        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))

        UygunKayit = 0
        ' This loop only reads and counts. The list file is left unchanged.
        For KayitNo = 1 To SonKayit

            FileGet(DosyaNo, Kolon, KayitNo)

            SM(1) = Kolon.Sayi1 : SM(2) = Kolon.Sayi2 : SM(3) = Kolon.Sayi3 : SM(4) = Kolon.Sayi4 : SM(5) = Kolon.Sayi5 : SM(6) = Kolon.Sayi6
            ' Six bubble-sort passes of five adjacent swaps each are enough for six values. For
            ' example, 30,5,12,44,1,9 becomes 1,5,9,12,30,44.
            For x = 1 To 6
                For y = 1 To 5
                    If SM(y) > SM(y + 1) Then z = SM(y) : SM(y) = SM(y + 1) : SM(y + 1) = z
                Next y
            Next x

            If IsProper() Then UygunKayit = UygunKayit + 1

        Next KayitNo

        FileClose(DosyaNo)
        Me.Text = " SKORLOTO 2005.NET Kombinatör  [ u5.1 ]  © Kerem Aydın"
        Beep()

        MsgBox(SonKayit & " kombinasyondan oluşan kombinasyon listesinde, " & UygunKayit & " kombinasyon seçilen filtrelere uygun.", MsgBoxStyle.OkOnly, " SKORLOTO 2005. NET Kombinasyon Listesi SINAMA")

    End Sub

    ''' <summary>
    ''' Each checked filter can reject the combination in SM. The first failure returns False at
    ''' once, so True means that no checked filter objected. Gurup, KacarSayi and Fark are local, so
    ''' their counts start from zero on every call.
    ''' </summary>
    Private Function IsProper() As Boolean
        Dim Carpan As Short, Adim As Short, Uzaklik As Short

        Dim Gurup(4) As Short, KacarSayi(4) As Short, Fark(15) As Short

        ' Rejects the combination if its largest number is below 26 or its smallest is above 17.
        ' For example, 3,8,11,15,20,25 fails because 25 < 26.
        If Check1.Checked = True AndAlso (SM(6) < 26 Or SM(1) > 17) Then IsProper = False : Exit Function

        ' 3 Sayi 1'er veya 2'şer farkla sıralı olmasın
        If (Check2.Checked = True) Then
            ' This looks for three numbers in a chain that starts at SM(x) and steps by 1 or by 2.
            ' For example, with 4,6,8 and Adim=2, the value 6 makes z=1, the search moves on to 8,
            ' and that makes z=2, which rejects the combination. Only start positions 1 to 4 are
            ' tried.
            For Adim = 1 To 2
                For x = 1 To 4 ' başlangıç sayısı
                    Uzaklik = Adim
                    z = 0
                    For y = x + 1 To 6
                        If SM(y) = SM(x) + Uzaklik Then
                            z = z + 1 : If z > 1 Then IsProper = False : Exit Function
                            Uzaklik = Uzaklik + Adim
                        End If
                    Next y
                Next x
            Next Adim
        End If

        If (Check3.Checked = True) Then

            ' 3 ikilinin veya 4 topun sayı farkı 16 topta aynı olmasın
            For Uzaklik = 1 To 16
                z = 0
                For x = 1 To 5
                    For y = x + 1 To 6
                        If SM(y) - SM(x) = Uzaklik Then
                            z = z + 1 : If z > 2 Then IsProper = False : Exit Function
                        End If
                    Next y
                Next x
            Next Uzaklik
        End If

        If (Check4.Checked = True) Then

            ' 3 Top 2'ye bölünüyor Sayi1 maks 12
            If SM(1) < 13 Then
                For x = 1 To 4
                    z = 0 : Carpan = 2
                    For y = x + 1 To 6
                        If SM(y) = Carpan * SM(x) Then
                            z = z + 1 : If z > 1 Then IsProper = False : Exit Function
                            Carpan = 2 * Carpan
                        End If
                    Next y
                Next x
            End If
        End If

        If (Check5.Checked = True) Then

            ' 3 Top 3'ye bölünüyor  Sayi1 maks 5
            If SM(1) < 6 Then
                For x = 1 To 4
                    z = 0 : Carpan = 3
                    For y = x + 1 To 6
                        If SM(y) = Carpan * SM(x) Then
                            z = z + 1 : If z > 1 Then IsProper = False : Exit Function
                            Carpan = 3 * Carpan
                        End If
                    Next y
                Next x
            End If
        End If

        If (Check6.Checked = True) Then
            ' % 100 son rakam 4'den büyük yada 5'den küçük olamaz
            y = 0
            For x = 1 To 6
                If SM(x) < 10 Then
                    z = SM(x)
                ElseIf SM(x) < 20 Then
                    z = SM(x) - 10
                ElseIf SM(x) < 30 Then
                    z = SM(x) - 20
                ElseIf SM(x) < 40 Then
                    z = SM(x) - 30
                Else
                    z = SM(x) - 40
                End If
                If z > 4 Then y = y + 1
            Next x
            If y = 6 Or y = 0 Then IsProper = False : Exit Function
        End If

        If (Check7.Checked = True) Then
            ' Onluk guruplarin sayisi 3'den az olamaz
            For x = 1 To 6
                If SM(x) > 0 And SM(x) < 10 Then
                    Gurup(0) = Gurup(0) + 1
                ElseIf SM(x) >= 10 And SM(x) < 20 Then
                    Gurup(1) = Gurup(1) + 1
                ElseIf SM(x) >= 20 And SM(x) < 30 Then
                    Gurup(2) = Gurup(2) + 1
                ElseIf SM(x) >= 30 And SM(x) < 40 Then
                    Gurup(3) = Gurup(3) + 1
                Else
                    Gurup(4) = Gurup(4) + 1
                End If
            Next x
            ' Sayi bulunan gurup adedi 3'den az olamaz
            y = 0
            For x = 0 To 4
                If Gurup(x) > 0 Then y = y + 1
            Next x
            ' At least three buckets must be used. For example, 1,5,12,15,18,19 uses only two
            ' buckets and is rejected.
            If y < 3 Then IsProper = False : Exit Function
        End If

        If (Check8.Checked = True) Then
            'Her bir onluk guruptan en çok 3 top olabilir.
            For x = 1 To 6
                If SM(x) > 0 And SM(x) < 10 Then
                    KacarSayi(0) = KacarSayi(0) + 1
                ElseIf SM(x) >= 10 And SM(x) < 20 Then
                    KacarSayi(1) = KacarSayi(1) + 1
                ElseIf SM(x) >= 20 And SM(x) < 30 Then
                    KacarSayi(2) = KacarSayi(2) + 1
                ElseIf SM(x) >= 30 And SM(x) < 40 Then
                    KacarSayi(3) = KacarSayi(3) + 1
                Else
                    KacarSayi(4) = KacarSayi(4) + 1
                End If
            Next x
            ' No bucket may hold more than three numbers. For example, 10,12,14,16 puts four
            ' numbers in one bucket and fails.
            For x = 0 To 4
                If KacarSayi(x) > 3 Then IsProper = False : Exit Function
            Next x
        End If

        If Check9.Checked = True Then
            ' En çok 5 sayi farklisi en az 2 ve 10'lu sayi farklisi en az 1 ikili olmali
            Fark(1) = SM(2) - SM(1) : Fark(2) = SM(3) - SM(1) : Fark(3) = SM(4) - SM(1) : Fark(4) = SM(5) - SM(1) : Fark(5) = SM(6) - SM(1)
            Fark(6) = SM(3) - SM(2) : Fark(7) = SM(4) - SM(2) : Fark(8) = SM(5) - SM(2) : Fark(9) = SM(6) - SM(2)
            Fark(10) = SM(4) - SM(3) : Fark(11) = SM(5) - SM(3) : Fark(12) = SM(6) - SM(3)
            Fark(13) = SM(5) - SM(4) : Fark(14) = SM(6) - SM(4)
            Fark(15) = SM(6) - SM(5)
            ' Carpan and Uzaklik are reused here as the counts of differences up to 5 and from 10
            ' to 19.
            Carpan = 0 : Uzaklik = 0
            For z = 1 To 15
                If Fark(z) <= 5 Then Carpan = Carpan + 1
                If Fark(z) > 9 And Fark(z) < 20 Then Uzaklik = Uzaklik + 1
            Next z
            ' For example, 1,3,20,30,40,45 has two gaps of 5 or less (2 and 5) and several gaps
            ' from 10 to 19, so it passes.
            If Carpan < 2 Or Uzaklik = 0 Then IsProper = False : Exit Function
        End If

        If Check10.Checked = True Then
            ' Bütün sayilar tekse veya çiftse olmaz
            z = 0
            For x = 1 To 6
                ' z counts the numbers that match an even value from 2 to 48. A result of 0 (all
                ' odd) or 6 (all even) is rejected.
                For y = 2 To 48 Step 2
                    If SM(x) = y Then z = z + 1 : Exit For
                Next y
            Next x
            If z = 0 Or z = 6 Then IsProper = False : Exit Function
        End If

        ' This is reached only when no checked filter returned early.
        IsProper = True ' Aksi belirtilmedikce sayi önerilebilir demektir
    End Function


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TestCList()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Beep()
        If MsgBox("Şimdiki filtreleme seçimini 'SKORLOTO.DCF' dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005.NET Kombinatör") <> MsgBoxResult.Yes Then Exit Sub

        DosyaNo = FreeFile()
        ' Each checkbox is written as one 2-byte record. Record n holds CheckN, which is the
        ' layout Button1_Click reads back.
        FileOpen(DosyaNo, "SKORLOTO.DCF", OpenMode.Random, , , 2)

        FilePut(DosyaNo, Check1.Checked, 1)
        FilePut(DosyaNo, Check2.Checked, 2)
        FilePut(DosyaNo, Check3.Checked, 3)
        FilePut(DosyaNo, Check4.Checked, 4)
        FilePut(DosyaNo, Check5.Checked, 5)
        FilePut(DosyaNo, Check6.Checked, 6)
        FilePut(DosyaNo, Check7.Checked, 7)
        FilePut(DosyaNo, Check8.Checked, 8)
        FilePut(DosyaNo, Check9.Checked, 9)
        FilePut(DosyaNo, Check10.Checked, 10)

        FileClose(DosyaNo)
        MsgBox("Filtreleme seçimi 'SKORLOTO.DCF' dosyasına kayıtlandı ...", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET Kombinatör")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Dir("SKORLOTO.DCF") <> "SKORLOTO.DCF" Then Exit Sub
        ' The ten 2-byte records make 20 bytes, so a shorter file would not hold every record and
        ' is ignored.
        SonKayit = FileLen("SKORLOTO.DCF") ' Boyutu 20 ve büyükler yüklenir
        If SonKayit >= 20 Then
            Beep()

            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "SKORLOTO.DCF", OpenMode.Random, , , 2)

            ' The values are read into DCF first, so the shared array and the checkboxes end up
            ' the same.
            FileGet(DosyaNo, DCF(1), 1)
            FileGet(DosyaNo, DCF(2), 2)
            FileGet(DosyaNo, DCF(3), 3)
            FileGet(DosyaNo, DCF(4), 4)
            FileGet(DosyaNo, DCF(5), 5)
            FileGet(DosyaNo, DCF(6), 6)
            FileGet(DosyaNo, DCF(7), 7)
            FileGet(DosyaNo, DCF(8), 8)
            FileGet(DosyaNo, DCF(9), 9)
            FileGet(DosyaNo, DCF(10), 10)

            FileClose(DosyaNo)

            Check1.Checked = DCF(1)
            Check2.Checked = DCF(2)
            Check3.Checked = DCF(3)
            Check4.Checked = DCF(4)
            Check5.Checked = DCF(5)
            Check6.Checked = DCF(6)
            Check7.Checked = DCF(7)
            Check8.Checked = DCF(8)
            Check9.Checked = DCF(9)
            Check10.Checked = DCF(10)
        End If
    End Sub

    Private Sub frmDCFilters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Beep()
        ' DCF(0) marks that DCF already holds choices from an earlier opening. Without it, every
        ' filter is switched on.
        If DCF(0) = True Then
            Check1.Checked = DCF(1)
            Check2.Checked = DCF(2)
            Check3.Checked = DCF(3)
            Check4.Checked = DCF(4)
            Check5.Checked = DCF(5)
            Check6.Checked = DCF(6)
            Check7.Checked = DCF(7)
            Check8.Checked = DCF(8)
            Check9.Checked = DCF(9)
            Check10.Checked = DCF(10)

        Else

            Check1.Checked = True
            Check2.Checked = True
            Check3.Checked = True
            Check4.Checked = True
            Check5.Checked = True
            Check6.Checked = True
            Check7.Checked = True
            Check8.Checked = True
            Check9.Checked = True
            Check10.Checked = True

            ' This also sets DCF(0), so the next opening restores these values instead of
            ' resetting them.
            For x = 0 To 10 : DCF(x) = True : Next x

        End If
    End Sub

    ''' <summary>
    ''' Each click handler copies its checkbox into the matching DCF slot, which keeps the persisted
    ''' choices current.
    ''' </summary>
    Private Sub Check1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.Click
        DCF(1) = Check1.Checked
    End Sub

    Private Sub Check2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.Click
        DCF(2) = Check2.Checked
    End Sub

    Private Sub Check3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check3.Click
        DCF(3) = Check3.Checked
    End Sub

    Private Sub Check4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check4.Click
        DCF(4) = Check4.Checked
    End Sub

    Private Sub Check5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check5.Click
        DCF(5) = Check5.Checked
    End Sub

    Private Sub Check6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check6.Click
        DCF(6) = Check6.Checked
    End Sub

    Private Sub Check7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check7.Click
        DCF(7) = Check7.Checked
    End Sub

    Private Sub Check8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check8.Click
        DCF(8) = Check8.Checked
    End Sub

    Private Sub Check9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check9.Click
        DCF(9) = Check9.Checked
    End Sub

    Private Sub Check10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check10.Click
        DCF(10) = Check10.Checked
    End Sub

    Private Sub DCF_EliminateCombinationList()
        If Dir("SKORLOTO.LST") <> "SKORLOTO.LST" Then Exit Sub
        SonKayit = FileLen("SKORLOTO.LST") / Len(Kolon)
        If SonKayit < 1 Then Exit Sub
        If MsgBox("Kombinasyon listesini seçilen filtrelere göre elemek istiyormusunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "SKORLOTO 2005.NET Kombinatör") <> MsgBoxResult.Yes Then Exit Sub

        Me.Text = " " & SonKayit & " kombinasyon elemeden geçiyor..."

        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))

        ' A leftover temporary file is deleted first. Otherwise records from an earlier, longer
        ' run could remain past the new count.
        If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then Kill("SKORLOTO.TMP")
        Dim DosyaNo2 As Short : DosyaNo2 = FreeFile()
        FileOpen(DosyaNo2, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))

        UygunKayit = 0
        For KayitNo = 1 To SonKayit

            FileGet(DosyaNo, Kolon, KayitNo)

            SM(1) = Kolon.Sayi1 : SM(2) = Kolon.Sayi2 : SM(3) = Kolon.Sayi3 : SM(4) = Kolon.Sayi4 : SM(5) = Kolon.Sayi5 : SM(6) = Kolon.Sayi6
            For x = 1 To 6
                For y = 1 To 5
                    If SM(y) > SM(y + 1) Then z = SM(y) : SM(y) = SM(y + 1) : SM(y + 1) = z
                Next y
            Next x

            If IsProper() Then
                UygunKayit = UygunKayit + 1
                ' Passing records are written one after another from record 1, so the temporary
                ' file contains exactly UygunKayit combinations.
                FilePut(DosyaNo2, Kolon, UygunKayit)
            End If

        Next KayitNo

        ' Both files are closed before being copied or deleted.
        FileClose(DosyaNo)
        FileClose(DosyaNo2)

        ' The unfiltered list is kept as the .OLD copy before it is replaced.
        FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")

        Me.Text = " SKORLOTO 2005.NET Kombinatör  [ u5.1 ]  © Kerem Aydın"
        If UygunKayit > 0 Then
            FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
            Kill("SKORLOTO.TMP")

            Beep()
            MsgBox(UygunKayit & " uygun kombinasyon 'SKORLOTO.LST' dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör")
        Else
            ' When nothing passes, both the list and the temporary file are removed. Only the .OLD
            ' copy remains.
            Kill("SKORLOTO.LST")
            Kill("SKORLOTO.TMP")
            Beep()
            MsgBox("Seçilen filtre koşullarına uygun kombinasyon yok!", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör")
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DCF_EliminateCombinationList()
    End Sub

End Class
