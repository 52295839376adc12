' Builds the per-number frequency view of the form. countTotal tallies how often each number from
' 1 to 49 was drawn, with the special number included, over a period chosen by radio buttons. It
' writes each number's total, special count and draws-since-last-seen into 49 labels. Draw data
' arrives one year at a time through loadpass, which fills ResultPassArray and numberDraw; each
' pass reloads the years it needs. From the draws of 2024 onward it also refreshes separateCount,
' maxSep and five 156-slot history windows. It can sort the table and then marks the six most and
' six least frequent labels, ties included.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Resources
Imports System.Globalization.NumberStyles
Imports System.Drawing.Printing

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here. Counts are gathered first. The colour and odd/even sums are taken while
    ''' row n still holds number n. The rows may then be sorted, and the label texts and colours
    ''' follow that sorted order. Everything except separateCount and the five history windows is
    ''' rebuilt from scratch on each call; those are shifted rather than cleared.
    ''' </summary>
    Private Sub countTotal()
        '統計中獎號碼出現的次數
        Dim sortOption As Short
        ' totalCount_Cond is reused: as the last draw index to count in a year, as the year
        ' reached while stepping back in the LASTSOMETHING case, and as the draw index in the
        ' later passes. startpass is the first draw index to count in a year.
        Dim totalCount_header, totalCount_Cond, i, j, k, startpass As Short
        ' In the LASTSOMETHING case this first holds how many draws are still to be counted, then
        ' the draw index to start from in the oldest year reached.
        Dim totalCount_20 As Short
        Dim totalCount_condStr As String = ""
        ' Rows 1 to 49 pair a label position (column 0) with that label's total (column 1) for the
        ' colouring at the end. Row 0 is swap space, and columns 2 and 3 are not used.
        Dim totalCount_tempArray(50, 3) As Short
        totalCount_header = 0

        ' Only the first checked button in this chain takes effect. Each branch sets the group
        ' caption and the key that selects a case in the Select Case below.
        If optAllYear.Checked Then
            ' The caption describes the three figures each label will show: the draw count, in
            ' brackets how many of those draws had the number as special number, and the gap in
            ' draws.
            grpTotal.Text = optAllYear.Text & " 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "ALL"
        ElseIf opt36.Checked Then
            grpTotal.Text = "36個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "36"
        ElseIf opt40.Checked Then
            grpTotal.Text = "40個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "40"
        ElseIf opt42.Checked Then
            grpTotal.Text = "42個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "42"
        ElseIf opt45.Checked Then
            grpTotal.Text = "45個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "45"
        ElseIf opt47.Checked Then
            grpTotal.Text = "47個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "47"
        ElseIf opt49.Checked Then
            grpTotal.Text = "49個號碼時期 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "49"
        ElseIf optOneYear.Checked Then
            grpTotal.Text = optOneYear.Text & "年 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "YEAR"
        ElseIf optLastSomething.Checked Then
            grpTotal.Text = optLastSomething.Text & " 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
            totalCount_condStr = "LASTSOMETHING"
        End If
        ' Clears all four columns, including row 0, which the sort uses as scratch, so no count
        ' carries over from an earlier call. Column 1 will hold how many times a number came out
        ' with the special number included, column 2 how many of those were as special number, and
        ' column 3 the draws since it was last seen.
        Array.Clear(numberTotalCount, 0, numberTotalCount.Length)
        ' Column 0 starts as the number itself, so it still identifies the number after the sort
        ' swaps rows.
        For i = 1 To 49
            numberTotalCount(i, 0) = i
        Next i

        ' Each case feeds a range of years into the same tally. For every draw, each of its seven
        ' entries (six numbers plus the special in position 7) adds one to column 1 of its
        ' number's row. The special then adds one more to column 2. The entries are used directly
        ' as row indexes, so they must lie in 1 to 49.
        Select Case totalCount_condStr
            Case "ALL"
                ' Takes every year from 1976 to RECENTYEAR whole; years for which loadpass reports
                ' no draws are skipped.
                For j = 1976 To RECENTYEAR
                    ' The loop reads ResultPassArray rows 1 to numberDraw right after this call,
                    ' so it relies on loadpass refilling both for year j.
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    If numberDraw > 0 Then
                        For i = 1 To numberDraw
                            For k = 1 To 7
                                numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                            Next k
                            ' Position 7 was already counted once in column 1 by the loop above,
                            ' so column 2 is always a part of column 1, never more than it.
                            numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                        Next i
                    End If
                Next j
            ' The fixed-period cases cut years at set draw indexes so that consecutive periods
            ' meet without overlap: 1983 is split at draw 64/65, 1987 at 78/79, 1990 at 7/8, 1996
            ' at 45/46 and 2002 at 52/53.
            Case "36"
                For j = 1976 To 1983
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' Only draws 1 to 64 of 1983 belong to this period; draw 65 onward is counted
                    ' by the "40" case. This expects 1983 to hold at least 64 loaded draws.
                    If j = 1983 Then
                        totalCount_Cond = 64
                    Else
                        totalCount_Cond = numberDraw
                    End If
                    For i = 1 To totalCount_Cond
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                Next j
            Case "40"
                For j = 1983 To 1987
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' 1983 starts at draw 65 and 1987 stops at draw 78; the years in between are
                    ' taken whole.
                    If j = 1983 Then
                        startpass = 65
                    Else
                        startpass = 1
                    End If
                    If j = 1987 Then
                        totalCount_Cond = 78
                    Else
                        totalCount_Cond = numberDraw
                    End If
                    ' startpass and totalCount_Cond bound the draws taken from year j; for the
                    ' middle years they cover 1 to numberDraw.
                    For i = startpass To totalCount_Cond
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                Next j
            Case "42"
                For j = 1987 To 1990
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' Starts 1987 at draw 79, right after the last draw the "40" case counts, and
                    ' stops 1990 at draw 7.
                    If j = 1987 Then
                        startpass = 79
                    Else
                        startpass = 1
                    End If
                    If j = 1990 Then
                        totalCount_Cond = 7
                    Else
                        totalCount_Cond = numberDraw
                    End If
                    For i = startpass To totalCount_Cond
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                Next j
            Case "45"
                For j = 1990 To 1996
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' Starts 1990 at draw 8, right after the "42" case's last draw, and stops 1996
                    ' at draw 45.
                    If j = 1990 Then
                        startpass = 8 '已分析了
                    Else
                        startpass = 1
                    End If
                    If j = 1996 Then
                        totalCount_Cond = 45
                    Else
                        totalCount_Cond = numberDraw
                    End If
                    For i = startpass To totalCount_Cond
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                Next j
            Case "47"
                For j = 1996 To 2002
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' Starts 1996 at draw 46 and stops 2002 at draw 52, so the "49" case can take
                    ' over from draw 53.
                    If j = 1996 Then
                        startpass = 46 '已分析了
                    Else
                        startpass = 1
                    End If
                    If j = 2002 Then
                        totalCount_Cond = 52
                    Else
                        totalCount_Cond = numberDraw
                    End If
                    For i = startpass To totalCount_Cond
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                Next j
            Case "49"
                For j = 2002 To RECENTYEAR
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' The open-ended period: 2002 from draw 53, then every later year whole up to
                    ' RECENTYEAR, with empty years skipped.
                    If j = 2002 Then
                        startpass = 53 '已分析了
                    Else
                        startpass = 1
                    End If
                    If numberDraw > 0 Then
                        For i = startpass To numberDraw
                            For k = 1 To 7
                                numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                            Next k
                            numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                        Next i
                    End If
                Next j
            Case "YEAR"
                ' nudCountTotal.Value is passed as the year, and only that one year is counted.
                loadpass(nudCountTotal.Value, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then
                    For i = 1 To numberDraw
                        For k = 1 To 7
                            numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                        Next k
                        numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                    Next i
                End If
            Case "LASTSOMETHING"
                ' Starts from year 2026 and walks back one year at a time until the requested
                ' number of latest draws fits inside a single year.
                loadpass(2026, ResultPassArray, numberDraw, "SORT")
                totalCount_Cond = 2026 '最新的一年的年份
                totalCount_20 = nudLastSomething.Value
                ' Each pass takes off the draws of the year just checked and loads the year before
                ' it. Example: asking for 20 when 2026 has 5 draws leaves 15 and moves to 2025. If
                ' 2025 has 150 draws, the loop stops with 15 still to take from it.
                Do While totalCount_20 > numberDraw
                    totalCount_Cond -= 1
                    totalCount_20 -= numberDraw
                    loadpass(totalCount_Cond, ResultPassArray, numberDraw, "SORT")
                Loop
                ' Turns the count still needed into the first draw index to use in the oldest
                ' year. With 150 draws and 15 left this gives 150 - 15 + 1 = 136, so draws 136 to
                ' 150 of 2025 plus all 5 of 2026 make the 20 requested. A request of 0 gives
                ' numberDraw + 1, so nothing is taken from the starting year.
                totalCount_20 = numberDraw - totalCount_20 + 1
                '使用最近的的比賽次數
                For j = totalCount_Cond To RECENTYEAR
                    ' Years are reloaded here because the walk-back left only the oldest year's
                    ' data in ResultPassArray.
                    loadpass(j, ResultPassArray, numberDraw, "SORT")
                    ' The oldest year is counted from the computed start index; each later year is
                    ' counted whole.
                    If j = totalCount_Cond Then
                        If numberDraw > 0 Then
                            For i = totalCount_20 To numberDraw
                                For k = 1 To 7
                                    numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                                Next k
                                numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                            Next i
                        End If
                    ElseIf j > totalCount_Cond Then
                        If numberDraw > 0 Then
                            For i = 1 To numberDraw
                                For k = 1 To 7
                                    numberTotalCount(ResultPassArray(i, k), 1) += 1  '出現次數
                                Next k
                                numberTotalCount(ResultPassArray(i, 7), 2) += 1  '特別號碼次數
                            Next i
                        End If
                    End If
                Next j
        End Select
        '================================================ 相隔期數 =========
        i = 2024
        ' The gap pass does not depend on the chosen period. It replays the draws from 2024 to
        ' RECENTYEAR in order. Column 3 ends as the number of draws since each number last came
        ' out. A number absent since 2024 ends with the total draw count of those years.
        Do While i <= RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                ' totalCount_Cond is reused here as the draw index within year i.
                For totalCount_Cond = 1 To numberDraw
                    k = 1
                    ' Every number ages by one first, then the seven drawn entries are reset, so a
                    ' number drawn in this draw ends at 0 rather than 1.
                    Do While k <= 49
                        numberTotalCount(k, 3) += 1
                        ' separateCount keeps the same gap, indexed by number and never sorted. It
                        ' is not cleared in this method. So only numbers drawn at least once since
                        ' 2024 get a value set by this data; the others keep adding to what they
                        ' held before.
                        separateCount(k) += 1
                        k += 1
                    Loop
                    k = 1
                    Do While k <= 7
                        ' The loop includes position 7, so the special number's gap is reset as
                        ' well.
                        numberTotalCount(ResultPassArray(totalCount_Cond, k), 3) = 0
                        separateCount(ResultPassArray(totalCount_Cond, k)) = 0
                        k += 1
                    Loop
                Next totalCount_Cond
            End If
            i += 1
        Loop
        ' maxSep becomes the largest gap in separateCount over numbers 1 to 49.
        maxSep = 0 '---max separate number
        i = 1
        Do While i <= 49
            If separateCount(i) > maxSep Then maxSep = separateCount(i)
            i += 1
        Loop

        ' 頭尾數
        For i = 2024 To RECENTYEAR
            ' Five history passes follow. Each reloads the years from 2024 and feeds one value per
            ' draw into a 156-slot window whose index 0 is unused. For each draw the window shifts
            ' down one slot, dropping slot 1, and the new value goes into slot 156. After the
            ' pass, slot 156 holds the latest draw's value and slot 1 the value from 155 draws
            ' earlier. With fewer than 156 draws, the lower slots keep what the array held before.
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                For totalCount_Cond = 1 To numberDraw
                    For k = 2 To 156
                        headTailArray(k - 1) = headTailArray(k)
                    Next
                    ' Sixth entry minus first, with the special number left out; for 3 10 15 22 30
                    ' 41 this gives 41 - 3 = 38.
                    headTailArray(156) = ResultPassArray(totalCount_Cond, 6) - ResultPassArray(totalCount_Cond, 1)
                Next totalCount_Cond
            End If
        Next i

        ' 從第一個開始，相加兩個號碼的一半，再取差
        For i = 2024 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                For totalCount_Cond = 1 To numberDraw
                    For k = 2 To 156
                        twoPartSumDiffArray(k - 1) = twoPartSumDiffArray(k)
                    Next
                    ' Upper three entries minus lower three: for 3 10 15 22 30 41 this is (22 + 30
                    ' + 41) - (3 + 10 + 15) = 93 - 28 = 65.
                    twoPartSumDiffArray(156) = ResultPassArray(totalCount_Cond, 4) + ResultPassArray(totalCount_Cond, 5) + ResultPassArray(totalCount_Cond, 6) - ResultPassArray(totalCount_Cond, 1) - ResultPassArray(totalCount_Cond, 2) - ResultPassArray(totalCount_Cond, 3)
                Next totalCount_Cond
            End If
        Next i

        ' 總和 總和尾數
        For i = 2024 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                For totalCount_Cond = 1 To numberDraw
                    ' SumArray and SumLastDigitArray shift in the same loop, so slot n of each
                    ' always refers to the same draw.
                    For k = 2 To 156
                        SumArray(k - 1) = SumArray(k)
                        SumLastDigitArray(k - 1) = SumLastDigitArray(k)
                    Next
                    ' Sum of the six numbers without the special; for 3 10 15 22 30 41 this is
                    ' 121.
                    SumArray(156) = ResultPassArray(totalCount_Cond, 1) + ResultPassArray(totalCount_Cond, 2) + ResultPassArray(totalCount_Cond, 3)
                    SumArray(156) += ResultPassArray(totalCount_Cond, 4) + ResultPassArray(totalCount_Cond, 5) + ResultPassArray(totalCount_Cond, 6)
                    ' Last digit of that sum through Mod 10, so 121 stores 1.
                    SumLastDigitArray(156) = SumArray(156) Mod 10
                Next totalCount_Cond
            End If
        Next i

        ' 總和間隔
        For i = 2024 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                For totalCount_Cond = 1 To numberDraw
                    For k = 2 To 156
                        threePartDiffSumArray(k - 1) = threePartDiffSumArray(k)
                    Next
                    ' Adds the gaps inside the pairs (1,2), (3,4) and (5,6): for 3 10 15 22 30 41
                    ' this is 7 + 7 + 11 = 25.
                    threePartDiffSumArray(156) = (ResultPassArray(totalCount_Cond, 2) - ResultPassArray(totalCount_Cond, 1)) + (ResultPassArray(totalCount_Cond, 4) - ResultPassArray(totalCount_Cond, 3)) + (ResultPassArray(totalCount_Cond, 6) - ResultPassArray(totalCount_Cond, 5))
                Next totalCount_Cond
            End If
        Next i

        ' 特別號碼
        For i = 2024 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                For totalCount_Cond = 1 To numberDraw
                    For k = 2 To 156
                        specialArray(k - 1) = specialArray(k)
                    Next
                    ' Keeps only position 7, the special number, of each draw.
                    specialArray(156) = ResultPassArray(totalCount_Cond, 7)
                Next totalCount_Cond
            End If
        Next i

        ' These totals are taken before any sorting, while row n still holds number n; after the
        ' sort the same indexes would add up the wrong rows. The red, blue and green lists
        ' together name each of 1 to 49 exactly once. So the three labels add up to the same total
        ' as the even and odd labels: seven per counted draw.
        lblRed.Text = (numberTotalCount(1, 1) + numberTotalCount(2, 1) + numberTotalCount(7, 1) + numberTotalCount(8, 1) + numberTotalCount(12, 1) + numberTotalCount(13, 1) + numberTotalCount(18, 1) + numberTotalCount(19, 1) + numberTotalCount(23, 1) + numberTotalCount(24, 1) + numberTotalCount(29, 1) + numberTotalCount(30, 1) + numberTotalCount(34, 1) + numberTotalCount(35, 1) + numberTotalCount(40, 1) + numberTotalCount(45, 1) + numberTotalCount(46, 1))
        lblBlue.Text = (numberTotalCount(3, 1) + numberTotalCount(4, 1) + numberTotalCount(9, 1) + numberTotalCount(10, 1) + numberTotalCount(14, 1) + numberTotalCount(15, 1) + numberTotalCount(20, 1) + numberTotalCount(25, 1) + numberTotalCount(26, 1) + numberTotalCount(31, 1) + numberTotalCount(36, 1) + numberTotalCount(37, 1) + numberTotalCount(41, 1) + numberTotalCount(42, 1) + numberTotalCount(47, 1) + numberTotalCount(48, 1))
        lblGreen.Text = (numberTotalCount(5, 1) + numberTotalCount(6, 1) + numberTotalCount(11, 1) + numberTotalCount(16, 1) + numberTotalCount(17, 1) + numberTotalCount(21, 1) + numberTotalCount(22, 1) + numberTotalCount(27, 1) + numberTotalCount(28, 1) + numberTotalCount(32, 1) + numberTotalCount(33, 1) + numberTotalCount(38, 1) + numberTotalCount(39, 1) + numberTotalCount(43, 1) + numberTotalCount(44, 1) + numberTotalCount(49, 1))
        lblEven.Text = (numberTotalCount(2, 1) + numberTotalCount(4, 1) + numberTotalCount(6, 1) + numberTotalCount(8, 1) + numberTotalCount(10, 1) + numberTotalCount(12, 1) + numberTotalCount(14, 1) + numberTotalCount(16, 1) + numberTotalCount(18, 1) + numberTotalCount(20, 1) + numberTotalCount(22, 1) + numberTotalCount(24, 1) + numberTotalCount(26, 1) + numberTotalCount(28, 1) + numberTotalCount(30, 1) + numberTotalCount(32, 1) + numberTotalCount(34, 1) + numberTotalCount(36, 1) + numberTotalCount(38, 1) + numberTotalCount(40, 1) + numberTotalCount(42, 1) + numberTotalCount(44, 1) + numberTotalCount(46, 1) + numberTotalCount(48, 1))
        lblOdd.Text = (numberTotalCount(1, 1) + numberTotalCount(3, 1) + numberTotalCount(5, 1) + numberTotalCount(7, 1) + numberTotalCount(9, 1) + numberTotalCount(11, 1) + numberTotalCount(13, 1) + numberTotalCount(15, 1) + numberTotalCount(17, 1) + numberTotalCount(19, 1) + numberTotalCount(21, 1) + numberTotalCount(23, 1) + numberTotalCount(25, 1) + numberTotalCount(27, 1) + numberTotalCount(29, 1) + numberTotalCount(31, 1) + numberTotalCount(33, 1) + numberTotalCount(35, 1) + numberTotalCount(37, 1) + numberTotalCount(39, 1) + numberTotalCount(41, 1) + numberTotalCount(43, 1) + numberTotalCount(45, 1) + numberTotalCount(47, 1) + numberTotalCount(49, 1))
        ' sortOption names the numberTotalCount column to sort by: 1 for the total, 2 for the
        ' special count, 3 for the gap. It stays 0 with optSortNumber, or when no sort button is
        ' checked, and the rows then keep number order.
        If optSortNumber.Checked Then
            sortOption = 0
        ElseIf optSortTotal.Checked Then
            sortOption = 1
        ElseIf optSortSpecial.Checked Then
            sortOption = 2
        ElseIf optSortSeparate.Checked Then
            sortOption = 3
        End If
        ' Sorting is skipped for sortOption 0, so row n and label n keep showing number n.
        If sortOption > 0 Then
            '排序
            i = 1
            ' Exchange sort in descending order over rows 1 to 49. Row i swaps with any later row
            ' that holds a larger value, so after pass i row i holds the largest value left. All
            ' four columns move together, with row 0 as temporary space, which keeps each number
            ' with its own counts. Equal values are not swapped, so ties stay in whatever order
            ' earlier swaps left them, which is not always number order.
            Do While i <= 48
                j = i + 1
                Do While j <= 49
                    ' Only the chosen column is compared; column 0, the number, just travels with
                    ' its row.
                    If numberTotalCount(i, sortOption) < numberTotalCount(j, sortOption) Then
                        numberTotalCount(0, 0) = numberTotalCount(j, 0)
                        numberTotalCount(j, 0) = numberTotalCount(i, 0)
                        numberTotalCount(i, 0) = numberTotalCount(0, 0)
                        numberTotalCount(0, 1) = numberTotalCount(j, 1)
                        numberTotalCount(j, 1) = numberTotalCount(i, 1)
                        numberTotalCount(i, 1) = numberTotalCount(0, 1)
                        numberTotalCount(0, 2) = numberTotalCount(j, 2)
                        numberTotalCount(j, 2) = numberTotalCount(i, 2)
                        numberTotalCount(i, 2) = numberTotalCount(0, 2)
                        numberTotalCount(0, 3) = numberTotalCount(j, 3)
                        numberTotalCount(j, 3) = numberTotalCount(i, 3)
                        numberTotalCount(i, 3) = numberTotalCount(0, 3)
                    End If
                    j += 1
                Loop
                i += 1
            Loop
        End If
        '=========================================== 排序 ===================
        numberTotalButtonStatus()
        ' Label n shows row n as total(special count), with the gap on a second line, for example
        ' 12(2) then 5. After a sort, label 1 shows the top row, whichever number that is.
        lblTotal1.Text = CStr(numberTotalCount(1, 1)) & "(" & CStr(numberTotalCount(1, 2)) & ")" & vbNewLine & CStr(numberTotalCount(1, 3))
        lblTotal2.Text = CStr(numberTotalCount(2, 1)) & "(" & CStr(numberTotalCount(2, 2)) & ")" & vbNewLine & CStr(numberTotalCount(2, 3))
        lblTotal3.Text = CStr(numberTotalCount(3, 1)) & "(" & CStr(numberTotalCount(3, 2)) & ")" & vbNewLine & CStr(numberTotalCount(3, 3))
        lblTotal4.Text = CStr(numberTotalCount(4, 1)) & "(" & CStr(numberTotalCount(4, 2)) & ")" & vbNewLine & CStr(numberTotalCount(4, 3))
        lblTotal5.Text = CStr(numberTotalCount(5, 1)) & "(" & CStr(numberTotalCount(5, 2)) & ")" & vbNewLine & CStr(numberTotalCount(5, 3))
        lblTotal6.Text = CStr(numberTotalCount(6, 1)) & "(" & CStr(numberTotalCount(6, 2)) & ")" & vbNewLine & CStr(numberTotalCount(6, 3))
        lblTotal7.Text = CStr(numberTotalCount(7, 1)) & "(" & CStr(numberTotalCount(7, 2)) & ")" & vbNewLine & CStr(numberTotalCount(7, 3))
        lblTotal8.Text = CStr(numberTotalCount(8, 1)) & "(" & CStr(numberTotalCount(8, 2)) & ")" & vbNewLine & CStr(numberTotalCount(8, 3))
        lblTotal9.Text = CStr(numberTotalCount(9, 1)) & "(" & CStr(numberTotalCount(9, 2)) & ")" & vbNewLine & CStr(numberTotalCount(9, 3))
        lblTotal10.Text = CStr(numberTotalCount(10, 1)) & "(" & CStr(numberTotalCount(10, 2)) & ")" & vbNewLine & CStr(numberTotalCount(10, 3))
        lblTotal11.Text = CStr(numberTotalCount(11, 1)) & "(" & CStr(numberTotalCount(11, 2)) & ")" & vbNewLine & CStr(numberTotalCount(11, 3))
        lblTotal12.Text = CStr(numberTotalCount(12, 1)) & "(" & CStr(numberTotalCount(12, 2)) & ")" & vbNewLine & CStr(numberTotalCount(12, 3))
        lblTotal13.Text = CStr(numberTotalCount(13, 1)) & "(" & CStr(numberTotalCount(13, 2)) & ")" & vbNewLine & CStr(numberTotalCount(13, 3))
        lblTotal14.Text = CStr(numberTotalCount(14, 1)) & "(" & CStr(numberTotalCount(14, 2)) & ")" & vbNewLine & CStr(numberTotalCount(14, 3))
        lblTotal15.Text = CStr(numberTotalCount(15, 1)) & "(" & CStr(numberTotalCount(15, 2)) & ")" & vbNewLine & CStr(numberTotalCount(15, 3))
        lblTotal16.Text = CStr(numberTotalCount(16, 1)) & "(" & CStr(numberTotalCount(16, 2)) & ")" & vbNewLine & CStr(numberTotalCount(16, 3))
        lblTotal17.Text = CStr(numberTotalCount(17, 1)) & "(" & CStr(numberTotalCount(17, 2)) & ")" & vbNewLine & CStr(numberTotalCount(17, 3))
        lblTotal18.Text = CStr(numberTotalCount(18, 1)) & "(" & CStr(numberTotalCount(18, 2)) & ")" & vbNewLine & CStr(numberTotalCount(18, 3))
        lblTotal19.Text = CStr(numberTotalCount(19, 1)) & "(" & CStr(numberTotalCount(19, 2)) & ")" & vbNewLine & CStr(numberTotalCount(19, 3))
        lblTotal20.Text = CStr(numberTotalCount(20, 1)) & "(" & CStr(numberTotalCount(20, 2)) & ")" & vbNewLine & CStr(numberTotalCount(20, 3))
        lblTotal21.Text = CStr(numberTotalCount(21, 1)) & "(" & CStr(numberTotalCount(21, 2)) & ")" & vbNewLine & CStr(numberTotalCount(21, 3))
        lblTotal22.Text = CStr(numberTotalCount(22, 1)) & "(" & CStr(numberTotalCount(22, 2)) & ")" & vbNewLine & CStr(numberTotalCount(22, 3))
        lblTotal23.Text = CStr(numberTotalCount(23, 1)) & "(" & CStr(numberTotalCount(23, 2)) & ")" & vbNewLine & CStr(numberTotalCount(23, 3))
        lblTotal24.Text = CStr(numberTotalCount(24, 1)) & "(" & CStr(numberTotalCount(24, 2)) & ")" & vbNewLine & CStr(numberTotalCount(24, 3))
        lblTotal25.Text = CStr(numberTotalCount(25, 1)) & "(" & CStr(numberTotalCount(25, 2)) & ")" & vbNewLine & CStr(numberTotalCount(25, 3))
        lblTotal26.Text = CStr(numberTotalCount(26, 1)) & "(" & CStr(numberTotalCount(26, 2)) & ")" & vbNewLine & CStr(numberTotalCount(26, 3))
        lblTotal27.Text = CStr(numberTotalCount(27, 1)) & "(" & CStr(numberTotalCount(27, 2)) & ")" & vbNewLine & CStr(numberTotalCount(27, 3))
        lblTotal28.Text = CStr(numberTotalCount(28, 1)) & "(" & CStr(numberTotalCount(28, 2)) & ")" & vbNewLine & CStr(numberTotalCount(28, 3))
        lblTotal29.Text = CStr(numberTotalCount(29, 1)) & "(" & CStr(numberTotalCount(29, 2)) & ")" & vbNewLine & CStr(numberTotalCount(29, 3))
        lblTotal30.Text = CStr(numberTotalCount(30, 1)) & "(" & CStr(numberTotalCount(30, 2)) & ")" & vbNewLine & CStr(numberTotalCount(30, 3))
        lblTotal31.Text = CStr(numberTotalCount(31, 1)) & "(" & CStr(numberTotalCount(31, 2)) & ")" & vbNewLine & CStr(numberTotalCount(31, 3))
        lblTotal32.Text = CStr(numberTotalCount(32, 1)) & "(" & CStr(numberTotalCount(32, 2)) & ")" & vbNewLine & CStr(numberTotalCount(32, 3))
        lblTotal33.Text = CStr(numberTotalCount(33, 1)) & "(" & CStr(numberTotalCount(33, 2)) & ")" & vbNewLine & CStr(numberTotalCount(33, 3))
        lblTotal34.Text = CStr(numberTotalCount(34, 1)) & "(" & CStr(numberTotalCount(34, 2)) & ")" & vbNewLine & CStr(numberTotalCount(34, 3))
        lblTotal35.Text = CStr(numberTotalCount(35, 1)) & "(" & CStr(numberTotalCount(35, 2)) & ")" & vbNewLine & CStr(numberTotalCount(35, 3))
        lblTotal36.Text = CStr(numberTotalCount(36, 1)) & "(" & CStr(numberTotalCount(36, 2)) & ")" & vbNewLine & CStr(numberTotalCount(36, 3))
        lblTotal37.Text = CStr(numberTotalCount(37, 1)) & "(" & CStr(numberTotalCount(37, 2)) & ")" & vbNewLine & CStr(numberTotalCount(37, 3))
        lblTotal38.Text = CStr(numberTotalCount(38, 1)) & "(" & CStr(numberTotalCount(38, 2)) & ")" & vbNewLine & CStr(numberTotalCount(38, 3))
        lblTotal39.Text = CStr(numberTotalCount(39, 1)) & "(" & CStr(numberTotalCount(39, 2)) & ")" & vbNewLine & CStr(numberTotalCount(39, 3))
        lblTotal40.Text = CStr(numberTotalCount(40, 1)) & "(" & CStr(numberTotalCount(40, 2)) & ")" & vbNewLine & CStr(numberTotalCount(40, 3))
        lblTotal41.Text = CStr(numberTotalCount(41, 1)) & "(" & CStr(numberTotalCount(41, 2)) & ")" & vbNewLine & CStr(numberTotalCount(41, 3))
        lblTotal42.Text = CStr(numberTotalCount(42, 1)) & "(" & CStr(numberTotalCount(42, 2)) & ")" & vbNewLine & CStr(numberTotalCount(42, 3))
        lblTotal43.Text = CStr(numberTotalCount(43, 1)) & "(" & CStr(numberTotalCount(43, 2)) & ")" & vbNewLine & CStr(numberTotalCount(43, 3))
        lblTotal44.Text = CStr(numberTotalCount(44, 1)) & "(" & CStr(numberTotalCount(44, 2)) & ")" & vbNewLine & CStr(numberTotalCount(44, 3))
        lblTotal45.Text = CStr(numberTotalCount(45, 1)) & "(" & CStr(numberTotalCount(45, 2)) & ")" & vbNewLine & CStr(numberTotalCount(45, 3))
        lblTotal46.Text = CStr(numberTotalCount(46, 1)) & "(" & CStr(numberTotalCount(46, 2)) & ")" & vbNewLine & CStr(numberTotalCount(46, 3))
        lblTotal47.Text = CStr(numberTotalCount(47, 1)) & "(" & CStr(numberTotalCount(47, 2)) & ")" & vbNewLine & CStr(numberTotalCount(47, 3))
        lblTotal48.Text = CStr(numberTotalCount(48, 1)) & "(" & CStr(numberTotalCount(48, 2)) & ")" & vbNewLine & CStr(numberTotalCount(48, 3))
        lblTotal49.Text = CStr(numberTotalCount(49, 1)) & "(" & CStr(numberTotalCount(49, 2)) & ")" & vbNewLine & CStr(numberTotalCount(49, 3))
        ' Ranks the labels by total for the colouring below. Column 0 stores the row index, which
        ' is the label position and matches the number only when no sort was applied. That way
        ' each colour lands on the label that shows the total.
        For i = 1 To 49
            totalCount_tempArray(i, 0) = i
        Next i
        For i = 1 To 49
            totalCount_tempArray(i, 1) = numberTotalCount(i, 1)
        Next i
        ' The same descending exchange sort, applied to the temporary copy so numberTotalCount
        ' keeps its display order.
        For i = 1 To 48
            For j = i + 1 To 49
                If totalCount_tempArray(i, 1) < totalCount_tempArray(j, 1) Then
                    totalCount_tempArray(0, 0) = totalCount_tempArray(j, 0)
                    totalCount_tempArray(j, 0) = totalCount_tempArray(i, 0)
                    totalCount_tempArray(i, 0) = totalCount_tempArray(0, 0)
                    totalCount_tempArray(0, 1) = totalCount_tempArray(j, 1)
                    totalCount_tempArray(j, 1) = totalCount_tempArray(i, 1)
                    totalCount_tempArray(i, 1) = totalCount_tempArray(0, 1)
                End If
            Next j
        Next i
        ' Every label is reset to black first, so colours from an earlier call do not remain.
        lblTotal1.ForeColor = Color.Black
        lblTotal2.ForeColor = Color.Black
        lblTotal3.ForeColor = Color.Black
        lblTotal4.ForeColor = Color.Black
        lblTotal5.ForeColor = Color.Black
        lblTotal6.ForeColor = Color.Black
        lblTotal7.ForeColor = Color.Black
        lblTotal8.ForeColor = Color.Black
        lblTotal9.ForeColor = Color.Black
        lblTotal10.ForeColor = Color.Black
        lblTotal11.ForeColor = Color.Black
        lblTotal12.ForeColor = Color.Black
        lblTotal13.ForeColor = Color.Black
        lblTotal14.ForeColor = Color.Black
        lblTotal15.ForeColor = Color.Black
        lblTotal16.ForeColor = Color.Black
        lblTotal17.ForeColor = Color.Black
        lblTotal18.ForeColor = Color.Black
        lblTotal19.ForeColor = Color.Black
        lblTotal20.ForeColor = Color.Black
        lblTotal21.ForeColor = Color.Black
        lblTotal22.ForeColor = Color.Black
        lblTotal23.ForeColor = Color.Black
        lblTotal24.ForeColor = Color.Black
        lblTotal25.ForeColor = Color.Black
        lblTotal26.ForeColor = Color.Black
        lblTotal27.ForeColor = Color.Black
        lblTotal28.ForeColor = Color.Black
        lblTotal29.ForeColor = Color.Black
        lblTotal30.ForeColor = Color.Black
        lblTotal31.ForeColor = Color.Black
        lblTotal32.ForeColor = Color.Black
        lblTotal33.ForeColor = Color.Black
        lblTotal34.ForeColor = Color.Black
        lblTotal35.ForeColor = Color.Black
        lblTotal36.ForeColor = Color.Black
        lblTotal37.ForeColor = Color.Black
        lblTotal38.ForeColor = Color.Black
        lblTotal39.ForeColor = Color.Black
        lblTotal40.ForeColor = Color.Black
        lblTotal41.ForeColor = Color.Black
        lblTotal42.ForeColor = Color.Black
        lblTotal43.ForeColor = Color.Black
        lblTotal44.ForeColor = Color.Black
        lblTotal45.ForeColor = Color.Black
        lblTotal46.ForeColor = Color.Black
        lblTotal47.ForeColor = Color.Black
        lblTotal48.ForeColor = Color.Black
        lblTotal49.ForeColor = Color.Black
        ' Red marks the six highest totals plus any label tied with the sixth. Example: sorted
        ' totals 30 29 28 28 27 26 26 25 turn ranks 1 to 7 red, because rank 7 equals rank 6.
        For i = 1 To 49
            ' The sixth-ranked total is the cut-off; since the list is sorted in descending order,
            ' only labels near rank 6 can equal it.
            If i <= 6 Or totalCount_tempArray(i, 1) = totalCount_tempArray(6, 1) Then
                ' The stored label position selects which of the 49 labels to colour.
                Select Case totalCount_tempArray(i, 0)
                    Case 1
                        lblTotal1.ForeColor = Color.Red
                    Case 2
                        lblTotal2.ForeColor = Color.Red
                    Case 3
                        lblTotal3.ForeColor = Color.Red
                    Case 4
                        lblTotal4.ForeColor = Color.Red
                    Case 5
                        lblTotal5.ForeColor = Color.Red
                    Case 6
                        lblTotal6.ForeColor = Color.Red
                    Case 7
                        lblTotal7.ForeColor = Color.Red
                    Case 8
                        lblTotal8.ForeColor = Color.Red
                    Case 9
                        lblTotal9.ForeColor = Color.Red
                    Case 10
                        lblTotal10.ForeColor = Color.Red
                    Case 11
                        lblTotal11.ForeColor = Color.Red
                    Case 12
                        lblTotal12.ForeColor = Color.Red
                    Case 13
                        lblTotal13.ForeColor = Color.Red
                    Case 14
                        lblTotal14.ForeColor = Color.Red
                    Case 15
                        lblTotal15.ForeColor = Color.Red
                    Case 16
                        lblTotal16.ForeColor = Color.Red
                    Case 17
                        lblTotal17.ForeColor = Color.Red
                    Case 18
                        lblTotal18.ForeColor = Color.Red
                    Case 19
                        lblTotal19.ForeColor = Color.Red
                    Case 20
                        lblTotal20.ForeColor = Color.Red
                    Case 21
                        lblTotal21.ForeColor = Color.Red
                    Case 22
                        lblTotal22.ForeColor = Color.Red
                    Case 23
                        lblTotal23.ForeColor = Color.Red
                    Case 24
                        lblTotal24.ForeColor = Color.Red
                    Case 25
                        lblTotal25.ForeColor = Color.Red
                    Case 26
                        lblTotal26.ForeColor = Color.Red
                    Case 27
                        lblTotal27.ForeColor = Color.Red
                    Case 28
                        lblTotal28.ForeColor = Color.Red
                    Case 29
                        lblTotal29.ForeColor = Color.Red
                    Case 30
                        lblTotal30.ForeColor = Color.Red
                    Case 31
                        lblTotal31.ForeColor = Color.Red
                    Case 32
                        lblTotal32.ForeColor = Color.Red
                    Case 33
                        lblTotal33.ForeColor = Color.Red
                    Case 34
                        lblTotal34.ForeColor = Color.Red
                    Case 35
                        lblTotal35.ForeColor = Color.Red
                    Case 36
                        lblTotal36.ForeColor = Color.Red
                    Case 37
                        lblTotal37.ForeColor = Color.Red
                    Case 38
                        lblTotal38.ForeColor = Color.Red
                    Case 39
                        lblTotal39.ForeColor = Color.Red
                    Case 40
                        lblTotal40.ForeColor = Color.Red
                    Case 41
                        lblTotal41.ForeColor = Color.Red
                    Case 42
                        lblTotal42.ForeColor = Color.Red
                    Case 43
                        lblTotal43.ForeColor = Color.Red
                    Case 44
                        lblTotal44.ForeColor = Color.Red
                    Case 45
                        lblTotal45.ForeColor = Color.Red
                    Case 46
                        lblTotal46.ForeColor = Color.Red
                    Case 47
                        lblTotal47.ForeColor = Color.Red
                    Case 48
                        lblTotal48.ForeColor = Color.Red
                    Case 49
                        lblTotal49.ForeColor = Color.Red
                End Select
            End If
        Next i
        ' Blue marks the six lowest totals (ranks 44 to 49) plus any label tied with rank 44. This
        ' runs after red, so a label in both sets ends blue. When all totals are equal, for
        ' instance all 0 because no draws were counted, every label matches both cut-offs and all
        ' end blue.
        For i = 49 To 1 Step -1
            ' Rank 44 is the cut-off for the lowest six; in the descending list only labels near
            ' it can share its total.
            If i >= 44 Or totalCount_tempArray(i, 1) = totalCount_tempArray(44, 1) Then
                Select Case totalCount_tempArray(i, 0)
                    Case 1
                        lblTotal1.ForeColor = Color.Blue
                    Case 2
                        lblTotal2.ForeColor = Color.Blue
                    Case 3
                        lblTotal3.ForeColor = Color.Blue
                    Case 4
                        lblTotal4.ForeColor = Color.Blue
                    Case 5
                        lblTotal5.ForeColor = Color.Blue
                    Case 6
                        lblTotal6.ForeColor = Color.Blue
                    Case 7
                        lblTotal7.ForeColor = Color.Blue
                    Case 8
                        lblTotal8.ForeColor = Color.Blue
                    Case 9
                        lblTotal9.ForeColor = Color.Blue
                    Case 10
                        lblTotal10.ForeColor = Color.Blue
                    Case 11
                        lblTotal11.ForeColor = Color.Blue
                    Case 12
                        lblTotal12.ForeColor = Color.Blue
                    Case 13
                        lblTotal13.ForeColor = Color.Blue
                    Case 14
                        lblTotal14.ForeColor = Color.Blue
                    Case 15
                        lblTotal15.ForeColor = Color.Blue
                    Case 16
                        lblTotal16.ForeColor = Color.Blue
                    Case 17
                        lblTotal17.ForeColor = Color.Blue
                    Case 18
                        lblTotal18.ForeColor = Color.Blue
                    Case 19
                        lblTotal19.ForeColor = Color.Blue
                    Case 20
                        lblTotal20.ForeColor = Color.Blue
                    Case 21
                        lblTotal21.ForeColor = Color.Blue
                    Case 22
                        lblTotal22.ForeColor = Color.Blue
                    Case 23
                        lblTotal23.ForeColor = Color.Blue
                    Case 24
                        lblTotal24.ForeColor = Color.Blue
                    Case 25
                        lblTotal25.ForeColor = Color.Blue
                    Case 26
                        lblTotal26.ForeColor = Color.Blue
                    Case 27
                        lblTotal27.ForeColor = Color.Blue
                    Case 28
                        lblTotal28.ForeColor = Color.Blue
                    Case 29
                        lblTotal29.ForeColor = Color.Blue
                    Case 30
                        lblTotal30.ForeColor = Color.Blue
                    Case 31
                        lblTotal31.ForeColor = Color.Blue
                    Case 32
                        lblTotal32.ForeColor = Color.Blue
                    Case 33
                        lblTotal33.ForeColor = Color.Blue
                    Case 34
                        lblTotal34.ForeColor = Color.Blue
                    Case 35
                        lblTotal35.ForeColor = Color.Blue
                    Case 36
                        lblTotal36.ForeColor = Color.Blue
                    Case 37
                        lblTotal37.ForeColor = Color.Blue
                    Case 38
                        lblTotal38.ForeColor = Color.Blue
                    Case 39
                        lblTotal39.ForeColor = Color.Blue
                    Case 40
                        lblTotal40.ForeColor = Color.Blue
                    Case 41
                        lblTotal41.ForeColor = Color.Blue
                    Case 42
                        lblTotal42.ForeColor = Color.Blue
                    Case 43
                        lblTotal43.ForeColor = Color.Blue
                    Case 44
                        lblTotal44.ForeColor = Color.Blue
                    Case 45
                        lblTotal45.ForeColor = Color.Blue
                    Case 46
                        lblTotal46.ForeColor = Color.Blue
                    Case 47
                        lblTotal47.ForeColor = Color.Blue
                    Case 48
                        lblTotal48.ForeColor = Color.Blue
                    Case 49
                        lblTotal49.ForeColor = Color.Blue
                End Select
            End If
        Next i
    End Sub

End Class
