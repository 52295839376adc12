' Measures, for each ball number, how many draws pass between its appearances, across yearly
' results loaded one year at a time by loadpass into the shared ResultPassArray and numberDraw.
' Gap counters live in local arrays, so a gap that starts in one year carries into the next. Each
' appearance adds to a histogram of gap lengths, and to a per-ball total when the gap is no longer
' than that ball's threshold. The seventh column is also tracked alone, with its own counters and
' outputs. Option Strict Off lets the System.Array parameters be indexed through late binding.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	
	
	
	''' <summary>
	''' The outputs total, totalSpecial, separateCount and separateSpecialCount are only added to
	''' and never cleared, so the caller must zero them first. separateCount and
	''' separateSpecialCount need an index for every gap length reached.
	''' </summary>
	Private Sub countSeparate(ByVal sep As System.Array, ByRef total As System.Array, ByVal sepSpecial As System.Array, ByRef totalSpecial As System.Array, ByRef separateCount As System.Array, ByRef separateSpecialCount As System.Array, ByVal period As String)
		Dim x As Short 'count number of draw
		Dim n As Short 'count number balls 1-49
		Dim i As Short
		' count(n) holds the number of draws since ball n last appeared, and countSpecial(n) the
		' same for the seventh column only. Both start at zero and are not reset between years.
		Dim count(50) As Short
		Dim countSpecial(50) As Short
		Dim endi As Short
		
		
		' With "ALL", years 1976 to 2001 run first, in blocks where the highest ball checked rises
		' from 36 to 40, 42, 45 and 47. Any other period starts at 2002.
		If period = "ALL" Then
			i = 1976
			Do While i <= 1982
				
				' loadpass replaces ResultPassArray and numberDraw for year i, so each year's
				' draws must be scanned before the next year is loaded.
				Call loadpass(i, ResultPassArray, numberDraw, "SORT")
				
				n = 1
				Do While n <= 36
					For x = 1 To numberDraw
						' A ball counts as present if it is in any of the seven columns, including
						' the seventh.
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							' For example, if sep(5) = 3 and ball 5 returns after 2 draws without
							' it, count(5) = 2 ≤ 3, so total(5) goes up by one and
							' separateCount(2) goes up by one.
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							' separateCount is a histogram over all balls, indexed by gap length,
							' so gap 0 means the ball also appeared in the previous draw.
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						' Only the seventh column feeds the special counters. A ball drawn in
						' columns 1 to 6 still counts as absent here.
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
				i = i + 1
			Loop 
			
			i = 1983
			Do While i <= 1986
				
				Call loadpass(i, ResultPassArray, numberDraw, "SORT")
				
				n = 1
				Do While n <= 40
					' In 1983, balls 37 to 40 are scanned only from draw 65 onward, so their first
					' gap is counted from that draw. The later blocks do the same for their newly
					' added balls, starting at draws 79, 8, 46 and 53.
					If n >= 37 And i = 1983 Then
						endi = 65
					Else
						endi = 1
					End If
					For x = endi To numberDraw
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
				i = i + 1
			Loop 
			
			i = 1987
			Do While i <= 1989
				
				Call loadpass(i, ResultPassArray, numberDraw, "SORT")
				
				n = 1
				Do While n <= 42
					If n >= 41 And i = 1987 Then
						endi = 79
					Else
						endi = 1
					End If
					For x = endi To numberDraw
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
				i = i + 1
			Loop 
			
			i = 1990
			Do While i <= 1995
				
				Call loadpass(i, ResultPassArray, numberDraw, "SORT")
				
				n = 1
				Do While n <= 45
					If n >= 43 And i = 1990 Then
						endi = 8
					Else
						endi = 1
					End If
					For x = endi To numberDraw
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
				i = i + 1
			Loop 
			
			i = 1996
			Do While i <= 2001
				
				Call loadpass(i, ResultPassArray, numberDraw, "SORT")
				
				n = 1
				Do While n <= 47
					If n >= 46 And i = 1996 Then
						endi = 46
					Else
						endi = 1
					End If
					For x = endi To numberDraw
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
				i = i + 1
			Loop 
		End If
		
		' This block runs for every period, up to RECENTYEAR, over balls 1 to 49.
		i = 2002
		Do While i <= RECENTYEAR
			
			Call loadpass(i, ResultPassArray, numberDraw, "SORT")
			
			' A year with no draws loaded is skipped and leaves the gap counters unchanged.
			If numberDraw > 0 Then
				n = 1
				Do While n <= 49
					If n >= 48 And i = 2002 Then
						endi = 53
					Else
						endi = 1
					End If
					For x = endi To numberDraw
						If (ResultPassArray(x, 1) = n Or ResultPassArray(x, 2) = n Or ResultPassArray(x, 3) = n Or ResultPassArray(x, 4) = n Or ResultPassArray(x, 5) = n Or ResultPassArray(x, 6) = n Or ResultPassArray(x, 7) = n) = True Then
							If count(n) <= sep(n) Then
								total(n) = total(n) + 1
							End If
							separateCount(count(n)) = separateCount(count(n)) + 1
							count(n) = 0
						Else
							count(n) = count(n) + 1
						End If
						
						If ResultPassArray(x, 7) = n Then
							If countSpecial(n) <= sepSpecial(n) Then
								totalSpecial(n) = totalSpecial(n) + 1
							End If
							separateSpecialCount(countSpecial(n)) = separateSpecialCount(countSpecial(n)) + 1
							countSpecial(n) = 0
						Else
							countSpecial(n) = countSpecial(n) + 1
						End If
					Next x
					n = n + 1
				Loop 
			End If
			i = i + 1
		Loop 
		
		' Index 0 of total and totalSpecial gets the sum over balls 1 to 49. It is added to any
		' value already there.
		For x = 1 To 49
			total(0) = total(0) + total(x)
			totalSpecial(0) = totalSpecial(0) + totalSpecial(x)
		Next x
		
	End Sub
	
	
End Class
