' Computes a solar return chart for year ars: it finds the moment the Sun comes back to the natal
' Sun's longitude near the birthday, computes planet and house positions for that moment, and
' lists an interpretation for each degree. The Sun's longitude at 0h is sampled on nearby days to
' pick a start day affdate2, so that the return falls between it and the next day, datersplus. The
' hour is then interpolated linearly and pushed forward until the Sun matches the natal position
' to the minute. Positions are kept as text in recap2 and recap3, which the lookups below read.
' mnuNatal_Click is called before the natal values so1 to so3 and pospla are read.
Imports Microsoft.VisualBasic.Compatibility

Partial Class Aff
    Inherits System.Windows.Forms.Form

    Public Sub RS()

        Text3.Text = ""

        Call mnuNatal_Click()

        Text3.Visible = True
        Label65.Visible = True
        Label65.Text = "Aspects de La R.S. " & ars & "-" & ars + 1

        Dim i, isign, j
        Dim affdate2 As String
        Dim nsign
        Dim back, reste, prorata, difsol1, difsol, sol1, solay, diff3, diff2, sol, diff, ta, mo, so
        Dim serr As String
        Dim iflag, ip, d
        Dim jd_ut, hou
        Dim yearrs, monthrs As Short
        ' dayrs, monthrs and yearrs start at the birthday in year ars, and the branches below
        ' replace them with the chosen start day.
        Dim dayrs As Short = iday
        monthrs = imonth
        yearrs = ars
        Dim degre, signe, cle, ligne
        Dim xx(6) As Double, xp(13) As Double, xh(10) As Double

        hou = 0.0#
        tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
        jd_ut = tjd_ut
        tjd_ut = jd_ut - swe_deltat(jd_ut)

        ip = 0 'sun
        iflag = 258
        serr = New String(Chr(0), 255)
        swe_calc(jd_ut, ip, iflag, xx(0), serr)

        ' Degrees, minutes and seconds are read from fixed columns of the Outdeg3 text (1-3, 5-6,
        ' 8-9) and summed into a decimal longitude.
        so = Val(Strings.Left(Outdeg3(xx(0)), 3))
        mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) / 60
        ta = (Val(Mid(Outdeg3(xx(0)), 8, 2))) / 6000
        diff = so + mo + ta

        sol = so1 + (so2 / 60) + (so3 / 6000) 'solaire natale en deg
        ' Each Sun position is taken within 180° of sol, so 359.9 against a natal 0.2 reads -0.1.
        diff = diff - 360 * Math.Round((diff - sol) / 360)

        ' If the Sun is already past the natal Sun at 0h on the birthday, the return came earlier,
        ' so the start day moves back one or two days.
        If diff > sol Then ' la solaire vient de passer, on prend trans date t hier
            affdate2 = DateSerial(ars, imonth, iday)
            affdate2 = DateAdd(DateInterval.Day, -1, CDate(affdate2))
            ' The date text is read as dd/mm/yyyy: two-digit day, month in columns 4-5 and a
            ' four-digit year at the end.
            dayrs = Val(Strings.Left(affdate2, 2))
            monthrs = Val(Mid(affdate2, 4, 2))
            yearrs = Val(Strings.Right(affdate2, 4))

            hou = 0.0#
            tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
            jd_ut = tjd_ut
            tjd_ut = jd_ut - swe_deltat(jd_ut)

            ip = 0 'sun
            iflag = 258
            serr = New String(Chr(0), 255)
            swe_calc(jd_ut, ip, iflag, xx(0), serr)

            so = Val(Strings.Left(Outdeg3(xx(0)), 3))
            mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) / 60
            ta = (Val(Mid(Outdeg3(xx(0)), 8, 2))) / 6000
            diff2 = so + mo + ta
            diff2 = diff2 - 360 * Math.Round((diff2 - sol) / 360)

            If diff2 > sol Then ' en fait ça commençait déja, on prend trans date t avant hier
                affdate2 = DateSerial(ars, imonth, iday)
                affdate2 = DateAdd(DateInterval.Day, -2, CDate(affdate2))
                dayrs = Val(Strings.Left(affdate2, 2))
                monthrs = Val(Mid(affdate2, 4, 2))
                yearrs = Val(Strings.Right(affdate2, 4))
            End If

            ' datersplus is set to the day after affdate2 in every branch, so the pair spans
            ' exactly one day of solar motion.
            datersplus = DateAdd(DateInterval.Day, 1, CDate(affdate2))

        ElseIf diff < sol Then ' la solaire va passer, on prend trans date t 'actuelle'

            affdate2 = DateSerial(ars, imonth, iday)
            affdate2 = DateAdd(DateInterval.Day, 1, CDate(affdate2))
            dayrs = Val(Strings.Left(affdate2, 2))
            monthrs = Val(Mid(affdate2, 4, 2))
            yearrs = Val(Strings.Right(affdate2, 4))

            hou = 0.0#
            tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
            jd_ut = tjd_ut
            tjd_ut = jd_ut - swe_deltat(jd_ut)

            ip = 0 'sun
            iflag = 258
            serr = New String(Chr(0), 255)
            swe_calc(jd_ut, ip, iflag, xx(0), serr)

            so = Val(Strings.Left(Outdeg3(xx(0)), 3))
            mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) / 60
            ta = (Val(Mid(Outdeg3(xx(0)), 8, 2))) / 6000
            diff3 = so + mo + ta
            diff3 = diff3 - 360 * Math.Round((diff3 - sol) / 360)

            ' If the Sun is past the natal Sun by 0h tomorrow, the return falls today and the
            ' start day is the birthday; otherwise the start day stays tomorrow.
            If diff3 > sol Then
                affdate2 = DateSerial(ars, imonth, iday)
                dayrs = Val(Strings.Left(affdate2, 2))
                monthrs = Val(Mid(affdate2, 4, 2))
                yearrs = Val(Strings.Right(affdate2, 4))
            End If

            datersplus = DateAdd(DateInterval.Day, 1, CDate(affdate2))
        Else ' diff = sol
            ' With an exact match at 0h, the birthday is the start day and the interpolation below
            ' gives hour 0.
            affdate2 = DateSerial(ars, imonth, iday)
            datersplus = DateAdd(DateInterval.Day, 1, CDate(affdate2))
        End If


        affdate = affdate2

        hou = 0.0#
        tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
        jd_ut = tjd_ut
        tjd_ut = jd_ut - swe_deltat(jd_ut)

        ip = 0 'sun
        iflag = 258
        serr = New String(Chr(0), 255)
        swe_calc(jd_ut, ip, iflag, xx(0), serr)

        so = Val(Strings.Left(Outdeg3(xx(0)), 3))
        mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) / 60
        ta = (Val(Mid(Outdeg3(xx(0)), 8, 2))) / 6000

        ' solay is the Sun at 0h on the start day, and sol1 below is the Sun at 0h on the next
        ' day.
        solay = so + mo + ta
        solay = solay - 360 * Math.Round((solay - sol) / 360)

        'CALCUL DE LA DATE

        dayrs = Val(Strings.Left(datersplus, 2))
        monthrs = Val(Mid(datersplus, 4, 2))
        yearrs = Val(Strings.Right(datersplus, 4))

        hou = 0.0#
        tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
        jd_ut = tjd_ut
        tjd_ut = jd_ut - swe_deltat(jd_ut)

        ip = 0 'sun
        iflag = 258
        serr = New String(Chr(0), 255)
        swe_calc(jd_ut, ip, iflag, xx(0), serr)

        so = Val(Strings.Left(Outdeg3(xx(0)), 3))
        mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) / 60
        ta = (Val(Mid(Outdeg3(xx(0)), 8, 2))) / 6000

        sol1 = so + mo + ta
        sol1 = sol1 - 360 * Math.Round((sol1 - sol) / 360)

        ' difsol is how far the Sun still has to move and difsol1 is its motion over the day, so
        ' prorata is the seconds after midnight by simple proportion, rounded to the nearest
        ' second. Example: difsol 0.3° and difsol1 1.0° give 25920 s, or 7.2 h, so diff1 = 7, back
        ' = 20 and hou = 7.20 decimal hours; back counts hundredths of an hour, not minutes.
        difsol = sol - solay
        difsol1 = sol1 - solay

        prorata = ((86400 / difsol1) * difsol) : reste = prorata - Fix(prorata)
        If reste > 0.5 Then prorata += 1
        diff1 = Fix(prorata) / 3600 : back = diff1 - Fix(diff1)
        diff1 = Fix(diff1) : back = Int(back * 100)

        'NOUVEAU CALCUL DE LA DATE (+ temps prorata)

        dayrs = Val(Strings.Left(affdate2, 2))
        monthrs = Val(Mid(affdate2, 4, 2))
        yearrs = Val(Strings.Right(affdate2, 4))
