' Event handlers for the chart window. On load it resets the panels and shows the natal chart
' together with the study text saved in fichier. Its buttons and boxes redraw the chart with
' transits for the present moment, or with a second theme from Gestion. They also run RS or
' mnuProg_Click for a typed year, or list transit dates for a year ahead. Planet and house
' positions come from the Swiss Ephemeris through positionsTran, which fills column 2 of pospla,
' recap2 and recap3 before RecapitulationTran and dessincarteprog are called. Dt_Click, calcdatest
' and calcdatestr share pospla, recap2, ci, q and tt: each day's two position sets are written
' first and then searched.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Aff
	Inherits System.Windows.Forms.Form
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Lists, under the line calcdatest has just written, each body in rows 0 and 2 to 5 whose
    ''' column 2 position lies within 0.7 of a natal point or of that point shifted by ±60, ±90,
    ''' ±120 or 180. Each match goes into tabAM as body number, natal index and q. Example: natal
    ''' 100 plus 90 gives 190, and a position of 190.5 lies inside 189.3 to 190.7, so a row with q =
    ''' 3 is added.
    ''' </summary>
    Public Sub calcdatestr()

        Dim i, t, j As Object
        Dim tetaS As Object

        ' tabAM is cleared so that it holds only this call's matches; t points at the next free
        ' row.
        For i = 1 To 35
            For j = 1 To 3
                tabAM(i, j) = 0
            Next
        Next

        t = 1

        For i = 0 To 5
            ' Row 1 is skipped by jumping straight to the Next of the outer loop.
            If i = 1 Then GoTo BI2
            For j = 1 To 12

BI1:
                ' Only column 3 changes here; the orb tests below read column 2 alone.
                If VB.Right(recap2(i), 1) <> "r" Then
                    If pospla(i, 3) < pospla(i, 2) Then
                        pospla(i, 3) = pospla(i, 3) + 360
                    End If
                End If


                '--------  CONJONCTION -----
                If pospla(i, 2) > pospla(j, 1) - 0.7 And pospla(i, 2) < pospla(j, 1) + 0.7 Then
                    q = 1

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If
                '--------  OPPOSITION -----
                tetaS = pospla(j, 1) + 60
                If tetaS > 360 Then tetaS = tetaS - 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 2

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

                tetaS = pospla(j, 1) - 60
                If tetaS < 0 Then tetaS = tetaS + 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 2

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

                '--------  TRIGONE -----
                tetaS = pospla(j, 1) + 90
                If tetaS > 360 Then tetaS = tetaS - 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 3

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

                tetaS = pospla(j, 1) - 90
                If tetaS < 0 Then tetaS = tetaS + 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 3

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If


                '--------  CARREE -----
                tetaS = pospla(j, 1) + 120
                If tetaS > 360 Then tetaS = tetaS - 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 4

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

                tetaS = pospla(j, 1) - 120
                If tetaS < 0 Then tetaS = tetaS + 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 4

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If


                '--------  QUINCONSE -----
                tetaS = pospla(j, 1) + 180
                If tetaS > 360 Then tetaS = tetaS - 360
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 5

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

            Next
BI2:
        Next

    End Sub

    Private Sub EnregTxt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnregTxt.Click

        ' File number 2 is also used by Command1_Click; each handler opens and closes it within
        ' itself. Output mode replaces any earlier text in the file.
        FileOpen(2, fichier, OpenMode.Output)
        WriteLine(2, Text1.Text)
        FileClose(2)

        EnregTxt.Enabled = False

        ' flagtexte = 0 tells Command4_Click that nothing is left unsaved.
        flagtexte = 0

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshed on each tick of Timer1, which Aff_Load starts.
        Label34.Text = Now.ToShortDateString & " " & Now.ToShortTimeString
    End Sub

    Private Sub Aff_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The first line of this file decides whether Dt, anrs and anpr are usable, and sets
        ' flagdte to match. Any other line leaves both the controls and flagdte as they were.
        FileOpen(3, "c:\U-Land\Ressources\DocU.dat", OpenMode.Input)
        Dim u As Object
        u = LineInput(3)
        If u = "123" Then
            Me.Dt.Enabled = False
            Me.anrs.Enabled = False
            Me.anpr.Enabled = False
            flagdte = 0
        End If
        If u = "536-AEB" Then
            Me.Dt.Enabled = True
            Me.anrs.Enabled = True
            Me.anpr.Enabled = True
            flagdte = 1
        End If
        FileClose(3)

        Me.Timer1.Start()

        Dim i As Object
        datas()

        flagtexte = 0


        ' Rows 12 to 23 of the label arrays are hidden and rows 0 to 11 emptied, so the recap
        ' starts blank.
        For i = 12 To 23
            Label14(i).Visible = False
        Next i

        For i = 12 To 23
            AffRecap(i).Visible = False
        Next i


        TextProg.Text = ""
        TextProg.Visible = False
        For i = 0 To 11
            AffRecap(i).Text = ""
        Next i

        For i = 0 To 11
            Label14(i).Text = ""
        Next i

        ' The progression panels stay hidden until anpr asks for them.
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
        EnregTxt.Visible = False
        Text1.Visible = False
        LabEt.Visible = False

        flagtt = 1

        Label31.Text = nom
        Form1.Visible = False

        ' This comes last, after the panels are reset: Command1_Click draws the natal chart and
        ' loads the study text.
        Command1_Click(Command1, New System.EventArgs())
    End Sub

    Private Sub geolat_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles geolat.TextChanged

        ' Val reads the leading number of the text, so an empty or unreadable box gives 0. Each
        ' keystroke updates the value, as in the other boxes below.
        lat = Val(geolat.Text)

    End Sub

    Private Sub geolatactu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles geolatactu.TextChanged

        latactu = Val(geolatactu.Text)

    End Sub

    Private Sub geolon_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles geolon.TextChanged

        lon = Val(geolon.Text)

    End Sub

    Private Sub geolonactu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles geolonactu.TextChanged

        lonactu = Val(geolonactu.Text)

    End Sub

    Private Sub hour_Renamed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hour_Renamed.TextChanged

        ihour = Val(hour_Renamed.Text)

    End Sub

    Private Sub minute_Renamed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles minute_Renamed.TextChanged

        imin = Val(minute_Renamed.Text)

    End Sub

    Private Sub Day_Renamed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Day_Renamed.TextChanged

        iday = Val(Day_Renamed.Text)

    End Sub

    Private Sub Month_Renamed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Month_Renamed.TextChanged

        imonth = Val(Month_Renamed.Text)

    End Sub

    Private Sub Year_Renamed_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Year_Renamed.TextChanged

        iyear = Val(Year_Renamed.Text)

    End Sub

    ''' <summary>
    ''' The natal chart, with the study panel holding the theme's saved text.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        mnuNatal_Click()
        ' EnregTxt_Click wrote the text with WriteLine, so it is read back whole with Input.
        Dim st As String = ""
        ' Dir returns an empty string when the file is missing, which leaves the study text empty.
        If Dir(fichier) <> "" Then
            FileOpen(2, fichier, OpenMode.Input)
            Input(2, st)
            FileClose(2)
        End If
        ' Setting Text1.Text raises Text1_TextChanged, which marks the text as changed and enables
        ' EnregTxt. The next two lines undo that, so a freshly loaded text counts as saved.
        Text1.Text = st
        EnregTxt.Enabled = False
        flagtexte = 0
        LabEt.Visible = True
        Text1.Visible = True
        EnregTxt.Visible = True

    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged

        ' Any change marks the text unsaved, including the one Command1_Click makes while loading.
        flagtexte = 1
        EnregTxt.Enabled = True

    End Sub

    Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click

        Form1.Show()
        Form1.BringToFront()

    End Sub

    ''' <summary>
    ''' Transits: the planets at the present moment and the house cusps at the present place
    ''' around the natal wheel.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

        mnuNatal_Click()
        Dim maintenant As Date = Date.UtcNow
        ' The hour is passed as a fraction, so 14:45 becomes 14 + 45/60 = 14.75 and seconds are
        ' dropped. The cusps use the present place from geolatactu and geolonactu.
        positionsTran(swe_julday(maintenant.Year, maintenant.Month, maintenant.Day, maintenant.Hour + maintenant.Minute / 60, SE_GREG_CAL), latactu, lonactu)
        RecapitulationTran()
        dessincarteprog()

    End Sub

    ''' <summary>
    ''' Dates Tr.: for each day of the coming year, the positions at 0h of that day and of the next
    ''' one, which calcdatest searches for hits.
    ''' </summary>
    Private Sub Dt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Dt.Click

        Dim i As Integer
        Dim jour As Date
        tt.Text = ""
        ' ci is a shared field; calcdatest dates each hit as Today plus ci. The scan covers 365
        ' days, from today to today + 364, each compared with the day after it.
        For ci = 0 To 364
            ' The next day is computed first because positionsTran writes only column 2. Its
            ' positions are copied to column 3 before day ci overwrites column 2.
            jour = DateAdd(DateInterval.Day, ci + 1, Today)
            positionsTran(swe_julday(jour.Year, jour.Month, jour.Day, 0, SE_GREG_CAL), latactu, lonactu)
            For i = 1 To 12
                pospla(i, 3) = pospla(i, 2)
            Next
            jour = DateAdd(DateInterval.Day, ci, Today)
            positionsTran(swe_julday(jour.Year, jour.Month, jour.Day, 0, SE_GREG_CAL), latactu, lonactu)
            ' "r" where the body moved backwards between the two days, across 0 degrees too. Then
            ' body k moves to row k - 1, where calcdatest and calcdatestr read it as pla(k).
            For i = 1 To 12
                ' recap2 is cut to seven characters before the test below appends its own "r".
                recap2(i) = VB.Left(recap2(i), 7)
                ' Example: 10 then 9.5 gives (10 - 9.5 + 360) Mod 360 = 0.5, which is under 180,
                ' so "r" is added. 359.9 then 0.2 gives 359.7, so there is no "r". 0.2 then 359.9
                ' gives 0.3, so "r" is added.
                If pospla(i, 3) <> pospla(i, 2) And (pospla(i, 2) - pospla(i, 3) + 360) Mod 360 < 180 Then recap2(i) = recap2(i) & "r"
                recap2(i - 1) = recap2(i) : pospla(i - 1, 2) = pospla(i, 2) : pospla(i - 1, 3) = pospla(i, 3)
            Next
            calcdatest()
        Next

    End Sub

    Private Sub anrs_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles anrs.TextChanged

        ars = Val(anrs.Text)
        ' RS runs only once the value is a four-digit year. Typing 2025 calls it on the fourth
        ' digit, not on 2, 20 or 202.
        If ars >= 1000 And ars <= 9999 Then RS()

    End Sub

    Private Sub anpr_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles anpr.TextChanged

        apr = Val(anpr.Text)
        ' Gated the same way as anrs: partial years do not trigger the progression.
        If apr >= 1000 And apr <= 9999 Then
            mnuProg_Click()
            ' The study panel shares its place with the progression lists.
            LabEt.Visible = False
            Text1.Visible = False
            EnregTxt.Visible = False
        End If

    End Sub

    Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click

        Form3.Show()

    End Sub

    Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click

        ' Shows the window title in a box captioned with the button's text.
        MsgBox(Me.Text, MsgBoxStyle.Information, Command7.Text)

    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click

        ' With unsaved study text the user is asked first; End then stops the program whichever
        ' answer was given.
        If flagtexte = 1 Then
            If MsgBox("Enregistrer le texte d'Etude ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Command4.Text) = MsgBoxResult.Yes Then EnregTxt_Click(EnregTxt, New System.EventArgs())
        End If
        End

    End Sub

    ''' <summary>
    ''' The planets at jd into pospla(i, 2) and recap2, "r" ending those that move backwards, and
    ''' the house cusps at latitude lt and longitude lg into recap3.
    ''' </summary>
    Private Sub positionsTran(ByVal jd As Double, ByVal lt As Double, ByVal lg As Double)

        Dim xx(6), xh(13), xa(10) As Double
        Dim serr As String
        Dim i, p As Integer
        ' Fourteen values of p, less the two skipped, fill rows 1 to 12. i starts at 0 and is
        ' raised before each use.
        For p = 0 To 13
            ' Bodies 10 and 12 are skipped, as in mnuNatal_Click.
            If p = 10 Or p = 12 Then Continue For
            i = i + 1
            ' serr is a 255-character buffer that receives the library's error text.
            serr = New String(vbNullChar, 255)
            swe_calc(jd, p, 258, xx(0), serr)
            pospla(i, 2) = xx(0)
            ' xx(3) is the speed in longitude.
            recap2(i) = recapdeg(xx(0)) & IIf(xx(3) < 0, "r", "")
        Next
        ' swe_houses_ex puts cusp k in xh(k), so xh(0) is not read; xa is filled but not used
        ' here.
        swe_houses_ex(jd, 258, lt, lg, 80, xh(0), xa(0))
        For i = 1 To 12
            recap3(i) = recapdeg(xh(i))
        Next

    End Sub

    ''' <summary>
    ''' A longitude written as recap writes it: degrees within the sign, the sign, the minutes,
    ''' rounded to the minute as mnuNatal_Click rounds.
    ''' </summary>
    Private Function recapdeg(ByVal x As Double) As String

        Dim hh, mm, index
        ' Outdeg3(x) is read by position: the first three characters as degrees, characters 5 and
        ' 6 as minutes, and 8 and 9 as seconds.
        hh = Val(VB.Left(Outdeg3(x), 3))
        mm = Val(Mid(Outdeg3(x), 5, 2))
        ' Seconds above 30 round the minute up; exactly 30 does not. Example: 245°59'45" gives
        ' minutes 60, carried to 246°00'. Eight subtractions of 30 then leave hh = 6 and index =
        ' 9, so the result is "06", sign(9), "00".
        If Val(Mid(Outdeg3(x), 8, 2)) > 30 Then mm = mm + 1
        If mm >= 60 Then hh = hh + 1 : mm = mm - 60
        ' A carry such as 359°59'40" reaches 360, which wraps to 0 and the first sign.
        If hh >= 360 Then hh = hh - 360
        index = 1
        Do While hh >= 30
            hh = hh - 30
            index = index + 1
        Loop
        Return VB6.Format(hh, "00") & sign(index) & VB6.Format(mm, "00")

    End Function

    Private Sub Synast_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Synast.Click

        ' The window is hidden, not closed: when it is shown again, Aff_VisibleChanged acts on
        ' oksyn.
        Me.Hide()
        Gestion.Show()

    End Sub

    ''' <summary>
    ''' Shown again by Gestion's Ok, the window puts the second theme beside and around the natal
    ''' chart: its planets at its date and hour, its house cusps at its place.
    ''' </summary>
    Private Sub Aff_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged

        If Visible And oksyn = 1 Then
            ' oksyn is cleared first, so later hide and show cycles redraw nothing until it is set
            ' to 1 again.
            oksyn = 0
            mnuNatal_Click()
            ' The second theme's hour and minute are joined as a fraction, as in Command2_Click,
            ' and its own place lat2, lon2 is used for the cusps.
            positionsTran(swe_julday(iyear2, imonth2, iday2, ihour2 + imin2 / 60, SE_GREG_CAL), lat2, lon2)
            RecapitulationTran()
            dessincarteprog()
        End If

    End Sub

    ' Form1, the startup window, stays hidden behind this one: closing this one ends the program.
    Private Sub Aff_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Form1.Close()

    End Sub
End Class
