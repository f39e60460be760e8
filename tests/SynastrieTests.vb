Imports ULand

Public Class SynastrieTests

    ''' <summary>
    ''' Bernard Petit, 02/11/1965 06:15 UT: swetest gives the Sun at 9 Scorpio 37'06".
    ''' </summary>
    <Fact>
    Public Sub Ok_PutsTheSecondThemeInTheSecondColumn()
        Dim f = Ouvrir("Alice Martin")
        f.Synast.PerformClick()
        Assert.False(f.Visible)
        Dim g = Forms.Gestion
        g.Combo1.Text = "Bernard Petit"
        g.Button2.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal("09sco37", f.AffRecap(23).Text)
        Assert.Equal("Bernard Petit", Module1.nom2)
    End Sub

    <Fact>
    Public Sub Annuler_LeavesTheSecondColumnAsItWas()
        Dim f = Ouvrir("Alice Martin")
        f.Command2.PerformClick()
        Dim avant = Enumerable.Range(12, 12).Select(Function(i) f.AffRecap(i).Text).ToList()
        f.Synast.PerformClick()
        Forms.Gestion.Combo1.Text = "Bernard Petit"
        Forms.Gestion.Button1.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal(avant, Enumerable.Range(12, 12).Select(Function(i) f.AffRecap(i).Text).ToList())
    End Sub

    <Fact>
    Public Sub TextMatchingAnotherField_FillsNothing()
        Ouvrir("Alice Martin").Synast.PerformClick()
        Forms.Gestion.Combo1.Text = "1965"
        Assert.Equal("", Forms.Gestion.TextBox1.Text)
        Forms.Gestion.Button1.PerformClick()
    End Sub

End Class
