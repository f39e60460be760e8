' Searches one day of the yearly transit scan for bodies in rows 6 to 9 that reach a natal point,
' or that point shifted by ±60, ±90, ±120 or 180, between 0h of day ci and 0h of the next day. As
' Dt_Click prepares them, column 2 holds the 0h position of day ci, column 3 holds the next day's
' position, and recap2 ends in "r" when the body went backwards. Column 1 holds the natal
' longitudes tested against. Each hit sets q, dp, nab, naq and naw and appends a line with the two
' bodies, the aspect and the date to tt. It then calls calcdatestr, which lists the close aspects
' of rows 0 and 2 to 5 for the same day beneath that line.
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Friend Class Aff
	Inherits System.Windows.Forms.Form
	Sub calcdatest()
		Dim i, j, w2 As Object
		For i = 6 To 9
			For j = 1 To 12
				' nab, naq and naw are cleared for each pair, so they read 0 unless this pair
				' hits. On a hit they hold the row, the natal index and a weight of 1, 2 or 3.
				nab = 0
				naq = 0
				naw = 0
				' The adjustment writes back into pospla(i, 3), so it happens only once per row.
				' After the first j, the end already lies on the correct side of the start.
				If VB.Right(recap2(i), 1) <> "r" Then
					' Moving direct across 0° makes the end smaller than the start. Adding 360
					' keeps the interval in one piece. For example, 359.5 to 0.3 becomes 359.5 to
					' 360.3, so a target of 359.8 falls inside it, and a target of 0.1, lifted to
					' 360.1, too. A retrograde end is lowered the same way.
					If pospla(i, 3) < pospla(i, 2) Then pospla(i, 3) = pospla(i, 3) + 360
				ElseIf pospla(i, 3) > pospla(i, 2) Then
					pospla(i, 3) = pospla(i, 3) - 360
				End If
				'(demi) direct
				w2 = pospla(j, 1)
				' The target is lifted above the start so that one comparison tests the interval.
				' For a retrograde row the end lies below the start, so none of the direct tests
				' down to the 180 offset can hit; only the block further down reports it.
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				' The start is inclusive and the end exclusive, so a target met exactly at the
				' next day's 0h is left to the following day's scan.
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 1
					' dp is the day whose 0h position is the start, so the printed date is the day
					' during which the target is crossed.
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 1
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				' Example: natal 320 plus 60 gives 380, which wraps to 20. The target is then
				' lifted to 380 only if the start lies above 20.
				w2 = pospla(j, 1) + 60
				If w2 > 360 Then w2 = w2 - 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 2
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 2
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				' Example: natal 200 minus 60 gives 140. A start of 139.6 and an end of 140.2 hold
				' it, so a line with q = 2 is written.
				w2 = pospla(j, 1) - 60
				If w2 < 0 Then w2 = w2 + 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 2
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 2
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				w2 = pospla(j, 1) + 90
				If w2 > 360 Then w2 = w2 - 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 3
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 3
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				w2 = pospla(j, 1) - 90
				If w2 < 0 Then w2 = w2 + 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 3
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 3
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				w2 = pospla(j, 1) + 120
				If w2 > 360 Then w2 = w2 - 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 4
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					' The weight does not follow q one to one: q = 4 is recorded with naw = 2, and
					' q = 5 with naw = 3.
					naw = 2
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				w2 = pospla(j, 1) - 120
				If w2 < 0 Then w2 = w2 + 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 4
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 2
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				w2 = pospla(j, 1) + 180
				If w2 > 360 Then w2 = w2 - 360
				If w2 < pospla(i, 2) Then w2 = w2 + 360
				If pospla(i, 2) <= w2 And pospla(i, 3) > w2 Then
					q = 5
					dp = DateAdd(VB.DateInterval.Day, ci, Today)
					nab = i
					naq = j
					naw = 3
					tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
					calcdatestr()
				End If
				' This mirrors the direct tests for a backwards body. Targets are lowered by 360
				' when above the start and must lie between the end and the start. Example: start
				' 140.2, end 139.6, natal 200 minus 60 gives 140, and 140.2 > 140 >= 139.6 accepts
				' it.
				If VB.Right(recap2(i), 1) = "r" Then
					'(demi) retro
					w2 = pospla(j, 1)
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					' Here the start counts as inside and the end as outside. The offset tests
					' below take the reverse, with the end inside and the start outside.
					If pospla(i, 2) >= w2 And pospla(i, 3) < w2 Then
						q = 1
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 1
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) + 60
					If w2 > 360 Then w2 = w2 - 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 2
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 2
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) - 60
					If w2 < 0 Then w2 = w2 + 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 2
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 2
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) + 90
					If w2 > 360 Then w2 = w2 - 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 3
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 3
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) - 90
					If w2 < 0 Then w2 = w2 + 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 3
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 3
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) + 120
					If w2 > 360 Then w2 = w2 - 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 4
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 2
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) - 120
					If w2 < 0 Then w2 = w2 + 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 4
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 2
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
					w2 = pospla(j, 1) + 180
					If w2 > 360 Then w2 = w2 - 360
					If w2 > pospla(i, 2) Then w2 = w2 - 360
					If pospla(i, 2) > w2 And pospla(i, 3) <= w2 Then
						q = 5
						dp = DateAdd(VB.DateInterval.Day, ci, Today)
						nab = i
						naq = j
						naw = 3
						tt.Text = tt.Text & pla(i + 1) & asp(q) & pla(j) & " " & dp & vbCrLf
						calcdatestr()
					End If
				End If
			Next
		Next
		' The list is shown only after every row and natal point has been tested for this day;
		' Dt_Click calls this once for each day.
		Labeltt.Visible = True
		tt.Visible = True
	End Sub
End Class
