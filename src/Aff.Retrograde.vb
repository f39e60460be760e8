' Marks planets as moving backwards by comparing each stored position with where the planet stands
' one day later, appending "r" to its entry in recap or recap2. retrograde shifts the shared
' iday/imonth/iyear fields forward a day, then shifts them back. retrogradeRs works from affdate
' instead. Both skip bodies 10 and 12, so itr counts only the kept bodies, and entry 2 is never
' marked.
Imports System.Math
Imports VB = Microsoft.VisualBasic

Partial Friend Class Aff
	Inherits System.Windows.Forms.Form

	Sub retrograde()
		Dim DtB As String
		DtB = Str(iday) & "/" & Str(imonth) & "/" & Str(iyear)
		' Moves the date one day ahead. The fields are parsed back by position, so the date text
		' must come out as dd/mm/yyyy.
		DtB = CStr(DateAdd(DateInterval.Day, 1, CDate(DtB)))
		iday = Val(VB.Left(DtB, 2))
		imonth = Val(Mid(DtB, 4, 2))
		iyear = Val(VB.Right(DtB, 4))
		Dim xx(6) As Double
		Dim gcal As Byte
		gcal = Asc("g")
		Dim serr As String
		Dim illegal
		Dim jd_ut
		Dim tim
		tim = ihour + imin / 60
		Dim iflag
		' normal:
		tjd_ut = swe_julday(iyear, imonth, iday, tim, SE_GREG_CAL)
		illegal = swe_date_conversion(iyear, imonth, iday, tim, gcal, tjd_ut)
		' A nonzero result means the date was rejected, and the procedure stops before marking
		' anything.
		If illegal <> 0 Then
			MsgBox("Illegal Date", MsgBoxStyle.OkOnly, Nothing)
			Exit Sub
		End If
		jd_ut = tjd_ut
		tjd_ut = tjd_ut - swe_deltat(jd_ut)
		Dim p
		Dim itr
		itr = 0
		Dim hh
		Dim mm
		Dim seco
		Dim signe As String
		Dim findIt
		Dim j
		For p = 0 To 13
			iflag = 258
			serr = New String(vbNullChar, 255)
			swe_calc(jd_ut, p, iflag, xx(0), serr)
			If p = 10 Or p = 12 Then GoTo nextp
			itr = itr + 1
			hh = Val(VB.Left(Outdeg3(xx(0)), 3))
			mm = Val(Mid(Outdeg3(xx(0)), 5, 2))
			seco = Val(Mid(Outdeg3(xx(0)), 8, 2))
			' Rounds to whole minutes, carrying into the degree. For example, 12°59'45" becomes
			' 13°00'.
			If seco > 30 Then mm = mm + 1
			If mm >= 60 Then
				hh = hh + 1
				mm = mm - 60
			End If
			If hh >= 360 Then hh = hh - 360
			Dim index
			index = 1
			' Example: 95° gives index 4 and hh 5.
			Do While hh >= 30
				hh = hh - 30
				index = index + 1
			Loop
			If itr = 2 Then
			Else
				' Backward crossing of a sign boundary: the planet is now at 25° or more, it was
				' recorded at 5° or less, and it now sits in the sign before the recorded one.
				' Sign 1 becomes 13 so that its predecessor is 12.
				If hh >= 25 And Val(VB.Left(recap(itr), 2)) <= 5 Then
					signe = Mid(recap(itr), 3, 3)
					findIt = 0
					For j = 1 To 12
						If sign(j) = signe Then findIt = j
					Next
					If findIt = 1 Then findIt = 13
					If findIt - 1 = index Then
						recap(itr) = recap(itr) & "r"
						GoTo nextp
					End If
				End If
				If hh <= 25 And Val(VB.Left(recap(itr), 2)) >= 5 Then
					signe = Mid(recap(itr), 3, 3)
					findIt = 0
					For j = 1 To 12
						If sign(j) = signe Then findIt = j
					Next
					If findIt = 1 Then findIt = 13
					If findIt - 1 = index Then
						recap(itr) = recap(itr) & "r"
						GoTo nextp
					End If
				End If
				' Same degree with fewer minutes, or a lower degree in the recorded sign, also
				' counts as backward motion.
				If mm < Val(VB.Right(recap(itr), 2)) And hh = Val(VB.Left(recap(itr), 2)) Then
					recap(itr) = recap(itr) & "r"
				ElseIf hh < Val(VB.Left(recap(itr), 2)) Then
					signe = Mid(recap(itr), 3, 3)
					findIt = 0
					For j = 1 To 12
						If sign(j) = signe Then findIt = j
					Next
					If findIt = index Then
						recap(itr) = recap(itr) & "r"
					End If
				End If
			End If
nextp: 
		Next p
		' Undoes the one-day shift so the shared fields hold the chart date again.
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
		Dim xx(6) As Double
		Dim serr As String
		Dim p, itr, nxt, hh, mm, index, findIt, prev, deg
		tjd_ut = swe_julday(Val(VB.Right(DtB, 4)), Val(Mid(DtB, 4, 2)), Val(VB.Left(DtB, 2)), 0, SE_GREG_CAL)
		itr = 0
		For p = 0 To 13
			If p = 10 Or p = 12 Then Continue For
			itr = itr + 1
			If itr = 2 Then Continue For
			serr = New String(vbNullChar, 255)
			swe_calc(tjd_ut, p, 258, xx(0), serr)
			' The next day's position, rounded as recap2 is: degree in the sign, sign index, minutes.
			nxt = recapdeg(xx(0))
			hh = Val(VB.Left(nxt, 2))
			mm = Val(Mid(nxt, 6, 2))
			index = Array.IndexOf(sign, Mid(nxt, 3, 3))
			findIt = Array.IndexOf(sign, Mid(recap2(itr), 3, 3))
			' The sign before sign 1 is sign 12.
			prev = IIf(findIt = 1, 12, findIt - 1)
			deg = Val(VB.Left(recap2(itr), 2))
			' And binds tighter than Or, so any one group marks the planet: a backward sign
			' crossing, the same degree with fewer minutes, or a lower degree in the same sign.
			If (hh >= 25 And deg <= 5 Or hh <= 25 And deg >= 5) And prev = index Or mm < Val(VB.Right(recap2(itr), 2)) And hh = deg Or hh < deg And findIt = index Then
				recap2(itr) = recap2(itr) & "r"
			End If
		Next p
	End Sub

End Class
