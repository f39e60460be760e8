Imports ULand

''' <summary>
''' Alice Martin, 14/07/1980 10:30 UT at 2.35 E 48.85 N. swetest gives the Sun at 112.1184 (22 Cancer
''' 07'), and Placidus house I at UT - delta T (the moment the code takes for houses) at 1 Libra 30'57".
''' </summary>
Public Class ThemeTests

    <Fact>
    Public Sub Start_OkFillsTheMainWindowWithTheChosenTheme()
        Dim f = Ouvrir("Bernard Petit")
        Assert.Equal("02", f.Day_Renamed.Text)
        Assert.Equal("11", f.Month_Renamed.Text)
        Assert.Equal("1965", f.Year_Renamed.Text)
        Assert.Equal("06", f.hour_Renamed.Text)
        Assert.Equal("15", f.minute_Renamed.Text)
        Assert.Equal("4.83", f.geolon.Text)
        Assert.Equal("45.76", f.geolat.Text)
        Assert.Equal("Bernard Petit", f.Label31.Text)
    End Sub

    <Fact>
    Public Sub Natal_ListsAndDrawsTheChart()
        Dim f = Ouvrir("Alice Martin")
        f.Command1.PerformClick()
        Assert.Equal("22can07", f.AffRecap(0).Text)
        Assert.Equal("01bal31", f.Label14(0).Text)
        Assert.Contains(" 1 22.can = 22° Cancer", f.TextBox1.Text)
        Assert.Contains(" 1 1.bal=1° Balance", f.TextBox1.Text)
        Assert.NotNull(f.Out.Image)
    End Sub

    <Fact>
    Public Sub Progressions_StartOnTheFourthDigitOfTheYear()
        Dim f = Ouvrir("Alice Martin")
        f.Command1.PerformClick()
        f.anpr.Enabled = True
        Taper(f.anpr, "201")
        Assert.False(f.AffRecap(23).Visible)
        Taper(f.anpr, "2010")
        Assert.Equal("Progressions Secondaires : 30 ans", f.Label28.Text)
        Assert.True(f.AffRecap(23).Visible)
        Assert.InRange(Degres(f.AffRecap(23).Text) - Degres(f.AffRecap(0).Text), 27.0, 31.0)
        Assert.NotEqual("", f.TextProg.Text)
        Assert.True(f.TextProg.Visible)
    End Sub

    <Fact>
    Public Sub SolarReturn_PutsTheSunBackOnItsNatalPlace()
        Dim f = Ouvrir("Alice Martin")
        f.Command1.PerformClick()
        f.anrs.Enabled = True
        Taper(f.anrs, "202")
        Assert.False(f.AffRecap(23).Visible)
        Taper(f.anrs, "2026")
        Assert.InRange(Degres(f.AffRecap(23).Text) - Degres(f.AffRecap(0).Text), -1 / 60, 1 / 60)
        Assert.Equal(12, Enumerable.Range(12, 12).Count(Function(i) f.Label14(i).Visible And f.Label14(i).Text <> ""))
        ' swetest: Mercury moves backwards on 14/07/2026 (-0.63 degree a day); the Sun never does.
        Assert.EndsWith("r", f.AffRecap(21).Text)
        Assert.Matches("\d$", f.AffRecap(23).Text)
        Assert.Contains("QqQ", f.Text3.Text)
        Assert.True(f.Text3.Visible)
        Assert.True(f.Label65.Visible)
    End Sub

End Class
