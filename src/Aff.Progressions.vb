' Builds a secondary progression chart for the year apr by treating each year of life as one day
' after the birth date, then asking Swiss Ephemeris for body and house positions on that day.
' Positions are rounded to whole minutes and kept both as decimal degrees in pospla and posmai and
' as degree-sign-minute strings in recap2 and recap3. A second run one day later marks bodies that
' move backwards with "r". Each string is then looked up in a degree interpretation file and shown
' in TextBox1. Shared form fields carry the birth data, the place and the results between these
' steps.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Aff
	Inherits System.Windows.Forms.Form

	Private Sub mnuProg_Click()

		mnuNatal_Click()

		TextProg.Text = ""

		' Date prog = date natal + secondaire (jour par jour)
		Dim dp As Object
		' Years since birth become days after birth: with apr 35 above iyear, dp is 35 and the
		' progressed date falls 35 days after the birth date.
		dp = apr - iyear
		dp1 = DateSerial(apr, imonth, iday)
		anprog = CDate(Str(iday) & "/" & Str(imonth) & "/" & Str(iyear))
		Dim dateprog As String
		Dim anprg, moisprog, jprog As Short
		dateprog = DateAdd(DateInterval.Day, dp, CDate(anprog))
		dateprogplus = DateAdd(DateInterval.Day, 1, CDate(dateprog))
		' The date string is read by character position as dd/mm/yyyy, so the conversion must give
		' that layout with a two-digit day and month.
		jprog = Val(VB.Left(dateprog, 2))
		moisprog = Val(Mid(dateprog, 4, 2))
		anprg = Val(VB.Right(dateprog, 4))
		Label28.Text = "Progressions Secondaires : " & dp & " ans"
		Label28.Visible = True

		' Positions des planetes et maisons de la prog = date natal + secondaires
		Dim Xa(6), xh(13), xhsc(10) As Double
		Dim i, j, ipl, index, hh, mm, seco As Object
		Dim jd_ut, isign, iheure, iflag, cle, findIt, degre, ligne As Object
		Dim serr, signe As String

		'********* secondaires *********
		iheure = 0

		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		jd_ut = tjd_ut
		tjd_ut = jd_ut - swe_deltat(jd_ut)
		i = 0
		'maisons et planetes
		For ipl = 0 To 13
			iflag = 258
			serr = New String(vbNullChar, 255)

			'*** calcul pour les planetes radicales***
			swe_calc(jd_ut, ipl, iflag, Xa(0), serr)

			' Bodies 10 and 12 are skipped, so the 14 bodies fill slots 1 to 12.
			If ipl = 10 Or ipl = 12 Then
			Else
				i = i + 1
				' Outdeg3 text is read by position: degrees in characters 1 to 3, minutes in 5 to
				' 6 and seconds in 8 to 9. Seconds over 30 round the minute up, which carries into
				' degrees and wraps at 360, so 359°59'45" becomes 0°00'.
				hh = Val(VB.Left(Outdeg3(Xa(0)), 3))
				mm = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				seco = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				If seco > 30 Then mm = mm + 1
				If mm >= 60 Then
					hh = hh + 1
					mm = mm - 60
				End If
				If hh >= 360 Then hh = hh - 360

				' The sign number counts whole 30° bands from 1, so 75°20' leaves hh at 15 and
				' index at 3.
				index = 1
				pospla(i, 2) = hh + (mm / 60)
				While hh >= 30
					hh = hh - 30
					index = index + 1
				End While
				' Later code reads this string as a two-digit degree, the sign text in characters
				' 3 to 5, and the minutes in the last two characters.
				recap2(i) = VB6.Format(hh, "00") & sign(index) & VB6.Format(mm, "00")
			End If
		Next ipl

		'********* transits *********

		iheure = ihour + imin / 60.0
		' House cusps use the birth hour and minute on the progressed date at latactu and lonactu,
		' and xh(1) to xh(12) receive the twelve cusps.
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		jd_ut = tjd_ut
		tjd_ut = jd_ut - swe_deltat(jd_ut)
		swe_houses_ex(tjd_ut, iflag, latactu, lonactu, 80, xh(0), xhsc(0))


		For i = 1 To 12
			hh = Val(VB.Left(Outdeg3(xh(i)), 3))
			mm = Val(Mid(Outdeg3(xh(i)), 5, 2))
			seco = Val(Mid(Outdeg3(xh(i)), 8, 2))
			If seco > 30 Then mm = mm + 1
			If mm >= 60 Then
				hh = hh + 1
				mm = mm - 60
			End If
			If hh >= 360 Then hh = hh - 360

			index = 1
			posmai(i, 2) = hh + (mm / 60)

			While hh >= 30
				hh = hh - 30
				index = index + 1
			End While
			'i = maisons transit
			recap3(i) = VB6.Format(hh, "00") & sign(index) & VB6.Format(mm, "00")
		Next i

		'********* solaire *********

		jprog = Val(VB.Left(dateprogplus, 2))
		' These fields now hold the day after the progressed date, and they keep those values for
		' the ephemeris sections further down.
		moisprog = Val(Mid(dateprogplus, 4, 2))
		anprg = Val(VB.Right(dateprogplus, 4))
		iheure = 0.0
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		jd_ut = tjd_ut
		tjd_ut = jd_ut - swe_deltat(jd_ut)
		i = 0
		For ipl = 0 To 13

			iflag = 258
			serr = New String(vbNullChar, 255)

			'*** calcul pour les planetes radicales***
			swe_calc(jd_ut, ipl, iflag, Xa(0), serr)

			If ipl = 10 Or ipl = 12 Then
			Else
				i = i + 1
				hh = Val(VB.Left(Outdeg3(Xa(0)), 3))
				mm = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				seco = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				If seco > 30 Then mm = mm + 1
				If mm >= 60 Then
					hh = hh + 1
					mm = mm - 60
				End If
				If hh >= 360 Then hh = hh - 360

				index = 1
				While hh >= 30
					hh = hh - 30
					index = index + 1
				End While
				' Each body is compared with its position one day later to mark it "r" when it
				' moves backwards. The second body (i = 2) is never tested or marked.
				If i = 2 Then
				Else
					' A sign change is tested first: 25° or more now, against 5° or less the day
					' before in the next sign. The first sign counts as 13, so a step back from
					' the first sign to the twelfth also matches.
					If hh >= 25 And Val(VB.Left(recap2(i), 2)) <= 5 Then
						signe = Mid(recap2(i), 3, 3)
						findIt = 0
						For j = 1 To 12
							If sign(j) = signe Then findIt = j
						Next
						If findIt = 1 Then findIt = 13
						If findIt - 1 = index Then
							recap2(i) = recap2(i) & "r"
							' Moving on to the next body here keeps a marked string from getting a
							' second r.
							Continue For
						End If
					End If
					If hh <= 25 And Val(VB.Left(recap2(i), 2)) >= 5 Then
						signe = Mid(recap2(i), 3, 3)
						findIt = 0
						For j = 1 To 12
							If sign(j) = signe Then findIt = j
						Next
						If findIt = 1 Then findIt = 13
						If findIt - 1 = index Then
							recap2(i) = recap2(i) & "r"
							Continue For
						End If
					End If


					' Within the same degree, fewer minutes mean backwards motion; otherwise a
					' lower degree in the same sign does.
					If mm < Val(VB.Right(recap2(i), 2)) And hh = Val(VB.Left(recap2(i), 2)) Then
						recap2(i) = recap2(i) & "r"
					Else

						If hh < Val(VB.Left(recap2(i), 2)) Then
							signe = Mid(recap2(i), 3, 3)
							findIt = 0
							For j = 1 To 12
								If sign(j) = signe Then findIt = j
							Next
							If findIt = index Then
								recap2(i) = recap2(i) & "r"
							End If
						End If

					End If
				End If
			End If
		Next ipl
		RecapitulationTran()
		TextBox1.Text = ""
		For i = 1 To 12

			' A trailing r does not disturb this read. The key is the degree without a leading
			' zero, a hyphen and the sign number, so 07 in the third sign gives 7-3.
			degre = VB.Left(recap2(i), 2)
			If VB.Left(degre, 1) = "0" Then degre = VB.Right(degre, 1)
			signe = Mid(recap2(i), 3, 3)
			For j = 1 To 12
				If signe = sign(j) Then
					isign = j
				End If
			Next j
			cle = degre & "-" & Trim(Str(isign))
			' The file is reopened and scanned from the top for each entry. The line after the
			' matching key is the text, and a key that is not found adds nothing.
			FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
			Do Until EOF(2)
				ligne = LineInput(2)
				If ligne = cle Then
					ligne = LineInput(2)
					TextBox1.Text = TextBox1.Text & Str(i) & " " & degre & "." & signe & " = " & ligne & Chr(13) & Chr(10)
					Exit Do
				End If
			Loop
			FileClose(2)
		Next i
		TextBox1.Text = TextBox1.Text & "Maisons" & Chr(13) & Chr(10)
		For i = 1 To 12
			degre = VB.Left(recap3(i), 2)
			If VB.Left(degre, 1) = "0" Then degre = VB.Right(degre, 1)
			signe = Mid(recap3(i), 3, 3)
			For j = 1 To 12
				If signe = sign(j) Then
					isign = j
				End If
			Next j
			cle = degre & "-" & Trim(Str(isign))
			FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
			Do Until EOF(2)
				ligne = LineInput(2)
				If ligne = cle Then
					ligne = LineInput(2)
					TextBox1.Text = TextBox1.Text & Str(i) & " " & degre & "." & signe & "=" & ligne & Chr(13) & Chr(10)
					Exit Do
				End If
			Loop
			FileClose(2)
		Next i
		dessincarteprog()

		'***** positions des planetes de l'éphémeride oa date- reprehension *********
		iheure = 0
		' jprog, moisprog and anprg still hold the day after the progressed date, so column 3 of
		' pospla is filled for that day.
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		jd_ut = tjd_ut
		tjd_ut = jd_ut - swe_deltat(jd_ut)
		i = 0
		'maisons et planetes
		For ipl = 0 To 13
			iflag = 258
			serr = New String(vbNullChar, 255)

			'*** calcul pour les planetes radicales***
			swe_calc(jd_ut, ipl, iflag, Xa(0), serr)

			If ipl = 10 Or ipl = 12 Then
			Else
				i = i + 1

				hh = Val(VB.Left(Outdeg3(Xa(0)), 3))
				mm = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				seco = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				If seco > 30 Then mm = mm + 1
				If mm >= 60 Then
					hh = hh + 1
					mm = mm - 60
				End If
				If hh >= 360 Then hh = hh - 360

				pospla(i, 3) = hh + (mm / 60)
			End If
		Next ipl

		'***** positions des maisons de l'éphémeride oa date- reprehension *********
		iheure = ihour + imin / 60.0
		' Column 3 of posmai uses the same day at the birth hour and minute.
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		jd_ut = tjd_ut
		tjd_ut = jd_ut - swe_deltat(jd_ut)
		swe_houses_ex(tjd_ut, iflag, latactu, lonactu, 80, xh(0), xhsc(0))

		'maisons
		For i = 1 To 12
			hh = Val(VB.Left(Outdeg3(xh(i)), 3))
			mm = Val(Mid(Outdeg3(xh(i)), 5, 2))
			seco = Val(Mid(Outdeg3(xh(i)), 8, 2))
			If seco > 30 Then mm = mm + 1
			If mm >= 60 Then
				hh = hh + 1
				mm = mm - 60
			End If
			If hh >= 360 Then hh = hh - 360

			posmai(i, 3) = hh + (mm / 60)
		Next i

		' This runs after columns 2 and 3 of both pospla and posmai are filled.
		recherchedatesprog()
	End Sub

End Class
