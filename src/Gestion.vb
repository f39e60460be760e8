' Lets the user pick a stored study by name and hands its date, time and coordinates back to the
' Aff form through Module1 variables. Load fills Combo1 from NomsEtude.txt, and changing the combo
' text rereads the file to show the matching record. Button2 parses the text boxes into the *2
' globals and sets oksyn, while Button1 sets annulesyn; both clear the list, close the form and
' show Aff.
Imports VB = Microsoft.VisualBasic

Friend Class Gestion
    Inherits System.Windows.Forms.Form

    Private Sub Gestion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        annulesyn = 0
        Dim mypathnom = "c:\U-Land\Ressources\NomsEtude.txt"
        FileOpen(1, mypathnom, OpenMode.Input)
        Dim nom2, lonactu, lat, lon, hr, nbminu, jour, mois, annee, latactu As String
        ' Each record holds ten fields in this order: name, year, month, day, hour, minutes, lon,
        ' lat, lonactu, latactu. All ten must be read to stay aligned with the next record, though
        ' only the name is kept here.
        While Not EOF(1)
            Input(1, nom2)
            Combo1.Items.Add(nom2)
            Input(1, annee)
            Input(1, mois)
            Input(1, jour)
            Input(1, hr)
            Input(1, nbminu)
            Input(1, lon)
            Input(1, lat)
            Input(1, lonactu)
            Input(1, latactu)

        End While
        FileClose()

    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
    End Sub
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        annulesyn = 1
        Combo1.Items.Clear()
        Me.Close()
        Aff.Show()
    End Sub
    Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
        Dim lonactu1, lat1, lon1, hr1, nbminu1, jour1, mois1, annee1, nom4, latactu1 As String
        Dim nom3 As String = Combo1.Text
        Dim filenom = "c:\U-Land\Ressources\NomsEtude.txt"

        FileOpen(1, filenom, OpenMode.Input)
        While Not EOF(1)
            Input(1, nom4)
            Input(1, annee1)
            Input(1, mois1)
            Input(1, jour1)
            Input(1, hr1)
            Input(1, nbminu1)
            Input(1, lon1)
            Input(1, lat1)
            Input(1, lonactu1)
            Input(1, latactu1)
            ' Scanning continues after a match, so if names are duplicated, the last matching
            ' record's values are the ones left in the boxes.
            If nom3 = nom4 Then
                TextBox1.Text = nom4
                TextBox2.Text = jour1 & "/" & mois1 & "/" & annee1
                TextBox3.Text = hr1 & ":" & nbminu1
                TextBox4.Text = lon1
                TextBox5.Text = lat1
                TextBox6.Text = lonactu1
                TextBox7.Text = latactu1

            End If
        End While

        FileClose()

    End Sub


    Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        ' The fixed positions assume the dd/mm/yyyy form built above. For example, "05/03/1990"
        ' gives 5, 3 and 1990, but "5/3/1990" gives a month of Val("/1") = 0.
        iday2 = Val(VB.Left(TextBox2.Text, 2))
        imonth2 = Val(Mid(TextBox2.Text, 4, 2))
        iyear2 = Val(VB.Right(TextBox2.Text, 4))
        lon2 = Val(TextBox4.Text)
        lat2 = Val(TextBox5.Text)
        ihour2 = Val(VB.Left(TextBox3.Text, 2))
        imin2 = Val(VB.Right(TextBox3.Text, 2))
        lonactu2 = Val(TextBox6.Text)
        latactu2 = Val(TextBox7.Text)
        nom2 = TextBox1.Text
        Combo1.Items.Clear()
        Me.Close()
        oksyn = 1
        Aff.Show()

    End Sub
End Class