' Each pass through aa recomputes every body at hou; adding 1 to back moves the time 0.01 h (36 s)
' later.
aa:

        hou = diff1 + back / 100

        tjd_ut = swe_julday(yearrs, monthrs, dayrs, hou, SE_GREG_CAL)
        jd_ut = tjd_ut
        tjd_ut = jd_ut - swe_deltat(jd_ut)

        d = 0
        ' Bodies 0 to 13, except 10 and 12, fill recap2(1) to recap2(12) in order; d counts only
        ' the bodies that are stored.
        For ip = 0 To 13
            iflag = 258

            serr = New String(Chr(0), 255)
            swe_calc(jd_ut, ip, iflag, xx(0), serr)

            If ip = 10 Or ip = 12 Then GoTo sd

            d += 1 : so = Val(Strings.Left(Outdeg3(xx(0)), 3))
            mo = (Val(Mid(Outdeg3(xx(0)), 5, 2))) : ta = Val(Mid(Outdeg3(xx(0)), 8, 2))


            ' While the Sun is still a minute or more behind the natal Sun (pospla(1, 1), rounded
            ' to the minute as recap(1) shows it), the chart is recomputed slightly later.
            If ip = 0 And ((pospla(1, 1) - so + 540) Mod 360 - 180) * 60 - mo > 0.5 Then back += 1 : GoTo aa


            ' Rounds to the nearest minute: more than 30 seconds adds a minute, which can carry
            ' into degrees and wrap at 360. Steps of 30° then give the sign index 1 to 12 and the
            ' degree within the sign. Example: 75°12'40" becomes 75°13', which is nsign 3 and "15"
            ' & sign(3) & "13".
            If ta > 30 Then mo += 1
            If mo >= 60 Then so += 1 : mo -= 60
            If so >= 360 Then so -= 360
            nsign = 1
            Do While so >= 30 : so -= 30 : nsign += 1 : Loop

            recap2(d) = VB6.Format(so, "00") & sign(nsign) & VB6.Format(mo, "00")

