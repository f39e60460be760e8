' Searches a year of movement for the dates when moving positions meet natal positions or aspect
' points, and writes each hit as one text line into five text boxes. Each moving row in pospla or
' posmai has a start in column 2 and an end in column 3, and targets come from column 1. The day
' of a hit is found by linear interpolation over 365 days and added to dp1. The sections must run
' in order: the first unwraps pospla end values in place and the third does the same for posmai,
' and later sections read those unwrapped ends. The last section steps day by day instead of
' interpolating, and the boxes and labels are shown at the end.
Imports System.Math
Partial Friend Class Aff
    Inherits System.Windows.Forms.Form

    Public Sub recherchedatesprog()
        ' These are declared without types, so they are Object values. In the second section n
        ' holds first an end position and then a day count.
        Dim i, m, n, o, s, t, e, b, c
        ' Every result box is built by appending lines, so each is emptied first; otherwise a
        ' second run would add to the previous list.
        TextProg.Text = "" : TextProg1.Text = "" : TextProg2.Text = "" : TextProg3.Text = "" : TextProg4.Text = ""
        ' Moving planets 1 to 12 (t) are tested against natal planets 1 to 12 (s), including t
        ' equal to s, at 0, ±60, ±90, ±120 and 180 degrees.
        For t = 1 To 12
            For s = 1 To 12
                ' Unwraps a forward planet whose end position passed 0°, e.g. start 350, end 20
                ' becomes end 380, and a retrograde one the other way, e.g. start 5, end 355
                ' becomes end -5. This writes into pospla itself, so every later section sees the
                ' unwrapped end value.
                If Strings.Right(recap2(t), 1) <> "r" Then
                    If pospla(t, 3) < pospla(t, 2) Then
                        pospla(t, 3) = pospla(t, 3) + 360
                    End If
                ElseIf pospla(t, 3) > pospla(t, 2) Then
                    pospla(t, 3) = pospla(t, 3) - 360
                End If
                ' Targets below the start are lifted by 360 to meet an unwrapped end.
                o = pospla(s, 1)
                If o < pospla(t, 2) Then o = o + 360
                ' Both comparisons are strict, so a target exactly at the start or the end is not
                ' reported, and a zero span can never pass, which keeps the division below from
                ' dividing by zero. After unwrapping, a retrograde row's end lies below its start,
                ' so this forward test never passes for it and only the retrograde block further
                ' down reports it.
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    ' Days per degree of travel times degrees to the target gives the day offset.
                    ' For example, start 100, end 130 and natal 112 give i = 365/30 ≈ 12.17, m =
                    ' 12 and n = 146 days after dp1.
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    ' q picks the aspect label from asp: 1 for 0°, 2 for ±60°, 3 for ±90°, 4 for
                    ' ±120° and 5 for 180°.
                    q = 1
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    ' Each hit line holds the moving name, the aspect label, the natal name, a
                    ' space and the date.
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                ' The aspect point is folded back toward 0–360 before the same lift-and-test as
                ' the conjunction. For example, natal 330 + 60 = 390 becomes 30.
                o = pospla(s, 1) + 60 'aspect angle
                If o > 360 Then
                    o = o - 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 2
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                ' A point below 0 wraps upward, so natal 20 − 60 = −40 becomes 320.
                o = pospla(s, 1) - 60 'aspect angle
                If o < 0 Then
                    o = o + 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 2
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                o = pospla(s, 1) + 90 'aspect angle
                If o > 360 Then
                    o = o - 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 3
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                o = pospla(s, 1) - 90 'aspect angle
                If o < 0 Then
                    o = o + 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 3
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                o = pospla(s, 1) + 120 'aspect angle
                If o > 360 Then
                    o = o - 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 4
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                o = pospla(s, 1) - 120 'aspect angle
                If o < 0 Then
                    o = o + 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 4
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                ' Only +180 is tested, because −180 lands on the same point once wrapped.
                o = pospla(s, 1) + 180 'aspect angle
                If o > 360 Then
                    o = o - 360
                End If
                If o < pospla(t, 2) Then o = o + 360
                If pospla(t, 2) < o And pospla(t, 3) > o Then
                    i = 365 / (pospla(t, 3) - pospla(t, 2))
                    m = o - pospla(t, 2)
                    n = i * m
                    q = 5
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If

                ' This mirrors the forward tests for rows whose recap2 entry ends in "r",
                ' measuring from the start downward.
                If Strings.Right(recap2(t), 1) = "r" Then
                    'retrograde planets calculate backwards, targets above the start lowered by 360
                    o = pospla(s, 1)
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        ' Span and distance are taken as start minus end and start minus target,
                        ' so both stay positive. For example, start 5 and end −5 after unwrapping,
                        ' with natal 358 lowered to −2, give i = 365/10 = 36.5, m = 7 and n =
                        ' 255.5 days.
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 1
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) + 60 'aspect angle
                    If o > 360 Then
                        o = o - 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 2
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) - 60 'aspect angle
                    If o < 0 Then
                        o = o + 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 2
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) + 90 'aspect angle
                    If o > 360 Then
                        o = o - 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 3
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) - 90 'aspect angle
                    If o < 0 Then
                        o = o + 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 3
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) + 120 'aspect angle
                    If o > 360 Then
                        o = o - 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 4
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) - 120 'aspect angle
                    If o < 0 Then
                        o = o + 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 4
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If

                    o = pospla(s, 1) + 180 'aspect angle
                    If o > 360 Then
                        o = o - 360
                    End If
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 2) > o And pospla(t, 3) < o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 5
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg.Text = TextProg.Text + pla(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                    End If
                End If
            Next
        Next

        ' The second section tests the same moving planets against posmai column 1, conjunction
        ' only, writing to TextProg1 with the number s as the label. It reads the pospla end
        ' values unwrapped by the first section, so it must run after it.
        For t = 1 To 12
            For s = 1 To 12
                If Strings.Right(recap2(t), 1) <> "r" Then
                    'no retrogrades
                    n = pospla(t, 3)
                    o = posmai(s, 1)
                    If o < pospla(t, 2) Then
                        o = o + 360
                    End If
                    If pospla(t, 2) < o And n > o Then
                        i = 365 / (n - pospla(t, 2))
                        m = o - pospla(t, 2)
                        n = i * m
                        q = 1
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        ' Str(s) gives the number with a leading space for positive values.
                        TextProg1.Text = TextProg1.Text + pla(t) + asp(q) + Str(s) + " " + dp + vbCrLf
                    End If
                Else
                    'retrogrades
                    o = posmai(s, 1)
                    ' Nothing is unwrapped here. A target above the start is lowered by 360 so
                    ' that it can sit between the already unwrapped end and the start.
                    If o > pospla(t, 2) Then o = o - 360
                    If pospla(t, 3) < o And pospla(t, 2) > o Then
                        i = 365 / (pospla(t, 2) - pospla(t, 3))
                        m = pospla(t, 2) - o
                        n = i * m
                        q = 1
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                        TextProg1.Text = TextProg1.Text + pla(t) + asp(q) + Str(s) + " " + dp + vbCrLf
                    End If
                End If
            Next s
        Next

        For t = 1 To 12
            For s = 1 To 12
                ' Moving cusps against natal planets, conjunction only. A cusp whose end passed 0°
                ' is unwrapped in posmai itself, as the planets are above.
                If posmai(t, 3) < posmai(t, 2) Then
                    posmai(t, 3) = posmai(t, 3) + 360
                End If
                o = pospla(s, 1)
                If o < posmai(t, 2) Then o = o + 360
                If posmai(t, 2) < o And posmai(t, 3) > o Then
                    ' This is the same interpolation as for planets. Start 350 and end 10,
                    ' unwrapped to 370, with a natal planet at 5 lifted to 365, give i = 365/20 =
                    ' 18.25, m = 15 and n = 273.75 days.
                    i = 365 / (posmai(t, 3) - posmai(t, 2))
                    m = o - posmai(t, 2)
                    n = i * m
                    q = 1
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    ' Moving rows here are labelled by the number t, not a name.
                    TextProg2.Text = TextProg2.Text + Str(t) + asp(q) + pla(s) + " " + dp + vbCrLf
                End If
            Next
        Next

        ' The fourth section tests posmai rows moving against posmai column 1, conjunction only,
        ' writing to TextProg3. It relies on the third section having unwrapped posmai column 3.
        ' posmai rows have no retrograde case, so any end below the start is treated as passing
        ' 0°.
        For t = 1 To 12
            For s = 1 To 12
                o = posmai(s, 1)
                ' The loop includes t equal to s, which compares a row's movement with its own
                ' column 1 value.
                If o < posmai(t, 2) Then o = o + 360
                If posmai(t, 2) < o And posmai(t, 3) > o Then
                    i = 365 / (posmai(t, 3) - posmai(t, 2))
                    m = o - posmai(t, 2)
                    n = i * m
                    q = 1
                    dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, n, dp1)
                    TextProg3.Text = TextProg3.Text + Str(t) + asp(q) + Str(s) + " " + dp + vbCrLf
                End If
            Next
        Next

        ' The fifth section uses only row 2 of pospla, and only for posmai rows whose whole
        ' start-to-end range lies strictly inside row 2's range. Instead of interpolating, it
        ' advances both positions linearly for each whole day from 1 to 365 and compares them.
        For t = 1 To 12

            If pospla(2, 2) < posmai(t, 2) And pospla(2, 3) > posmai(t, 3) Then
                ' m and i are now degrees per day, the inverse of the earlier sections. For
                ' example, a row moving from 100 to 130 advances 30/365 ≈ 0.082° per day.
                m = (pospla(2, 3) - pospla(2, 2)) / 365
                i = (posmai(t, 3) - posmai(t, 2)) / 365

                ' e is itself the day offset, so hits fall only on whole days. A line is added
                ' every day the test passes, which can be several days in a row while both
                ' positions share the same twentieth of a degree.
                For e = 1 To 365
                    diff1 = m * e
                    b = i * e
                    diff3 = pospla(2, 2) + diff1
                    c = posmai(t, 2) + b

                    ' Both positions are scaled by 20 and truncated, so they count as equal when
                    ' they agree to a twentieth of a degree.
                    If Fix(diff3 * 20) = Fix(c * 20) Then
                        q = 1
                        dp = DateAdd(Microsoft.VisualBasic.DateInterval.Day, e, dp1)
                        ' Unlike the other sections, this line names row 2 of pla against the
                        ' number t.
                        TextProg4.Text = TextProg4.Text + pla(2) + asp(q) + Str(t) + " " + dp + vbCrLf
                    End If
                Next
            End If
        Next

        ' The five boxes and their labels are shown only after every section has filled its text.
        TextProg.Visible = True
        TextProg1.Visible = True
        TextProg2.Visible = True
        TextProg3.Visible = True
        TextProg4.Visible = True
        Label22.Visible = True
        Label23.Visible = True
        Label24.Visible = True
        Label25.Visible = True
        Label26.Visible = True
        ' Label65 and Text3 are hidden when the results are shown.
        Label65.Visible = False
        Text3.Visible = False
    End Sub
End Class
