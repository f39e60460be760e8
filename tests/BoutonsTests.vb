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
