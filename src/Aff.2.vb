Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Aff
	Inherits System.Windows.Forms.Form
	Friend WithEvents Label34 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub calcdatestr()

        Dim i, t, j As Object
        Dim tetaS As Object

        ' Rows 1 to 35 are cleared, so rows left over from an earlier run do not linger.
        For i = 1 To 35
            For j = 1 To 3
                tabAM(i, j) = 0
            Next
        Next

        ' t is the next free row of tabAM. Each match fills one row and appends one CRLF-ended
        ' line to tt, in loop order.
        t = 1

        For i = 0 To 5
            ' Row 1 is skipped entirely.
            If i = 1 Then GoTo BI2
            For j = 1 To 12

BI1:
                ' For rows whose recap2 entry does not end in "r", column 3 is kept at or above
                ' column 2. For example, 350 and 10 become 350 and 370. Later passes of the j loop
                ' leave it unchanged.
                If Right(recap2(i), 1) <> "r" Then
                    If pospla(i, 3) < pospla(i, 2) Then
                        pospla(i, 3) = pospla(i, 3) + 360
                    End If
                End If


                '--------  CONJONCTION -----
                If pospla(i, 2) > pospla(j, 1) - 0.7 And pospla(i, 2) < pospla(j, 1) + 0.7 Then
                    q = 1

                    ' Row i of pospla is listed as pla(i + 1), while row j is listed as pla(j).
                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    ' q picks the aspect text from asp().
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If
                '--------  OPPOSITION -----
                tetaS = pospla(j, 1) + 60
                ' The sum is folded back into range: 330 + 60 = 390 becomes 30.
                If tetaS > 360 Then tetaS = tetaS - 360
                ' Each offset is tested both ways, adding and subtracting, so the same q is
                ' recorded whether pospla(i, 2) lies ahead of or behind pospla(j, 1).
                If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                    q = 2

                    tabAM(t, 1) = i + 1
                    tabAM(t, 2) = j
                    tabAM(t, 3) = q
                    t = t + 1
                    tt.Text = tt.Text & " - " & pla(i + 1) & asp(q) & pla(j) & Chr(13) & Chr(10)
                End If

                tetaS = pospla(j, 1) - 60
                ' The difference is folded back into range: 20 - 60 = -40 becomes 320.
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

        ' OpenMode.Output replaces the whole file on each save.
        FileOpen(2, fichier, OpenMode.Output)
        Dim st As String
        st = Text1.Text
        ' WriteLine writes the text as a quoted field, so it has to be read back with Input rather
        ' than LineInput.
        WriteLine(2, st)
        FileClose(2)

        EnregTxt.Enabled = False

        ' This resets flagtexte to the same value that Load sets.
        flagtexte = 0

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        Label34.Text = Now.ToShortDateString & " " & Now.ToShortTimeString
    End Sub

    Private Sub Aff_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' FileOpen throws if this file is missing.
        FileOpen(3, "c:\U-Land\Ressources\DocU.dat", OpenMode.Input)
        Dim u As Object
        ' Only these two exact first-line values change anything. Any other line leaves Dt, anrs,
        ' anpr and flagdte as they were.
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


        ' Slots 12 to 23 are hidden and slots 0 to 11 are blanked, leaving twelve visible slots.
        For i = SE_SIDM_BABYL_HUBER To 23
            Label14(i).Visible = False
        Next i

        For i = SE_SIDM_BABYL_HUBER To 23
            AffRecap(i).Visible = False
        Next i


        TextProg.Text = ""
        TextProg.Visible = False
        For i = 0 To SE_SIDM_BABYL_KUGLER3
            AffRecap(i).Text = ""
        Next i

        For i = 0 To SE_SIDM_BABYL_KUGLER3
            Label14(i).Text = ""
        Next i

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

        ' This call comes last, so Command1_Click runs after every control is reset and flagtt is
        ' 1.
        Command1_Click(Command1, New System.EventArgs())
    End Sub

    Private Sub geolat_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles geolat.TextChanged

        ' Val reads the leading number with "." as the decimal separator in any culture. Empty or
        ' non-numeric text gives 0.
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
End Class
