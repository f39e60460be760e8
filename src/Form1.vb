Friend Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        LireThemes("")
        Combo1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Fills the main window's boxes with the chosen theme, whose name becomes nom and names its
    ''' study file, and shows its natal chart.
    ''' </summary>
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        LireThemes(Combo1.Text)
        Me.Hide()
        ' Aff_Load computes the chart on the first showing only.
        If Aff.Visible Then
            Aff.Label31.Text = nom
            Aff.Command1.PerformClick()
        Else
            Aff.Show()
        End If
    End Sub

    ''' <summary>
    ''' Reads the saved themes, ten fields a record as Gestion reads them: with no name chosen it
    ''' lists them, else it puts the chosen one into the main window's boxes.
    ''' </summary>
    Private Sub LireThemes(ByVal choisi As String)
        FileOpen(1, "c:\U-Land\Ressources\NomsEtude.txt", OpenMode.Input)
        Dim nom1, annee, mois, jour, hr, nbminu, lon1, lat1, lonactu1, latactu1 As String
        While Not EOF(1)
            Input(1, nom1)
            Input(1, annee)
            Input(1, mois)
            Input(1, jour)
            Input(1, hr)
            Input(1, nbminu)
            Input(1, lon1)
            Input(1, lat1)
            Input(1, lonactu1)
            Input(1, latactu1)
            If choisi = "" Then Combo1.Items.Add(nom1)
            If nom1 = choisi Then
                nom = nom1
                fichier = "c:\U-Land\Ressources\" & nom1 & ".txt"
                Aff.Day_Renamed.Text = jour
                Aff.Month_Renamed.Text = mois
                Aff.Year_Renamed.Text = annee
                Aff.hour_Renamed.Text = hr
                Aff.minute_Renamed.Text = nbminu
                Aff.geolon.Text = lon1
                Aff.geolat.Text = lat1
                Aff.geolonactu.Text = lonactu1
                Aff.geolatactu.Text = latactu1
            End If
        End While
        FileClose(1)
    End Sub
End Class
