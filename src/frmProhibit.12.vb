' Menu handlers for this form act on shared arrays Bag (balls) and Banko (bankers), each keeping
' its count in element 0 and its entries from index 1. One handler fills both arrays from
' SKORLOTO.DAT, dropping any banker that also appears among the balls. Another resets Bag to all
' 49 balls and clears the bankers. Three handlers open frmRep only when SKORLOTO.RES, .LST or .OKL
' exists and holds at least one record, after setting the shared RTYPE, Baslama and Bitis values.
Partial Friend Class frmProhibit
    Inherits System.Windows.Forms.Form

    Private Sub mnuLoadBalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLoadBalls.Click
        Beep()
        If Dir$("SKORLOTO.DAT") = "SKORLOTO.DAT" Then
            If MsgBox("Topları SKORLOTO.DAT dosyasından yüklemek istiyormusunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005.NET Kombinatör") = MsgBoxResult.Yes Then
                DosyaNo = FreeFile()
                ' Records are 2 bytes each. Record 1 holds the ball count, records 2 onward hold
                ' the balls, record 51 holds the banker count and records 52 onward hold the
                ' bankers.
                FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
                ' The record count comes from the file length, so a 104-byte file gives z = 52.
                z = CShort(FileLen("SKORLOTO.DAT") / 2)
                Bag(0) = 0
                ' Both counts are cleared first, so a file too short or malformed to pass the
                ' checks below reports 0 balls and 0 bankers.
                Banko(0) = 0
                If z > 1 Then
                    FileGet(DosyaNo, x, 1)
                    ' The file needs more records than the stated count, so every ball record
                    ' after record 1 exists.
                    If z > x Then
                        If x > 0 And x < 50 Then
                            Bag(0) = x
                            For x = 1 To Bag(0)
                                FileGet(DosyaNo, y, x + 1)
                                ' Reading stops at the first value outside 1 to 49 and keeps only
                                ' the balls before it. A bad fourth ball leaves Bag(0) = 3.
                                If y < 1 Or y > 49 Then
                                    Bag(0) = x - 1
                                    Exit For
                                Else
                                    Bag(x) = y
                                End If
                            Next
                        End If
                        If z > 50 Then
                            FileGet(DosyaNo, y, 51)
                            ' The banker count must be 1 to 5, and the file must reach record 51 +
                            ' count. Three bankers need z of at least 54.
                            If z >= y + 51 And y < 6 And y > 0 Then
                                Banko(0) = y
                                For x = 1 To Banko(0)
                                    FileGet(DosyaNo, y, 51 + x)
                                    Banko(x) = y
                                Next
                                If Bag(0) > 0 Then
                                    For x = 1 To Bag(0)
                                        For y = 1 To Banko(0)
                                            ' A ball that is also a banker is marked -1, so the
                                            ' pass below removes it.
                                            If Bag(x) = Banko(y) Then Bag(x) = -1
                                        Next
                                    Next
                                    ' Positive entries are shifted down in order, and the
                                    ' survivors are counted. Balls 3, 7, 9 with banker 7 become 3,
                                    ' 9 with Bag(0) = 2.
                                    y = 0
                                    For x = 1 To Bag(0)
                                        If Bag(x) > 0 Then
                                            y = y + 1
                                            Bag(y) = Bag(x)
                                        End If
                                    Next
                                    Bag(0) = y
                                End If
                            End If
                        End If
                    End If
                End If
                FileClose(DosyaNo)
                Beep()
                MsgBox(Bag(0) & " top + " & Banko(0) & " banko dosyadan yüklendi...", , " SKORLOTO 2005.NET Kombinatör")
            End If
        End If
    End Sub

    Private Sub mnuShowBanko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowBanko.Click
        frmBanko.Show()
    End Sub

    Private Sub mnuSelectAllBalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAllBalls.Click
        ' Nothing happens when all 49 balls are already selected and there are no bankers.
        If Bag(0) < 49 Or Banko(0) > 0 Then
            For x = 1 To 49
                Bag(x) = x
            Next
            Bag(0) = 49
            ' Selecting all balls also drops every banker.
            Banko(0) = 0
            Beep()
            MsgBox("Tüm toplar seçildi...", , "SKORLOTO 2005.NET Kombinatör")
        End If
    End Sub

    Private Sub FunctionKeys()
        Beep()
        MsgBox("F1 = Filtreleri Kombinasyon Listesine Uygula" & vbCr & "F2 = Mevcut Kombinasyon Listesini Göster" & vbCr & "F3 = Sonuçları (Çıkan Kolonları) Göster" & vbCr & "F4 = Oynanan Kolonlar Listesini Göster" & vbCr & "F5 = Filtreleme Seçimini 'SKORLOTO.FLT' Dosyasından Yükle" & vbCr & "F6 = Filtreleme Seçimini 'SKORLOTO.FLT' Dosyasına Kayıtla" & vbCr & "F7 = Yasak İkilileri Göster/Değiştir" & vbCr & "F8 = Yasak Altılıları (Kombinasyonları) Göster/Değiştir" & vbCr & vbCr & "F9 = Görünen Kombinasyonu Test Et" & vbCr & vbCr & "F10 = Komut Yardımı" & vbCr & "F11 = Kombinasyonların Filtrelenme Amacı" & vbCr & "F12 = Kullanılan Terimlerin Anlamları" & vbCr & vbCr & "ESC = Kapat", , " SKORLOTO 2005.NET Kombinatör (u5.1) © Kemal Örnek")
    End Sub

    Private Sub OynananlarınTekrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOKLRepetitions.Click
        If Dir$("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
            ' Bitis is the number of Kolon-sized records, rounded by CInt. A zero result means
            ' there is nothing to show.
            Bitis = CInt(FileLen("SKORLOTO.OKL") / Len(Kolon))
            If Bitis > 0 Then
                ' RTYPE tells frmRep which file to read: 0 for RES, 1 for LST, 2 for OKL.
                RTYPE = 2
                Baslama = 1
                frmRep.Show()
            End If
        End If
    End Sub

    Private Sub mnuRepetitions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRepetitions.Click
        If Dir$("SKORLOTO.RES") = "SKORLOTO.RES" Then
            ' The same steps as the OKL handler, applied to the results file.
            Bitis = CInt(FileLen("SKORLOTO.RES") / Len(Kolon))
            If Bitis > 0 Then
                RTYPE = 0
                Baslama = 1
                frmRep.Show()
            End If
        End If
    End Sub

    Private Sub mnuLstRepetitions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLstRepetitions.Click
        If Dir$("SKORLOTO.LST") = "SKORLOTO.LST" Then
            ' The same steps again, applied to the LST file.
            Bitis = CInt(FileLen("SKORLOTO.LST") / Len(Kolon))
            If Bitis > 0 Then
                RTYPE = 1
                Baslama = 1
                frmRep.Show()
            End If
        End If
    End Sub

End Class
