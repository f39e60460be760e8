Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class Aff
	Inherits System.Windows.Forms.Form

	Private Sub mnuProg_Click()

		mnuNatal_Click()

		TextProg.Text = ""

		' Date prog = date natal + secondaire (jour par jour)
		Dim dp As Object
		' There is one day of motion for each year of life. For example, birth in 1980 and apr =
		' 2020 give dp = 40, so the progressed date is the birth date plus 40 days.
		dp = apr - iyear
		dp1 = DateSerial(apr, imonth, iday)
		anprog = CDate(Str(iday) & "/" & Str(imonth) & "/" & Str(iyear))
		Dim dateprog As String
		Dim anprg, moisprog, jprog As Short
		dateprog = DateAdd(DateInterval.Day, dp, CDate(anprog))
		dateprogplus = DateAdd(DateInterval.Day, 1, CDate(dateprog))
		jprog = Val(VB.Left(dateprog, 2))
		moisprog = Val(Mid(dateprog, 4, 2))
		anprg = Val(VB.Right(dateprog, 4))
		Label28.Text = "Progressions Secondaires : " & dp & " ans"
		Label28.Visible = True

		' Positions des planetes et maisons de la prog = date natal + secondaires
		Dim Xa(6), xh(13), xhsc(10) As Double
		Dim i, j, rc, imaisonplanete1, hind, idp1, idp2, dm2 As Object
		Dim hrind, jdm, imois, iheure, tjd1900, iflag, st1, idm1, idm2 As Object
		Dim serr, star2, st As String
		Dim ihsy As Byte
		Dim orient1 As orient
		Dim sname As New VB6.FixedLengthString(16)

		'********* secondaires *********
		ihsy = 103
		iheure = 0
		jdm = Len(sname.Value)

		' Planets use 0h of the day, while houses below use the birth hour.
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		hrind = tjd_ut
		tjd_ut = hrind - swe_deltat(hrind)
		tjd1900 = tjd_ut - 2415018.5
		If tjd1900 < 0 Then tjd1900 = tjd1900
		If tjd_ut = hrind Then
			st = ""
		Else
			st = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		hind = 0
		'maisons et planetes
		For rc = 0 To 13
			iflag = 258
			serr = New String(vbNullChar, 255)
			star2 = New String(vbNullChar, 20)

			'*** calcul pour les planetes radicales***
			idp1 = swe_calc(hrind, rc, iflag, Xa(0), serr)
			serr = set_strlen(serr)
			swe_get_planet_name((rc), star2)
			star2 = set_strlen(star2)
			star2 = VB.Left(star2, 10)

			' Bodies 10 and 12 are skipped, so the 14 bodies fill hind 1 to 12.
			If rc = 10 Or rc = 12 Then
			Else
				hind = hind + 1
				' The formatted text is read as degrees (characters 1-3), minutes (5-6) and
				' seconds (8-9).
				dm2 = Val(VB.Left(Outdeg3(Xa(0)), 3))
				idp1 = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				idp2 = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				' More than 30 seconds rounds the minutes up, and a carry can wrap the longitude
				' past 360. For example, 359°59'45" becomes 0°00'.
				If idp2 > 30 Then idp1 = idp1 + 1
				If idp1 >= 60 Then
					dm2 = dm2 + 1
					idp1 = idp1 - 60
				End If
				If dm2 >= 360 Then dm2 = dm2 - 360

				imaisonplanete1 = 1
				pospla(hind, 2) = dm2 + (idp1 / 60)
				' This counts 30° blocks to get the sign index. For example, 75.5° gives 15° in
				' sign 3.
				While dm2 >= 30
					dm2 = dm2 - 30
					imaisonplanete1 = imaisonplanete1 + 1
				End While
				' The format is a two-digit degree, the sign label, then two-digit minutes. The
				' label is read back later as three characters.
				recap2(hind) = VB6.Format(dm2, "00") & sign(imaisonplanete1) & VB6.Format(idp1, "00")
			End If
		Next rc

		'********* transits *********

		iheure = ihour + imin / 60.0
		jdm = Len(sname.Value)
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		hrind = tjd_ut
		tjd_ut = hrind - swe_deltat(hrind)
		tjd1900 = tjd_ut - 2415018.5
		If tjd1900 < 0 Then tjd1900 = tjd1900
		If tjd_ut = hrind Then
			st = ""
		Else
			st = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		idp2 = swe_houses_ex(tjd_ut, iflag, latactu, lonactu, 80, xh(0), xhsc(0))


		For i = 1 To 12
			idp1 = Val(VB.Left(Outdeg3(xh(i)), 3))
			idp2 = Val(Mid(Outdeg3(xh(i)), 5, 2))
			dm2 = Val(Mid(Outdeg3(xh(i)), 8, 2))
			If dm2 > 30 Then idp2 = idp2 + 1
			If idp2 >= 60 Then
				idp1 = idp1 + 1
				idp2 = idp2 - 60
			End If
			If idp1 >= 360 Then idp1 = idp1 - 360

			imaisonplanete1 = 1
			posmai(i, 2) = idp1 + (idp2 / 60)

			While idp1 >= 30
				idp1 = idp1 - 30
				imaisonplanete1 = imaisonplanete1 + 1
			End While
			'i = maisons transit
			recap3(i) = VB6.Format(idp1, "00") & sign(imaisonplanete1) & VB6.Format(idp2, "00")
		Next i

		'********* solaire *********

		jprog = Val(VB.Left(dateprogplus, 2))
		moisprog = Val(Mid(dateprogplus, 4, 2))
		anprg = Val(VB.Right(dateprogplus, 4))
		ihsy = 103
		iheure = 0.0
		jdm = Len(sname.Value)
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		hrind = tjd_ut
		tjd_ut = hrind - swe_deltat(hrind)
		tjd1900 = tjd_ut - 2415018.5
		If tjd1900 < 0 Then tjd1900 = tjd1900
		If tjd_ut = hrind Then
			st = ""
		Else
			st = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		hind = 0
		For rc = 0 To 13

			iflag = 258
			serr = New String(vbNullChar, 255)
			star2 = New String(vbNullChar, 20)

			'*** calcul pour les planetes radicales***
			idp1 = swe_calc(hrind, rc, iflag, Xa(0), serr)
			serr = set_strlen(serr)
			swe_get_planet_name((rc), star2)
			star2 = set_strlen(star2)
			star2 = VB.Left(star2, 10)

			If rc = 10 Or rc = 12 Then
			Else
				hind = hind + 1
				dm2 = Val(VB.Left(Outdeg3(Xa(0)), 3))
				idp1 = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				idp2 = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				If idp2 > 30 Then idp1 = idp1 + 1
				If idp1 >= 60 Then
					dm2 = dm2 + 1
					idp1 = idp1 - 60
				End If
				If dm2 >= 360 Then dm2 = dm2 - 360

				imaisonplanete1 = 1
				While dm2 >= 30
					dm2 = dm2 - 30
					imaisonplanete1 = imaisonplanete1 + 1
				End While
				' Each body is compared with its position one day later to mark it "r" when it
				' moves backwards. The second body (hind = 2) is never tested or marked.
				If hind = 2 Then
				Else
					' This tests a backward crossing of a sign boundary. The next-day degree
					' within the sign is 25 or more while today's is 5 or less, and the next-day
					' sign comes right before today's sign.
					If dm2 >= 25 And Val(VB.Left(recap2(hind), 2)) <= 5 Then
						serr = Mid(recap2(hind), 3, 3)
						idm1 = 0
						For idm2 = 1 To 12
							If sign(idm2) = serr Then idm1 = idm2
						Next
						' Sign 1's predecessor is sign 12, so 1 is mapped to 13 before subtracting
						' 1.
						If idm1 = 1 Then idm1 = 13
						If idm1 - 1 = imaisonplanete1 Then
							recap2(hind) = recap2(hind) & "r"
							' Once a body is marked, the remaining tests are skipped, so "r" is
							' appended only once here.
							Continue For
						Else

						End If
					End If
					If dm2 <= 25 And Val(VB.Left(recap2(hind), 2)) >= 5 Then
						serr = Mid(recap2(hind), 3, 3)
						idm1 = 0
						For idm2 = 1 To 12
							If sign(idm2) = serr Then idm1 = idm2
						Next
						If idm1 = 1 Then idm1 = 13
						If idm1 - 1 = imaisonplanete1 Then
							recap2(hind) = recap2(hind) & "r"
							Continue For
						Else

						End If
					End If


					' In the same sign and degree, fewer minutes on the next day means backward
					' motion. This assumes recap2 ends with the two-digit minutes.
					If idp1 < Val(VB.Right(recap2(hind), 2)) And dm2 = Val(VB.Left(recap2(hind), 2)) Then
						recap2(hind) = recap2(hind) & "r"
					Else

						' A lower degree on the next day in the same sign also counts as backward
						' motion.
						If dm2 < Val(VB.Left(recap2(hind), 2)) Then
							serr = Mid(recap2(hind), 3, 3)
							idm1 = 0
							For idm2 = 1 To 12
								If sign(idm2) = serr Then idm1 = idm2
							Next
							If idm1 = imaisonplanete1 Then
								recap2(hind) = recap2(hind) & "r"
							Else

							End If
						End If

					End If
				End If
			End If
		Next rc
		RecapitulationTran()
		TextBox1.Text = ""
		For hind = 1 To 12

			' The lookup key is the degree without a leading zero, a dash and the sign index, for
			' example "5-3". The text is the line that follows the key.
			imaisonplanete1 = VB.Left(recap2(hind), 2)
			If VB.Left(imaisonplanete1, 1) = "0" Then imaisonplanete1 = VB.Right(imaisonplanete1, 1)
			serr = Mid(recap2(hind), 3, 3)
			For j = 1 To 12
				If serr = sign(j) Then
					imois = j
				End If
			Next j
			st1 = imaisonplanete1 & "-" & Trim(Str(imois))
			' The file is reopened for each entry so every search starts at the top. When there is
			' no match, nothing is appended.
			FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
			Do Until EOF(2)
				dm2 = LineInput(2)
				If dm2 = st1 Then
					dm2 = LineInput(2)
					TextBox1.Text = TextBox1.Text & Str(hind) & " " & imaisonplanete1 & "." & serr & " = " & dm2 & Chr(13) & Chr(10)
					Exit Do
				End If
			Loop
			FileClose(2)
		Next hind
		TextBox1.Text = TextBox1.Text & "Maisons" & Chr(13) & Chr(10)
		For hind = 1 To 12
			imaisonplanete1 = VB.Left(recap3(hind), 2)
			If VB.Left(imaisonplanete1, 1) = "0" Then imaisonplanete1 = VB.Right(imaisonplanete1, 1)
			serr = Mid(recap3(hind), 3, 3)
			For j = 1 To 12
				If serr = sign(j) Then
					imois = j
				End If
			Next j
			st1 = imaisonplanete1 & "-" & Trim(Str(imois))
			FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
			Do Until EOF(2)
				dm2 = LineInput(2)
				If dm2 = st1 Then
					dm2 = LineInput(2)
					TextBox1.Text = TextBox1.Text & Str(hind) & " " & imaisonplanete1 & "." & serr & "=" & dm2 & Chr(13) & Chr(10)
					Exit Do
				End If
			Loop
			FileClose(2)
		Next hind
		' The chart is drawn after column 2 and the recaps are filled, but before column 3 is
		' computed.
		dessincarteprog()

		'***** positions des planetes de l'éphémeride oa date- reprehension *********
		ihsy = 103
		iheure = 0
		jdm = Len(sname.Value)
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		hrind = tjd_ut
		tjd_ut = hrind - swe_deltat(hrind)
		tjd1900 = tjd_ut - 2415018.5
		If tjd1900 < 0 Then tjd1900 = tjd1900
		If tjd_ut = hrind Then
			st = ""
		Else
			st = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		hind = 0
		'maisons et planetes
		For rc = 0 To 13
			iflag = 258
			serr = New String(vbNullChar, 255)
			star2 = New String(vbNullChar, 20)

			'*** calcul pour les planetes radicales***
			idp1 = swe_calc(hrind, rc, iflag, Xa(0), serr)
			serr = set_strlen(serr)
			swe_get_planet_name((rc), star2)
			star2 = set_strlen(star2)
			star2 = VB.Left(star2, 10)

			If rc = 10 Or rc = 12 Then
			Else
				hind = hind + 1

				dm2 = Val(VB.Left(Outdeg3(Xa(0)), 3))
				idp1 = Val(Mid(Outdeg3(Xa(0)), 5, 2))
				idp2 = Val(Mid(Outdeg3(Xa(0)), 8, 2))
				If idp2 > 30 Then idp1 = idp1 + 1
				If idp1 >= 60 Then
					dm2 = dm2 + 1
					idp1 = idp1 - 60
				End If
				If dm2 >= 360 Then dm2 = dm2 - 360

				imaisonplanete1 = 1
				pospla(hind, 3) = dm2 + (idp1 / 60)
			End If
		Next rc

		'***** positions des maisons de l'éphémeride oa date- reprehension *********
		iheure = ihour + imin / 60.0
		jdm = Len(sname.Value)
		tjd_ut = swe_julday(anprg, moisprog, jprog, iheure, SE_GREG_CAL)
		hrind = tjd_ut
		tjd_ut = hrind - swe_deltat(hrind)
		tjd1900 = tjd_ut - 2415018.5
		If tjd1900 < 0 Then tjd1900 = tjd1900
		If tjd_ut = hrind Then
			st = ""
		Else
			st = "  UT=" & VB6.Format(tjd_ut, "")
		End If
		idp2 = swe_houses_ex(tjd_ut, iflag, latactu, lonactu, 80, xh(0), xhsc(0))

		'maisons
		For i = 1 To 12
			idp1 = Val(VB.Left(Outdeg3(xh(i)), 3))
			idp2 = Val(Mid(Outdeg3(xh(i)), 5, 2))
			dm2 = Val(Mid(Outdeg3(xh(i)), 8, 2))
			If dm2 > 30 Then idp2 = idp2 + 1
			If idp2 >= 60 Then
				idp1 = idp1 + 1
				idp2 = idp2 - 60
			End If
			If idp1 >= 360 Then idp1 = idp1 - 360

			imaisonplanete1 = 1

			posmai(i, 3) = idp1 + (idp2 / 60)
		Next i

		recherchedatesprog()
	End Sub

End Class
