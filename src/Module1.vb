' Holds program-wide state shared by the forms: chart date, time and coordinates, position and
' aspect tables, name and file strings, and the flags oksyn and annulesyn that Gestion sets before
' showing Aff. The datas routine fills the fixed code tables and must run before they are read.
' Many fields are Object, so their values stay late-bound.
Imports VB = Microsoft.VisualBasic
Imports System.Single

Module Module1

	Public iyear As Short 'annee
	Public iday As Short 'jour
	Public imonth As Short 'mois
	Public ihour As Short 'heure
	''' <summary>
	''' With no As clause, imin is an Object, unlike the Short fields above it.
	''' </summary>
	Public imin '1/60 ème d'heure
    Public starname As String 'STAR NAME OR PLANET
    Public dq, lonactu, lon As Object
    Public lat, latactu, gq, tjd_ut, tdj_et As Object
    Public mo, x As Object
    Public dp1 As Date
    Public datetr As String
    Public naq, q, diff3, so3, so1, ars, so2 As Object
    Public diff1, apr, nab As Object
    Public naw As Object
    Public affdate As String
    Public datersplus, anprog As String
    Public dp As String
    ''' <summary>
    ''' Each dimension is declared by its upper bound, so New Object(12, 3) gives indices 0 to 12
    ''' and 0 to 3, which leaves row 0 free when rows 1 to 12 are used.
    ''' </summary>
    Public pospla(,) As Object = New Object(12, 3) {}
    Public posmai(,) As Object = New Object(13, 3) {}
    Public sign(12) As String
    Public recap(12) As String
    Public h1(12) As String
    Public m(12)
    Public recap1(12) As String
    Public angm(,) As Object = New Object(16, 2) {}
    Public cupsign(12)
    Public sign1(12) As String
    Public al(,) As Object = New Object(12, 3) {}
    Public alprogr(12, 3)
    Public pla(12) As String
    Public recap2(12) As String
    Public recap3(12) As String
    Public alprog(,) As Object = New Object(12, 3) {}
    Public asp(5) As String
    Public tabl(12)
    Public pt(,) As Object = New Object(9, 2) {}
    Public plansign(,) As Object = New Object(10, 2) {}
    Public maitrisenl(12)
    Public maitrenl(,) As String = New String(12, 4) {}
    Public maitrisetr(12)
    Public maitretr(,) As String = New String(12, 4) {}
    Public tabAM(,) As Object = New Object(50, 3) {}
    Public vf(6) As String
    Public ci As Object
    Public nom As String
    Public dateprogplus As String
    Public fichier As String
    Public formulemoinsun As String
    Public flagtexte, FlagNouveau, flagpvf As Object
    Public signretro As Object
    Public cl As Object
    Public flagdte As Object
    Public flagtt As Object
    ''' <summary>
    ''' These hold the values Gestion's Button2 parses from its text boxes, stored as Doubles
    ''' returned by Val.
    ''' </summary>
    Public iday2, imonth2, iyear2 As Object
    Public lon2, lat2 As Object
    Public ihour2, imin2 As Object
    Public lonactu2, latactu2 As Object
    Public nom2 As Object
    Public annulesyn, oksyn As Object
    ''' <summary>
    ''' This bitmap is created once, when the module is initialized, so it takes Aff.Out's size at
    ''' that moment; resizing Out later does not change it.
    ''' </summary>
    Public b As New Bitmap(Aff.Out.Width, Aff.Out.Height)

    ''' <summary>
    ''' Only index 1 and up are filled, so index 0 of each table, and row 0 and column 0 of
    ''' plansign, stay empty.
    ''' </summary>
    Public Sub datas()

        ' sign1 and sign are parallel by index, so sign1(k) is the code paired with the
        ' abbreviation sign(k).
        sign1(1) = "a"
        sign1(2) = "s"
        sign1(3) = "d"
        sign1(4) = "f"
        sign1(5) = "g"
        sign1(6) = "h"
        sign1(7) = "j"
        sign1(8) = "k"
        sign1(9) = "l"
        sign1(10) = "v"
        sign1(11) = "x"
        sign1(12) = "c"

        sign(1) = "bel"
        sign(2) = "tau"
        sign(3) = "gem"
        sign(4) = "can"
        sign(5) = "lio"
        sign(6) = "vie"
        sign(7) = "bal"
        sign(8) = "sco"
        sign(9) = "sag"
        sign(10) = "cap"
        sign(11) = "ver"
        sign(12) = "poi"

        pla(1) = "Q"
        pla(2) = "W"
        pla(3) = "E"
        pla(4) = "R"
        pla(5) = "T"
        pla(6) = "Y"
        pla(7) = "U"
        pla(8) = "I"
        pla(9) = "O"
        pla(10) = "P"
        pla(11) = "‹"
        pla(12) = "C"

        asp(1) = "q"
        asp(2) = "t"
        asp(3) = "r"
        asp(4) = "e"
        asp(5) = "w"

        'Les dignités essentielles des signes
        plansign(1, 1) = 5
        ' Column 1 holds values from 1 to 12, which can serve as indices into sign and sign1.
        ' Column 2 is 0 in every row except row 3 (6) and row 4 (2).
        plansign(1, 2) = 0 'lion
        plansign(2, 1) = 4
        plansign(2, 2) = 0 'lib
        plansign(3, 1) = 3
        plansign(3, 2) = 6 'poissons
        plansign(4, 1) = 7
        plansign(4, 2) = 2 'jumeaux
        plansign(5, 1) = 1
        plansign(5, 2) = 0 'belier
        plansign(6, 1) = 9
        plansign(6, 2) = 0 'taureau
        plansign(7, 1) = 10
        plansign(7, 2) = 0 'vierge
        plansign(8, 1) = 11
        plansign(8, 2) = 0 'scorpion
        plansign(9, 1) = 12
        plansign(9, 2) = 0 'sagittaire
        plansign(10, 1) = 8
        plansign(10, 2) = 0 'verseau


    End Sub

End Module
