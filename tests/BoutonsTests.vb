Imports System.Drawing
Imports System.Text.RegularExpressions
Imports ULand

Public Class BoutonsTests

    <Fact>
    Public Sub Transits_FillTheSecondColumnAndDrawAroundTheWheel()
        Dim f = Ouvrir("Alice Martin")
        f.Command1.PerformClick()
        Dim avant As New Bitmap(f.Out.Image)
        f.Command2.PerformClick()
        For i = 12 To 23
            Assert.Matches("^\d\d[a-z]{3}\d\dr?$", f.AffRecap(i).Text)
            Assert.Matches("^\d\d[a-z]{3}\d\d$", f.Label14(i).Text)
            Assert.True(f.AffRecap(i).Visible And f.Label14(i).Visible)
        Next
        Dim apres As Bitmap = f.Out.Image
        Assert.True(Enumerable.Range(0, apres.Width * apres.Height).Any(Function(k) avant.GetPixel(k Mod apres.Width, k \ apres.Width) <> apres.GetPixel(k Mod apres.Width, k \ apres.Width)))
    End Sub

    <Fact>
    Public Sub DatesTr_ListsHitsDatedWithinTheComingYear()
        Dim f = Ouvrir("Alice Martin")
        f.Dt.Enabled = True
        f.Dt.PerformClick()
        Dim dates = Regex.Matches(f.tt.Text, "\d\d/\d\d/\d{4}").Cast(Of Match)().Select(Function(m) CDate(m.Value)).ToList()
        Assert.NotEmpty(dates)
        Assert.All(dates, Sub(d) Assert.InRange(d, Today, Today.AddDays(364)))
        Assert.True(f.tt.Visible And f.Labeltt.Visible)
        ' Each hit's planet, pla(k) for body k - 1, makes that aspect to the natal point on that day.
        For Each m As Match In Regex.Matches(f.tt.Text, "^(.)([qtrew])(.) (\S+)\r?$", RegexOptions.Multiline)
            Dim jour = CDate(m.Groups(4).Value)
            Dim xx(5) As Double
            swe_calc(swe_julday(jour.Year, jour.Month, jour.Day, 0, SE_GREG_CAL), Array.IndexOf(Module1.pla, m.Groups(1).Value) - 1, 258, xx(0), New String(vbNullChar, 255))
            Dim ecart As Double = (xx(0) - Module1.pospla(Array.IndexOf(Module1.pla, m.Groups(3).Value), 1) + 360) Mod 360
            Assert.InRange(Math.Min(ecart, 360 - ecart) - {0, 60, 90, 120, 180}("qtrew".IndexOf(m.Groups(2).Value)), -0.5, 0.5)
        Next
    End Sub

    <Fact>
    Public Sub DatesTr_FindsHitsAcross0Degrees()
        Dim f = Ouvrir("Alice Martin")
        f.tt.Text = ""
        Module1.ci = 0
        ' The natal Sun put at 0.2; Saturn forwards from 359.9 to 0.3, Uranus backwards from 0.4 to 359.9.
        Module1.pospla(1, 1) = 0.2
        Module1.pospla(6, 2) = 359.9 : Module1.pospla(6, 3) = 0.3 : Module1.recap2(6) = "29poi54"
        Module1.pospla(7, 2) = 0.4 : Module1.pospla(7, 3) = 359.9 : Module1.recap2(7) = "00bel24r"
        f.calcdatest()
        Assert.Contains("UqQ " & Today & vbCrLf, f.tt.Text)
        Assert.Equal({"IqQ " & Today}, f.tt.Text.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("I")))
    End Sub

    <Fact>
    Public Sub Dignites_OpensForm3AndFermerClosesIt()
        Dim f = Ouvrir("Alice Martin")
        f.Command8.PerformClick()
        Dim d = Forms.Form3
        Assert.True(d.Visible)
        d.Command1.PerformClick()
        Assert.True(d.IsDisposed)
    End Sub

End Class
