' Scores every ball number from 1 to 49 as a candidate for the next draw, once for the main balls
' and once for the special ball, from historical draw results loaded year by year. Each enabled
' analysis fills one row of a 49-column weight table, and most rows are scaled so their columns
' sum to 1. The enabled rows are then averaged into probabilityArray and probabilitySpecialArray
' and sorted in descending order before the print routines run. The form-level fields
' ResultPassArray and numberDraw are overwritten by every loadpass call, so each loop reloads a
' year before it reads those arrays. lastDrawArray row 1 serves as the reference draw.
Option Strict Off
Option Explicit On

Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Takes no arguments and returns nothing. It reads the option buttons and the chkAnalysis
	''' checkboxes, and its results are the two form-level arrays it clears, fills and sorts. Row i
	''' of result and specialresult belongs to one analysis. Rows 1 to 8 follow chkAnalysis1 to
	''' chkAnalysis8, and row 9 follows chkAnalysis10. Column 0 of each row holds 1 when that
	''' analysis is enabled and 0 otherwise. The final averaging relies on this flag.
	''' </summary>
	Private Sub nextDrawAnalysis()
        Dim y As Short
		Dim i, n, k As Short
        Dim h As Integer
		' Only countSeparate writes these arrays, and analysis 8 later indexes them by a gap
		' count. numbers accepts gaps from 0 to 301 and bumbers accepts gaps from 0 to 1001. A
		' larger gap throws IndexOutOfRangeException.
		Dim numbers(301) As Short
		Dim bumbers(1001) As Short
        ' Counters are indexed by ball value, so every loaded ball must be between 1 and 49, and
        ' index 0 is never touched. The main counter also counts the special ball in column 7,
        ' while the Special counter counts column 7 alone.
        Dim totalDrawByNumber(50) As Short
        Dim totalDrawByNumberSpecial(50) As Short
        ' Per-number gap counters. After the gap loop, each entry holds the number of draws since
        ' that number last appeared. The value is 0 when the number was in the newest draw
        ' processed.
        Dim totalDrawByNumberLastDraw(50) As Short
        Dim totalDrawByNumberSpecialLastDraw(50) As Short
        Dim matchnumbers(50, 2) As Short
        Dim j As Short
        Dim lowerBound As Short
		Dim total1_36 As Short
		Dim total3749 As Short
		Dim total4142 As Short
		Dim total4345 As Short
		Dim total4647 As Short
		Dim total4849 As Short
        ' Row 0 holds one draw's seven balls and row 1 holds the draw that follows it, in columns
        ' 1 to 7. Analysis 7 uses it to credit the follower draw.
        Dim lastDrawMatch(2, 8) As Short
        ' Whatever the names say, these six groups do not hold ranges. The first three are a
        ' partition of 1 to 49 into sets of 17, 16 and 16 numbers. 43_45 covers the 25 odd numbers
        ' and 46_47 covers the 24 even numbers. The X versions hold the same sums taken over the
        ' special-ball counts.
        Dim totalCombination1_36 As Long
        Dim totalCombination37_40 As Long
        Dim totalCombination41_42 As Long
        Dim totalCombination43_45 As Long
        Dim totalCombination46_47 As Long
        Dim totalCombinationX1_36 As Long
        Dim totalCombinationX37_40 As Long
        Dim totalCombinationX41_42 As Long
        Dim totalCombinationX43_45 As Long
        Dim totalCombinationX46_47 As Long
        Dim totalClusterNumber(50) As Short
        ' Column 0 of rows 1 to 9 is the enabled flag. result(0,0) and specialresult(0,0) are
        ' reused as scratch sums by every normalisation pass, so each pass must finish before the
        ' next one starts. Row 10 is never read during aggregation.
        Dim result(10, 50) As Double
        Dim specialresult(10, 50) As Double
        ' Reused as the denominator for analyses 6, 4 and 5 in turn. It is reassigned before each
        ' use, including between the main and special halves.
        Dim totalAllNumber As Long
        Dim totalNumberClusterSpecial(50) As Short

		' Every step below runs only when this box is ticked. Otherwise neither probability array
		' is cleared or rewritten and nothing is printed.
		If chkAnalysis1.Checked = True Then
			' The caption text matches the two counting modes below: the full history from the
			' first loop year, or only the draws from draw 53 of the split year onward.
			If opt36_49.Checked = True Then
				grpAnalysisResult.Text = "頭獎分析結果 ( 根據1976年 - " & CStr(Date.Today.Year) & "年的攪珠結果 )"
				grpAnalysisSpecialResult.Text = "特別號碼分析結果 ( 根據1976年 - " & CStr(Date.Today.Year) & "年的攪珠結果 )"
			ElseIf opt49Only.Checked = True Then
				grpAnalysisResult.Text = "頭獎分析結果 ( 根據2002年53期 - " & CStr(Date.Today.Year) & "年的攪珠結果 )"
				grpAnalysisSpecialResult.Text = "特別號碼分析結果 ( 根據2002年53期 - " & CStr(Date.Today.Year) & "年的攪珠結果 )"
			End If
			If opt36_49.Checked = True Then
				For y = 1976 To 2002
					' The parentheses around y pass a copy, so loadpass cannot change the loop
					' variable even through a ByRef parameter. The code expects ResultPassArray
					' and numberDraw to hold that year's draws afterwards.
					Call loadpass((y), ResultPassArray, numberDraw, "SORT")
					If y <= 2001 Then
						For j = 1 To numberDraw
							For i = 1 To 7
                                ' All seven columns are counted. For example, a draw of 3, 8, 15,
                                ' 22, 31, 40 plus special ball 12 adds 1 to each of those seven
                                ' entries of totalDrawByNumber, and adds 1 only to entry 12 of
                                ' totalDrawByNumberSpecial.
                                totalDrawByNumber(ResultPassArray(j, i)) += 1
							Next i
                            totalDrawByNumberSpecial(ResultPassArray(j, 7)) += 1
						Next j
					ElseIf y = 2002 Then
						' The bound is fixed at 52 instead of numberDraw because the split year's
						' later draws belong to the second loop.
						For j = 1 To 52
                            For i = 1 To 7
                                totalDrawByNumber(ResultPassArray(j, i)) += 1
                            Next i
                            totalDrawByNumberSpecial(ResultPassArray(j, 7)) += 1
                        Next j
					End If
				Next y
			End If
			' Runs under both options. For the 49-only option it is the only source of counts, so
			' totalDrawByNumber then covers only draws from draw 53 of the split year onward.
			For y = 2002 To RECENTYEAR
				Call loadpass((y), ResultPassArray, numberDraw, "SORT")
				If y = 2002 Then
					' Resumes at draw 53, exactly where the first loop stopped. If the split year
					' holds fewer than 53 draws, this inner loop does nothing.
					For j = 53 To numberDraw
						For i = 1 To 7
                            totalDrawByNumber(ResultPassArray(j, i)) += 1
						Next i
                        totalDrawByNumberSpecial(ResultPassArray(j, 7)) += 1
					Next j
				ElseIf y >= 2003 And numberDraw > 0 Then
					For j = 1 To numberDraw
						For i = 1 To 7
                            totalDrawByNumber(ResultPassArray(j, i)) += 1
						Next i
                        totalDrawByNumberSpecial(ResultPassArray(j, 7)) += 1
					Next j
				End If
			Next y
			
			' Builds the gap counters from the draws of the years in this range only. A number
			' that never appears in this range ends with a gap equal to the total number of draws
			' processed.
			For y = 2024 To RECENTYEAR
				Call loadpass((y), ResultPassArray, numberDraw, "SORT")
				If numberDraw > 0 Then
					For j = 1 To numberDraw
						For i = 1 To 49
                            ' Every counter first grows by one for each draw. Then the numbers
                            ' drawn are reset to 0. For example, if 5 is in draw 1 and absent from
                            ' draws 2 and 3, its counter reads 0, then 1, then 2.
                            totalDrawByNumberLastDraw(i) += 1
                            totalDrawByNumberSpecialLastDraw(i) += 1
						Next i
                        For n = 1 To 7
                            totalDrawByNumberLastDraw(ResultPassArray(j, n)) = 0
                        Next n
                        ' The special counter resets only on column 7, so a number drawn as a main
                        ' ball still keeps counting here.
                        totalDrawByNumberSpecialLastDraw(ResultPassArray(j, 7)) = 0
					Next j
				End If
			Next y
			
			' First partition set, with 17 members. Analysis 4 divides this sum by 17.
			totalCombination1_36 = totalDrawByNumber(1) + totalDrawByNumber(2) + totalDrawByNumber(7) + totalDrawByNumber(8) + totalDrawByNumber(12) + totalDrawByNumber(13) + totalDrawByNumber(18) + totalDrawByNumber(19) + totalDrawByNumber(23) + totalDrawByNumber(24) + totalDrawByNumber(29) + totalDrawByNumber(30) + totalDrawByNumber(34) + totalDrawByNumber(35) + totalDrawByNumber(40) + totalDrawByNumber(45) + totalDrawByNumber(46)
            ' Second partition set, with 16 members. The three sets together cover 1 to 49 once
            ' each, so their sum equals the total of all per-number counts.
            totalCombination37_40 = totalDrawByNumber(3) + totalDrawByNumber(4) + totalDrawByNumber(9) + totalDrawByNumber(10) + totalDrawByNumber(14) + totalDrawByNumber(15) + totalDrawByNumber(20) + totalDrawByNumber(25) + totalDrawByNumber(26) + totalDrawByNumber(31) + totalDrawByNumber(36) + totalDrawByNumber(37) + totalDrawByNumber(41) + totalDrawByNumber(42) + totalDrawByNumber(47) + totalDrawByNumber(48)
            totalCombination41_42 = totalDrawByNumber(5) + totalDrawByNumber(6) + totalDrawByNumber(11) + totalDrawByNumber(16) + totalDrawByNumber(17) + totalDrawByNumber(21) + totalDrawByNumber(22) + totalDrawByNumber(27) + totalDrawByNumber(28) + totalDrawByNumber(32) + totalDrawByNumber(33) + totalDrawByNumber(38) + totalDrawByNumber(39) + totalDrawByNumber(43) + totalDrawByNumber(44) + totalDrawByNumber(49)
            ' The odd numbers from 1 to 49, 25 members. Together with the 24 even numbers at the
            ' next line this also totals all counts, and analyses 5 and 6 use that total as a
            ' denominator.
            totalCombination43_45 = totalDrawByNumber(1) + totalDrawByNumber(3) + totalDrawByNumber(5) + totalDrawByNumber(7) + totalDrawByNumber(9) + totalDrawByNumber(11) + totalDrawByNumber(13) + totalDrawByNumber(15) + totalDrawByNumber(17) + totalDrawByNumber(19) + totalDrawByNumber(21) + totalDrawByNumber(23) + totalDrawByNumber(25) + totalDrawByNumber(27) + totalDrawByNumber(29) + totalDrawByNumber(31) + totalDrawByNumber(33) + totalDrawByNumber(35) + totalDrawByNumber(37) + totalDrawByNumber(39) + totalDrawByNumber(41) + totalDrawByNumber(43) + totalDrawByNumber(45) + totalDrawByNumber(47) + totalDrawByNumber(49)
            totalCombination46_47 = totalDrawByNumber(2) + totalDrawByNumber(4) + totalDrawByNumber(6) + totalDrawByNumber(8) + totalDrawByNumber(10) + totalDrawByNumber(12) + totalDrawByNumber(14) + totalDrawByNumber(16) + totalDrawByNumber(18) + totalDrawByNumber(20) + totalDrawByNumber(22) + totalDrawByNumber(24) + totalDrawByNumber(26) + totalDrawByNumber(28) + totalDrawByNumber(30) + totalDrawByNumber(32) + totalDrawByNumber(34) + totalDrawByNumber(36) + totalDrawByNumber(38) + totalDrawByNumber(40) + totalDrawByNumber(42) + totalDrawByNumber(44) + totalDrawByNumber(46) + totalDrawByNumber(48)
            ' The same five groupings built from the special-ball counts, for the specialresult
            ' rows.
            totalCombinationX1_36 = totalDrawByNumberSpecial(1) + totalDrawByNumberSpecial(2) + totalDrawByNumberSpecial(7) + totalDrawByNumberSpecial(8) + totalDrawByNumberSpecial(12) + totalDrawByNumberSpecial(13) + totalDrawByNumberSpecial(18) + totalDrawByNumberSpecial(19) + totalDrawByNumberSpecial(23) + totalDrawByNumberSpecial(24) + totalDrawByNumberSpecial(29) + totalDrawByNumberSpecial(30) + totalDrawByNumberSpecial(34) + totalDrawByNumberSpecial(35) + totalDrawByNumberSpecial(40) + totalDrawByNumberSpecial(45) + totalDrawByNumberSpecial(46)
            totalCombinationX37_40 = totalDrawByNumberSpecial(3) + totalDrawByNumberSpecial(4) + totalDrawByNumberSpecial(9) + totalDrawByNumberSpecial(10) + totalDrawByNumberSpecial(14) + totalDrawByNumberSpecial(15) + totalDrawByNumberSpecial(20) + totalDrawByNumberSpecial(25) + totalDrawByNumberSpecial(26) + totalDrawByNumberSpecial(31) + totalDrawByNumberSpecial(36) + totalDrawByNumberSpecial(37) + totalDrawByNumberSpecial(41) + totalDrawByNumberSpecial(42) + totalDrawByNumberSpecial(47) + totalDrawByNumberSpecial(48)
            totalCombinationX41_42 = totalDrawByNumberSpecial(5) + totalDrawByNumberSpecial(6) + totalDrawByNumberSpecial(11) + totalDrawByNumberSpecial(16) + totalDrawByNumberSpecial(17) + totalDrawByNumberSpecial(21) + totalDrawByNumberSpecial(22) + totalDrawByNumberSpecial(27) + totalDrawByNumberSpecial(28) + totalDrawByNumberSpecial(32) + totalDrawByNumberSpecial(33) + totalDrawByNumberSpecial(38) + totalDrawByNumberSpecial(39) + totalDrawByNumberSpecial(43) + totalDrawByNumberSpecial(44) + totalDrawByNumberSpecial(49)
            totalCombinationX43_45 = totalDrawByNumberSpecial(1) + totalDrawByNumberSpecial(3) + totalDrawByNumberSpecial(5) + totalDrawByNumberSpecial(7) + totalDrawByNumberSpecial(9) + totalDrawByNumberSpecial(11) + totalDrawByNumberSpecial(13) + totalDrawByNumberSpecial(15) + totalDrawByNumberSpecial(17) + totalDrawByNumberSpecial(19) + totalDrawByNumberSpecial(21) + totalDrawByNumberSpecial(23) + totalDrawByNumberSpecial(25) + totalDrawByNumberSpecial(27) + totalDrawByNumberSpecial(29) + totalDrawByNumberSpecial(31) + totalDrawByNumberSpecial(33) + totalDrawByNumberSpecial(35) + totalDrawByNumberSpecial(37) + totalDrawByNumberSpecial(39) + totalDrawByNumberSpecial(41) + totalDrawByNumberSpecial(43) + totalDrawByNumberSpecial(45) + totalDrawByNumberSpecial(47) + totalDrawByNumberSpecial(49)
            totalCombinationX46_47 = totalDrawByNumberSpecial(2) + totalDrawByNumberSpecial(4) + totalDrawByNumberSpecial(6) + totalDrawByNumberSpecial(8) + totalDrawByNumberSpecial(10) + totalDrawByNumberSpecial(12) + totalDrawByNumberSpecial(14) + totalDrawByNumberSpecial(16) + totalDrawByNumberSpecial(18) + totalDrawByNumberSpecial(20) + totalDrawByNumberSpecial(22) + totalDrawByNumberSpecial(24) + totalDrawByNumberSpecial(26) + totalDrawByNumberSpecial(28) + totalDrawByNumberSpecial(30) + totalDrawByNumberSpecial(32) + totalDrawByNumberSpecial(34) + totalDrawByNumberSpecial(36) + totalDrawByNumberSpecial(38) + totalDrawByNumberSpecial(40) + totalDrawByNumberSpecial(42) + totalDrawByNumberSpecial(44) + totalDrawByNumberSpecial(46) + totalDrawByNumberSpecial(48)

            ' Already inside the chkAnalysis1 block, so row 1 is filled with a flat weight for
            ' every number.
            If chkAnalysis1.CheckState = CheckState.Checked Then
                result(1, 0) = 1
                specialresult(1, 0) = 1

                ' The flat weight depends on chkAnalysis0. With 1/49 the row sums to exactly 1.
                ' With 1/42 it sums to 49/42.
                If chkAnalysis0.CheckState = CheckState.Checked Then
                    For j = 1 To 49
                        result(1, j) = 1 / 42
                        specialresult(1, j) = 1 / 42
                    Next j

                Else

                    For j = 1 To 49
                        result(1, j) = 1 / 49
                        specialresult(1, j) = 1 / 49
                    Next j
                End If
            Else

                For j = 0 To 49
                    result(1, j) = 0
                    specialresult(1, j) = 0
                Next j
            End If
            ' Row 2 weights each number by how often it was drawn, relative to a per-range draw
            ' total, and then rescales the row to sum to 1.
            If chkAnalysis2.CheckState = CheckState.Checked Then
                result(2, 0) = 1
                specialresult(2, 0) = 1

                ' One total per range key. These are Short values. A zero total turns the
                ' divisions below into Infinity or NaN, because / on numeric operands produces a
                ' Double and does not throw.
                total1_36 = totalNumberOfDraws("1_36")
                total3749 = totalNumberOfDraws("37_40")
                total4142 = totalNumberOfDraws("41_42")
                total4345 = totalNumberOfDraws("43_45")
                total4647 = totalNumberOfDraws("46_47")
                total4849 = totalNumberOfDraws("48_49")

                ' Under the full-history option each number is divided by the total for its own
                ' range, for example 37 to 40 by total3749. A number in a range with fewer draws
                ' therefore gains weight per appearance. With equal counts of 100 for balls 1 and
                ' 40, total1_36 = 2000 and total3749 = 500, the raw values are 0.05 and 0.2.
                If opt36_49.Checked Then

                    result(2, 1) = totalDrawByNumber(1) / total1_36
                    result(2, 2) = totalDrawByNumber(2) / total1_36
                    result(2, 3) = totalDrawByNumber(3) / total1_36
                    result(2, 4) = totalDrawByNumber(4) / total1_36
                    result(2, 5) = totalDrawByNumber(5) / total1_36
                    result(2, 6) = totalDrawByNumber(6) / total1_36
                    result(2, 7) = totalDrawByNumber(7) / total1_36
                    result(2, 8) = totalDrawByNumber(8) / total1_36
                    result(2, 9) = totalDrawByNumber(9) / total1_36
                    result(2, 10) = totalDrawByNumber(10) / total1_36
                    result(2, 11) = totalDrawByNumber(11) / total1_36
                    result(2, 12) = totalDrawByNumber(12) / total1_36
                    result(2, 13) = totalDrawByNumber(13) / total1_36
                    result(2, 14) = totalDrawByNumber(14) / total1_36
                    result(2, 15) = totalDrawByNumber(15) / total1_36
                    result(2, 16) = totalDrawByNumber(16) / total1_36
                    result(2, 17) = totalDrawByNumber(17) / total1_36
                    result(2, 18) = totalDrawByNumber(18) / total1_36
                    result(2, 19) = totalDrawByNumber(19) / total1_36
                    result(2, 20) = totalDrawByNumber(20) / total1_36
                    result(2, 21) = totalDrawByNumber(21) / total1_36
                    result(2, 22) = totalDrawByNumber(22) / total1_36
                    result(2, 23) = totalDrawByNumber(23) / total1_36
                    result(2, 24) = totalDrawByNumber(24) / total1_36
                    result(2, 25) = totalDrawByNumber(25) / total1_36
                    result(2, 26) = totalDrawByNumber(26) / total1_36
                    result(2, 27) = totalDrawByNumber(27) / total1_36
                    result(2, 28) = totalDrawByNumber(28) / total1_36
                    result(2, 29) = totalDrawByNumber(29) / total1_36
                    result(2, 30) = totalDrawByNumber(30) / total1_36
                    result(2, 31) = totalDrawByNumber(31) / total1_36
                    result(2, 32) = totalDrawByNumber(32) / total1_36
                    result(2, 33) = totalDrawByNumber(33) / total1_36
                    result(2, 34) = totalDrawByNumber(34) / total1_36
                    result(2, 35) = totalDrawByNumber(35) / total1_36
                    result(2, 36) = totalDrawByNumber(36) / total1_36
                    result(2, 37) = totalDrawByNumber(37) / total3749
                    result(2, 38) = totalDrawByNumber(38) / total3749
                    result(2, 39) = totalDrawByNumber(39) / total3749
                    result(2, 40) = totalDrawByNumber(40) / total3749
                    result(2, 41) = totalDrawByNumber(41) / total4142
                    result(2, 42) = totalDrawByNumber(42) / total4142
                    result(2, 43) = totalDrawByNumber(43) / total4345
                    result(2, 44) = totalDrawByNumber(44) / total4345
                    result(2, 45) = totalDrawByNumber(45) / total4345
                    result(2, 46) = totalDrawByNumber(46) / total4647
                    result(2, 47) = totalDrawByNumber(47) / total4647
                    result(2, 48) = totalDrawByNumber(48) / total4849
                    result(2, 49) = totalDrawByNumber(49) / total4849

                    '------------------For Special -------------------------
                    specialresult(2, 1) = totalDrawByNumberSpecial(1) / total1_36
                    ' The special-ball counts use the same range divisors as the main balls, so
                    ' both rows are built on the same scale before normalising.
                    specialresult(2, 2) = totalDrawByNumberSpecial(2) / total1_36
                    specialresult(2, 3) = totalDrawByNumberSpecial(3) / total1_36
                    specialresult(2, 4) = totalDrawByNumberSpecial(4) / total1_36
                    specialresult(2, 5) = totalDrawByNumberSpecial(5) / total1_36
                    specialresult(2, 6) = totalDrawByNumberSpecial(6) / total1_36
                    specialresult(2, 7) = totalDrawByNumberSpecial(7) / total1_36
                    specialresult(2, 8) = totalDrawByNumberSpecial(8) / total1_36
                    specialresult(2, 9) = totalDrawByNumberSpecial(9) / total1_36
                    specialresult(2, 10) = totalDrawByNumberSpecial(10) / total1_36
                    specialresult(2, 11) = totalDrawByNumberSpecial(11) / total1_36
                    specialresult(2, 12) = totalDrawByNumberSpecial(12) / total1_36
                    specialresult(2, 13) = totalDrawByNumberSpecial(13) / total1_36
                    specialresult(2, 14) = totalDrawByNumberSpecial(14) / total1_36
                    specialresult(2, 15) = totalDrawByNumberSpecial(15) / total1_36
                    specialresult(2, 16) = totalDrawByNumberSpecial(16) / total1_36
                    specialresult(2, 17) = totalDrawByNumberSpecial(17) / total1_36
                    specialresult(2, 18) = totalDrawByNumberSpecial(18) / total1_36
                    specialresult(2, 19) = totalDrawByNumberSpecial(19) / total1_36
                    specialresult(2, 20) = totalDrawByNumberSpecial(20) / total1_36
                    specialresult(2, 21) = totalDrawByNumberSpecial(21) / total1_36
                    specialresult(2, 22) = totalDrawByNumberSpecial(22) / total1_36
                    specialresult(2, 23) = totalDrawByNumberSpecial(23) / total1_36
                    specialresult(2, 24) = totalDrawByNumberSpecial(24) / total1_36
                    specialresult(2, 25) = totalDrawByNumberSpecial(25) / total1_36
                    specialresult(2, 26) = totalDrawByNumberSpecial(26) / total1_36
                    specialresult(2, 27) = totalDrawByNumberSpecial(27) / total1_36
                    specialresult(2, 28) = totalDrawByNumberSpecial(28) / total1_36
                    specialresult(2, 29) = totalDrawByNumberSpecial(29) / total1_36
                    specialresult(2, 30) = totalDrawByNumberSpecial(30) / total1_36
                    specialresult(2, 31) = totalDrawByNumberSpecial(31) / total1_36
                    specialresult(2, 32) = totalDrawByNumberSpecial(32) / total1_36
                    specialresult(2, 33) = totalDrawByNumberSpecial(33) / total1_36
                    specialresult(2, 34) = totalDrawByNumberSpecial(34) / total1_36
                    specialresult(2, 35) = totalDrawByNumberSpecial(35) / total1_36
                    specialresult(2, 36) = totalDrawByNumberSpecial(36) / total1_36
                    specialresult(2, 37) = totalDrawByNumberSpecial(37) / total3749
                    specialresult(2, 38) = totalDrawByNumberSpecial(38) / total3749
                    specialresult(2, 39) = totalDrawByNumberSpecial(39) / total3749
                    specialresult(2, 40) = totalDrawByNumberSpecial(40) / total3749
                    specialresult(2, 41) = totalDrawByNumberSpecial(41) / total4142
                    specialresult(2, 42) = totalDrawByNumberSpecial(42) / total4142
                    specialresult(2, 43) = totalDrawByNumberSpecial(43) / total4345
                    specialresult(2, 44) = totalDrawByNumberSpecial(44) / total4345
                    specialresult(2, 45) = totalDrawByNumberSpecial(45) / total4345
                    specialresult(2, 46) = totalDrawByNumberSpecial(46) / total4647
                    specialresult(2, 47) = totalDrawByNumberSpecial(47) / total4647
                    specialresult(2, 48) = totalDrawByNumberSpecial(48) / total4849
                    specialresult(2, 49) = totalDrawByNumberSpecial(49) / total4849


                ElseIf opt49Only.Checked Then

                    ' Under the 49-only option every number shares one divisor. After the
                    ' normalisation below this divisor cancels out, and each weight becomes the
                    ' number's count divided by the sum of all 49 counts.
                    result(2, 1) = totalDrawByNumber(1) / total4849
                    result(2, 2) = totalDrawByNumber(2) / total4849
                    result(2, 3) = totalDrawByNumber(3) / total4849
                    result(2, 4) = totalDrawByNumber(4) / total4849
                    result(2, 5) = totalDrawByNumber(5) / total4849
                    result(2, 6) = totalDrawByNumber(6) / total4849
                    result(2, 7) = totalDrawByNumber(7) / total4849
                    result(2, 8) = totalDrawByNumber(8) / total4849
                    result(2, 9) = totalDrawByNumber(9) / total4849
                    result(2, 10) = totalDrawByNumber(10) / total4849
                    result(2, 11) = totalDrawByNumber(11) / total4849
                    result(2, 12) = totalDrawByNumber(12) / total4849
                    result(2, 13) = totalDrawByNumber(13) / total4849
                    result(2, 14) = totalDrawByNumber(14) / total4849
                    result(2, 15) = totalDrawByNumber(15) / total4849
                    result(2, 16) = totalDrawByNumber(16) / total4849
                    result(2, 17) = totalDrawByNumber(17) / total4849
                    result(2, 18) = totalDrawByNumber(18) / total4849
                    result(2, 19) = totalDrawByNumber(19) / total4849
                    result(2, 20) = totalDrawByNumber(20) / total4849
                    result(2, 21) = totalDrawByNumber(21) / total4849
                    result(2, 22) = totalDrawByNumber(22) / total4849
                    result(2, 23) = totalDrawByNumber(23) / total4849
                    result(2, 24) = totalDrawByNumber(24) / total4849
                    result(2, 25) = totalDrawByNumber(25) / total4849
                    result(2, 26) = totalDrawByNumber(26) / total4849
                    result(2, 27) = totalDrawByNumber(27) / total4849
                    result(2, 28) = totalDrawByNumber(28) / total4849
                    result(2, 29) = totalDrawByNumber(29) / total4849
                    result(2, 30) = totalDrawByNumber(30) / total4849
                    result(2, 31) = totalDrawByNumber(31) / total4849
                    result(2, 32) = totalDrawByNumber(32) / total4849
                    result(2, 33) = totalDrawByNumber(33) / total4849
                    result(2, 34) = totalDrawByNumber(34) / total4849
                    result(2, 35) = totalDrawByNumber(35) / total4849
                    result(2, 36) = totalDrawByNumber(36) / total4849
                    result(2, 37) = totalDrawByNumber(37) / total4849
                    result(2, 38) = totalDrawByNumber(38) / total4849
                    result(2, 39) = totalDrawByNumber(39) / total4849
                    result(2, 40) = totalDrawByNumber(40) / total4849
                    result(2, 41) = totalDrawByNumber(41) / total4849
                    result(2, 42) = totalDrawByNumber(42) / total4849
                    result(2, 43) = totalDrawByNumber(43) / total4849
                    result(2, 44) = totalDrawByNumber(44) / total4849
                    result(2, 45) = totalDrawByNumber(45) / total4849
                    result(2, 46) = totalDrawByNumber(46) / total4849
                    result(2, 47) = totalDrawByNumber(47) / total4849
                    result(2, 48) = totalDrawByNumber(48) / total4849
                    result(2, 49) = totalDrawByNumber(49) / total4849

                    '------------------For Special -------------------------

                    specialresult(2, 1) = totalDrawByNumberSpecial(1) / total4849
                    specialresult(2, 2) = totalDrawByNumberSpecial(2) / total4849
                    specialresult(2, 3) = totalDrawByNumberSpecial(3) / total4849
                    specialresult(2, 4) = totalDrawByNumberSpecial(4) / total4849
                    specialresult(2, 5) = totalDrawByNumberSpecial(5) / total4849
                    specialresult(2, 6) = totalDrawByNumberSpecial(6) / total4849
                    specialresult(2, 7) = totalDrawByNumberSpecial(7) / total4849
                    specialresult(2, 8) = totalDrawByNumberSpecial(8) / total4849
                    specialresult(2, 9) = totalDrawByNumberSpecial(9) / total4849
                    specialresult(2, 10) = totalDrawByNumberSpecial(10) / total4849
                    specialresult(2, 11) = totalDrawByNumberSpecial(11) / total4849
                    specialresult(2, 12) = totalDrawByNumberSpecial(12) / total4849
                    specialresult(2, 13) = totalDrawByNumberSpecial(13) / total4849
                    specialresult(2, 14) = totalDrawByNumberSpecial(14) / total4849
                    specialresult(2, 15) = totalDrawByNumberSpecial(15) / total4849
                    specialresult(2, 16) = totalDrawByNumberSpecial(16) / total4849
                    specialresult(2, 17) = totalDrawByNumberSpecial(17) / total4849
                    specialresult(2, 18) = totalDrawByNumberSpecial(18) / total4849
                    specialresult(2, 19) = totalDrawByNumberSpecial(19) / total4849
                    specialresult(2, 20) = totalDrawByNumberSpecial(20) / total4849
                    specialresult(2, 21) = totalDrawByNumberSpecial(21) / total4849
                    specialresult(2, 22) = totalDrawByNumberSpecial(22) / total4849
                    specialresult(2, 23) = totalDrawByNumberSpecial(23) / total4849
                    specialresult(2, 24) = totalDrawByNumberSpecial(24) / total4849
                    specialresult(2, 25) = totalDrawByNumberSpecial(25) / total4849
                    specialresult(2, 26) = totalDrawByNumberSpecial(26) / total4849
                    specialresult(2, 27) = totalDrawByNumberSpecial(27) / total4849
                    specialresult(2, 28) = totalDrawByNumberSpecial(28) / total4849
                    specialresult(2, 29) = totalDrawByNumberSpecial(29) / total4849
                    specialresult(2, 30) = totalDrawByNumberSpecial(30) / total4849
                    specialresult(2, 31) = totalDrawByNumberSpecial(31) / total4849
                    specialresult(2, 32) = totalDrawByNumberSpecial(32) / total4849
                    specialresult(2, 33) = totalDrawByNumberSpecial(33) / total4849
                    specialresult(2, 34) = totalDrawByNumberSpecial(34) / total4849
                    specialresult(2, 35) = totalDrawByNumberSpecial(35) / total4849
                    specialresult(2, 36) = totalDrawByNumberSpecial(36) / total4849
                    specialresult(2, 37) = totalDrawByNumberSpecial(37) / total4849
                    specialresult(2, 38) = totalDrawByNumberSpecial(38) / total4849
                    specialresult(2, 39) = totalDrawByNumberSpecial(39) / total4849
                    specialresult(2, 40) = totalDrawByNumberSpecial(40) / total4849
                    specialresult(2, 41) = totalDrawByNumberSpecial(41) / total4849
                    specialresult(2, 42) = totalDrawByNumberSpecial(42) / total4849
                    specialresult(2, 43) = totalDrawByNumberSpecial(43) / total4849
                    specialresult(2, 44) = totalDrawByNumberSpecial(44) / total4849
                    specialresult(2, 45) = totalDrawByNumberSpecial(45) / total4849
                    specialresult(2, 46) = totalDrawByNumberSpecial(46) / total4849
                    specialresult(2, 47) = totalDrawByNumberSpecial(47) / total4849
                    specialresult(2, 48) = totalDrawByNumberSpecial(48) / total4849
                    specialresult(2, 49) = totalDrawByNumberSpecial(49) / total4849

                End If

                ' The row sum is accumulated into the scratch cell. Column 0 is left out so that
                ' the enabled flag is not disturbed.
                result(0, 0) = 0
                specialresult(0, 0) = 0
                For j = 1 To 49
                    result(0, 0) = result(0, 0) + result(2, j)
                    specialresult(0, 0) = specialresult(0, 0) + specialresult(2, j)
                Next j
                For j = 1 To 49
                    ' Dividing by the sum makes the row total 1. For example, raw values of 0.05,
                    ' 0.2 and 0.25 for three numbers, summing to 0.5, become 0.1, 0.4 and 0.5.
                    result(2, j) = result(2, j) / result(0, 0)
                    specialresult(2, j) = specialresult(2, j) / specialresult(0, 0)
                Next j


            Else

                ' Disabled analyses zero their row, including the flag in column 0, so they add
                ' nothing to the average at the end.
                For j = 0 To 49
                    result(2, j) = 0
                    specialresult(2, j) = 0
                Next j

            End If

            ' Row 6 groups numbers by their last digit: 1, 11, 21, 31, 41 form one group, and so
            ' on. It gives the group's share of all draws equally to each member.
            If chkAnalysis6.CheckState = CheckState.Checked Then

                ' The odd total plus the even total equals the sum of all 49 counts. Because the
                ' ten last-digit groups also cover 1 to 49, row 6 sums to 1.
                totalAllNumber = totalCombination43_45 + totalCombination46_47
                result(6, 0) = 1

                ' h is an Integer accumulator for the current group's combined count, reset before
                ' each group.
                h = 0
                h = h + totalDrawByNumber(1)
                h = h + totalDrawByNumber(11)
                h = h + totalDrawByNumber(21)
                h = h + totalDrawByNumber(31)
                h = h + totalDrawByNumber(41)


                ' Each member gets one fifth of its group's share. For example, if the five
                ' numbers ending in 1 were drawn 600 times out of a total of 3000, each of them
                ' gets 0.2 / 5 = 0.04.
                result(6, 1) = ((h / totalAllNumber) / 5)
                result(6, 11) = ((h / totalAllNumber) / 5)
                result(6, 21) = ((h / totalAllNumber) / 5)
                result(6, 31) = ((h / totalAllNumber) / 5)
                result(6, 41) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(2)
                h = h + totalDrawByNumber(12)
                h = h + totalDrawByNumber(22)
                h = h + totalDrawByNumber(32)
                h = h + totalDrawByNumber(42)
                result(6, 2) = ((h / totalAllNumber) / 5)
                result(6, 12) = ((h / totalAllNumber) / 5)
                result(6, 22) = ((h / totalAllNumber) / 5)
                result(6, 32) = ((h / totalAllNumber) / 5)
                result(6, 42) = ((h / totalAllNumber) / 5)


                h = 0
                h = h + totalDrawByNumber(3)
                h = h + totalDrawByNumber(13)
                h = h + totalDrawByNumber(23)
                h = h + totalDrawByNumber(33)
                h = h + totalDrawByNumber(43)
                result(6, 3) = ((h / totalAllNumber) / 5)
                result(6, 13) = ((h / totalAllNumber) / 5)
                result(6, 23) = ((h / totalAllNumber) / 5)
                result(6, 33) = ((h / totalAllNumber) / 5)
                result(6, 43) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(4)
                h = h + totalDrawByNumber(14)
                h = h + totalDrawByNumber(24)
                h = h + totalDrawByNumber(34)
                h = h + totalDrawByNumber(44)

                result(6, 4) = ((h / totalAllNumber) / 5)
                result(6, 14) = ((h / totalAllNumber) / 5)
                result(6, 24) = ((h / totalAllNumber) / 5)
                result(6, 34) = ((h / totalAllNumber) / 5)
                result(6, 44) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(5)
                h = h + totalDrawByNumber(15)
                h = h + totalDrawByNumber(25)
                h = h + totalDrawByNumber(35)
                h = h + totalDrawByNumber(45)

                result(6, 5) = ((h / totalAllNumber) / 5)
                result(6, 15) = ((h / totalAllNumber) / 5)
                result(6, 25) = ((h / totalAllNumber) / 5)
                result(6, 35) = ((h / totalAllNumber) / 5)
                result(6, 45) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(6)
                h = h + totalDrawByNumber(16)
                h = h + totalDrawByNumber(26)
                h = h + totalDrawByNumber(36)
                h = h + totalDrawByNumber(46)

                result(6, 6) = ((h / totalAllNumber) / 5)
                result(6, 16) = ((h / totalAllNumber) / 5)
                result(6, 26) = ((h / totalAllNumber) / 5)
                result(6, 36) = ((h / totalAllNumber) / 5)
                result(6, 46) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(7)
                h = h + totalDrawByNumber(17)
                h = h + totalDrawByNumber(27)
                h = h + totalDrawByNumber(37)
                h = h + totalDrawByNumber(47)

                result(6, 7) = ((h / totalAllNumber) / 5)
                result(6, 17) = ((h / totalAllNumber) / 5)
                result(6, 27) = ((h / totalAllNumber) / 5)
                result(6, 37) = ((h / totalAllNumber) / 5)
                result(6, 47) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(8)
                h = h + totalDrawByNumber(18)
                h = h + totalDrawByNumber(28)
                h = h + totalDrawByNumber(38)
                h = h + totalDrawByNumber(48)

                result(6, 8) = ((h / totalAllNumber) / 5)
                result(6, 18) = ((h / totalAllNumber) / 5)
                result(6, 28) = ((h / totalAllNumber) / 5)
                result(6, 38) = ((h / totalAllNumber) / 5)
                result(6, 48) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumber(9)
                h = h + totalDrawByNumber(19)
                h = h + totalDrawByNumber(29)
                h = h + totalDrawByNumber(39)
                h = h + totalDrawByNumber(49)

                result(6, 9) = ((h / totalAllNumber) / 5)
                result(6, 19) = ((h / totalAllNumber) / 5)
                result(6, 29) = ((h / totalAllNumber) / 5)
                result(6, 39) = ((h / totalAllNumber) / 5)
                result(6, 49) = ((h / totalAllNumber) / 5)

                ' The group ending in 0 has only four members, 10, 20, 30 and 40, because 50 is
                ' outside the range. It therefore divides by 4, which keeps the row total at 1.
                h = 0
                h = h + totalDrawByNumber(10)
                h = h + totalDrawByNumber(20)
                h = h + totalDrawByNumber(30)
                h = h + totalDrawByNumber(40)

                result(6, 10) = ((h / totalAllNumber) / 4)
                result(6, 20) = ((h / totalAllNumber) / 4)
                result(6, 30) = ((h / totalAllNumber) / 4)
                result(6, 40) = ((h / totalAllNumber) / 4)


                ' The special half repeats the same grouping with the special-ball counts and
                ' their own odd-plus-even total.
                totalAllNumber = totalCombinationX43_45 + totalCombinationX46_47

                specialresult(6, 0) = 1
                h = 0
                h = h + totalDrawByNumberSpecial(1)
                h = h + totalDrawByNumberSpecial(11)
                h = h + totalDrawByNumberSpecial(21)
                h = h + totalDrawByNumberSpecial(31)
                h = h + totalDrawByNumberSpecial(41)

                specialresult(6, 1) = ((h / totalAllNumber) / 5)
                specialresult(6, 11) = ((h / totalAllNumber) / 5)
                specialresult(6, 21) = ((h / totalAllNumber) / 5)
                specialresult(6, 31) = ((h / totalAllNumber) / 5)
                specialresult(6, 41) = ((h / totalAllNumber) / 5)


                h = 0
                h = h + totalDrawByNumberSpecial(2)
                h = h + totalDrawByNumberSpecial(12)
                h = h + totalDrawByNumberSpecial(22)
                h = h + totalDrawByNumberSpecial(32)
                h = h + totalDrawByNumberSpecial(42)

                specialresult(6, 2) = ((h / totalAllNumber) / 5)
                specialresult(6, 12) = ((h / totalAllNumber) / 5)
                specialresult(6, 22) = ((h / totalAllNumber) / 5)
                specialresult(6, 32) = ((h / totalAllNumber) / 5)
                specialresult(6, 42) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(3)
                h = h + totalDrawByNumberSpecial(13)
                h = h + totalDrawByNumberSpecial(23)
                h = h + totalDrawByNumberSpecial(33)
                h = h + totalDrawByNumberSpecial(43)

                specialresult(6, 3) = ((h / totalAllNumber) / 5)
                specialresult(6, 13) = ((h / totalAllNumber) / 5)
                specialresult(6, 23) = ((h / totalAllNumber) / 5)
                specialresult(6, 33) = ((h / totalAllNumber) / 5)
                specialresult(6, 43) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(4)
                h = h + totalDrawByNumberSpecial(14)
                h = h + totalDrawByNumberSpecial(24)
                h = h + totalDrawByNumberSpecial(34)
                h = h + totalDrawByNumberSpecial(44)

                specialresult(6, 4) = ((h / totalAllNumber) / 5)
                specialresult(6, 14) = ((h / totalAllNumber) / 5)
                specialresult(6, 24) = ((h / totalAllNumber) / 5)
                specialresult(6, 34) = ((h / totalAllNumber) / 5)
                specialresult(6, 44) = ((h / totalAllNumber) / 5)


                h = 0
                h = h + totalDrawByNumberSpecial(5)
                h = h + totalDrawByNumberSpecial(15)
                h = h + totalDrawByNumberSpecial(25)
                h = h + totalDrawByNumberSpecial(35)
                h = h + totalDrawByNumberSpecial(45)

                specialresult(6, 5) = ((h / totalAllNumber) / 5)
                specialresult(6, 15) = ((h / totalAllNumber) / 5)
                specialresult(6, 25) = ((h / totalAllNumber) / 5)
                specialresult(6, 35) = ((h / totalAllNumber) / 5)
                specialresult(6, 45) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(6)
                h = h + totalDrawByNumberSpecial(16)
                h = h + totalDrawByNumberSpecial(26)
                h = h + totalDrawByNumberSpecial(36)
                h = h + totalDrawByNumberSpecial(46)

                specialresult(6, 6) = ((h / totalAllNumber) / 5)
                specialresult(6, 16) = ((h / totalAllNumber) / 5)
                specialresult(6, 26) = ((h / totalAllNumber) / 5)
                specialresult(6, 36) = ((h / totalAllNumber) / 5)
                specialresult(6, 46) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(7)
                h = h + totalDrawByNumberSpecial(17)
                h = h + totalDrawByNumberSpecial(27)
                h = h + totalDrawByNumberSpecial(37)
                h = h + totalDrawByNumberSpecial(47)

                specialresult(6, 7) = ((h / totalAllNumber) / 5)
                specialresult(6, 17) = ((h / totalAllNumber) / 5)
                specialresult(6, 27) = ((h / totalAllNumber) / 5)
                specialresult(6, 37) = ((h / totalAllNumber) / 5)
                specialresult(6, 47) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(8)
                h = h + totalDrawByNumberSpecial(18)
                h = h + totalDrawByNumberSpecial(28)
                h = h + totalDrawByNumberSpecial(38)
                h = h + totalDrawByNumberSpecial(48)

                specialresult(6, 8) = ((h / totalAllNumber) / 5)
                specialresult(6, 18) = ((h / totalAllNumber) / 5)
                specialresult(6, 28) = ((h / totalAllNumber) / 5)
                specialresult(6, 38) = ((h / totalAllNumber) / 5)
                specialresult(6, 48) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(9)
                h = h + totalDrawByNumberSpecial(19)
                h = h + totalDrawByNumberSpecial(29)
                h = h + totalDrawByNumberSpecial(39)
                h = h + totalDrawByNumberSpecial(49)

                specialresult(6, 9) = ((h / totalAllNumber) / 5)
                specialresult(6, 19) = ((h / totalAllNumber) / 5)
                specialresult(6, 29) = ((h / totalAllNumber) / 5)
                specialresult(6, 39) = ((h / totalAllNumber) / 5)
                specialresult(6, 49) = ((h / totalAllNumber) / 5)

                h = 0
                h = h + totalDrawByNumberSpecial(10)
                h = h + totalDrawByNumberSpecial(20)
                h = h + totalDrawByNumberSpecial(30)
                h = h + totalDrawByNumberSpecial(40)
                ' The special group ending in 0 also has four members and divides by 4.
                specialresult(6, 10) = ((h / totalAllNumber) / 4)
                specialresult(6, 20) = ((h / totalAllNumber) / 4)
                specialresult(6, 30) = ((h / totalAllNumber) / 4)
                specialresult(6, 40) = ((h / totalAllNumber) / 4)


            Else

                For j = 0 To 49
                    result(6, j) = 0
                    specialresult(6, j) = 0
                Next j

            End If
            ' Row 4 spreads each partition set's share of all draws evenly across that set's
            ' members. Because the three sets cover 1 to 49 exactly once, the row sums to 1.
            If chkAnalysis4.CheckState = CheckState.Checked Then

                ' The three partition sums add up to the total of all 49 counts. A zero total
                ' gives NaN weights.
                totalAllNumber = totalCombination1_36 + totalCombination41_42 + totalCombination37_40
                result(4, 0) = 1

                ' Each of the 17 members of the first set receives the set's share divided by 17.
                ' For example, 1200 of 3000 counts gives 0.4 / 17, about 0.0235 each.
                result(4, 1) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 2) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 7) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 8) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 12) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 13) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 18) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 19) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 23) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 24) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 29) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 30) = (totalCombination1_36 / totalAllNumber) / 17

                result(4, 34) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 35) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 40) = (totalCombination1_36 / totalAllNumber) / 17

                result(4, 45) = (totalCombination1_36 / totalAllNumber) / 17
                result(4, 46) = (totalCombination1_36 / totalAllNumber) / 17

                ' The members of the third set each receive that set's share divided by its 16
                ' members.
                result(4, 5) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 6) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 11) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 16) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 17) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 21) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 22) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 27) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 28) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 32) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 33) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 38) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 39) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 43) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 44) = (totalCombination41_42 / totalAllNumber) / 16
                result(4, 49) = (totalCombination41_42 / totalAllNumber) / 16

                ' The members of the second set each receive that set's share divided by 16.
                result(4, 3) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 4) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 9) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 10) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 14) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 15) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 20) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 25) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 26) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 31) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 36) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 37) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 41) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 42) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 47) = (totalCombination37_40 / totalAllNumber) / 16
                result(4, 48) = (totalCombination37_40 / totalAllNumber) / 16


                ' The special half uses the X sums, which are built from the same three sets
                ' applied to special-ball counts.
                totalAllNumber = totalCombinationX1_36 + totalCombinationX41_42 + totalCombinationX37_40

                specialresult(4, 0) = 1
                specialresult(4, 1) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 2) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 7) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 8) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 12) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 13) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 18) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 19) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 23) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 24) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 29) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 30) = (totalCombinationX1_36 / totalAllNumber) / 17

                specialresult(4, 34) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 35) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 40) = (totalCombinationX1_36 / totalAllNumber) / 17

                specialresult(4, 45) = (totalCombinationX1_36 / totalAllNumber) / 17
                specialresult(4, 46) = (totalCombinationX1_36 / totalAllNumber) / 17

                specialresult(4, 5) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 6) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 11) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 16) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 17) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 21) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 22) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 27) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 28) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 32) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 33) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 38) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 39) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 43) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 44) = (totalCombinationX41_42 / totalAllNumber) / 16
                specialresult(4, 49) = (totalCombinationX41_42 / totalAllNumber) / 16

                specialresult(4, 3) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 4) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 9) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 10) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 14) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 15) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 20) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 25) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 26) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 31) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 36) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 37) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 41) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 42) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 47) = (totalCombinationX37_40 / totalAllNumber) / 16
                specialresult(4, 48) = (totalCombinationX37_40 / totalAllNumber) / 16

            Else

                For j = 0 To 49
                    result(4, j) = 0
                    specialresult(4, j) = 0
                Next j

            End If

			' Row 5 splits weight by parity. All odd numbers share the odd total equally, and all
			' even numbers share the even total equally.
			If chkAnalysis5.CheckState = CheckState.Checked Then
				totalAllNumber = totalCombination43_45 + totalCombination46_47
				result(5, 0) = 1

				For j = 1 To 49
					If j Mod 2 = 1 Then
						' There are 25 odd numbers from 1 to 49. For example, 1600 odd counts out
						' of 3000 give each odd number 0.5333 / 25, about 0.0213.
						result(5, j) = (totalCombination43_45 / totalAllNumber) / 25
					ElseIf j Mod 2 = 0 Then
						' There are 24 even numbers, so the row totals exactly 1. The ElseIf
						' covers every remaining j, because j Mod 2 can only be 0 or 1 here.
						result(5, j) = (totalCombination46_47 / totalAllNumber) / 24
					End If
				Next j
				
				' The special half repeats the split using the special counts for odd and even
				' numbers.
				totalAllNumber = totalCombinationX43_45 + totalCombinationX46_47
				specialresult(5, 0) = 1
				
				For j = 1 To 49
					If j Mod 2 = 1 Then
						specialresult(5, j) = (totalCombinationX43_45 / totalAllNumber) / 25
					ElseIf j Mod 2 = 0 Then
						specialresult(5, j) = (totalCombinationX46_47 / totalAllNumber) / 24
					End If
				Next j
			
			Else
				
				For j = 0 To 49
					result(5, j) = 0
					specialresult(5, j) = 0
				Next j
				
			End If
			
			' countSeparate is needed by both analyses 3 and 8, so it is called once when either
			' is enabled and before either row is built. If neither option button is checked, it
			' is not called and its output arrays stay zero.
			If chkAnalysis3.CheckState = CheckState.Checked Or chkAnalysis8.CheckState = CheckState.Checked Then
                If opt36_49.Checked Then

                    ' Arrays are passed as references, so countSeparate can write into the local
                    ' cluster arrays and the numbers and bumbers tables read below. The last
                    ' argument selects a mode that matches the counting option.
                    countSeparate(totalDrawByNumberLastDraw, totalClusterNumber, totalDrawByNumberSpecialLastDraw, totalNumberClusterSpecial, numbers, bumbers, "ALL")

                ElseIf opt49Only.Checked Then
                    countSeparate(totalDrawByNumberLastDraw, totalClusterNumber, totalDrawByNumberSpecialLastDraw, totalNumberClusterSpecial, numbers, bumbers, "49")

                End If
            End If
            ' Row 3 divides each number's value from countSeparate by that number's total draw
            ' count, then normalises the row. A number with zero draws gives Infinity or NaN
            ' instead of an exception.
            If chkAnalysis3.CheckState = CheckState.Checked Then

                result(3, 0) = 1
                For j = 1 To 49
                    result(3, j) = totalClusterNumber(j) / totalDrawByNumber(j)
                Next j

                ' The same sum-then-divide step as row 2, reusing the scratch cell so that row 3
                ' totals 1.
                result(0, 0) = 0
                For j = 1 To 49
                    result(0, 0) = result(0, 0) + result(3, j)
                Next j
                For j = 1 To 49
                    result(3, j) = result(3, j) / result(0, 0)
                Next j
								
				' The special row divides by special-ball draw counts, so a number never drawn as
				' the special ball makes the quotient non-finite.
				specialresult(3, 0) = 1
				
				For j = 1 To 49
					specialresult(3, j) = totalNumberClusterSpecial(j) / totalDrawByNumberSpecial(j)
				Next j
				
				specialresult(0, 0) = 0
				For j = 1 To 49
					specialresult(0, 0) = specialresult(0, 0) + specialresult(3, j)
				Next j
				For j = 1 To 49
					specialresult(3, j) = specialresult(3, j) / specialresult(0, 0)
				Next j
			Else
				For j = 0 To 49
					result(3, j) = 0
					specialresult(3, j) = 0
				Next j
			End If
			
			
			' Row 8 looks up a weight from countSeparate's table, indexed by how many draws ago
			' each number last appeared.
			If chkAnalysis8.CheckState = CheckState.Checked Then
				
				result(8, 0) = 1
				
				
				For j = 1 To 49
					' For example, if number j last appeared 4 draws ago, its gap counter is 4 and
					' its raw weight is numbers(4). The gap must not exceed 301.
					result(8, j) = numbers(totalDrawByNumberLastDraw(j))
				Next j
				
                result(0, 0) = 0
				For j = 1 To 49
					result(0, 0) = result(0, 0) + result(8, j)
				Next j
				For j = 1 To 49
					result(8, j) = result(8, j) / result(0, 0)
				Next j
				
				
				' The special row uses bumbers with the special-ball gap counters, which allow
				' gaps up to 1001.
				specialresult(8, 0) = 1
				
				
				For j = 1 To 49
					specialresult(8, j) = bumbers(totalDrawByNumberSpecialLastDraw(j))
				Next j
				
                specialresult(0, 0) = 0
				For j = 1 To 49
					specialresult(0, 0) = specialresult(0, 0) + specialresult(8, j)
				Next j
				For j = 1 To 49
					specialresult(8, j) = specialresult(8, j) / specialresult(0, 0)
				Next j
				
			Else
				
				For j = 0 To 49
					result(8, j) = 0
					specialresult(8, j) = 0
				Next j
				
			End If
            ' Row 7 rewards the balls of any draw that directly followed a draw sharing numbers
            ' with lastDrawArray row 1. The row is then normalised to a distribution.
            If chkAnalysis7.CheckState = CheckState.Checked Then

                result(7, 0) = 1
                specialresult(7, 0) = 1

                ' Only draws from draw 53 of the split year onward are paired, whichever counting
                ' option is selected.
                For y = 2002 To RECENTYEAR

                    Call loadpass((y), ResultPassArray, numberDraw, "SORT")

                    If y = 2002 Then
                        lowerBound = 53
                    Else
                        lowerBound = 1
                    End If

                    If numberDraw > 0 Then
                        For j = lowerBound To numberDraw
                            ' Any draw except the year's last is paired with the next draw in the
                            ' same loaded array.
                            If j < numberDraw Then
                                For i = 1 To 7
                                    lastDrawMatch(0, i) = ResultPassArray(j, i)
                                    lastDrawMatch(1, i) = ResultPassArray((j + 1), i)
                                Next i

                            Else
                                For i = 1 To 7
                                    lastDrawMatch(0, i) = ResultPassArray(j, i)
                                Next i

                                ' The year's last draw is paired with the first draw of the
                                ' following year. This overwrites the shared ResultPassArray and
                                ' numberDraw, which is safe only because this is the final
                                ' iteration. The outer loop reloads year y on its next pass.
                                Call loadpass(y + 1, ResultPassArray, numberDraw, "SORT")
                                If numberDraw > 0 Then
                                    For i = 1 To 7
                                        lastDrawMatch(1, i) = ResultPassArray(1, i)
                                    Next i
                                End If
                            End If

                            ' When the following year has no draws, row 1 of lastDrawMatch still
                            ' holds the previous pair's balls. This check keeps them from being
                            ' credited.
                            If numberDraw > 0 Then

                                ' Every position k of the reference draw that the earlier draw
                                ' contains adds 1 to each of the follower's seven balls. For
                                ' example, sharing two numbers adds 2 to each follower ball. The
                                ' follower's special ball is credited too.
                                For k = 1 To 7
                                    If lastDrawMatch(0, 1) = lastDrawArray(1, k) Or lastDrawMatch(0, 2) = lastDrawArray(1, k) Or lastDrawMatch(0, 3) = lastDrawArray(1, k) Or lastDrawMatch(0, 4) = lastDrawArray(1, k) Or lastDrawMatch(0, 5) = lastDrawArray(1, k) Or lastDrawMatch(0, 6) = lastDrawArray(1, k) Or lastDrawMatch(0, 7) = lastDrawArray(1, k) Then
                                        For i = 1 To 7
                                            result(7, lastDrawMatch(1, i)) = result(7, lastDrawMatch(1, i)) + 1
                                        Next i
                                    End If
                                Next k

                                ' The special row counts only exact matches of the special ball.
                                ' In that case the follower's special ball gains 1.
                                If lastDrawMatch(0, 7) = lastDrawArray(1, 7) Then
                                    specialresult(7, lastDrawMatch(1, 7)) = specialresult(7, lastDrawMatch(1, 7)) + 1
                                End If
                            End If


                        Next j

                    End If
                Next y


                ' Row 7 holds raw counts, so dividing by their sum turns it into a distribution
                ' that totals 1.
                result(0, 0) = 0
                For j = 1 To 49
                    result(0, 0) = result(0, 0) + result(7, j)
                Next j
                For j = 1 To 49
                    result(7, j) = result(7, j) / result(0, 0)
                Next j


                specialresult(0, 0) = 0
                For j = 1 To 49
                    specialresult(0, 0) = specialresult(0, 0) + specialresult(7, j)
                Next j
                For j = 1 To 49
                    specialresult(7, j) = specialresult(7, j) / specialresult(0, 0)
                Next j

            Else

                For j = 0 To 49
                    result(7, j) = 0
                    specialresult(7, j) = 0
                Next j

            End If

            If chkAnalysis10.CheckState = CheckState.Checked Then

                result(9, 0) = 1
                specialresult(9, 0) = 1

                result(0, 0) = 0
                For j = 1 To 49
                    result(0, 0) = result(0, 0) + result(9, j)
                Next j
                For j = 1 To 49
                    result(9, j) = result(9, j) / result(0, 0)
                Next j

                specialresult(0, 0) = 0
                For j = 1 To 49
                    specialresult(0, 0) = specialresult(0, 0) + specialresult(9, j)
                Next j
                For j = 1 To 49
                    specialresult(9, j) = specialresult(9, j) / specialresult(0, 0)
                Next j
            Else

                For j = 0 To 49
                    result(9, j) = 0
                    specialresult(9, j) = 0
                Next j

            End If

            ' The form-level arrays are cleared first because each column-1 cell is built with +=
            ' below.
            Array.Clear(probabilityArray, 0, probabilityArray.Length)
            Array.Clear(probabilitySpecialArray, 0, probabilitySpecialArray.Length)

            ' Column 0 carries each number's label, so the label stays attached to its score
            ' through the sort. Row 0 column 0 stays 0.
            For j = 1 To 49
                probabilityArray(j, 0) = j
                probabilitySpecialArray(j, 0) = j
            Next j

            ' j starts at 0, so row 0 column 1 collects the column-0 flags of rows 1 to 9. That
            ' gives the number of enabled analyses. Rows 1 to 49 collect each number's summed
            ' weights.
            For j = 0 To 49
                For i = 1 To 9

                    ' Disabled rows were zeroed and add nothing. For example, weights of 0.03,
                    ' 0.02 and 0.01 from three enabled analyses sum to 0.06.
                    probabilityArray(j, 1) += result(i, j)
                    probabilitySpecialArray(j, 1) += specialresult(i, j)
                Next i

            Next j

            ' Dividing by the enabled count gives the mean weight, so 0.06 over 3 analyses becomes
            ' 0.02. With no analysis enabled the count is 0, and the quotients become NaN.
            For j = 1 To 49
                probabilityArray(j, 1) /= probabilityArray(0, 1)
                probabilitySpecialArray(j, 1) /= probabilitySpecialArray(0, 1)
            Next j

            ' When chkAnalysis0 is ticked, the seven numbers of lastDrawArray row 1 are scored 0,
            ' which moves them to the bottom of the ranking. This runs after the averaging, so the
            ' other scores are not rescaled.
            If chkAnalysis0.CheckState = CheckState.Checked Then


                For j = 1 To 7

                    ' The values in lastDrawArray row 1 are used directly as row indexes and must
                    ' lie between 1 and 49.
                    probabilityArray(lastDrawArray(1, j), 1) = 0
                    probabilitySpecialArray(lastDrawArray(1, j), 1) = 0

                Next j

            End If

            For j = 1 To 48

                For i = j + 1 To 49

                    ' The comparison is strict, so two equal scores are never swapped with each
                    ' other directly.
                    If probabilityArray(j, 1) < probabilityArray(i, 1) Then
                        probabilityArray(0, 1) = probabilityArray(i, 1)
                        probabilityArray(i, 1) = probabilityArray(j, 1)
                        probabilityArray(j, 1) = probabilityArray(0, 1)

                        ' The label moves with its score, so after sorting, row 1 column 0 holds
                        ' the number with the highest score.
                        probabilityArray(0, 0) = probabilityArray(i, 0)
                        probabilityArray(i, 0) = probabilityArray(j, 0)
                        probabilityArray(j, 0) = probabilityArray(0, 0)
                    End If
                Next i
            Next j

            ' The same sort applied independently to the special-ball scores, so the two rankings
            ' can order numbers differently.
            For j = 1 To 48

                For i = j + 1 To 49

                    If probabilitySpecialArray(j, 1) < probabilitySpecialArray(i, 1) Then
                        probabilitySpecialArray(0, 1) = probabilitySpecialArray(i, 1)
                        probabilitySpecialArray(i, 1) = probabilitySpecialArray(j, 1)
                        probabilitySpecialArray(j, 1) = probabilitySpecialArray(0, 1)

                        probabilitySpecialArray(0, 0) = probabilitySpecialArray(i, 0)
                        probabilitySpecialArray(i, 0) = probabilitySpecialArray(j, 0)
                        probabilitySpecialArray(j, 0) = probabilitySpecialArray(0, 0)
                    End If
                Next i
            Next j


            ' Both print routines are called only after both arrays have been averaged, adjusted
            ' for chkAnalysis0 and sorted. Row 0 of each array holds leftover swap values.
            Call printAnalysisResult()
            Call printAnalysisSpecialResult()
        End If

    End Sub

    End Class