sd:     Next ip


        ' Asc("P") selects the Placidus house system; the cusps of houses 1 to 12 come back in
        ' xp(1) to xp(12).
        swe_houses_ex(tjd_ut, iflag, latactu, lonactu, Asc("P"), xp(0), xh(0))

        For i = 1 To 12

            so = Val(Strings.Left(Outdeg3(xp(i)), 3))
            mo = (Val(Mid(Outdeg3(xp(i)), 5, 2)))
            ta = (Val(Mid(Outdeg3(xp(i)), 8, 2)))
            If ta > 30 Then mo += 1
            If mo >= 60 Then so += 1 : mo -= 60
            If so >= 360 Then so -= 360
            nsign = 1
            Do While so >= 30
                so -= 30 : nsign += 1
            Loop

            recap3(i) = VB6.Format(so, "00") & sign(nsign) & VB6.Format(mo, "00")
            ' maitrisetr keeps the sign index of each house cusp.
            maitrisetr(i) = nsign


        Next i

        retrogradeRs()
        RecapitulationTran()

        TextBox1.Text = "Planètes" + Chr(13) & Chr(10)
        For d = 1 To 12
            ' The leading zero is dropped so the key reads "5-3" rather than "05-3"; signe takes
            ' the three characters after the two degree digits and matches them against sign().
            degre = Strings.Left(recap2(d), 2)
            If Strings.Left(degre, 1) = "0" Then degre = Strings.Right(degre, 1)
            signe = Mid(recap2(d), 3, 3)


            For j = 1 To 12
                If signe = sign(j) Then
                    isign = j
                End If
            Next j

            ' The key is the degree and the sign index, e.g. 15° in sign 3 gives "15-3"; Trim
            ' removes the space that Str puts in front.
            cle = degre & "-" & Trim(Str(isign))

            ' Degres.txt is read from the start for each entry: a line equal to the key is
            ' followed by its interpretation line. Only the first match is used, and no match adds
            ' nothing. File number 2 is opened and closed on each pass.
            FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
            Do While Not EOF(2)
                ligne = LineInput(2)
                If ligne = cle Then
                    ligne = LineInput(2)
                    TextBox1.Text = TextBox1.Text & Str(d) & " " & degre & "." & signe & " = " & ligne & Chr(13) & Chr(10)


                    Exit Do
                End If
            Loop
            FileClose(2)
        Next d


        TextBox1.Text = TextBox1.Text & "Maisons" + Chr(13) & Chr(10)
        ' The same lookup for the house cusps in recap3; the only change in the output is that
        ' there are no spaces around "=".
        For d = 1 To 12
            degre = Strings.Left(recap3(d), 2)
            If Strings.Left(degre, 1) = "0" Then degre = Strings.Right(degre, 1)
            signe = Mid(recap3(d), 3, 3)


            For j = 1 To 12
                If signe = sign(j) Then
                    isign = j
                End If
            Next j

            cle = degre & "-" & Trim(Str(isign))

            FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
            Do While Not EOF(2)
                ligne = LineInput(2)
                If ligne = cle Then
                    ligne = LineInput(2)
                    TextBox1.Text = TextBox1.Text & Str(d) & " " & degre & "." & signe & "=" & ligne & Chr(13) & Chr(10)


                    Exit Do
                End If
            Loop
            FileClose(2)
        Next d



        ' The chart is drawn once both lists are written to TextBox1.
        dessincarteRs()
    End Sub


End Class
