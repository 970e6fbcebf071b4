' Filters the combination list in SKORLOTO.LST in place, then rewrites the file with only the
' records that survive; each record is one Kolon. A record is discarded by setting Referans to -1.
' It is tested first against the bag and banko selections after a Yes/No prompt, then by
' Conditions() on each record still unmarked, and then by an optional overlap check driven by Rep.
' Before the Conditions() pass it fills dual from SKORLOTO.YS2 and opens SKORLOTO.YSK,
' SKORLOTO.OKL and SKORLOTO.RES on shared file numbers. When a file is missing or empty it clears
' Res1, Res3, Res4, Res5 or the S2HB, SH, SHSF, SAAO, STAO, OGDF and SEA3B flags, so those handles
' and flags are settled before the loop and closed after it. A last pass packs the unmarked
' records through SKORLOTO.TMP back into SKORLOTO.LST and reports the before and after counts with
' the start and end times.
Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form
    ' Eleme kriterlerine göre kombinasyon listesinin elemesi...
    Private Sub EliminateCombinationList()
        ' The starting and the surviving combination counts, both for the final report.
        Dim ToplamKombinasyon, UygunKombinasyon As String
        BaslamaZamani = Now.ToString
        ' Any runtime error from here on jumps to Hata, which closes every file opened with
        ' FileOpen and shows the error time instead of the counts.
        On Error GoTo Hata
        DosyaNo = FreeFile()
        ' The record length is Len(Kolon), so record F is the F-th Kolon structure; every FileGet
        ' and FilePut below numbers records from 1.
        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
        ' The record count comes from the byte length; an empty file gives 0, so the list is
        ' closed and deleted and nothing else runs.
        G = FileLen("SKORLOTO.LST") / Len(Kolon)
        If G < 1 Then
            FileClose(DosyaNo)
            Beep()
            MsgBox("Filtrelenecek herhangi bir kolon yok !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "SKORLOTO 2005 Kombinatör")
            Kill("SKORLOTO.LST")
            Exit Sub
        End If
        ' G is taken before any record is removed, so the report shows the total before
        ' elimination.
        ToplamKombinasyon = G ' Toplam kombinasyon sayısını string cinsinden değişkene alıyoruz...
        ' -----------------------------------------------------------------------
        ' TORBA VE BANKO'YU ELEMEK İÇİN SELEKTOR DİZİSİ HAZIRLANACAK...
        ' -----------------------------------------------------------------------
        If Bag(0) > 0 Then
            ' Each number 1..49 starts at 0, and bag numbers and then banko numbers are set to -1,
            ' so a column passes the bag test only if all six of its numbers are in the bag or the
            ' banko. Example: bag 1..10 and banko 20 lets 1,2,3,4,5,20 pass and fails
            ' 1,2,3,4,5,30.
            For x = 1 To 49
                S(x) = 0
            Next
            For x = 1 To Bag(0)
                ' Bag entries equal to 0 are skipped so they never select a number.
                If Bag(x) > 0 Then
                    S(Bag(x)) = -1
                End If
            Next
            If Banko(0) > 0 Then
                For x = 1 To Banko(0)
                    If S(Banko(x)) = 0 Then
                        S(Banko(x)) = -1
                    End If
                Next
            End If
        End If
        ' -----------------------------------------------------------------------
        If Bag(0) > 0 And Bag(0) < 49 Then
            If Banko(0) > 0 Then
                Beep()
                If MsgBox("Şu andaki Torba'yı ve Banko'yu elemede kullanmak istiyormusunuz?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "! DİKKAT !") = MsgBoxResult.Yes Then
                    Text = " Torba ve banko seçimine göre eleme yapılıyor..."
                    For F = 1 To G
                        FileGet(DosyaNo, Kolon, F)
                        For x = 1 To Banko(0)
                            ' A column missing any one banko number is marked and the search
                            ' stops, so only columns that hold every banko number go on to the bag
                            ' test.
                            If Kolon.Sayi1 <> Banko(x) And Kolon.Sayi2 <> Banko(x) And Kolon.Sayi3 <> Banko(x) And Kolon.Sayi4 <> Banko(x) And Kolon.Sayi5 <> Banko(x) And Kolon.Sayi6 <> Banko(x) Then
                                Kolon.Referans = -1
                                Exit For
                            End If
                        Next
                        ' A column marked by the banko test is written back at once; an unmarked
                        ' one is written only if the bag test marks it, so survivors are left
                        ' untouched on disk.
                        If Kolon.Referans <> -1 Then
                            If S(Kolon.Sayi1) = 0 Or S(Kolon.Sayi2) = 0 Or S(Kolon.Sayi3) = 0 Or S(Kolon.Sayi4) = 0 Or S(Kolon.Sayi5) = 0 Or S(Kolon.Sayi6) = 0 Then
                                Kolon.Referans = -1
                                FilePut(DosyaNo, Kolon, F)
                            End If
                        Else
                            FilePut(DosyaNo, Kolon, F)
                        End If
                    Next
                End If
            Else
                Beep()
                If MsgBox("Şu andaki Torba'yı elemede kullanmak istiyormusunuz?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "! DİKKAT !") = MsgBoxResult.Yes Then
                    Text = " Torba'ya göre eleme yapılıyor..."
                    For F = 1 To G
                        FileGet(DosyaNo, Kolon, F)
                        If S(Kolon.Sayi1) = 0 Or S(Kolon.Sayi2) = 0 Or S(Kolon.Sayi3) = 0 Or S(Kolon.Sayi4) = 0 Or S(Kolon.Sayi5) = 0 Or S(Kolon.Sayi6) = 0 Then
                            Kolon.Referans = -1
                            FilePut(DosyaNo, Kolon, F)
                        End If
                    Next
                End If
            End If
        Else
            If Banko(0) > 0 Then
                Beep()
                If MsgBox("Şu andaki Banko'yu elemede kullanmak istiyormusunuz?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "! DİKKAT !") = MsgBoxResult.Yes Then
                    Text = " Banko'ya göre eleme yapılıyor..."
                    For F = 1 To G
                        FileGet(DosyaNo, Kolon, F)
                        For x = 1 To Banko(0)
                            ' This is the same banko test without the bag test; a column that
                            ' misses several banko numbers is written once per miss, with the same
                            ' result each time.
                            If Kolon.Sayi1 <> Banko(x) And Kolon.Sayi2 <> Banko(x) And Kolon.Sayi3 <> Banko(x) And Kolon.Sayi4 <> Banko(x) And Kolon.Sayi5 <> Banko(x) And Kolon.Sayi6 <> Banko(x) Then
                                Kolon.Referans = -1
                                FilePut(DosyaNo, Kolon, F)
                            End If
                        Next
                    Next
                End If
            End If
        End If
        Text = " Kombinasyon listesi filtrelere göre eleniyor..."
        ' ----------------------------------------
        If Res1 Then
            ' SKORLOTO.YS2 holds 2-byte records; a count outside 1..1176 turns Res1 off, and when
            ' this is found before opening the file is also deleted.
            If Dir("SKORLOTO.YS2") = "SKORLOTO.YS2" Then
                C = FileLen("SKORLOTO.YS2") / 2
                If C < 1 Or C > 1176 Then
                    Res1 = False
                    Kill("SKORLOTO.YS2")
                Else
                    E = FreeFile()
                    FileOpen(E, "SKORLOTO.YS2", OpenMode.Random, , , 2)
                    C = FileLen("SKORLOTO.YS2") / 2
                    If C < 1 Or C > 1176 Then
                        Res1 = False
                    Else
                        ' dual is cleared first so that pairs from an earlier run do not carry
                        ' over.
                        For x = 1 To 49
                            For y = 1 To 49
                                dual(x, y) = 0
                            Next
                        Next
                        For x = 1 To C
                            FileGet(E, y, x)
                            ' Each value packs a pair as t*50+u; for example 1234 gives t=24 and
                            ' u=34, and both dual(24,34) and dual(34,24) are set. Values whose
                            ' parts fall outside 1..49 are ignored.
                            t = Int(y / 50)
                            u = y - t * 50
                            If t > 0 And t < 50 And u > 0 And u < 50 Then
                                dual(t, u) = 1
                                dual(u, t) = 1
                            End If
                        Next
                    End If
                    FileClose(E)
                End If
            End If
        End If
        ' ----------------------------------------
        ' Büyük Yasaklayıcı mekanizması varsa...
        If Res3 >= 0 Then
            ' When SKORLOTO.YSK has records it stays open on A through the Conditions() pass and
            ' is closed after it; a missing or empty file sets Res3 to -1, so that close is
            ' skipped.
            If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
                D = FileLen("SKORLOTO.YSK") / Len(Kolon)
                If D < 1 Then
                    Res3 = -1
                    Kill("SKORLOTO.YSK")
                Else
                    A = FreeFile()
                    FileOpen(A, "SKORLOTO.YSK", OpenMode.Random, , , Len(Kolon))
                    D = FileLen("SKORLOTO.YSK") / Len(Kolon)
                    If D < 1 Then
                        Res3 = -1
                        FileClose(A)
                    End If
                End If
            Else
                Res3 = -1
            End If
        End If
        ' --------------------------------------------
        ' Ommaklı listesi varsa...
        If Res4 >= 0 Then
            ' SKORLOTO.OKL is handled the same way on OD, with Res4 deciding whether it is closed
            ' after the pass.
            If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
                OB = FileLen("SKORLOTO.OKL") / Len(Kolon)
                If OB < 1 Then
                    Res4 = -1
                    Kill("SKORLOTO.OKL")
                Else
                    OD = FreeFile()
                    FileOpen(OD, "SKORLOTO.OKL", OpenMode.Random, , , Len(Kolon))
                    OB = FileLen("SKORLOTO.OKL") / Len(Kolon)
                    If OB < 1 Then
                        Res4 = -1
                        FileClose(OD)
                    End If
                End If
            Else
                Res4 = -1
            End If
        End If
        ' --------------------------------------------
        If Dir("SKORLOTO.RES") = "SKORLOTO.RES" Then
            SB = FileLen("SKORLOTO.RES") / Len(Kolon) ' Eleme için kullanılacak kupon sayısı...    
            If SB < 1 Then
                If Res5 >= 0 Then Res5 = -1
                Kill("SKORLOTO.RES")
            End If
            If Res5 >= 0 Then
                SD = FreeFile()
                FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
                SB = FileLen("SKORLOTO.RES") / Len(Kolon)
                If SB < 1 Then
                    Res5 = -1
                    FileClose(SD)
                End If
            Else
                If SB > 0 Then
                    ' With Res5 off and none of these flags set, SB is forced to 0, so SD is
                    ' neither read nor closed later.
                    If S2HB = False And SH = False And SHSF = False And SAAO = False And STAO = False And OGDF = False And SEA3B = False Then
                        SB = 0
                    Else
                        SD = FreeFile()
                        FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
                        SB = FileLen("SKORLOTO.RES") / Len(Kolon)
                        If SB < 1 Then
                            FileClose(SD)
                            Kill("SKORLOTO.RES")
                        End If
                    End If
                End If
            End If
        Else
            If Res5 >= 0 Then Res5 = -1
            SB = 0
        End If
        ' S2HB needs two records: S2H(1..6) come from record SB-1 and S2H(7..12) from record SB,
        ' so SB=10 reads records 9 and 10. With fewer records both S2HB and SH are cleared.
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
        Else
            ' SH alone loads only S2H(7..12), taken from the last record.
            If SH Then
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
        End If
        If SHSF Then
            If SB >= 1 Then
                FileGet(SD, Kolon, SB) ' Soldan sağa son kupon okunuyor...
                ' SF is the spread of the last record, Sayi6 minus Sayi1; for example 3 and 41
                ' give 38.
                SF = Kolon.Sayi6 - Kolon.Sayi1
            Else
                SHSF = False
            End If
        End If
        ' These four flags need at least one record, so they are switched off when none is
        ' available.
        If SB < 1 Then
            If SAAO Then SAAO = False
            If STAO Then STAO = False
            If OGDF Then OGDF = False
            If SEA3B Then SEA3B = False
        End If
        ' -------------------------------------------------------------------
        ' KOMBİNASYON LİSTESİ ELENİYOR…
        ' -------------------------------------------------------------------
        For F = 1 To G
            FileGet(DosyaNo, Kolon, F)
            ' Records already marked by the bag and banko passes skip Conditions(). Conditions()
            ' runs while Kolon holds the current record, and a False result marks that record.
            If Kolon.Referans >= 0 Then
                If Not Conditions() Then
                    Kolon.Referans = -1
                    FilePut(DosyaNo, Kolon, F)
                End If
            End If
        Next
        FileClose(DosyaNo)
        If SB >= 1 Then
            FileClose(SD)
        End If
        ' Only handles that were actually opened are closed here, because each Res flag was
        ' cleared wherever opening failed.
        If Res4 >= 0 Then FileClose(OD)
        If Res3 >= 0 Then FileClose(A)
        ' ------------------------------------------------------------------------
        ' TEKRARLARIN ELENMESİ VE YENİ KOMBİNASYON LİSTESİ OLUŞTURULUYOR...
        ' ------------------------------------------------------------------------
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
        ' The list is reopened for the repetition and packing passes; the marking passes did not
        ' change its length, so G matches the earlier count.
        G = FileLen("SKORLOTO.LST") / Len(Kolon)
        If G < 1 Then
            FileClose(DosyaNo)
        Else
            If Rep = 0 Then ' Tekrar kupon eleme yok ise...
            Else
                Text = " Kombinasyon listesindeki tekrarlar eleniyor..."
                ' Each surviving record F is compared with every later record H, and H is marked
                ' once at least Rep of its numbers appear in F, with counting stopped as soon as
                ' Rep is reached. Example: Rep=3, F=1,2,3,4,5,6 and H=1,2,3,10,11,12 reach 3 after
                ' the third number, so H is dropped.
                For F = 1 To G - 1
                    FileGet(DosyaNo, Kolon, F)
                    ' Records already marked, including those marked earlier in this pass, are not
                    ' used as F, so a dropped record cannot remove others.
                    If Kolon.Referans <> -1 Then
                        Numara(1) = Kolon.Sayi1
                        Numara(2) = Kolon.Sayi2
                        Numara(3) = Kolon.Sayi3
                        Numara(4) = Kolon.Sayi4
                        Numara(5) = Kolon.Sayi5
                        Numara(6) = Kolon.Sayi6
                        For H = F + 1 To G
                            y = 0
                            FileGet(DosyaNo, Kolon, H)
                            For x = 1 To 6
                                If Kolon.Sayi1 = Numara(x) Then
                                    y = y + 1
                                    Exit For
                                End If
                            Next
                            For x = 1 To 6
                                If Kolon.Sayi2 = Numara(x) Then
                                    y = y + 1
                                    Exit For
                                End If
                            Next
                            For x = 1 To 6
                                If Kolon.Sayi3 = Numara(x) Then
                                    y = y + 1
                                    Exit For
                                End If
                            Next
                            If y >= Rep Then
                                Kolon.Referans = -1 ' Bu kombinasyonu listeden uzaklaştır...
                            Else
                                For x = 1 To 6
                                    If Kolon.Sayi4 = Numara(x) Then
                                        y = y + 1
                                        Exit For
                                    End If
                                Next
                                If y >= Rep Then
                                    Kolon.Referans = -1
                                Else
                                    For x = 1 To 6
                                        If Kolon.Sayi5 = Numara(x) Then
                                            y = y + 1
                                            Exit For
                                        End If
                                    Next
                                    If y >= Rep Then
                                        Kolon.Referans = -1
                                    Else
                                        For x = 1 To 6
                                            If Kolon.Sayi6 = Numara(x) Then
                                                y = y + 1
                                                Exit For
                                            End If
                                        Next
                                        If y >= Rep Then
                                            Kolon.Referans = -1
                                        End If
                                    End If
                                End If
                            End If
                            ' H is written back whether or not it changed; a mark already on H
                            ' stays, since y only decides whether to add one.
                            FilePut(DosyaNo, Kolon, H)
                        Next
                    End If
                Next
            End If
            Text = " Kombinasyon listesi yeni dosyaya kayıtlanıyor..."
            E = FreeFile()
            ' An old SKORLOTO.TMP is deleted first because writing records in Random mode does not
            ' shorten an existing file, and leftover records past KayitNo would be copied back.
            If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then Kill("SKORLOTO.TMP")
            FileOpen(E, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))
            KayitNo = 0
            ' Unmarked records are packed into consecutive record numbers, so KayitNo ends as the
            ' survivor count.
            For F = 1 To G
                FileGet(DosyaNo, Kolon, F)
                If Kolon.Referans <> -1 Then
                    KayitNo = KayitNo + 1
                    FilePut(E, Kolon, KayitNo)
                End If
            Next
            FileClose(E)
            FileClose(DosyaNo)
            ' Copying over SKORLOTO.LST replaces it with the packed list, whose length is exactly
            ' KayitNo records.
            FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
            Kill("SKORLOTO.TMP")
        End If
        ' ------------------------------------------------
        BitisZamani = Now.ToString
        UygunKombinasyon = KayitNo ' Filtrelemeden sonra kalan kombinasyon
        Text = " SKORLOTO 2005 Kombinatör  [ YASAKLAR & ZORUNLULUKLAR ]"
        Beep()
        MsgBox("Toplam Kombinasyon = " & ToplamKombinasyon & Chr(13) & "Uygun Kombinasyon = " & UygunKombinasyon & Chr(13) & "Eleme Başlangıcı = " & BaslamaZamani & Chr(13) & "Eleme Bitişi = " & BitisZamani, MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör (u5.1) LİSTE ELEME")
BITIR:  Exit Sub
        ' HATA İŞLEME:
Hata:   BitisZamani = Now.ToString
        ' FileClose with no arguments closes every file opened with FileOpen, including whichever
        ' of DosyaNo, SD, OD, A and E were open when the error occurred.
        FileClose()
        Text = " SKORLOTO 2005 Kombinatör  [ YASAKLAR & ZORUNLULUKLAR ]"
        Beep()
        MsgBox("Hata oluştu !!!" & Chr(13) & Chr(13) & "Başlama Zamanı = " & BaslamaZamani & Chr(13) & "Hata Zamanı = " & BitisZamani, MsgBoxStyle.Exclamation, " SKORLOTO 2005.NET Kombinatör (u5.1) LİSTE ELEME")
        ' Resume BITIR clears the error and leaves through the normal exit, so the success report
        ' is not shown.
        Resume BITIR
    End Sub
End Class
