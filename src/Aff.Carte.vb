Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Drawing2D

Partial Friend Class Aff
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The point of the wheel in b at longitude lg and radius r: the Ascendant (posmai(1, 1)) at the
    ''' left, longitudes running counter-clockwise.
    ''' </summary>
    Private Function PointCarte(ByVal lg As Double, ByVal r As Single) As PointF
        Dim a As Double = (180 + lg - posmai(1, 1)) * Math.PI / 180
        Return New PointF(b.Width / 2 + r * Math.Cos(a), b.Height / 2 - r * Math.Sin(a))
    End Function

    ''' <summary>
    ''' Writes a glyph of the HamburgSymbols font, centred on its point of the wheel.
    ''' </summary>
    Private Sub Glyphe(ByVal g As Graphics, ByVal s As String, ByVal lg As Double, ByVal r As Single, ByVal br As Brush)
        Using f As New Font("HamburgSymbols", 14, FontStyle.Regular, GraphicsUnit.Pixel), sf As New StringFormat
            sf.Alignment = StringAlignment.Center
            sf.LineAlignment = StringAlignment.Center
            g.DrawString(s, f, br, PointCarte(lg, r), sf)
        End Using
    End Sub

    Private Sub Cercle(ByVal g As Graphics, ByVal r As Single)
        g.DrawEllipse(Pens.Black, b.Width \ 2 - r, b.Height \ 2 - r, 2 * r, 2 * r)
    End Sub

    ''' <summary>
    ''' Draws the natal wheel into b and shows it in Out: the twelve signs, the twelve house cusps
    ''' and the planets. The ring outside it is left for a second chart.
    ''' </summary>
    Sub DessinCarte()
        Dim g As Graphics = Graphics.FromImage(b)
        Dim i As Integer
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.Clear(Color.White)
        Cercle(g, 60)
        Cercle(g, 160)
        Cercle(g, 195)
        For i = 1 To 12
            g.DrawLine(Pens.Black, PointCarte((i - 1) * 30, 160), PointCarte((i - 1) * 30, 195))
            Glyphe(g, sign1(i), (i - 1) * 30 + 15, 177, Brushes.DarkGreen)
            g.DrawLine(Pens.Gray, PointCarte(posmai(i, 1), 60), PointCarte(posmai(i, 1), 160))
            Glyphe(g, pla(i), pospla(i, 1), 135, Brushes.DarkBlue)
        Next
        g.Dispose()
        Out.Image = b
        Out.Refresh()
    End Sub

    ''' <summary>
    ''' Adds the planets of pospla(i, 2) on a ring outside the natal wheel that mnuNatal_Click has
    ''' just drawn.
    ''' </summary>
    Sub dessincarteprog()
        Dim g As Graphics = Graphics.FromImage(b)
        Dim i As Integer
        g.SmoothingMode = SmoothingMode.AntiAlias
        Cercle(g, 235)
        For i = 1 To 12
            Glyphe(g, pla(i), pospla(i, 2), 215, Brushes.DarkRed)
        Next
        g.Dispose()
        Out.Image = b
        Out.Refresh()
    End Sub

    ''' <summary>
    ''' Adds the R.S. planets of recap2 on the outer ring, and lists in Text3 their aspects to the
    ''' natal planets with the angles and the 0.7 degree tolerance of calcdatestr.
    ''' </summary>
    Sub dessincarteRs()
        Dim i, j, k As Integer
        Dim ang() As Integer = {0, 60, -60, 90, -90, 120, -120, 180}
        Dim tetaS As Double
        For i = 1 To 12
            For j = 1 To 12
                If Mid(recap2(i), 3, 3) = sign(j) Then pospla(i, 2) = (j - 1) * 30 + Val(VB.Left(recap2(i), 2)) + Val(Mid(recap2(i), 6, 2)) / 60
            Next
        Next
        dessincarteprog()
        For i = 1 To 12
            For j = 1 To 12
                For k = 0 To 7
                    tetaS = pospla(j, 1) + ang(k)
                    If tetaS > 360 Then tetaS = tetaS - 360
                    If tetaS < 0 Then tetaS = tetaS + 360
                    ' asp(1) to asp(5): conjunction, 60, 90, 120 and 180 degrees.
                    If pospla(i, 2) > tetaS - 0.7 And pospla(i, 2) < tetaS + 0.7 Then
                        Text3.Text = Text3.Text & pla(i) & asp((k + 3) \ 2) & pla(j) & vbCrLf
                    End If
                Next
            Next
        Next
    End Sub
End Class
