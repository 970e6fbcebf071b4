''' <summary>
''' Holds program-wide constants, record layouts and shared global arrays, plus two numeric helpers
''' for drawing lottery balls. The key constants are Windows virtual-key codes for the cursor,
''' paging, function and Escape keys. GetRandomSelectedBalls reads and fills the shared Bag and
''' Banko arrays declared at the end, where element 0 of each holds the count of entries stored from
''' index 1. CombinationCount returns n choose r for sizing combination sets.
''' </summary>
Module Main

	'***************************
	'*  G L O B A L   C O N S T *
	'***************************

	'**********************************************
	'* CURSOR MOVEMENT AND FUNCTION KEYS IDENTITY *
	'**********************************************

	Public Const KEY_UP As Short = &H26S
	Public Const KEY_DOWN As Short = &H28S
	Public Const KEY_PRIOR As Short = &H21S
	Public Const KEY_NEXT As Short = &H22S
	Public Const KEY_HOME As Short = &H24S
	Public Const KEY_END As Short = &H23S
	Public Const KEY_F1 As Short = &H70S
	Public Const KEY_F2 As Short = &H71S
	Public Const KEY_F3 As Short = &H72S
	Public Const KEY_F4 As Short = &H73S
	Public Const KEY_F5 As Short = &H74S
	Public Const KEY_F6 As Short = &H75S
	Public Const KEY_F7 As Short = &H76S
	Public Const KEY_F8 As Short = &H77S
	Public Const KEY_F9 As Short = &H78S
	Public Const KEY_F10 As Short = &H79S
	Public Const KEY_F11 As Short = &H7AS
	Public Const KEY_F12 As Short = &H7BS
	Public Const KEY_ESCAPE As Short = &H1BS


	'**************************************************
	'* S T R U C T U R E   D E F I N I T I O N        *
	'**************************************************

	' LOTO KOLONU
	Structure LotoKolonu

		Dim Referans As Integer
		Dim Sayi1, Sayi2, Sayi3, Sayi4, Sayi5, Sayi6 As Short

	End Structure
	Public Kolon As LotoKolonu

	Structure Combination_Structure

		Dim Reference As Integer
		<VBFixedArray(6)> Dim Number() As Short
		''' <summary>
		''' ReDim Number(6) gives seven elements, indices 0 through 6, so numbers can be stored from
		''' index 1.
		''' </summary>
		Sub Initialize()
			ReDim Number(6)
		End Sub
	End Structure

	' MSLOTTO GROUP DATA
	Structure MSLOTTO_GROUPDATA

		Dim Enabled As Boolean
		''' <summary>
		''' The MarshalAs sizes keep GroupName at 40 and ProgramName at 24 characters, so the
		''' structure has a fixed layout when read or written as a record.
		''' </summary>
		<VBFixedString(40), _
		System.Runtime.InteropServices.MarshalAs( _
			System.Runtime.InteropServices.UnmanagedType.ByValArray, _
			SizeConst:=40)> Dim GroupName() As Char
		<VBFixedArray(10)> Dim BallCount() As Boolean
		<VBFixedArray(80)> Dim BallNumber() As Boolean
		<VBFixedString(24), _
		System.Runtime.InteropServices.MarshalAs( _
			System.Runtime.InteropServices.UnmanagedType.ByValArray, _
						SizeConst:=24)> Dim ProgramName() As Char
		Dim VersionMajor As Short
		Dim VersionMinor As Short
		Dim Reserved As Short

		''' <summary>
		''' The upper bounds give 11 BallCount and 81 BallNumber flags, which lets ball number 80 be
		''' used as an index directly.
		''' </summary>
		Sub Initialize()
			ReDim BallCount(10)
			ReDim BallNumber(80)
		End Sub
	End Structure
	Public Group As MSLOTTO_GROUPDATA


	Function GetRandomSelectedBalls(ByRef BallCell As Short) As Short

		Dim BallSuitable As Boolean
		Dim NextBall, temp As Short
		Dim X As Short

		' The bag is only filled while Bag(0) is zero, and nothing here removes a drawn ball from
		' it.
		If Bag(0) = 0 Then
			If Banko(0) > 0 Then
				' A cell covered by a fixed ball returns that ball without filling the bag.
				If Banko(0) >= BallCell Then
					GetRandomSelectedBalls = (Banko(BallCell))
					Exit Function
				Else
					' Fills the bag with every number from 1 to 49 not in Banko, so with Banko(0)
					' = 2 holding 7 and 12 the bag gets 47 numbers.
					For NextBall = 0 To 48
						BallSuitable = True
						For X = 1 To Banko(0)
							If Banko(X) = NextBall + 1 Then
								BallSuitable = False
								Exit For
							End If
						Next
						If BallSuitable = True Then
							Bag(0) += 1
							Bag(Bag(0)) = NextBall + 1
						End If
					Next
				End If
			Else
				For NextBall = 0 To 48
					Bag(0) += 1
					Bag(Bag(0)) = NextBall + 1
				Next
			End If
		End If

		If Banko(0) < BallCell Then
			' Rnd is in [0, 1), so with 47 entries Int(47 * Rnd()) + 1 is always an index from 1
			' to 47.
			temp = CType(Int(Bag(0) * Rnd()) + 1, Short)
			GetRandomSelectedBalls = Bag(temp)
		Else
			GetRandomSelectedBalls = Banko(BallCell)
		End If

	End Function

	Function CombinationCount(ByRef n As Short, ByRef r As Short) As Integer

		Dim NFaktoriyel, NRFaktoriyel As Double
		Dim RFaktoriyel As Short
		Dim J As Short

		' The shortest combination
		If n < CType(1, Short) Or r < CType(1, Short) Then
			CombinationCount = 0
			Exit Function
		End If

		' The shorter combination
		If r > n Then
			CombinationCount = 0
			Exit Function
		End If

		' All possible combination
		If r = n Then
			CombinationCount = 1
			Exit Function
		End If

		' The factorials of n and n - r are Doubles, so n = 49 does not overflow. For example, 49,
		' 6 gives 49! / (43! * 6!) = 13983816.
		NFaktoriyel = 1
		For J = CType(1, Short) To n
			NFaktoriyel = NFaktoriyel * J
		Next J

		NRFaktoriyel = 1
		For J = CType(1, Short) To n - r
			NRFaktoriyel = NRFaktoriyel * J
		Next J

		' RFaktoriyel is a Short, so r! fits only for r up to 7 (7! = 5040, 8! = 40320).
		RFaktoriyel = 1
		For J = CType(1, Short) To r
			RFaktoriyel = RFaktoriyel * J
		Next J

		CombinationCount = CType(NFaktoriyel / (NRFaktoriyel * RFaktoriyel), Integer)

	End Function


	'*********************************************
	'* G L O B A L   M A I N   V A R I A B L E S *
	'*********************************************

	' Variable Declarations
	Public FDG As Boolean
	Public FDGUL As Short
	Public Res1, Res2 As Boolean
	Public Res3, Res4, Res5 As Short
	Public ResFileNo As Short
	Public DISTRICK As Integer
	Public GMAX(4), GMIN(4), GCURR(4) As Short
	Public GTOTAL(4) As Integer
	Public GAVG(4) As Single
	Public DCF(10) As Boolean
	Public Rep, MRFL As Short
	Public DosyaNo As Short
	Public n, r As Short
	Public SP(22), dg4x(7), dg3x(7), dg2x(7), dg1x(7), dg0x(7) As Short
	Public S2H(12), sum(3) As Short
	Public MinRep1, MinRep2 As Short
	Public Level2Filtre, B25, SRK, OGS, S2HB, SH As Boolean
	Public SP2N, SP3N As Short
	Public SHSF, SAAO, STAO, ASZ As Boolean
	Public OGDF, DFEC2, SEA3B As Boolean
	''' <summary>
	''' Holds 32768 elements, indices 0 through 32767.
	''' </summary>
	Public EVALDIST(32767) As Short
	Public SPMF, SPTC, OKLDosyaNo As Short
	Public TCF, LND5 As Boolean
	Public SUMMAX, SUMMIN, SUMCURR, SUMCOUNT As Short
	Public SUMTOTAL As Integer
	Public SUMAVG As Single
	Public ECL, KLTDY As Boolean
	Public RTYPE As Short
	''' <summary>
	''' Element 0 of Bag and Banko is the count of used entries, so Bag has room for all 49 balls at
	''' indices 1 to 49.
	''' </summary>
	Public Bag(49), Banko(5), Numara(6) As Short
	Public tor(49), dual(49, 49) As Short
	Public Baslama, Bitis As Integer

End Module
