Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Aff
	Inherits System.Windows.Forms.Form

	Sub retrograde()
		Dim DtB As String
		DtB = Str(iday) & "/" & Str(imonth) & "/" & Str(iyear)
		' The day, month and year are read back from fixed positions, which assumes the short date
		' text is two-digit day, two-digit month and four-digit year.
		DtB = CStr(DateAdd(DateInterval.Day, 1, CDate(DtB)))
		iday = Val(VB.Left(DtB, 2))
		imonth = Val(Mid(DtB, 4, 2))
		iyear = Val(VB.Right(DtB, 4))
		Dim x12(6) As Double
		Dim buf As New VB6.FixedLengthString(16)
		Dim t_o As Byte
		t_o = Asc("g")
		Dim x1(13) As Double
		Dim x2(10) As Double
		Dim p2 As String
		Dim serr As String
		Dim p2L
		Dim jhe
		Dim jheL
		Dim jfr
		Dim jfrL
		Dim zut
		zut = ihour + imin / 60
		jfrL = VB.Len(buf.Value)
		Dim t_oL12
		' normal:
		tjd_ut = swe_julday(iyear, imonth, iday, CDbl(zut), SE_GREG_CAL)
		jheL = swe_date_conversion(iyear, imonth, iday, CDbl(zut), t_o, tjd_ut)
		If jheL <> 0 Then
			MsgBox("Illegal Date", MsgBoxStyle.OkOnly, Nothing)
			Exit Sub
		End If
		jfr = tjd_ut
		tjd_ut = tjd_ut - swe_deltat(CDbl(jfr))
		p2L = tjd_ut - 2415018.5
		If p2L < 0 Then
			p2L = p2L
		End If
		Dim zjul As String
		If tjd_ut = jfr Then
			zjul = ""
		Else
			zjul = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		Dim p
		Dim itr
		itr = 0
		Dim drob
		Dim iint
		Dim secs
		Dim wb As String
		Dim findIt
		Dim er
		For p = 0 To 13
			t_oL12 = 258
			serr = New String(vbNullChar, 255)
			p2 = New String(vbNullChar, 20)
			jhe = swe_calc(CDbl(jfr), p, t_oL12, x12(0), serr)
			serr = set_strlen(serr)
			swe_get_planet_name(p, p2)
			p2 = set_strlen(p2)
			p2 = VB.Left(p2, 10)
			' Bodies 10 and 12 are skipped without advancing itr, so recap entries are numbered by
			' the bodies kept.
			If p = 10 Or p = 12 Then GoTo nextp
			itr = itr + 1
			drob = Val(VB.Left(Outdeg3(x12(0)), 3))
			iint = Val(Mid(Outdeg3(x12(0)), 5, 2))
			secs = Val(Mid(Outdeg3(x12(0)), 8, 2))
			' Rounding to the nearest minute can carry into the degree, e.g. 29°59'45" becomes
			' 30°00', which is sign 2 at 0°.
			If secs > 30 Then iint = iint + 1
			If iint >= 60 Then
				drob = drob + 1
				iint = iint - 60
			End If
			If drob >= 360 Then drob = drob - 360
			Dim qu
			qu = 1
			' Example: 95° gives qu 4 and drob 5.
			Do While drob >= 30
				drob = drob - 30
				qu = qu + 1
			Loop
			If itr = 2 Then
			Else
				' recap holds the degree in its first two characters, the sign in characters 3 to
				' 5 and the minutes in its last two. Sign 1 counts as 13, so stepping back from
				' sign 1 into sign 12 still matches.
				If drob >= 25 And Val(VB.Left(recap(itr), 2)) <= 5 Then
					wb = Mid(recap(itr), 3, 3)
					findIt = 0
					For er = 1 To 12
						If sign(er) = wb Then findIt = er
					Next
					If findIt = 1 Then findIt = 13
					If findIt - 1 = qu Then
						recap(itr) = recap(itr) & "r"
						GoTo nextp
					End If
				End If
				If drob <= 25 And Val(VB.Left(recap(itr), 2)) >= 5 Then
					wb = Mid(recap(itr), 3, 3)
					findIt = 0
					For er = 1 To 12
						If sign(er) = wb Then findIt = er
					Next
					If findIt = 1 Then findIt = 13
					If findIt - 1 = qu Then
						recap(itr) = recap(itr) & "r"
						GoTo nextp
					End If
				End If
				If iint < Val(VB.Right(recap(itr), 2)) And drob = Val(VB.Left(recap(itr), 2)) Then
					recap(itr) = recap(itr) & "r"
				ElseIf drob < Val(VB.Left(recap(itr), 2)) Then
					wb = Mid(recap(itr), 3, 3)
					findIt = 0
					For er = 1 To 12
						If sign(er) = wb Then findIt = er
					Next
					If findIt = qu Then
						recap(itr) = recap(itr) & "r"
					End If
				End If
			End If
nextp: 
		Next p
		DtB = Str(iday) & "/" & Str(imonth) & "/" & Str(iyear)
		DtB = CStr(DateAdd(DateInterval.Day, -1, CDate(DtB)))
		iday = Val(VB.Left(DtB, 2))
		imonth = Val(Mid(DtB, 4, 2))
		iyear = Val(VB.Right(DtB, 4))
	End Sub

	''' <summary>
	''' Appends "r" to each R.S. planet in recap2 that moves backwards, by the rules of retrograde,
	''' comparing with the positions at 0h on the day after the R.S. date (affdate).
	''' </summary>
	Sub retrogradeRs()
		Dim DtB As String
		DtB = CStr(DateAdd(DateInterval.Day, 1, CDate(affdate)))
		Dim x12(6) As Double
		Dim serr As String
		Dim p, itr, nxt, drob, iint, qu, findIt, prev, deg
		tjd_ut = swe_julday(Val(VB.Right(DtB, 4)), Val(Mid(DtB, 4, 2)), Val(VB.Left(DtB, 2)), 0, SE_GREG_CAL)
		itr = 0
		For p = 0 To 13
			If p = 10 Or p = 12 Then Continue For
			itr = itr + 1
			If itr = 2 Then Continue For
			serr = New String(vbNullChar, 255)
			swe_calc(tjd_ut, p, 258, x12(0), serr)
			' The next day's position, rounded as recap2 is: degree in the sign, sign qu, minutes.
			nxt = recapdeg(x12(0))
			drob = Val(VB.Left(nxt, 2))
			iint = Val(Mid(nxt, 6, 2))
			qu = Array.IndexOf(sign, Mid(nxt, 3, 3))
			findIt = Array.IndexOf(sign, Mid(recap2(itr), 3, 3))
			' The sign before sign 1 is sign 12.
			prev = IIf(findIt = 1, 12, findIt - 1)
			deg = Val(VB.Left(recap2(itr), 2))
			If (drob >= 25 And deg <= 5 Or drob <= 25 And deg >= 5) And prev = qu Or iint < Val(VB.Right(recap2(itr), 2)) And drob = deg Or drob < deg And findIt = qu Then
				recap2(itr) = recap2(itr) & "r"
			End If
		Next p
	End Sub

End Class
