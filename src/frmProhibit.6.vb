' Builds every six-number combination that can be formed from the fixed numbers in Banko plus the
' remaining pool numbers in Bag, keeps those that pass Conditions, and writes them as fixed-length
' Kolon records to SKORLOTO.LST. First the pool is compacted into S and the count is confirmed
' with the user. Then the auxiliary files YS2, YSK, OKL and RES are checked, loaded or left open
' on channels A, OD and SD, and the Res and rule flags are adjusted before the generation loops
' run. When Rep is set, combinations sharing Rep or more numbers with an earlier one are removed
' through a temporary file. HataNumarasi records the current stage so the error handler can report
' where a failure happened.
Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form

	Private Sub GenerateAutomaticList()
		On Error GoTo Hata
		' Stage code shown by the error handler; it is raised before each file phase so a failure
		' message points to that phase.
		HataNumarasi = 0
		'
		' n ve r lerin belirlenmesi........................................
		'
		n = Bag(0) 'Toplam sayı adedi..........
		' Each fixed number takes one of the six slots, so r is what remains to choose; for
		' example two bankos give r = 4.
		r = 6 - Banko(0) 'Seçilecek sayı adedi......
		'
		' SAYILARIN ELENMESİ..............................................
		'
		Dim TopListesi As String

		' S is first used as a 1..49 flag table (-1 = in pool), then rewritten in place as a
		' packed list with its length in S(0).
		If n > 0 Then
			For x = 1 To 49
				S(x) = 0
			Next x

			For x = 1 To n
				' Zero entries in Bag are skipped, so they neither mark a number nor count as a
				' number.
				If Bag(x) > 0 Then S(Bag(x)) = -1
			Next x

			If Banko(0) > 0 Then
				For x = 1 To Banko(0)
					' A number that is both in the pool and fixed is removed from the pool and
					' from n, so it is not chosen twice.
					If S(Banko(x)) = -1 Then
						n = n - 1
						S(Banko(x)) = 0
					End If
				Next x
			End If

			S(0) = 0
			' Packing in place works because the write index S(0) never exceeds x; for example,
			' pool {5,12,30} with banko 12 gives S(0)=2, S(1)=5, S(2)=30.
			For x = 1 To 49
				If S(x) = -1 Then
					S(0) = S(0) + 1
					S(S(0)) = x
				End If
			Next x
		Else
			Beep()
			MsgBox("Listelenecek herhangi bir kombinasyon yok !" & vbCr & vbCr & "n= " & CStr(n) & vbCr & "r= " & CStr(r) & vbCr & vbCr & "Kombinasyon(n,r)= 0", MsgBoxStyle.Exclamation, "! HATA !")
			Exit Sub
		End If
		'
		' OLASILIK tanımlanıyor.......................................
		'
		OLASILIK = CombinationCount(n, r)
		' With zero combinations nothing is written; with exactly one, the single set is just
		' shown and no file is touched.
		If OLASILIK = 0 Then
			Beep()
			MsgBox("Listelenecek herhangi bir kombinasyon yok !" & vbCr & vbCr & "n= " & CStr(n) & vbCr & "r= " & CStr(r) & vbCr & vbCr & "Kombinasyon(n,r)= 0", MsgBoxStyle.Exclamation, "! HATA !")
			Exit Sub
		ElseIf OLASILIK = 1 Then
			'
			' Kombinasyon sayısı 1 ise........................................
			'
			TopListesi = ""
			If Banko(0) > 0 Then
				For x = 1 To Banko(0)
					TopListesi = TopListesi & "  " & CStr(Banko(x))
				Next x
			End If
			For x = 1 To S(0)
				TopListesi = TopListesi & "  " & CStr(S(x))
			Next x

			Beep()
			MsgBox("Sadece 1 kombinasyon var !" & vbCr & vbCr & "Toplar: " & TopListesi, MsgBoxStyle.Exclamation, "SKORLOTO 2005 Kombinatör")
			Exit Sub
		Else
			Beep()
			' Any answer other than Yes stops before existing files are changed.
			If MsgBox("Kombinasyonların toplam sayısı: " & CStr(OLASILIK) & vbCr & vbCr & "[ n= " & CStr(n) & ", r= " & CStr(r) & " ]" & vbCr & vbCr & "Yeni bir kombinasyon listesi oluşturmak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Kombinatör") <> MsgBoxResult.Yes Then Exit Sub
		End If
		Me.Text = " Dosyalar hazırlanıyor..."

		'
		' SKORLOTO.LST dosyasının kontrolü
		'
		HataNumarasi = 1

		' The previous list is kept as SKORLOTO.OLD before a new one is written.
		If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
			FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
			Kill("SKORLOTO.LST")
		End If

		BaslamaZamani = DateTime.Now.ToString

		'
		' SKORLOTO.YS2 dosyasının kontrolü
		'
		HataNumarasi = 2

		' YS2 holds 2-byte records, each encoding a pair of numbers; more than 1176 (the number of
		' pairs from 49) or fewer than 1 record makes the file invalid, so it is deleted and the
		' pair rule is turned off.
		If Res1 = True Then
			If Dir("SKORLOTO.YS2") = "SKORLOTO.YS2" Then
				C = FileLen("SKORLOTO.YS2") / 2
				If (C < 1) Or (C > 1176) Then
					Res1 = False
					Kill("SKORLOTO.YS2")
				Else
					E = FreeFile
					FileOpen(E, "SKORLOTO.YS2", OpenMode.Random, , , 2)
					C = FileLen("SKORLOTO.YS2") / 2
					If (C < 1) Or (C > 1176) Then
						Res1 = False
					Else
						' The pair matrix is cleared before loading, so only pairs from this file
						' are set.
						For x = 1 To 49
							For Y = 1 To 49
								dual(x, Y) = 0
							Next Y
						Next x
						For x = 1 To C
							' Record x is read into Y; a value of t*50+u encodes the pair, e.g.
							' 712 gives t = 14, u = 12.
							FileGet(E, Y, x)
							t = Int(Y / 50)
							u = Y - (t * 50)
							' Pairs out of the range 1..49 are ignored; valid ones are set
							' symmetrically so dual(a,b) and dual(b,a) agree.
							If ((t > 0) And (t < 50)) And ((u > 0) And (u < 50)) Then
								dual(t, u) = 1
								dual(u, t) = 1
							End If
						Next x
					End If
					FileClose(E)
				End If
			End If
		End If

		'
		' SKORLOTO.YSK dosyasının kontrolü
		'
		HataNumarasi = 3

		' YSK is left open on channel A for the generation phase; a missing or empty file sets
		' Res3 to -1 so it is neither used nor closed later.
		If Res3 >= 0 Then
			If Dir("SKORLOTO.YSK") = "SKORLOTO.YSK" Then
				D = FileLen("SKORLOTO.YSK") / Len(Kolon)
				If D < 1 Then
					Res3 = -1
					Kill("SKORLOTO.YSK")
				Else
					A = FreeFile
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

		'
		' SKORLOTO.OKL dosyasının kontrolü
		'
		HataNumarasi = 4

		' Same handling as YSK, with OKL kept open on channel OD and Res4 as its switch.
		If Res4 >= 0 Then
			If Dir("SKORLOTO.OKL") = "SKORLOTO.OKL" Then
				OB = FileLen("SKORLOTO.OKL") / Len(Kolon)
				If OB < 1 Then
					Res4 = -1
					Kill("SKORLOTO.OKL")
				Else
					OD = FreeFile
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

		'
		' SKORLOTO.RES dosyasının kontrolü
		'
		HataNumarasi = 5
		' RES is opened on SD either when Res5 is active or when any of the rule flags that read
		' past results is set; otherwise SB is forced to 0 so later steps treat it as absent.
		If Dir("SKORLOTO.RES") = "SKORLOTO.RES" Then
			SB = FileLen("SKORLOTO.RES") / Len(Kolon)
			If SB < 1 Then
				If Res5 >= 0 Then Res5 = -1
				Kill("SKORLOTO.RES")
			End If
			If Res5 >= 0 Then
				SD = FreeFile
				FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
				SB = FileLen("SKORLOTO.RES") / Len(Kolon)
				If SB < 1 Then
					Res5 = -1
					FileClose(SD)
				End If
			Else
				If SB > 0 Then
					If S2HB Or SH Or SHSF Or SAAO Or STAO Or OGDF Or SEA3B Then
						SD = FreeFile
						FileOpen(SD, "SKORLOTO.RES", OpenMode.Random, , , Len(Kolon))
						SB = FileLen("SKORLOTO.RES") / Len(Kolon)
						If SB < 1 Then
							FileClose(SD)
							Kill("SKORLOTO.RES")
						End If
					Else
						SB = 0
					End If
				End If
			End If
		Else
			If Res5 >= 0 Then Res5 = -1
			SB = 0
		End If

		' S2HB needs the last two records (SB-1 and SB) in S2H(1..12); with fewer than two, both
		' S2HB and SH are turned off.
		If S2HB Then
			If SB > 1 Then
				FileGet(SD, Kolon, SB - 1)
				S2H(1) = Kolon.Sayi1 : S2H(2) = Kolon.Sayi2 : S2H(3) = Kolon.Sayi3 : S2H(4) = Kolon.Sayi4 : S2H(5) = Kolon.Sayi5 : S2H(6) = Kolon.Sayi6
				FileGet(SD, Kolon, SB)
				S2H(7) = Kolon.Sayi1 : S2H(8) = Kolon.Sayi2 : S2H(9) = Kolon.Sayi3 : S2H(10) = Kolon.Sayi4 : S2H(11) = Kolon.Sayi5 : S2H(12) = Kolon.Sayi6
			Else
				S2HB = False
				SH = False
			End If
		Else
			If SH Then
				If SB >= 1 Then
					FileGet(SD, Kolon, SB)
					S2H(7) = Kolon.Sayi1 : S2H(8) = Kolon.Sayi2 : S2H(9) = Kolon.Sayi3 : S2H(10) = Kolon.Sayi4 : S2H(11) = Kolon.Sayi5 : S2H(12) = Kolon.Sayi6
				Else
					SH = False
				End If
			End If
		End If

		' SF is the spread between the first and sixth number of the last record.
		If SHSF Then
			If SB >= 1 Then
				FileGet(SD, Kolon, SB)
				SF = Kolon.Sayi6 - Kolon.Sayi1
			Else
				SHSF = False
			End If
		End If
		' Without any RES record, every rule that depends on it is turned off.
		If SB < 1 Then
			If SAAO Then SAAO = False
			If STAO Then STAO = False
			If OGDF Then OGDF = False
			If SEA3B Then SEA3B = False
		End If

		'
		' SKORLOTO.LST yeni dosyasının aktarılması
		'
		HataNumarasi = 6

		' F is the next record number to write, so after the loops F-1 records are in the file.
		DosyaNo = FreeFile
		FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
		F = 1

		Me.Text = " Yeni kombinasyon listesi oluşturuluyor..."
		If Banko(0) = 0 Then 'Banko yok.............................
			' Upper bounds leave room for the remaining picks, and each index starts after the
			' previous one, so every subset of the pool appears once in increasing position order;
			' for example S(0)=6 yields exactly one set.
			For u = 1 To S(0) - 5
				Kolon.Sayi1 = S(u)
				For v = u + 1 To S(0) - 4
					Kolon.Sayi2 = S(v)
					For w = v + 1 To S(0) - 3
						Kolon.Sayi3 = S(w)
						For x = w + 1 To S(0) - 2
							Kolon.Sayi4 = S(x)
							For Y = x + 1 To S(0) - 1
								Kolon.Sayi5 = S(Y)
								For Z = Y + 1 To S(0)
									Kolon.Sayi6 = S(Z)
									' Only this branch marks records with Referans 417; the banko
									' branches write 0.
									If Conditions Then
										Kolon.Referans = 417
										FilePut(DosyaNo, Kolon, F)
										F = F + 1
									End If
								Next Z
							Next Y
						Next x
					Next w
				Next v
			Next u
		ElseIf Banko(0) = 1 Then 'Bir Banko var.............................
			For v = 1 To S(0) - 4
				Kolon.Sayi1 = Banko(1)
				Kolon.Sayi2 = S(v)
				For w = v + 1 To S(0) - 3
					Kolon.Sayi3 = S(w)
					For x = w + 1 To S(0) - 2
						Kolon.Sayi4 = S(x)
						For Y = x + 1 To S(0) - 1
							Kolon.Sayi5 = S(Y)
							For Z = Y + 1 To S(0)
								Kolon.Sayi6 = S(Z)
								If Conditions Then
									Kolon.Referans = 0
									FilePut(DosyaNo, Kolon, F)
									F = F + 1
									' After each write, the fixed part of Kolon is reassigned from
									' the current indices before the next inner iteration.
									Kolon.Sayi1 = Banko(1)
									Kolon.Sayi2 = S(v)
									Kolon.Sayi3 = S(w)
									Kolon.Sayi4 = S(x)
									Kolon.Sayi5 = S(Y)
								End If
							Next Z
						Next Y
					Next x
				Next w
			Next v
		ElseIf Banko(0) = 2 Then 'İki Banko var...........................
			For w = 1 To S(0) - 3
				Kolon.Sayi1 = Banko(1)
				Kolon.Sayi2 = Banko(2)
				Kolon.Sayi3 = S(w)
				For x = w + 1 To S(0) - 2
					Kolon.Sayi4 = S(x)
					For Y = x + 1 To S(0) - 1
						Kolon.Sayi5 = S(Y)
						For Z = Y + 1 To S(0)
							Kolon.Sayi6 = S(Z)
							If Conditions Then
								Kolon.Referans = 0
								FilePut(DosyaNo, Kolon, F)
								F = F + 1
								Kolon.Sayi1 = Banko(1)
								Kolon.Sayi2 = Banko(2)
								Kolon.Sayi3 = S(w)
								Kolon.Sayi4 = S(x)
								Kolon.Sayi5 = S(Y)
							End If
						Next Z
					Next Y
				Next x
			Next w
		ElseIf Banko(0) = 3 Then 'Üç Banko var............................
			For x = 1 To S(0) - 2
				Kolon.Sayi1 = Banko(1)
				Kolon.Sayi2 = Banko(2)
				Kolon.Sayi3 = Banko(3)
				Kolon.Sayi4 = S(x)
				For Y = x + 1 To S(0) - 1
					Kolon.Sayi5 = S(Y)
					For Z = Y + 1 To S(0)
						Kolon.Sayi6 = S(Z)
						If Conditions Then
							Kolon.Referans = 0
							FilePut(DosyaNo, Kolon, F)
							F = F + 1
							Kolon.Sayi1 = Banko(1)
							Kolon.Sayi2 = Banko(2)
							Kolon.Sayi3 = Banko(3)
							Kolon.Sayi4 = S(x)
							Kolon.Sayi5 = S(Y)
						End If
					Next Z
				Next Y
			Next x
		ElseIf Banko(0) = 4 Then 'Dört Banko var............................
			For Y = 1 To S(0) - 1
				Kolon.Sayi1 = Banko(1)
				Kolon.Sayi2 = Banko(2)
				Kolon.Sayi3 = Banko(3)
				Kolon.Sayi4 = Banko(4)
				Kolon.Sayi5 = S(Y)
				For Z = Y + 1 To S(0)
					Kolon.Sayi6 = S(Z)
					If Conditions Then
						Kolon.Referans = 0
						FilePut(DosyaNo, Kolon, F)
						F = F + 1
						Kolon.Sayi1 = Banko(1)
						Kolon.Sayi2 = Banko(2)
						Kolon.Sayi3 = Banko(3)
						Kolon.Sayi4 = Banko(4)
						Kolon.Sayi5 = S(Y)
					End If
				Next Z
			Next Y
		Else 'beş Banko var............................
			For Z = 1 To S(0)
				Kolon.Sayi1 = Banko(1)
				Kolon.Sayi2 = Banko(2)
				Kolon.Sayi3 = Banko(3)
				Kolon.Sayi4 = Banko(4)
				Kolon.Sayi5 = Banko(5)
				Kolon.Sayi6 = S(Z)
				If Conditions Then
					Kolon.Referans = 0
					FilePut(DosyaNo, Kolon, F)
					F = F + 1
					Kolon.Sayi1 = Banko(1)
					Kolon.Sayi2 = Banko(2)
					Kolon.Sayi3 = Banko(3)
					Kolon.Sayi4 = Banko(4)
					Kolon.Sayi5 = Banko(5)
				End If
			Next Z
		End If

		' Channels are closed under the same tests used when opening them, so only opened files
		' are closed.
		FileClose(DosyaNo)

		If SB >= 1 Then FileClose(SD)
		If Res4 >= 0 Then FileClose(OD)
		If Res3 >= 0 Then FileClose(A)

		' A Rep of 0 or 6 skips the overlap filter entirely.
		If Not (Rep = 0 Or Rep = 6) Then
			'
			' SKORLOTO.LST yeni dosyasındaki tekrarların elenmesi
			'
			HataNumarasi = 7

			DosyaNo = FreeFile
			FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))

			G = FileLen("SKORLOTO.LST") / Len(Kolon)

			If G < 2 Then
				FileClose(DosyaNo)
				If SB >= 1 Then FileClose(SD)
			Else
				Me.Text = " Kombinasyon listesindeki tekrarlar eleniyor..."
				For F = 1 To G - 1 'Yeni listede saklanmış olan kombinasyon ikilileri arasında kontrol işlemi..........
					FileGet(DosyaNo, Kolon, F)
					' Records already marked as overlapping do not remove later ones.
					If Kolon.Referans = -1 Then Continue For
					Numara(1) = Kolon.Sayi1 : Numara(2) = Kolon.Sayi2 : Numara(3) = Kolon.Sayi3 : Numara(4) = Kolon.Sayi4 : Numara(5) = Kolon.Sayi5 : Numara(6) = Kolon.Sayi6
					' Y counts how many numbers of record H appear in record F; checking stops as
					' soon as it reaches Rep. For example with Rep = 4 and F = 1 2 3 4 5 6, H = 1
					' 2 3 4 10 11 is marked at its fourth number, while H = 1 2 3 7 8 9 is kept.
					For H = F + 1 To G
						Y = 0
						FileGet(DosyaNo, Kolon, H)
						For x = 1 To 6
							If Kolon.Sayi1 = Numara(x) Then
								Y = Y + 1
								Exit For
							End If
						Next x
						For x = 1 To 6
							If Kolon.Sayi2 = Numara(x) Then
								Y = Y + 1
								Exit For
							End If
						Next x
						For x = 1 To 6
							If Kolon.Sayi3 = Numara(x) Then
								Y = Y + 1
								Exit For
							End If
						Next x
						If Y >= Rep Then
							Kolon.Referans = -1
						Else
							For x = 1 To 6
								If Kolon.Sayi4 = Numara(x) Then
									Y = Y + 1
									Exit For
								End If
							Next x
							If Y >= Rep Then
								Kolon.Referans = -1
							Else
								For x = 1 To 6
									If Kolon.Sayi5 = Numara(x) Then
										Y = Y + 1
										Exit For
									End If
								Next x
								If Y >= Rep Then
									Kolon.Referans = -1
								Else
									For x = 1 To 6
										If Kolon.Sayi6 = Numara(x) Then
											Y = Y + 1
											Exit For
										End If
									Next x
									If Y >= Rep Then Kolon.Referans = -1
								End If
							End If
						End If
						' Every compared record is written back, carrying any -1 mark for the copy
						' step.
						FilePut(DosyaNo, Kolon, H)
					Next H
				Next F

				'
				' SKORLOTO.TMP ' geçici kombinasyon listesi olusturularak sadece tekrara girmeyen kombinasyonlar aktarılıyor.......
				'
				Me.Text = " Kombinasyon listesi yeni dosyaya kayıtlanıyor..."
				HataNumarasi = 8

				E = FreeFile

				' Only unmarked records are copied, renumbered from 1 so the temporary file has no
				' gaps.
				If Dir("SKORLOTO.TMP") = "SKORLOTO.TMP" Then Kill("SKORLOTO.TMP")
				FileOpen(E, "SKORLOTO.TMP", OpenMode.Random, , , Len(Kolon))

				KayitNo = 0
				For F = 1 To G
					FileGet(DosyaNo, Kolon, F)
					If Kolon.Referans <> -1 Then
						KayitNo = KayitNo + 1
						FilePut(E, Kolon, KayitNo)
					End If
				Next F

				FileClose(E)
				FileClose(DosyaNo)

				HataNumarasi = 9
				' The filtered list replaces SKORLOTO.LST and the temporary file is removed.
				FileCopy("SKORLOTO.TMP", "SKORLOTO.LST")
				Kill("SKORLOTO.TMP")
			End If
		End If

		BitisZamani = DateTime.Now.ToString
		Me.Text = " SKORLOTO 2005 Kombinatör  [ YASAKLAR & ZORUNLULUKLAR ]"
		Beep()
		' The kept count comes from the final file length divided by the record size.
		MsgBox("Toplam Kombinasyon = " & OLASILIK & vbCr & "Uygun Kombinasyon = " & CStr(FileLen("SKORLOTO.LST") / Len(Kolon)) & vbCr & "Başlama Zamanı = " & BaslamaZamani & vbCr & "Bitiş Zamanı = " & BitisZamani, MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Kombinatör (u5.1) YENİ LİSTE")
Cikis:
		Exit Sub
Hata:
		' Closing all open file numbers releases whichever channels were open at the failing stage
		' before the stage code is shown.
		FileClose()
		BitisZamani = DateTime.Now.ToString
		Me.Text = " SKORLOTO 2005 Kombinatör  [ YASAKLAR & ZORUNLULUKLAR ]"
		Beep()
		MsgBox("Hata oluştu !!! Hata Kodu= " & CStr(HataNumarasi) & vbCr & vbCr & "Başlama Zamanı = " & BaslamaZamani & vbCr & "Hata Zamanı = " & BitisZamani, MsgBoxStyle.Exclamation, " SKORLOTO 2005.NET Kombinatör (u5.1) YENİ LİSTE")
		Resume Cikis
	End Sub
End Class
