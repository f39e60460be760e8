' Computes a natal chart from the stored birth date, time and place through the swe_ native calls,
' then fills the form's summary controls and an interpretation text box. mnuNatal_Click fills the
' shared arrays recap, pospla, recap1, posmai, maitrisenl and maitrenl, and only then calls
' retrograde, Recapitulation and DessinCarte, which read them. Recapitulation shows the natal
' column at control indices 0 to 11. RecapitulationTran fills indices 12 to 23, the column that
' mnuNatal_Click hides.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class Aff
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
#End Region

    Private Sub mnuNatal_Click()
        TextProg.Visible = False
        TextProg1.Visible = False
        TextProg2.Visible = False
        TextProg3.Visible = False
        TextProg4.Visible = False
        Label22.Visible = False
        Label23.Visible = False
        Label24.Visible = False
        Label25.Visible = False
        Label26.Visible = False
        Dim flg1, i As Object
        Dim serr As String
        Dim ipl, seco, mm, hh, index As Object
        Dim loc() As Double
        Dim ascmc() As Double
        Dim hcusps() As Double
        Dim j, illegal As Object
        Dim tim As Object
        Dim isign As Object
        Dim cle As Object
        Dim ligne As Object
        Dim jd_ut As Object
        Dim degre As Object
        Dim signe As Object
        Dim gcal As Byte
        ' Hides the second column, indices 12 to 23, which RecapitulationTran fills.
        For i = 12 To 23
            Label14(i).Visible = False
        Next i
        For i = 12 To 23
            AffRecap(i).Visible = False
        Next i
        ReDim loc(0 To 6)
        ReDim hcusps(0 To 13)
        ReDim ascmc(0 To 10)
        gcal = AscW("g") 'use Greg.
        ' Time as decimal hours, so 14:30 gives 14.5.
        tim = ihour + (imin / 60)
        tjd_ut = swe_julday(iyear, imonth, iday, tim, SE_GREG_CAL)
        ' A nonzero result marks the date as invalid, and then nothing is computed.
        illegal = swe_date_conversion(iyear, imonth, iday, tim, gcal, tjd_ut)
        If illegal <> 0 Then
            MsgBox("Illegal Date")
        Else
            jd_ut = tjd_ut

            ' Planets use jd_ut, while houses use this shifted tjd_ut.
            tjd_ut = jd_ut - swe_deltat(jd_ut)

            ' i counts only the bodies that are stored. Skipping ipl 10 and 12 leaves exactly 12
            ' entries, recap(1) to recap(12).
            i = 0
            For ipl = 0 To 13
                flg1 = 258
                ' The native call writes into this buffer, so it must be allocated before it runs.
                serr = New String(vbNullChar, 255)
                swe_calc(jd_ut, ipl, flg1, loc(0), serr)

                If ipl = 10 Or ipl = 12 Then
                Else
                    i = i + 1
                    ' The Outdeg3 string is read by position: degrees in characters 1 to 3,
                    ' minutes in 5 and 6, seconds in 8 and 9.
                    hh = Val(Strings.Left(Outdeg3(loc(0)), 3))
                    mm = Val(Mid(Outdeg3(loc(0)), 5, 2))
                    seco = Val(Mid(Outdeg3(loc(0)), 8, 2))
                    ' For ipl 0 the unrounded values are kept in so1 to so3 before the rounding
                    ' below.
                    If ipl = 0 Then : so1 = hh : so2 = mm : so3 = seco : End If
                    ' Rounds to the nearest minute, and exactly 30 seconds rounds down. Carries
                    ' then go into degrees and wrap at 360, so 359°59'45" becomes 0°00'.
                    If seco > 30 Then : mm = mm + 1 : End If
                    If mm >= 60 Then : hh = hh + 1 : mm = mm - 60 : End If
                    If hh >= 360 Then : hh = hh - 360 : End If
                    ' The sign index is the whole number of 30° steps plus 1. For 95°20', hh goes
                    ' 65, 35, 5, giving index 4 and recap "05" & sign(4) & "20".
                    index = 1
                    pospla(i, 1) = hh + (mm / 60)
                    Do While hh >= 30
                        hh = hh - 30
                        index = index + 1
                    Loop
                    ' Overwritten on every pass, so after the loop it holds the last stored body's
                    ' sign.
                    signretro = index

                    recap(i) = VB6.Format((hh), "00") & sign(index) & VB6.Format((mm), "00")
                End If
            Next ipl

            ' Only cusps 1 to 12 of hcusps are read below.
            swe_houses_ex(tjd_ut, flg1, lat, lon, 80, hcusps(0), ascmc(0))
            For i = 1 To 12
                hh = Val(Strings.Left(Outdeg3(hcusps(i)), 3))
                mm = Val(Mid(Outdeg3(hcusps(i)), 5, 2))
                seco = Val(Mid(Outdeg3(hcusps(i)), 8, 2))

                If seco > 30 Then : mm = mm + 1 : End If

                If mm >= 60 Then : hh = hh + 1 : mm = mm - 60 : End If
                If hh >= 360 Then : hh = hh - 360 : End If

                index = 1
                posmai(i, 1) = hh + mm / 60
                Do While hh >= 30
                    hh = hh - 30
                    index = index + 1
                Loop
                recap1(i) = VB6.Format((hh), "00") & sign(index) & VB6.Format((mm), "00")
                ' Sign index of each house cusp, matched against plansign in the rulership loop.
                maitrisenl(i) = index
            Next i

            ' The reset is required because "0" is the empty marker that the loop below tests.
            For i = 1 To 10
                For ipl = 1 To 4 'on remet à zéro les maitrenl
                    maitrenl(i, ipl) = "0"
                Next
            Next
            ' For each planet, the houses whose cusp sign equals plansign(i,1) are recorded: the
            ' first in column 1, and any later ones overwrite column 2. For planets 3 and 4,
            ' plansign(i,2) fills columns 3 and 4 the same way. Trim drops the leading space that
            ' Str puts before positive numbers.
            For i = 1 To 10
                For j = 1 To 12
                    If i = 3 Or i = 4 Then
                        If plansign(i, 1) = maitrisenl(j) Then
                            If maitrenl(i, 1) = "0" Then
                                maitrenl(i, 1) = Trim(Str(j))
                            Else
                                maitrenl(i, 2) = Trim(Str(j))
                            End If
                        End If

                        If plansign(i, 2) = maitrisenl(j) Then
                            If maitrenl(i, 3) = "0" Then
                                maitrenl(i, 3) = Trim(Str(j))
                            Else
                                maitrenl(i, 4) = Trim(Str(j))
                            End If
                        End If
                    Else
                        If plansign(i, 1) = maitrisenl(j) Then
                            If maitrenl(i, 1) <> "0" Then
                                maitrenl(i, 2) = Trim(Str(j))
                            Else
                                maitrenl(i, 1) = Trim(Str(j))
                            End If
                        End If

                    End If
                Next
            Next
            retrograde()
            Call Recapitulation()
            TextBox1.Text = "Planètes" & vbNewLine

            For i = 1 To 12
                ' Builds the lookup key "degree-signindex". From "05", a three-character sign and
                ' "20", it makes degre "5" and, if the sign is sign(4), key "5-4". Mid takes three
                ' characters, so a match relies on sign names being three characters long.
                degre = Strings.Left(recap(i), 2)
                If Strings.Left(degre, 1) = "0" Then degre = Strings.Right(degre, 1)
                signe = Mid(recap(i), 3, 3)
                ' If no sign matches, isign keeps its previous value.
                For j = 1 To 12
                    If signe = sign(j) Then
                        isign = j
                    End If
                Next
                cle = degre & "-" & Trim(Str(isign))
                ' The file is reopened for each item so the search restarts at the top. The
                ' interpretation is the line right after the key, and a key that is not found adds
                ' nothing.
                FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
                Do While Not EOF(2)
                    ligne = LineInput(2)
                    If ligne = cle Then
                        ligne = LineInput(2)
                        ' Str(i) adds a leading space before the item number.
                        TextBox1.Text = TextBox1.Text & Str(i) & " " & degre & "." & signe & " = " & ligne & Chr(13) & Chr(10)
                        Exit Do
                    End If
                Loop
                FileClose(2)
            Next i
            TextBox1.Text = TextBox1.Text & "Maisons" & vbNewLine
            For i = 1 To 12
                degre = Strings.Left(recap1(i), 2)
                If Strings.Left(degre, 1) = "0" Then degre = Strings.Right(degre, 1)
                signe = Mid(recap1(i), 3, 3)
                For j = 1 To 12
                    If signe = sign(j) Then
                        isign = j
                    End If
                Next
                cle = degre & "-" & Trim(Str(isign))
                ' Same lookup for house cusps, written with "=" and no spaces around it.
                FileOpen(2, "c:\U-Land\Ressources\Interpretation\Degres.txt", OpenMode.Input)
                Do While Not EOF(2)
                    ligne = LineInput(2)
                    If ligne = cle Then
                        ligne = LineInput(2)
                        TextBox1.Text = TextBox1.Text & Str(i) & " " & degre & "." & signe & "=" & ligne & Chr(13) & Chr(10)
                        Exit Do
                    End If
                Loop
                FileClose(2)
            Next i
            Call DessinCarte()

        End If
    End Sub

    ''' <summary>
    ''' recap and recap1 are indexed from 1, while the controls are indexed from 0.
    ''' </summary>
    Sub Recapitulation()
        Dim x2 As Object
        For x2 = 1 To 12
            'affichage texte

            AffRecap(x2 - 1).Text = recap(x2)

        Next
        'affichage maison
        For x2 = 1 To 12
            Label14(x2 - 1).Text = recap1(x2)
        Next


    End Sub

    ''' <summary>
    ''' Shows recap2 (planets) and recap3 (cusps) in the second column, which runs from index 23 at
    ''' the top down to 12.
    ''' </summary>
    Sub RecapitulationTran()
        Dim x2 As Object
        For x2 = 1 To 12
            AffRecap(24 - x2).Text = recap2(x2)
            ' These controls must be made visible again, because mnuNatal_Click hides indices 12
            ' to 23.
            AffRecap(24 - x2).Visible = True
            Label14(24 - x2).Text = recap3(x2)
            Label14(24 - x2).Visible = True
        Next
    End Sub
End Class
