' Filters a candidate six-number combination against the draws that come before position (y, d).
' Each function returns False to reject the candidate when its filterValue switch is set and the
' candidate matches a statistic of that history, and True otherwise. History comes from
' Frm1.loadpass: after each call the code reads ResultPassArray as one row per draw with columns 1
' to 7, and numberDraw as that year's draw count. Those two are not locals and every loadpass call
' overwrites them, so each function reloads a year right before reading it. The Repeat checks push
' one value per past draw into a 156-slot sliding window spanning at most three years and test the
' newest lastDrawCount slots, while the gap checks count how many draws have passed since each
' number last appeared. Because y and d are ByVal, the changes made to them inside never reach the
' caller.
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D

Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form

#Region "Filter"

    ''' <summary>
    ''' Rejects a candidate when any of its six numbers has the longest current gap among the
    ''' numbers in play. dist(i) counts the draws since number i last appeared, starting from zero
    ''' at the beginning of the scanned years, so gaps older than that range are not seen. The
    ''' result is False only when filterValue is "1" and such a number is found; any other
    ''' filterValue gives True.
    ''' </summary>
    Public Function checkfilterSeparateMost(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim i, m1, w1, j, k, MaxDist As Short
        Dim MaxNum As Byte
        ' Indexed directly by ball number; the loops touch slots 1 to 49.
        Dim dist(50) As Short

        ' m1 becomes the largest gap; with no history every dist stays 0, so m1 also stays 0.
        m1 = 0
        w1 = 0

        ' No earlier draws exist, so all gaps are 0, m1 stays 0 and every candidate number equals
        ' it, which makes the result False whenever filterValue is "1".
        If y = 1976 And d = 1 Then 'First Record

            For i = 1 To 49
                dist(i) = 0
            Next

        ElseIf y > 1976 And d = 1 Then

            ' First draw of a year: only the previous year is scanned in full, so gaps restart at
            ' zero from its first draw.
            y = y - 1

            ' Runs exactly once, for the previous year.
            For j = y To y
                ' Overwrites the shared ResultPassArray and numberDraw with that year's draws.
                Call Frm1.loadpass(j, ResultPassArray, numberDraw, "SORT")

                If numberDraw > 0 Then  'ResultPassArray begin from [,1]
                    For k = 1 To numberDraw
                        ' Every number ages by one draw and the drawn ones are reset right after,
                        ' so a number drawn in draw 3 and not since has dist 3 after draw 6.
                        For i = 1 To 49
                            dist(i) += 1
                        Next

                        ' All seven columns reset, so the number in column 7 also counts as having
                        ' appeared.
                        For i = 1 To 7
                            dist(ResultPassArray(k, i)) = 0
                        Next

                        ' And binds tighter than Or, so this reads (j = 1983 And k <= 64) Or j <
                        ' 1983: up to that draw index, numbers 37 to 40 are held at 0 and cannot
                        ' become the largest gap; the blocks below do the same for higher ranges
                        ' with their own year and index limits.
                        If j = 1983 And k <= 64 Or j < 1983 Then
                            dist(37) = 0
                            dist(38) = 0
                            dist(39) = 0
                            dist(40) = 0
                        End If
                        If j = 1987 And k <= 78 Or j < 1987 Then
                            dist(41) = 0
                            dist(42) = 0
                        End If
                        If j = 1990 And k <= 7 Or j < 1990 Then
                            dist(43) = 0
                            dist(44) = 0
                            dist(45) = 0
                        End If
                        If j = 1996 And k <= 45 Or j < 1996 Then
                            dist(46) = 0
                            dist(47) = 0
                        End If
                        If j = 2002 And k <= 52 Or j < 2002 Then
                            dist(48) = 0
                            dist(49) = 0
                        End If
                    Next
                End If
            Next

            ' The scanned year is fully played, so d becomes its draw count for the range check below.
            d = numberDraw
        ElseIf d > 1 Then
            ' d now counts the draws of year y that come before the candidate's position.
            d = d - 1

            ' Scans the previous year in full, then year y up to draw d; with y = 1990 and d = 5
            ' this is all of 1989 plus draws 1 to 4 of 1990.
            For j = y - 1 To y
                Call Frm1.loadpass(j, ResultPassArray, numberDraw, "SORT")

                ' MaxDist caps how far into the loaded year the loop reads, so later draws of year
                ' y are left out.
                If j = y Then
                    MaxDist = d
                Else
                    MaxDist = numberDraw
                End If

                ' A year with no draws adds nothing and leaves the gaps unchanged.
                If numberDraw > 0 Then  'ResultPassArray begin from [,1]
                    For k = 1 To MaxDist
                        For i = 1 To 49
                            dist(i) += 1
                        Next

                        For i = 1 To 7
                            dist(ResultPassArray(k, i)) = 0
                        Next

                        If j = 1983 And k <= 64 Or j < 1983 Then
                            dist(37) = 0
                            dist(38) = 0
                            dist(39) = 0
                            dist(40) = 0
                        End If
                        If j = 1987 And k <= 78 Or j < 1987 Then
                            dist(41) = 0
                            dist(42) = 0
                        End If
                        If j = 1990 And k <= 7 Or j < 1990 Then
                            dist(43) = 0
                            dist(44) = 0
                            dist(45) = 0
                        End If
                        If j = 1996 And k <= 45 Or j < 1996 Then
                            dist(46) = 0
                            dist(47) = 0
                        End If
                        If j = 2002 And k <= 52 Or j < 2002 Then
                            dist(48) = 0
                            dist(49) = 0
                        End If
                    Next
                End If
            Next
        End If


        ' Picks the highest number that takes part in the maximum, using the same year and draw
        ' thresholds as the zeroing blocks; y = 1985 with d = 10 falls in the second branch and
        ' gives 40. In the first-draw branch, y and d already point at the last draw of the
        ' previous year.
        If y <= 1982 Or (y = 1983 And d < 65) Then
            MaxNum = 36
        ElseIf y <= 1986 Or (y = 1987 And d < 79) Then
            MaxNum = 40
        ElseIf y <= 1989 Or (y = 1990 And d < 8) Then
            MaxNum = 42
        ElseIf y <= 1995 Or (y = 1996 And d < 46) Then
            MaxNum = 45
        ElseIf y <= 2001 Or (y = 2002 And d < 53) Then
            MaxNum = 47
        Else
            MaxNum = 49
        End If

        ' Only numbers 1 to MaxNum compete for m1.
        For i = 1 To MaxNum
            If dist(i) > m1 Then m1 = dist(i)
        Next

        ' A tie is enough: if two numbers share the largest gap and the candidate holds either
        ' one, the candidate is rejected.
        If filterValue = "1" And _
            (dist(n1) = m1 Or dist(n2) = m1 Or dist(n3) = m1 Or dist(n4) = m1 Or dist(n5) = m1 Or dist(n6) = m1) Then
            checkfilterSeparateMost = False
        Else
            checkfilterSeparateMost = True
        End If


    End Function

    ''' <summary>
    ''' Rejects a candidate whose spread, n6 minus n1, equals the column 6 minus column 1 spread of
    ''' any of the lastDrawCount most recent earlier draws. Past spreads go into a sliding window of
    ''' up to 156 values built from at most three years of history.
    ''' </summary>
    Public Function checkfilterRepeatHeadTail(ByVal filterValue As String, ByVal n1 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim j, i, x As Short
        Dim r, recordDistHeadTail() As Short
        ' Not_found drops to 0 on the first match and is never set back to 1.
        Dim Not_found As Byte

        r = 0
        Not_found = 1

        ' Indices run from 0 to 157; slots 1 to 156 hold the window, with slot 156 the newest.
        ' Slots that history does not reach stay 0.
        ReDim recordDistHeadTail(157)

        ' No history, so the window stays all zero.
        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            ' First draw of a year: the window ends with the last draw of the previous year.
            y = y - 1
            ' The window starts two years before its end year but never before 1976; for a
            ' candidate at the first draw of 1990, years 1987 to 1989 are read.
            If y < 1978 Then
                i = 1976
            Else
                i = y - 2
            End If

            ' The start value is taken from i before the loop counter overwrites it.
            For i = i To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save
                        For r = 2 To 156
                            ' Shifts every value one slot toward the front and drops the oldest
                            ' from slot 1, so when more than 156 draws are loaded only the latest
                            ' 156 remain.
                            recordDistHeadTail(r - 1) = recordDistHeadTail(r)
                        Next
                        ' The newest draw's spread goes into the last slot.
                        recordDistHeadTail(156) = (ResultPassArray(j, 6) - ResultPassArray(j, 1))
                    Next
                End If
            Next

        ElseIf d > 1 Then

            ' d now counts the draws of year y before the candidate; the window covers years y - 2
            ' to y.
            d = d - 1
            If y < 1978 Then
                i = 1976
            Else
                i = y - 2
            End If

            For i = i To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                ' For year y only its first d draws are read; earlier years are read in full.
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                ' Years with no draws add nothing to the window.
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save
                        For r = 2 To 156
                            recordDistHeadTail(r - 1) = recordDistHeadTail(r)
                        Next
                        recordDistHeadTail(156) = (ResultPassArray(j, 6) - ResultPassArray(j, 1))
                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156
            ' The loop checks slots 157 - lastDrawCount to 156, which are the newest lastDrawCount
            ' draws; lastDrawCount = 10 checks slots 147 to 156. A value of 0 runs no iterations
            ' and yields True, and a value above 157 pushes the start index below 0, so the array
            ' access throws.
            If n6 - n1 = recordDistHeadTail(r) Then
                Not_found = 0
            End If
        Next

        ' Any other filterValue ignores a match and returns True.
        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeatHeadTail = False
        Else
            checkfilterRepeatHeadTail = True
        End If

    End Function

    ''' <summary>
    ''' Uses the same window and comparison as checkfilterRepeatHeadTail, but the stored value is
    ''' the sum of the upper three numbers minus the sum of the lower three.
    ''' </summary>
    Public Function checkfilterRepeat2PartSumDiff(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim j, i, r, x As Short
        Dim recordDistSumDiff() As Short
        Dim Not_found As Byte
        Dim StartYear As Short

        r = 0
        Not_found = 1

        ReDim recordDistSumDiff(157)

        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            ' The window is chosen as in checkfilterRepeatHeadTail, with the start kept in
            ' StartYear rather than in the loop counter.
            y = y - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If

            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save
                        For r = 2 To 156
                            recordDistSumDiff(r - 1) = recordDistSumDiff(r)
                        Next
                        ' For a draw of 1, 2, 3, 10, 20, 30 this stores 60 - 6 = 54.
                        recordDistSumDiff(156) = ResultPassArray(j, 4) + ResultPassArray(j, 5) + ResultPassArray(j, 6) - ResultPassArray(j, 1) - ResultPassArray(j, 2) - ResultPassArray(j, 3)
                    Next
                End If
            Next

        ElseIf d > 1 Then

            d = d - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If
            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save
                        For r = 2 To 156
                            recordDistSumDiff(r - 1) = recordDistSumDiff(r)
                        Next
                        recordDistSumDiff(156) = ResultPassArray(j, 4) + ResultPassArray(j, 5) + ResultPassArray(j, 6) - ResultPassArray(j, 1) - ResultPassArray(j, 2) - ResultPassArray(j, 3)
                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156
            ' The candidate side uses the same formula, so n1 to n6 must be in the same column
            ' order as the stored draws.
            If n4 + n5 + n6 - n1 - n2 - n3 = recordDistSumDiff(r) Then
                Not_found = 0
            End If
        Next

        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeat2PartSumDiff = False
        Else
            checkfilterRepeat2PartSumDiff = True
        End If

    End Function

    ''' <summary>
    ''' Rejects a candidate whose six-number total equals the total of any of the lastDrawCount most
    ''' recent earlier draws, using the same three-year window as the other Repeat checks.
    ''' </summary>
    Public Function checkfilterRepeatSum(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim j, i, r, x As Short
        Dim recordDistSum() As Short
        Dim Not_found As Byte
        Dim StartYear As Short

        r = 0

        Not_found = 1

        ReDim recordDistSum(157)

        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            y = y - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If

            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordDistSum(r - 1) = recordDistSum(r)
                        Next
                        ' Column 7 is left out; only the six main columns are summed.
                        recordDistSum(156) = ResultPassArray(j, 1) + _
                        ResultPassArray(j, 2) + _
                        ResultPassArray(j, 3) + _
                        ResultPassArray(j, 4) + _
                        ResultPassArray(j, 5) + _
                        ResultPassArray(j, 6)

                    Next
                End If
            Next

        ElseIf d > 1 Then

            d = d - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If
            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordDistSum(r - 1) = recordDistSum(r)
                        Next
                        recordDistSum(156) = ResultPassArray(j, 1) + _
                        ResultPassArray(j, 2) + _
                        ResultPassArray(j, 3) + _
                        ResultPassArray(j, 4) + _
                        ResultPassArray(j, 5) + _
                        ResultPassArray(j, 6)

                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156
            ' A candidate of 4, 11, 18, 25, 32, 39 sums to 129 and is rejected if any checked slot
            ' holds 129.
            If n1 + n2 + n3 + n4 + n5 + n6 = recordDistSum(r) Then
                Not_found = 0
            End If
        Next

        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeatSum = False
        Else
            checkfilterRepeatSum = True
        End If

    End Function

    ''' <summary>
    ''' Looks at draw d of year y itself, not at the draws before it, and tests whether that draw's
    ''' seven numbers include the month and the day read from its date string. Type selects which of
    ''' the two must be present for rejection.
    ''' </summary>
    Public Function checkfilterNextDrawDate(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal y As Short, ByVal d As Short, ByVal Type As String) As Boolean
        Dim j As Short
        Dim numMonthFound, numDayFound As Boolean
        numMonthFound = False
        numDayFound = False

        ' Both loads target year y, and the code indexes the date array and the draw rows with the
        ' same d, so entry d of each must describe the same draw.
        Call Frm1.loadPassDate(y, ResultPassDateArray)
        Call Frm1.loadpass(y, ResultPassArray, numberDraw, "SORT")
        For j = 1 To 7
            ' Characters 1-2 and 4-5 of the date string are parsed as numbers, so a string
            ' starting "03/21" gives 3 and 21; CShort throws if those characters are not numeric.
            If ResultPassArray(d, j) = CShort(Mid(ResultPassDateArray(d), 1, 2)) Then numMonthFound = True
            If ResultPassArray(d, j) = CShort(Mid(ResultPassDateArray(d), 4, 2)) Then numDayFound = True
        Next

        ' MONTH and DAY each reject on their own match, while BOTH needs both; any other Type, or
        ' a filterValue other than "1", returns True.
        If filterValue = "1" And Type = "MONTH" And numMonthFound Then
            checkfilterNextDrawDate = False
        ElseIf filterValue = "1" And Type = "DAY" And numDayFound Then
            checkfilterNextDrawDate = False
        ElseIf filterValue = "1" And Type = "BOTH" And numMonthFound And numDayFound Then
            checkfilterNextDrawDate = False
        Else
            checkfilterNextDrawDate = True
        End If

    End Function

    ''' <summary>
    ''' Works like checkfilterRepeatSum but compares only the last digit of the totals, so a
    ''' candidate summing to 137 matches a checked draw whose total is 17, 127 or any other total
    ''' ending in 7.
    ''' </summary>
    Public Function checkfilterRepeatSumLastDigit(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim j, i, r, x As Short
        Dim recordDistSumLastDigit() As Short
        Dim Not_found As Byte
        Dim StartYear As Short

        r = 0

        Not_found = 1

        ' Unfilled slots stay 0, which is also a possible last digit: when lastDrawCount reaches
        ' past the loaded history, a candidate whose total ends in 0 matches them.
        ReDim recordDistSumLastDigit(157)

        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            y = y - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If

            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordDistSumLastDigit(r - 1) = recordDistSumLastDigit(r)
                        Next
                        ' The total is reduced to its units digit, for example 137 Mod 10 = 7.
                        recordDistSumLastDigit(156) = _
                        (ResultPassArray(j, 1) + _
                        ResultPassArray(j, 2) + _
                        ResultPassArray(j, 3) + _
                        ResultPassArray(j, 4) + _
                        ResultPassArray(j, 5) + _
                        ResultPassArray(j, 6)) Mod 10

                    Next
                End If
            Next

        ElseIf d > 1 Then

            d = d - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If
            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordDistSumLastDigit(r - 1) = recordDistSumLastDigit(r)
                        Next
                        recordDistSumLastDigit(156) = _
                        (ResultPassArray(j, 1) + _
                        ResultPassArray(j, 2) + _
                        ResultPassArray(j, 3) + _
                        ResultPassArray(j, 4) + _
                        ResultPassArray(j, 5) + _
                        ResultPassArray(j, 6)) Mod 10

                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156
            'Last Digit of summary
            If (n1 + n2 + n3 + n4 + n5 + n6) Mod 10 = recordDistSumLastDigit(r) Then
                Not_found = 0

            End If
        Next

        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeatSumLastDigit = False
        Else
            checkfilterRepeatSumLastDigit = True
        End If

    End Function

    ''' <summary>
    ''' Rejects a candidate when the sum of the gaps inside its pairs (n1, n2), (n3, n4) and (n5,
    ''' n6) equals the same quantity for any of the lastDrawCount most recent earlier draws.
    ''' </summary>
    Public Function checkfilterRepeatThreePartDiffSum(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim j, i, r, x As Short
        Dim recordThreePartDiffSum() As Short
        Dim Not_found As Byte
        Dim StartYear As Short

        r = 0

        Not_found = 1

        ReDim recordThreePartDiffSum(157)

        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            y = y - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If

            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordThreePartDiffSum(r - 1) = recordThreePartDiffSum(r)
                        Next
                        ' For a draw of 1, 5, 10, 12, 20, 29 this stores 4 + 2 + 9 = 15.
                        recordThreePartDiffSum(156) = (ResultPassArray(j, 2) - ResultPassArray(j, 1)) + _
                        (ResultPassArray(j, 4) - ResultPassArray(j, 3)) + _
                        (ResultPassArray(j, 6) - ResultPassArray(j, 5))

                    Next
                End If
            Next

        ElseIf d > 1 Then

            d = d - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If
            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordThreePartDiffSum(r - 1) = recordThreePartDiffSum(r)
                        Next
                        recordThreePartDiffSum(156) = (ResultPassArray(j, 2) - ResultPassArray(j, 1)) + _
                        (ResultPassArray(j, 4) - ResultPassArray(j, 3)) + _
                        (ResultPassArray(j, 6) - ResultPassArray(j, 5))

                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156

            If (n2 - n1) + (n4 - n3) + (n6 - n5) = recordThreePartDiffSum(r) Then
                Not_found = 0

            End If
        Next

        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeatThreePartDiffSum = False
        Else
            checkfilterRepeatThreePartDiffSum = True
        End If

    End Function

    'Repeat-Ling-shit
    Public Function checkfilterRepeatSpecial(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal lastDrawCount As Short, ByVal y As Short, ByVal d As Short) As Boolean
        ' Collects the column 7 number of each earlier draw in the three-year window and rejects a
        ' candidate that contains any of the last lastDrawCount of them.
        Dim j, i, r, x As Short
        Dim recordSpecial() As Short
        Dim Not_found As Byte
        Dim StartYear As Short

        r = 0

        Not_found = 1

        ReDim recordSpecial(157)

        If y = 1976 And d = 1 Then
            'First record, return 0
        ElseIf y > 1976 And d = 1 Then

            y = y - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If

            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To numberDraw
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordSpecial(r - 1) = recordSpecial(r)
                        Next
                        ' Only column 7 is kept; the six main columns play no part in this check.
                        recordSpecial(156) = ResultPassArray(j, 7)

                    Next
                End If
            Next

        ElseIf d > 1 Then

            d = d - 1
            If y < 1978 Then
                StartYear = 1976
            Else
                StartYear = y - 2
            End If
            For i = StartYear To y
                Call Frm1.loadpass(i, ResultPassArray, numberDraw, "SORT")
                If i = y Then
                    x = d
                Else
                    x = numberDraw
                End If
                If numberDraw > 0 Then      'ResultPassArray begin from [,1]
                    For j = 1 To x
                        'Compare
                        'Save

                        For r = 2 To 156
                            recordSpecial(r - 1) = recordSpecial(r)
                        Next
                        recordSpecial(156) = ResultPassArray(j, 7)

                    Next
                End If
            Next
        End If

        'Compare
        For r = (156 - lastDrawCount + 1) To 156

            ' Each checked slot is tested against all six candidate numbers, and one hit in any
            ' slot is enough.
            If n1 = recordSpecial(r) Or _
            n2 = recordSpecial(r) Or _
            n3 = recordSpecial(r) Or _
            n4 = recordSpecial(r) Or _
            n5 = recordSpecial(r) Or n6 = recordSpecial(r) Then
                Not_found = 0

            End If
        Next

        If filterValue = "1" And Not_found = 0 Then
            checkfilterRepeatSpecial = False
        Else
            checkfilterRepeatSpecial = True
        End If

    End Function

    'Repeat-Ling-shit but displace by Max & Avg
    Public Function checkfilterDistribution(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal mean As Short, ByVal y As Short, ByVal d As Short) As Boolean
        ' Builds the same gap counts as checkfilterSeparateMost, then splits the six candidate
        ' numbers by whether each gap is at most mean or above it. The candidate is rejected when
        ' filterValue is "4", "5" or "6" and at least that many numbers fall on one side.
        Dim j, i, m1, x As Short
        Dim dist(50) As Short
        Dim overAvg, underAvg As Byte

        ' Each number increments exactly one of the two counters, because the tests are <= mean
        ' and > mean, so overAvg + underAvg is always 6.
        overAvg = 0
        underAvg = 0

        ' No history: every gap is 0, so with mean 0 or more all six numbers count toward overAvg.
        If y = 1976 And d = 1 Then  ' First Record

            'Count, return 0
            For i = 1 To 49
                dist(i) = 0
            Next

        ElseIf y > 1976 And d = 1 Then '(new year)

            ' First draw of a year: only the previous year is scanned; d is left unchanged here
            ' because nothing after the branches reads it.
            y = y - 1

            For j = y To y
                Call Frm1.loadpass(j, ResultPassArray, numberDraw, "SORT")

                If numberDraw > 0 Then  'ResultPassArray begin from [,1]
                    For x = 1 To numberDraw
                        For i = 1 To 49
                            dist(i) += 1
                        Next

                        For i = 1 To 7
                            ' Same reset and range blocks as in checkfilterSeparateMost, with x as
                            ' the draw index.
                            dist(ResultPassArray(x, i)) = 0
                        Next

                        If j = 1983 And x <= 64 Or j < 1983 Then
                            dist(37) = 0
                            dist(38) = 0
                            dist(39) = 0
                            dist(40) = 0
                        End If
                        If j = 1987 And x <= 78 Or j < 1987 Then
                            dist(41) = 0
                            dist(42) = 0
                        End If
                        If j = 1990 And x <= 7 Or j < 1990 Then
                            dist(43) = 0
                            dist(44) = 0
                            dist(45) = 0
                        End If
                        If j = 1996 And x <= 45 Or j < 1996 Then
                            dist(46) = 0
                            dist(47) = 0
                        End If
                        If j = 2002 And x <= 52 Or j < 2002 Then
                            dist(48) = 0
                            dist(49) = 0
                        End If
                    Next
                End If
            Next


        ElseIf d > 1 Then 'next record
            d = d - 1
            ' Reads the previous year in full, then year y up to draw d; m1 serves only as the
            ' per-year draw limit here.
            For j = y - 1 To y
                Call Frm1.loadpass(j, ResultPassArray, numberDraw, "SORT")

                If j = y Then
                    m1 = d
                Else
                    m1 = numberDraw
                End If

                If numberDraw > 0 Then  'ResultPassArray begin from [,1]
                    For x = 1 To m1
                        For i = 1 To 49
                            dist(i) += 1
                        Next

                        For i = 1 To 7
                            dist(ResultPassArray(x, i)) = 0
                        Next

                        If j = 1983 And x <= 64 Or j < 1983 Then
                            dist(37) = 0
                            dist(38) = 0
                            dist(39) = 0
                            dist(40) = 0
                        End If
                        If j = 1987 And x <= 78 Or j < 1987 Then
                            dist(41) = 0
                            dist(42) = 0
                        End If
                        If j = 1990 And x <= 7 Or j < 1990 Then
                            dist(43) = 0
                            dist(44) = 0
                            dist(45) = 0
                        End If
                        If j = 1996 And x <= 45 Or j < 1996 Then
                            dist(46) = 0
                            dist(47) = 0
                        End If
                        If j = 2002 And x <= 52 Or j < 2002 Then
                            dist(48) = 0
                            dist(49) = 0
                        End If
                    Next
                End If
            Next
        End If
        'Dist complete

        'Average
        If dist(n1) <= mean Then overAvg = overAvg + 1
        If dist(n2) <= mean Then overAvg = overAvg + 1
        If dist(n3) <= mean Then overAvg = overAvg + 1
        If dist(n4) <= mean Then overAvg = overAvg + 1
        If dist(n5) <= mean Then overAvg = overAvg + 1
        If dist(n6) <= mean Then overAvg = overAvg + 1

        'Under Average
        If dist(n1) > mean Then underAvg = underAvg + 1
        If dist(n2) > mean Then underAvg = underAvg + 1
        If dist(n3) > mean Then underAvg = underAvg + 1
        If dist(n4) > mean Then underAvg = underAvg + 1
        If dist(n5) > mean Then underAvg = underAvg + 1
        If dist(n6) > mean Then underAvg = underAvg + 1

        ' With mean = 8 and gaps 2, 3, 5, 9, 12, 1, overAvg = 4 and underAvg = 2, so filterValue
        ' "4" rejects while "5" and "6" accept. A 3-and-3 split passes all three settings, and any
        ' other filterValue returns True.
        If (filterValue = "4" And (overAvg >= 4 Or underAvg >= 4)) Or _
        (filterValue = "5" And (overAvg >= 5 Or underAvg >= 5)) Or _
        (filterValue = "6" And (overAvg >= 6 Or underAvg >= 6)) Then
            checkfilterDistribution = False
        Else
            checkfilterDistribution = True
        End If

    End Function

#End Region

End Class
