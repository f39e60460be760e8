Imports System.IO
Imports ULand

''' <summary>
''' The study text of a theme, in its file in the resource folder; each test removes what it saved.
''' </summary>
Public Class EtudeTests

    Private Sub Effacer(ByVal nom As String)
        File.Delete(Path.Combine("c:", "U-Land", "Ressources", nom & ".txt"))
    End Sub

    <Fact>
    Public Sub SavedText_ComesBackWholeWhenTheThemeIsChosenAgain()
        Dim f = Ouvrir("Claire Dubois")
        Try
            Assert.Equal("", f.Text1.Text)
            Assert.False(f.EnregTxt.Enabled)
            f.Text1.Text = "Lune en Poissons," & vbCrLf & "à revoir." & vbCrLf & "Fin"
            Assert.True(f.EnregTxt.Enabled)
            f.EnregTxt.PerformClick()
            f.Text1.Text = ""
            Ouvrir("Claire Dubois")
            Assert.Equal("Lune en Poissons," & vbCrLf & "à revoir." & vbCrLf & "Fin", f.Text1.Text)
            Assert.False(f.EnregTxt.Enabled)
            Assert.True(f.Text1.Visible And f.LabEt.Visible And f.EnregTxt.Visible)
        Finally
            Effacer("Claire Dubois")
        End Try
    End Sub

    ''' <summary>
    ''' Denis Moreau, 09/01/1958 03:05 UT: swetest gives the Sun at 18 Capricorn 21'15".
    ''' </summary>
    <Fact>
    Public Sub SaisieDunTheme_RecomputesTheChartWithThatThemesOwnText()
        Dim f = Ouvrir("Claire Dubois")
        Try
            f.Text1.Text = "Texte de Claire"
            f.EnregTxt.PerformClick()
            f.Command6.PerformClick()
            Assert.True(Forms.Form1.Visible)
            Forms.Form1.Combo1.SelectedItem = "Denis Moreau"
            Forms.Form1.Button1.PerformClick()
            Assert.Equal("Denis Moreau", f.Label31.Text)
            Assert.Equal("18cap21", f.AffRecap(0).Text)
            Assert.Equal("", f.Text1.Text)
        Finally
            Effacer("Claire Dubois")
        End Try
    End Sub

End Class
