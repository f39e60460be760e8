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

    ''' <summary>
    ''' Farid Benali, 20/03/2000 12:00 UT at Lille: swetest gives the Sun at 0 Aries 10'57" and the
    ''' Moon at 183.98; the Midheaven is at 1 Aries 13'. In 2014 the progressed Moon goes from 351.4
    ''' to 4.9 degrees.
    ''' </summary>
    <Fact>
    Public Sub Progressions_ListContactsAcross0Degrees()
        Dim f = Ouvrir("Farid Benali")
        f.anpr.Enabled = True
        Taper(f.anpr, "2014")
        Assert.Contains("WqQ 12/11/2014", f.TextProg.Text)
        Assert.Contains("WwW 23/02/2015", f.TextProg.Text)
        Assert.Contains("Wq 10 10/12/2014", f.TextProg1.Text)
        ' Mercury backwards from 0.4 to 359.9, and the Midheaven forwards from 359.9 to 0.4.
        Module1.pospla(3, 2) = 0.4 : Module1.pospla(3, 3) = 359.9 : Module1.recap2(3) = "00bel24r"
        Module1.posmai(10, 2) = 359.9 : Module1.posmai(10, 3) = 0.4
        f.recherchedatesprog()
        Assert.Contains("EqQ 25/08/2014", f.TextProg.Text)
        Assert.Contains(" 10qQ 12/10/2014", f.TextProg2.Text)
    End Sub

    <Fact>
    Public Sub SolarReturn_FindsTheSunAcross0Degrees()
        Dim f = Ouvrir("Farid Benali")
        f.anrs.Enabled = True
        Taper(f.anrs, "2027")
        Assert.Equal("21/03/2027", Module1.affdate)
        Assert.Equal("00bel11", f.AffRecap(23).Text)
    End Sub

    ''' <summary>
    ''' Emma Leroy, 29/02/1984 09:48 UT: swetest gives the Sun at 10 Pisces 00'05".
    ''' </summary>
    <Fact>
    Public Sub LeapDayBirth_ProgressionsAndSolarReturnInACommonYear()
        Dim f = Ouvrir("Emma Leroy")
        f.anpr.Enabled = True
        Taper(f.anpr, "2010")
        Assert.Equal("Progressions Secondaires : 26 ans", f.Label28.Text)
        f.anrs.Enabled = True
        Taper(f.anrs, "2027")
        Assert.Equal("10poi00", f.AffRecap(23).Text)
    End Sub

End Class
