' Moves lottery-combination filter settings between the form's controls and a set of shared
' variables, and shows two explanatory message boxes. Loading reads a fixed-size random-access
' file, record by record, into those variables and then calls ActivateOptions. ApplyFilters goes
' the other way: it turns checkbox and option-button states into nearly the same variables as
' level codes, flags and a bitmask. Because both methods touch the same variables, the record
' order in mnuLoadFilters_Click and the values written in ApplyFilters must stay in step when a
' setting is added or moved.
Option Strict Off
Option Explicit On
Partial Friend Class frmProhibit
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Restores a saved filter selection, but only after the user confirms. The file is looked up
	''' in the current directory. If it is absent, nothing happens and no message appears.
	''' </summary>
	Public Sub mnuLoadFilters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLoadFilters.Click
		
		If Dir("SKORLOTO.FLT") = "SKORLOTO.FLT" Then ' Filter File exist ?
			
			' The beep sounds whenever the file exists, before its size is checked, so it also
			' precedes the error message.
			Beep()
			
			' Size is the only check made on the file: 174 bytes is exactly 87 two-byte records.
			If FileLen("SKORLOTO.FLT") = 174 Then
				
				If MsgBox("Filtreleme seçimini 'SKORLOTO.FLT' dosyasından yüklemek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005.NET Kombinatör") = MsgBoxResult.Yes Then
					
					' 174 byte ise yükleme yapılsın
					DosyaNo = FreeFile ' Disk dosyası için, kullanılmamış bir handle ('file number') alınır.
					' Record length 2 means record k starts at byte 2*(k-1). For example, record
					' 47 (the first dg0x entry) starts at byte 92. The record numbers below are
					' the file layout, so reordering them breaks older files.
					FileOpen(DosyaNo, "SKORLOTO.FLT", OpenMode.Random,  , , 2)
					' Record 1 holds the Rep code and record 2 the MRFL level, in the same
					' encodings ApplyFilters produces.
					FileGet(DosyaNo, Rep, 1)
					FileGet(DosyaNo, MRFL, 2)
					For y = 0 To 22
						' SP(0) through SP(22) occupy records 3 through 25. For example, y = 22
						' reads record 25, which is why SP2N follows at 26.
						FileGet(DosyaNo, SP(y), y + 3)
					Next y
					FileGet(DosyaNo, SP2N, 26)
					FileGet(DosyaNo, SP3N, 27)
					FileGet(DosyaNo, Res1, 28)
					FileGet(DosyaNo, TCF, 29)
					FileGet(DosyaNo, SPTC, 30)
					FileGet(DosyaNo, B25, 31)
					FileGet(DosyaNo, SRK, 32)
					FileGet(DosyaNo, OGS, 33)
					FileGet(DosyaNo, S2HB, 34)
					FileGet(DosyaNo, SH, 35)
					FileGet(DosyaNo, SHSF, 36)
					FileGet(DosyaNo, SAAO, 37)
					FileGet(DosyaNo, STAO, 38)
					FileGet(DosyaNo, ASZ, 39)
					FileGet(DosyaNo, OGDF, 40)
					FileGet(DosyaNo, DFEC2, 41)
					FileGet(DosyaNo, SEA3B, 42)
					FileGet(DosyaNo, Res3, 43)
					FileGet(DosyaNo, Res4, 44)
					FileGet(DosyaNo, Res5, 45)
					FileGet(DosyaNo, SPMF, 46)
					For y = 0 To 6
						' Each of the five dg arrays takes seven consecutive records: dg0x 47–53,
						' dg1x 54–60, dg2x 61–67, dg3x 68–74 and dg4x 75–81.
						FileGet(DosyaNo, dg0x(y), 47 + y)
					Next y
					For y = 0 To 6
						FileGet(DosyaNo, dg1x(y), 54 + y)
					Next y
					For y = 0 To 6
						FileGet(DosyaNo, dg2x(y), 61 + y)
					Next y
					For y = 0 To 6
						FileGet(DosyaNo, dg3x(y), 68 + y)
					Next y
					For y = 0 To 6
						FileGet(DosyaNo, dg4x(y), 75 + y)
					Next y
					' sum(0) is the on/off code and sum(1), sum(2) are the two numbers typed into
					' Text1 and Text2. They sit in records 82–84.
					FileGet(DosyaNo, sum(0), 82)
					FileGet(DosyaNo, sum(1), 83)
					FileGet(DosyaNo, sum(2), 84)
					FileGet(DosyaNo, FDG, 85)
					FileGet(DosyaNo, LND5, 86)
					FileClose(DosyaNo)
					' Runs only after the file is closed, so every variable already holds its
					' loaded value. Answering No skips reading entirely and leaves the current
					' settings as they are.
					ActivateOptions()
					
				End If
				
			Else
				' Reached only when the file exists but has the wrong size. Nothing is read, so
				' the current settings stay unchanged.
				MsgBox("'SKORLOTO.FLT' dosyası bozuk (Dosya boyutu 174 byte değil) !", MsgBoxStyle.Exclamation, "! HATA !")
			End If
			
		End If
	End Sub
	
	Public Sub mnuMeanings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMeanings.Click
		
		' Shows a fixed Turkish glossary of the terms the form uses: column, combination, filter,
		' pool, banker, result, played, forbidden six, forbidden pair, relation and repetition.
		MsgBox("KOLON: Loto kuponundaki 6'lı." & vbCr & "KOMBİNASYON: 'n' elemanlı bir kümenin 'r' elemanlı alt kümelerinin herbiri." & vbCr & "FİLTRE: İstenmeyen kombinasyonları elemek için kullanılan koşul." & vbCr & "TORBA: Rastgele yada formüllü kombinasyonlar elde edilmek üzere kullanılacak topların kümesi." & vbCr & "BANKO: Kullanılacak her bir kombinasyonda mutlaka yer alacak sayılar için kullanılan terim." & vbCr & "SONUÇ: Daha önceden çıkmış 6/49 sayısal loto kolonu." & vbCr & "OYNANAN: Sayısal loto kuponuna yazılan veya yazılacak olan." & vbCr & "YASAK ALTILI: Benzeri ( 3 benzerden 6 benzere kadar) istenmeyen kombinasyon (6'lı)." & vbCr & "YASAK İKİLİ: Bir kombinasyonda birlikte yer alması istenmeyen iki sayı (ikili)." & vbCr & "BAĞINTI/İLİŞKİ: Toplar arasında matematik ifadesi olan bir düzenlilik." & vbCr & "TEKRAR: Bir kombinasyonun kendisinden önceki bir kombinasyonla tamamen (r) veya kısmen (< r) aynı sayıları içermesi.", MsgBoxStyle.OkOnly, " Kullanılan Terimlerin Anlamları")
		
	End Sub
	
	Public Sub mnuPurpose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPurpose.Click
		
		Beep()
		' Shows a fixed Turkish text saying that the program eliminates regular patterns, such as
		' 5,10,15,20,25,30, to reduce the number of columns played.
		MsgBox("SAYISAL LOTO oyunu yada kumarı rastgele çıkan sayılara dayanır. Loto'nun doğası tesadüfdür... Dolayısıyla, bir düzenlilik (düzenli bir kombinasyon) çok yüksek sayıda olası kombinasyondan biri olsa dahi, gerçekleşmesi kıyamet gününe kalabilir... Örneğin: Her zaman bir ihtimal olsa dahi, sayısal loto'da 1-2-3-4-5-6 ancak kıyamet gününde çıkabilir... (Daha önce çıkarsa zaten oynayanlar kıyameti kopartır...)" & vbCr & vbCr & "Sonuç olarak, (yukarıda açıklandığı gibi) 'SKORLOTO 417 Kombinatör' programının amacı 6/49 kombinasyonları içerisinde gerçekleşmesi beklenmeyen (beklenmemesi de doğal olan) düzenlilikleri eleyerek, oynanacak kolon sayısını azaltmaktır... Çünkü, bilgisayar desteği olmadan loto oynayan insanlar, bilinçaltındaki seçme-düzenleme eğilimi nedeniyle, tesadüfen seçtiklerini sansalar dahi, bir düzenlilik oluştururlar !... Örneğin: 5,10,15,20,25,30 bir düzenliliktir (n= n+5 bağıntısı)... yada 1,2,4,8,16,32 bir düzenliliktir (n= 2*n).", MsgBoxStyle.OkOnly, " TESADÜFLER DÜZENLİ OLAMAZ !")
		
	End Sub
	
	''' <summary>
	''' Reads the whole form and encodes each setting into the shared variables. Every setting is
	''' rewritten on each call, except those noted below, so the result reflects only the current
	''' control states.
	''' </summary>
	Private Sub ApplyFilters()
		' The first checked option wins. Option2 through Option5 map to 3 through 6, and 0 means
		' none is selected.
		If Option2.Checked = True Then
			Rep = 3
		ElseIf Option3.Checked = True Then 
			Rep = 4
		ElseIf Option4.Checked = True Then 
			Rep = 5
		ElseIf Option5.Checked = True Then 
			Rep = 6
		Else
			Rep = 0
		End If
		
		' MRFL becomes a level from 1 to 4, or 0 when no level option is checked. The checkbox
		' values below copy this level rather than a plain flag.
		If Option24.Checked = True Then 
			MRFL = 1
		ElseIf Option25.Checked = True Then 
			MRFL = 2
		ElseIf Option26.Checked = True Then 
			MRFL = 3
		ElseIf Option27.Checked = True Then 
			MRFL = 4
		Else
			MRFL = 0
		End If
		
		' With a level chosen, each checked box stores that level and each unchecked box stores 0.
		' For example, MRFL = 2 with Check1_5 ticked gives SP(5) = 2.
		If MRFL > 0 Then
			If Check1_0.Checked = True Then 
				SP(0) = MRFL
			Else
				SP(0) = 0
			End If
			If Check1_1.Checked = True Then 
				SP(1) = MRFL
			Else
				SP(1) = 0
			End If
			If Check1_1.Checked = True Then 
				SP(1) = MRFL
			Else
				SP(1) = 0
			End If
			If Check1_2.Checked = True Then 
				SP(2) = MRFL
			Else
				SP(2) = 0
			End If
			If Check1_3.Checked = True Then 
				SP(3) = MRFL
			Else
				SP(3) = 0
			End If
			If Check1_4.Checked = True Then 
				SP(4) = MRFL
			Else
				SP(4) = 0
			End If
			If Check1_5.Checked = True Then 
				SP(5) = MRFL
			Else
				SP(5) = 0
			End If
			If Check1_6.Checked = True Then 
				SP(6) = MRFL
			Else
				SP(6) = 0
			End If
			If Check1_7.Checked = True Then 
				SP(7) = MRFL
			Else
				SP(7) = 0
			End If
			If Check1_8.Checked = True Then 
				SP(8) = MRFL
			Else
				SP(8) = 0
			End If
			If Check1_9.Checked = True Then 
				SP(9) = MRFL
			Else
				SP(9) = 0
			End If
			If Check1_10.Checked = True Then 
				SP(10) = MRFL
			Else
				SP(10) = 0
			End If
			If Check1_11.Checked = True Then 
				SP(11) = MRFL
			Else
				SP(11) = 0
			End If
			If Check1_11.Checked = True Then 
				SP(11) = MRFL
			Else
				SP(11) = 0
			End If
			If Check1_12.Checked = True Then 
				SP(12) = MRFL
			Else
				SP(12) = 0
			End If
			If Check1_13.Checked = True Then 
				SP(13) = MRFL
			Else
				SP(13) = 0
			End If
			If Check1_14.Checked = True Then 
				SP(14) = MRFL
			Else
				SP(14) = 0
			End If
			If Check1_15.Checked = True Then 
				SP(15) = MRFL
			Else
				SP(15) = 0
			End If
			If Check1_16.Checked = True Then 
				SP(16) = MRFL
			Else
				SP(16) = 0
			End If
			If Check1_17.Checked = True Then 
				SP(17) = MRFL
			Else
				SP(17) = 0
			End If
			If Check1_18.Checked = True Then 
				SP(18) = MRFL
			Else
				SP(18) = 0
			End If
			If Check1_19.Checked = True Then 
				SP(19) = MRFL
			Else
				SP(19) = 0
			End If
			If Check1_20.Checked = True Then 
				SP(20) = MRFL
			Else
				SP(20) = 0
			End If
			If Check1_21.Checked = True Then 
				SP(21) = MRFL
			Else
				SP(21) = 0
			End If
			If Check1_22.Checked = True Then 
				SP(22) = MRFL
			Else
				SP(22) = 0
			End If
			If Check2n.Checked = True Then 
				SP2N = MRFL
			Else
				SP2N = 0
			End If
			If Check3n.Checked = True Then 
				SP3N = MRFL
			Else
				SP3N = 0
			End If
			Res2 = False
		Else
			' With no level chosen, SP, SP2N and SP3N keep whatever values they held before, and
			' Res2 = True records that state.
			Res2 = True
		End If
		
		If Check4.Checked = True Then 
			Res1 = True
		Else
			Res1 = False
		End If
		
		' This flag is inverted: a checked Check7 gives TCF = False.
		If Check7.Checked = True Then 
			TCF = False
		Else
			TCF = True
		End If
		
		' SPTC is a bitmask with one bit per box, Check6_1 = 1 up to Check6_7 = 64. For example,
		' boxes 1, 3 and 7 give 1 + 4 + 64 = 69. The first assignment resets the value, so the
		' additions always start from 0 or 1.
		If Check6_1.Checked = True Then 
			SPTC = 1
		Else
			SPTC = 0
		End If
		If Check6_2.Checked = True Then SPTC = SPTC + 2
		If Check6_3.Checked = True Then SPTC = SPTC + 4
		If Check6_4.Checked = True Then SPTC = SPTC + 8
		If Check6_5.Checked = True Then SPTC = SPTC + 16
		If Check6_6.Checked = True Then SPTC = SPTC + 32
		If Check6_7.Checked = True Then SPTC = SPTC + 64
		
		' Level2Filtre is True when any of these boxes is checked. When none is checked, every flag
		' they control is cleared together.
		If Check2_1.Checked = True Or Check2_2.Checked = True Or Check2_3.Checked = True Or Check2_4.Checked = True Or Check2_5.Checked = True Or Check2_6.Checked = True Or Check2_7.Checked = True Or Check2_8.Checked = True Or Check2_9.Checked = True Or Check2_10.Checked = True Or Check2_11.Checked = True Or Check2_13.Checked = True Then
			Level2Filtre = True
			If Check2_1.Checked = True Then 
				B25 = True
			Else
				B25 = False
			End If
			If Check2_2.Checked = True Then 
				SRK = True
			Else
				SRK = False
			End If
			If Check2_3.Checked = True Then 
				OGS = True
			Else
				OGS = False
			End If
			If Check2_4.Checked = True Then 
				S2HB = True
			Else
				S2HB = False
			End If
			If Check2_5.Checked = True Then 
				SH = True
			Else
				SH = False
			End If
			If Check2_6.Checked = True Then 
				SHSF = True
			Else
				SHSF = False
			End If
			If Check2_7.Checked = True Then 
				SAAO = True
			Else
				SAAO = False
			End If
			If Check2_8.Checked = True Then 
				STAO = True
			Else
				STAO = False
			End If
			If Check2_9.Checked = True Then 
				ASZ = True
			Else
				ASZ = False
			End If
			If Check2_10.Checked = True Then 
				OGDF = True
			Else
				OGDF = False
			End If
			If Check2_11.Checked = True Then 
				DFEC2 = True
			Else
				DFEC2 = False
			End If
			If Check2_13.Checked = True Then 
				LND5 = True
			Else
				LND5 = False
			End If
		Else
			Level2Filtre = False
			B25 = False
			SRK = False
			OGS = False
			S2HB = False
			SH = False
			SHSF = False
			SAAO = False
			STAO = False
			ASZ = False
			OGDF = False
			DFEC2 = False
			SEA3B = False
			LND5 = False
		End If
		
		' This must stay after the Level2Filtre block. Check2_12 is not among the boxes that set
		' Level2Filtre, and the Else branch clears SEA3B, so this is what gives SEA3B its real value
		' in both cases.
		If Check2_12.Checked = True Then 
			SEA3B = True
		Else
			SEA3B = False
		End If
		
		' Res3, Res4 and Res5 use the same scheme: the four options map to 3, 2, 1 and 0, and -1
		' means none is selected.
		If Option6.Checked = True Then 
			Res3 = 3
		ElseIf Option7.Checked = True Then 
			Res3 = 2
		ElseIf Option8.Checked = True Then 
			Res3 = 1
		ElseIf Option9.Checked = True Then 
			Res3 = 0
		Else
			Res3 = - 1
		End If
		
		If Option14.Checked = True Then 
			Res4 = 3
		ElseIf Option15.Checked = True Then 
			Res4 = 2
		ElseIf Option16.Checked = True Then 
			Res4 = 1
		ElseIf Option17.Checked = True Then 
			Res4 = 0
		Else
			Res4 = - 1
		End If
		
		If Option19.Checked = True Then 
			Res5 = 3
		ElseIf Option20.Checked = True Then 
			Res5 = 2
		ElseIf Option21.Checked = True Then 
			Res5 = 1
		ElseIf Option22.Checked = True Then 
			Res5 = 0
		Else
			Res5 = - 1
		End If
		
		' Uses 0 for on and -1 for off, the reverse of the dg flags below.
		If Check6.Checked = True Then 
			SPMF = 0
		Else
			SPMF = - 1
		End If
		
		' The 35 Check5 boxes fill a 7-by-5 grid row by row: box n sets dg(n Mod 5)x(n \ 5). For
		' example, Check5_12 gives 12 Mod 5 = 2 and 12 \ 5 = 2, so it sets dg2x(2). A checked box
		' stores -1 and an unchecked one 0.
		If Check5_0.Checked = True Then 
			dg0x(0) = - 1
		Else
			dg0x(0) = 0
		End If
		If Check5_1.Checked = True Then 
			dg1x(0) = - 1
		Else
			dg1x(0) = 0
		End If
		If Check5_2.Checked = True Then 
			dg2x(0) = - 1
		Else
			dg2x(0) = 0
		End If
		If Check5_3.Checked = True Then 
			dg3x(0) = - 1
		Else
			dg3x(0) = 0
		End If
		If Check5_4.Checked = True Then 
			dg4x(0) = - 1
		Else
			dg4x(0) = 0
		End If
		
		If Check5_5.Checked = True Then 
			dg0x(1) = - 1
		Else
			dg0x(1) = 0
		End If
		If Check5_6.Checked = True Then 
			dg1x(1) = - 1
		Else
			dg1x(1) = 0
		End If
		If Check5_7.Checked = True Then 
			dg2x(1) = - 1
		Else
			dg2x(1) = 0
		End If
		If Check5_8.Checked = True Then 
			dg3x(1) = - 1
		Else
			dg3x(1) = 0
		End If
		If Check5_9.Checked = True Then 
			dg4x(1) = - 1
		Else
			dg4x(1) = 0
		End If
		
		If Check5_10.Checked = True Then 
			dg0x(2) = - 1
		Else
			dg0x(2) = 0
		End If
		If Check5_11.Checked = True Then 
			dg1x(2) = - 1
		Else
			dg1x(2) = 0
		End If
		If Check5_12.Checked = True Then 
			dg2x(2) = - 1
		Else
			dg2x(2) = 0
		End If
		If Check5_13.Checked = True Then 
			dg3x(2) = - 1
		Else
			dg3x(2) = 0
		End If
		If Check5_14.Checked = True Then 
			dg4x(2) = - 1
		Else
			dg4x(2) = 0
		End If
		
		If Check5_15.Checked = True Then 
			dg0x(3) = - 1
		Else
			dg0x(3) = 0
		End If
		If Check5_16.Checked = True Then 
			dg1x(3) = - 1
		Else
			dg1x(3) = 0
		End If
		If Check5_17.Checked = True Then 
			dg2x(3) = - 1
		Else
			dg2x(3) = 0
		End If
		If Check5_18.Checked = True Then 
			dg3x(3) = - 1
		Else
			dg3x(3) = 0
		End If
		If Check5_19.Checked = True Then 
			dg4x(3) = - 1
		Else
			dg4x(3) = 0
		End If
		
		If Check5_20.Checked = True Then 
			dg0x(4) = - 1
		Else
			dg0x(4) = 0
		End If
		If Check5_21.Checked = True Then 
			dg1x(4) = - 1
		Else
			dg1x(4) = 0
		End If
		If Check5_22.Checked = True Then 
			dg2x(4) = - 1
		Else
			dg2x(4) = 0
		End If
		If Check5_23.Checked = True Then 
			dg3x(4) = - 1
		Else
			dg3x(4) = 0
		End If
		If Check5_24.Checked = True Then 
			dg4x(4) = - 1
		Else
			dg4x(4) = 0
		End If
		
		If Check5_25.Checked = True Then 
			dg0x(5) = - 1
		Else
			dg0x(5) = 0
		End If
		If Check5_26.Checked = True Then 
			dg1x(5) = - 1
		Else
			dg1x(5) = 0
		End If
		If Check5_27.Checked = True Then 
			dg2x(5) = - 1
		Else
			dg2x(5) = 0
		End If
		If Check5_28.Checked = True Then 
			dg3x(5) = - 1
		Else
			dg3x(5) = 0
		End If
		If Check5_29.Checked = True Then 
			dg4x(5) = - 1
		Else
			dg4x(5) = 0
		End If
		
		If Check5_30.Checked = True Then 
			dg0x(6) = - 1
		Else
			dg0x(6) = 0
		End If
		If Check5_31.Checked = True Then 
			dg1x(6) = - 1
		Else
			dg1x(6) = 0
		End If
		If Check5_32.Checked = True Then 
			dg2x(6) = - 1
		Else
			dg2x(6) = 0
		End If
		If Check5_33.Checked = True Then 
			dg3x(6) = - 1
		Else
			dg3x(6) = 0
		End If
		If Check5_34.Checked = True Then 
			dg4x(6) = - 1
		Else
			dg4x(6) = 0
		End If
		
		' A checked Check3 gives sum(0) = 0 and leaves sum(1) and sum(2) untouched. Otherwise
		' sum(0) = -1 and both texts are parsed.
		If Check3.Checked = True Then 
			sum(0) = 0
		Else
			sum(0) = - 1
			' Val reads a leading number and ignores what follows, so "120abc" gives 120 and blank
			' text gives 0. CShort throws an OverflowException outside -32768 to 32767.
			sum(1) = CShort(Val(Text1.Text))
			sum(2) = CShort(Val(Text2.Text))
		End If
		
		' Only Option12 is inspected, so any other choice in its group leaves FDG False.
		If Option12.Checked = True Then
			FDG = True
		Else
			FDG = False
		End If
		
	End Sub
End Class
