' Runs several draw statistics on background workers and checks a candidate six-number combination
' against a long chain of filters. Each Start routine passes Frm1 and this form to a shared worker
' object, sets that object's maxCount, records startTime, and hands the same object to
' RunWorkerAsync. DoWork delegates to the object's statistic method. ProgressChanged unpacks a
' CurrentState to redraw the group titles, source balls, bars and status bar. The NextDrawDate,
' LargeSmall and SumEvenOdd completion handlers go through wcCompleted. The form fields startTime,
' lastCalculateSec, lastCount and time are shared between the Start routines, updateStatusBar and
' wcCompleted.
Imports System.ComponentModel

Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form

#Region " Filter "

    ''' <summary>
    ''' Scans every draw from 1976 up to, but not including, draw d of year y, loading each year
    ''' with loadpass in "SORT" mode. For each draw it counts how many of n1..n6 appear in that
    ''' draw's columns 1 to 6. It returns False once some earlier draw shares at least filterValue
    ''' of the numbers. Example: with filterValue "3", if draw 5 of 1980 holds three of the six
    ''' numbers, both loops stop with the count at 3, and the final test returns False.
    ''' </summary>
    Public Function checkfilterRepeatAllRecord(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16, ByVal y As Int16, ByVal d As Int16) As Boolean
        Dim filterRepeatAllRecordValue As Byte, a As Int16, drawPasses As Int16, AllNumberOfDraws As Int16
        Dim yearCount As Int16
        Dim filterTypeRepeat As Byte = 0
        ' Only rows 1..AllNumberOfDraws and columns 1 to 6 of this buffer are read here, so
        ' loadpass must put each draw's six numbers in those cells.
        Dim pass(157, 8) As Int16
        yearCount = 1976
        drawPasses = 1
        ' "None" gives a threshold of 0, so the outer loop condition (count < 0) fails at once, no
        ' year is loaded, and no case in the final test matches, so the result is True.
        If filterValue = "None" Then
            filterRepeatAllRecordValue = 0
        Else
            ' Relies on implicit String-to-Byte conversion, so filterValue has to be numeric text
            ' or "None".
            filterRepeatAllRecordValue = filterValue
        End If
        ' The outer loop stops after year y or as soon as one draw has reached the threshold, so
        ' no further years are loaded once a match is found.
        Do While yearCount <= y And filterTypeRepeat < filterRepeatAllRecordValue
            ' Reloads the whole year into pass and refreshes AllNumberOfDraws, which bounds the
            ' inner loop for earlier years.
            Call Frm1.loadpass(yearCount, pass, AllNumberOfDraws, "SORT")
            ' The draw index restarts for each year, because pass holds only the current year's
            ' draws.
            drawPasses = 1
            ' And binds tighter than Or, so this reads (earlier year and draw within that year's
            ' total) or (year y and draw before d). The draw being tested is therefore never
            ' compared with itself. Example y=1980, d=10: years 1976–1979 are scanned in full,
            ' then draws 1 to 9 of 1980.
            Do While (yearCount < y And drawPasses <= AllNumberOfDraws Or yearCount = y And drawPasses < d) And filterTypeRepeat < filterRepeatAllRecordValue
                ' The count is per draw, not cumulative. It is reset before each draw, so only a
                ' single draw can reach the threshold.
                filterTypeRepeat = 0
                For a = 1 To 6
                    If n1 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                For a = 1 To 6
                    If n2 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                For a = 1 To 6
                    If n3 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                For a = 1 To 6
                    If n4 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                For a = 1 To 6
                    If n5 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                For a = 1 To 6
                    If n6 = pass(drawPasses, a) Then
                        filterTypeRepeat += 1
                    End If
                Next a
                drawPasses = drawPasses + 1
            Loop
            yearCount = yearCount + 1
        Loop
        ' Because the loops exit as soon as the count reaches the threshold, the count seen here
        ' belongs to the matching draw, or to the last draw scanned when nothing matched.
        If filterValue = "6" And filterTypeRepeat = 6 Or filterValue = "5" And filterTypeRepeat >= 5 Or filterValue = "4" And filterTypeRepeat >= 4 Or filterValue = "3" And filterTypeRepeat >= 3 Or filterValue = "2" And filterTypeRepeat >= 2 Or filterValue = "1" And filterTypeRepeat >= 1 Then
            checkfilterRepeatAllRecord = False
        Else
            checkfilterRepeatAllRecord = True
        End If
    End Function

    ''' <summary>
    ''' Adds the six numbers and compares the sum with a cut-off chosen by where (y, d) falls in the
    ''' ordered ranges below. Filter "1" rejects sums below the cut-off, "2" rejects sums at or
    ''' above it, and any other value accepts everything. Example y=1990, d=5: the first three
    ''' ranges fail, 1990 with draw 5 &lt; 8 matches the third ElseIf, so the cut-off is 129, and a
    ''' sum of 120 under "1" returns False.
    ''' </summary>
    Public Function checkfilterLargeSmall(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16, ByVal y As Int16, ByVal d As Int16) As Boolean
        Dim yearValue, drawValue As Int16, Sum As Int16
        Dim result As Boolean = True
        yearValue = y
        drawValue = d
        Sum = n1 + n2 + n3 + n4 + n5 + n6
        ' Each range covers all years up to the first bound plus the early draws of the following
        ' year. The branches are tested in order, so a later branch only sees draws after every
        ' earlier range.
        If yearValue <= 1982 Or yearValue = 1983 And drawValue < 65 Then
            If Sum < 111 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 111 And filterValue = "2" Then
                result = False
            End If
        ElseIf yearValue <= 1986 Or yearValue = 1987 And drawValue < 79 Then
            If Sum < 123 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 123 And filterValue = "2" Then
                result = False
            End If
        ElseIf yearValue <= 1989 Or yearValue = 1990 And drawValue < 8 Then
            If Sum < 129 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 129 And filterValue = "2" Then
                result = False
            End If
        ElseIf yearValue <= 1995 Or yearValue = 1996 And drawValue < 46 Then
            If Sum < 138 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 138 And filterValue = "2" Then
                result = False
            End If
        ElseIf yearValue <= 2001 Or yearValue = 2002 And drawValue < 53 Then
            If Sum < 144 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 144 And filterValue = "2" Then
                result = False
            End If
        Else
            If Sum < 151 And filterValue = "1" Then
                result = False
            ElseIf Sum >= 151 And filterValue = "2" Then
                result = False
            End If
        End If
        checkfilterLargeSmall = result
    End Function

    ''' <summary>
    ''' Returns True only when every filter accepts the combination. Settings come from
    ''' filterCurrent. Calls prefixed Frm1 run on that form; the others run on this form and also
    ''' receive y and d. AndAlso stops at the first rejecting filter, so the order decides how much
    ''' work is done. The history-scanning checks, such as checkfilterRepeatAllRecord, sit near the
    ''' end and run only for combinations that passed everything before them.
    ''' </summary>
    Public Function checkfilterAll(ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16, ByVal y As Int16, ByVal d As Int16) As Boolean
        Dim result As Boolean = False
        If Frm1.checkfilterSuccessive(filterCurrent.filterSuccessiveValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterColorMin(filterCurrent.filterColorValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterColor(filterCurrent.filterColorRedValue, n1, n2, n3, n4, n5, n6, "RED") = True AndAlso Frm1.checkfilterColor(filterCurrent.filterColorGreenValue, n1, n2, n3, n4, n5, n6, "GREEN") = True AndAlso Frm1.checkfilterColor(filterCurrent.filterColorBlueValue, n1, n2, n3, n4, n5, n6, "BLUE") = True AndAlso Frm1.checkfilterEvenOdd(filterCurrent.filterEvenOddValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterMultiple(filterCurrent.filterMultipleValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterEvenOddCount(filterCurrent.filterEvenOddCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterPrimeCount(filterCurrent.filterPrimeCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterLastDigit(filterCurrent.filterLastDigitValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterLastDigitCount(filterCurrent.filterLastDigitCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSecondDigitCount(filterCurrent.filterSecondDigitCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSecondDigit(filterCurrent.filterSecondDigitValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSum(filterCurrent.filterSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterSumMinValue, filterCurrent.filterSumMaxValue) = True AndAlso Frm1.checkfilterSumEvenOdd(filterCurrent.filterSumEvenOddValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterHeadTail(filterCurrent.filterHeadTailValue, n1, n6, filterCurrent.filterHeadTailMinValue, filterCurrent.filterHeadTailMaxValue) = True AndAlso Frm1.checkfilter2PartSumDiff(filterCurrent.filter2PartSumDiffValue, n1, n2, n3, n4, n5, n6, filterCurrent.filter2PartSumDiffMinValue, filterCurrent.filter2PartSumDiffMaxValue) = True AndAlso Frm1.checkfilterDiffLastDigitCount(filterCurrent.filterDiffLastDigitCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterDiffSecondDigitCount(filterCurrent.filterDiffSecondDigitCountValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSuccessiveColor(filterCurrent.filterSuccessiveColorValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSuccessiveTwo(filterCurrent.filterSuccessiveTwoValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSuccessiveThree(filterCurrent.filterSuccessiveThreeValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterSuccessiveTwoThree(filterCurrent.filterSuccessiveTwoThreeValue, n1, n2, n3, n4, n5, n6) = True AndAlso Frm1.checkfilterThreePartDiffSum(filterCurrent.filterThreePartDiffSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterThreePartDiffSumMinValue, filterCurrent.filterThreePartDiffSumMaxValue) = True AndAlso Frm1.checkfilterTeam12Count(filterCurrent.filterTeam12CountValue, n1, n2, n3, n4, n5, n6) = True AndAlso checkfilterNextDrawDate(filterCurrent.filterNextDrawMonthValue, n1, n2, n3, n4, n5, n6, y, d, "MONTH") = True AndAlso checkfilterNextDrawDate(filterCurrent.filterNextDrawDayValue, n1, n2, n3, n4, n5, n6, y, d, "DAY") = True AndAlso checkfilterNextDrawDate(filterCurrent.filterNextDrawDateValue, n1, n2, n3, n4, n5, n6, y, d, "BOTH") = True AndAlso checkfilterRepeatHeadTail(filterCurrent.filterRepeatHeadTailValue, n1, n6, filterCurrent.filterRepeatHeadTailDrawValue, y, d) = True AndAlso checkfilterRepeat2PartSumDiff(filterCurrent.filterRepeat2PartSumDiffValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeat2PartSumDiffDrawValue, y, d) = True AndAlso checkfilterRepeatSum(filterCurrent.filterRepeatSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSumDrawValue, y, d) = True AndAlso checkfilterRepeatSumLastDigit(filterCurrent.filterRepeatSumLastDigitValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSumLastDigitDrawValue, y, d) = True AndAlso checkfilterRepeatSpecial(filterCurrent.filterRepeatSpecialValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSpecialDrawValue, y, d) = True AndAlso checkfilterRepeatThreePartDiffSum(filterCurrent.filterRepeatThreePartDiffSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatThreePartDiffSumDrawValue, y, d) = True AndAlso checkfilterLargeSmall(filterCurrent.filterLargeSmallValue, n1, n2, n3, n4, n5, n6, y, d) = True AndAlso checkfilterSeparateMost(filterCurrent.filterSeparateMostValue, n1, n2, n3, n4, n5, n6, y, d) = True AndAlso checkfilterSeparate(filterCurrent.filterSeparateValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterSeparateMinValue, filterCurrent.filterSeparateMaxValue, y, d) = True AndAlso checkfilterDistribution(filterCurrent.filterDistributionValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterDistributionMeanValue, y, d) = True AndAlso Frm1.checkfilterSideNumberCount(y, d, filterCurrent.filterSideNumberCount0, filterCurrent.filterSideNumberCount1, filterCurrent.filterSideNumberCount2, filterCurrent.filterSideNumberCount3, filterCurrent.filterSideNumberCount4, filterCurrent.filterSideNumberCount5, filterCurrent.filterSideNumberCount6, n1, n2, n3, n4, n5, n6) = True AndAlso checkfilterRepeatLast(filterCurrent.filterRepeatLastValue, n1, n2, n3, n4, n5, n6, y, d) = True AndAlso checkfilterRepeatAllRecord(filterCurrent.filterRepeatAllRecordValue, n1, n2, n3, n4, n5, n6, y, d) = True Then
            result = True
        End If
        checkfilterAll = result
    End Function

#End Region

    ''' <summary>
    ''' Writes progress, elapsed time and estimated remaining time to the status bar. The remaining
    ''' time is re-estimated only when the wall-clock second changes: outstanding items are divided
    ''' by the items processed since the previous sample, treating that gap as one second. Example:
    ''' maxCount 1000, count 400, lastCount 300 gives time = 600/100 = 6 seconds.
    ''' </summary>
    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        Dim percentage As Double
        Dim timespan As TimeSpan
        Dim timespanStr As String
        ' Display the percentage as an integer from 1 to 100.
        If lastCalculateSec <> Date.Now.Second Then
            lastCalculateSec = Date.Now.Second
            ' Skipping the estimate when nothing advanced avoids dividing by zero; time then keeps
            ' its previous value.
            If count <> lastCount Then time = (maxCount - count) / Math.Abs(count - lastCount)
            lastCount = count
        End If
        ' maxCount must be nonzero, and count should not exceed it, or the bar value goes past
        ' 100.
        percentage = count / maxCount
        Me.ProgressBar.Value = percentage * 100

        ' Away from 0 and exactly 1, the shown fraction is lowered by 0.0001 so two-decimal
        ' rounding cannot show 100.00% early. Example: 0.99999 becomes 0.99989 and shows 99.99%
        ' instead of 100.00%.
        If percentage < 0.0001 Or percentage = 1 Then
            Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" + FormatPercent(percentage, 2) & "]"
        Else
            Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" + FormatPercent(percentage - 0.0001, 2) & "]"
        End If
        ' startTime minus now is negative, and Duration makes it positive. Dropping the last five
        ' characters trims the fractional seconds, e.g. "00:01:23.4567890" becomes "00:01:23.45".
        timespan = startTime.Subtract(Date.Now())
        timespanStr = timespan.Duration.ToString()
        With Me.lblProgress
            ' Splits the remaining seconds into two-digit hours, minutes and seconds. Example:
            ' time 3725 gives 01:02:05.
            .Text = .Text + " [總時間: " + timespanStr.Substring(0, timespanStr.Length - 5) + "]" + " [剩餘: " + Format(Math.Floor(time / 3600), "00") + ":" + Format(Math.Floor((time Mod 3600) / 60), "00") + ":" + Format(Math.Floor((time Mod 3600) Mod 60), "00") + "]"
        End With
    End Sub

    ''' <summary>
    ''' Row 0 of winFirstArray holds the running totals. Side A is column 0 plus column 2, and side
    ''' B is column 1. Both bars share one Maximum, raised to the larger side's count when that
    ''' exceeds maxCount, so Value never goes past Maximum. Example: row 0 = (10, 15, 2) with
    ''' maxCount 20 gives A=12 and B=15, Maximum stays 20, and the percentages are 60.000% and
    ''' 75.000%.
    ''' </summary>
    Private Sub updateLabelStatus(ByRef winFirstArray(,) As Int16, ByVal maxCount As Long)
        Dim maxCountInt, aMaxCount As Int16
        ' maxCount is narrowed to Int16 here, so it must fit that range.
        maxCountInt = maxCount
        If winFirstArray(0, 0) + winFirstArray(0, 2) > winFirstArray(0, 1) Then
            aMaxCount = winFirstArray(0, 0) + winFirstArray(0, 2)
        Else
            aMaxCount = winFirstArray(0, 1)
        End If
        If aMaxCount > maxCountInt Then
            maxCountInt = aMaxCount
        End If
        Me.pbrA.Maximum = maxCountInt
        Me.pbrB.Maximum = maxCountInt

        Me.pbrA.Value = winFirstArray(0, 0) + winFirstArray(0, 2)
        Me.pbrB.Value = winFirstArray(0, 1)
        Me.lblA.Text = winFirstArray(0, 0)
        Me.lblASpecial.Text = winFirstArray(0, 2)
        ' Percentages are taken against maxCount even when the bar Maximum was raised above it.
        Me.lblPercentA.Text = FormatPercent((winFirstArray(0, 0) + winFirstArray(0, 2)) / maxCount, 3)
        Me.lblB.Text = winFirstArray(0, 1)
        Me.lblPercentB.Text = FormatPercent(winFirstArray(0, 1) / maxCount, 3)

        ' Rows 1 to 6 feed the numbered label pairs in order; each A label again combines columns
        ' 0 and 2.
        Me.lblA36.Text = winFirstArray(1, 0) + winFirstArray(1, 2)
        Me.lblB36.Text = winFirstArray(1, 1)
        Me.lblA40.Text = winFirstArray(2, 0) + winFirstArray(2, 2)
        Me.lblB40.Text = winFirstArray(2, 1)
        Me.lblA42.Text = winFirstArray(3, 0) + winFirstArray(3, 2)
        Me.lblB42.Text = winFirstArray(3, 1)
        Me.lblA45.Text = winFirstArray(4, 0) + winFirstArray(4, 2)
        Me.lblB45.Text = winFirstArray(4, 1)
        Me.lblA47.Text = winFirstArray(5, 0) + winFirstArray(5, 2)
        Me.lblB47.Text = winFirstArray(5, 1)
        Me.lblA49.Text = winFirstArray(6, 0) + winFirstArray(6, 2)
        Me.lblB49.Text = winFirstArray(6, 1)
    End Sub

    ''' <summary>
    ''' Completion path for the statistic workers. It clears the balls, source title and status bar,
    ''' and disables Pause. It then reports, in order of precedence, an error, a cancellation, or
    ''' the total elapsed time.
    ''' </summary>
    Sub wcCompleted(ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Dim timespan As TimeSpan
        Dim timespanStr As String
        Call clearBalls()
        Me.grpSource.Text = ""
        Call resetStatusBar()
        Me.cmdPause.Enabled = False
        Me.cmdExit.Focus()

        If e.Error IsNot Nothing Then
            MsgBox("Error: " & e.Error.Message)
        ElseIf e.Cancelled Then
            Me.lblProgress.Text = "計算被取消了!"
        Else
            ' Uses the same elapsed-time formatting as updateStatusBar, measured from the
            ' startTime set by the Start routine.
            timespan = startTime.Subtract(Date.Now())
            timespanStr = timespan.Duration.ToString()
            Me.lblProgress.Text = "計算完成! [總時間: " + timespanStr.Substring(0, timespanStr.Length - 5) + "]"
        End If
    End Sub

#Region " NextDrawDateStatistic "

    ''' <summary>
    ''' Runs on the worker thread. The computation happens in the form's shared
    ''' wcNextDrawDateStatistic object, which receives the worker for progress reports and e for the
    ''' result and cancellation.
    ''' </summary>
    Private Sub bgwNextDrawDateStatistic_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bgwNextDrawDateStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classNextDrawDateStatistic = CType(e.Argument, classNextDrawDateStatistic)
        Call wcNextDrawDateStatistic.nextDrawDateStatistic(worker, e)
    End Sub

    ''' <summary>
    ''' The order of setup matters: the form references are attached, titles reset to a zero streak,
    ''' the status bar initialised, and type, maxCount and startTime set before RunWorkerAsync. The
    ''' worker and ProgressChanged both read these values. maxCount comes from
    ''' totalNumberOfDraws("1_36").
    ''' </summary>
    Private Sub StartThreadNextDrawDateStatistic(ByVal type As String)
        Call wcNextDrawDateStatistic.Instance1(Frm1)
        Call wcNextDrawDateStatistic.Instance2(Me)
        Me.grpA.Text = "有開出 (最多連續0期)"
        Me.grpB.Text = "冇開出 (最多連續0期)"
        Call initStatusBar()
        wcNextDrawDateStatistic.type = type
        wcNextDrawDateStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")
        startTime = Date.Now()
        Me.bgwNextDrawDateStatistic.RunWorkerAsync(wcNextDrawDateStatistic)
    End Sub

    ''' <summary>
    ''' Runs on the UI thread for each report. The source title shows the year and a three-digit
    ''' draw number, e.g. year 1985, draw 7 gives "1985年007期". The group titles show the longest and
    ''' the current streak for each side.
    ''' </summary>
    Private Sub bgwNextDrawDateStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwNextDrawDateStatistic.ProgressChanged
        Dim state As classNextDrawDateStatistic.CurrentState = CType(e.UserState, classNextDrawDateStatistic.CurrentState)
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        Call showSourceGroup(wcNextDrawDateStatistic.ResultPassArray, state.drawCount, 1, 7)
        Me.grpA.Text = "有開出 (最多連續" & state.maxA & "期, 最近連續" & state.ACount & "期)"
        Me.grpB.Text = "冇開出 (最多連續" & state.maxB & "期, 最近連續" & state.BCount & "期)"
        Call updateLabelStatus(state.winFirstArray, wcNextDrawDateStatistic.maxCount)
        Call updateStatusBar("計算中: ", state.compareCount, wcNextDrawDateStatistic.maxCount, "次")
        ' Processes pending window messages so the form repaints and its buttons respond between
        ' reports.
        Call Application.DoEvents()
        ' Resets the worker object's stopProcess field, but only after every display update and
        ' DoEvents have run.
        wcNextDrawDateStatistic.stopProcess = False
    End Sub

    ''' <summary>
    ''' Shares the common completion handling with the other statistics.
    ''' </summary>
    Private Sub bgwNextDrawDateStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwNextDrawDateStatistic.RunWorkerCompleted
        Call wcCompleted(e)
    End Sub

#End Region

#Region " LargeSmallStatistic "

    ''' <summary>
    ''' Worker-thread entry point. The shared wcLargeSmallStatistic object does the work, reporting
    ''' through worker and finishing through e.
    ''' </summary>
    Private Sub bgwLargeSmallStatistic_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bgwLargeSmallStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classLargeSmallStatistic = CType(e.Argument, classLargeSmallStatistic)
        Call wcLargeSmallStatistic.largeSmallStatistic(worker, e)
    End Sub

    ''' <summary>
    ''' Follows the same setup order as the other Start routines but sets no type. lblA is also
    ''' given a fixed 76×16 size before the run.
    ''' </summary>
    Private Sub StartThreadLargeSmallStatistic()
        Call wcLargeSmallStatistic.Instance1(Frm1)
        Call wcLargeSmallStatistic.Instance2(Me)
        Me.grpA.Text = "總和小 (最多連續0期)"
        Me.grpB.Text = "總和大 (最多連續0期)"
        Me.lblA.Size = New System.Drawing.Size(76, 16)
        Call initStatusBar()
        wcLargeSmallStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")
        startTime = Date.Now()
        Me.bgwLargeSmallStatistic.RunWorkerAsync(wcLargeSmallStatistic)
    End Sub

    ''' <summary>
    ''' Refreshes the source draw, streak titles, bars and status bar from the reported state. It
    ''' then resets stopProcess on the shared worker object, after DoEvents.
    ''' </summary>
    Private Sub bgwLargeSmallStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwLargeSmallStatistic.ProgressChanged
        Dim state As classLargeSmallStatistic.CurrentState = CType(e.UserState, classLargeSmallStatistic.CurrentState)
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        Call showSourceGroup(wcLargeSmallStatistic.ResultPassArray, state.drawCount, 1, 7)
        Me.grpA.Text = "總和小 (最多連續" & state.maxA & "期, 最近連續" & state.ACount & "期)"
        Me.grpB.Text = "總和大 (最多連續" & state.maxB & "期, 最近連續" & state.BCount & "期)"
        Call updateLabelStatus(state.winFirstArray, wcLargeSmallStatistic.maxCount)
        Call updateStatusBar("計算中: ", state.compareCount, wcLargeSmallStatistic.maxCount, "次")
        Call Application.DoEvents()
        wcLargeSmallStatistic.stopProcess = False
    End Sub

    ''' <summary>
    ''' Shares the common completion handling.
    ''' </summary>
    Private Sub bgwLargeSmallStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLargeSmallStatistic.RunWorkerCompleted
        Call wcCompleted(e)
    End Sub

#End Region

#Region " SumEvenOddStatistic "

    ''' <summary>
    ''' Worker-thread entry point. The shared wcSumEvenOddStatistic object does the work.
    ''' </summary>
    Private Sub bgwSumEvenOddStatistic_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bgwSumEvenOddStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classSumEvenOddStatistic = CType(e.Argument, classSumEvenOddStatistic)
        Call wcSumEvenOddStatistic.sumEvenOddStatistic(worker, e)
    End Sub

    ''' <summary>
    ''' Same setup sequence as the LargeSmall run, including the fixed lblA size. maxCount is the
    ''' total from totalNumberOfDraws("1_36").
    ''' </summary>
    Private Sub StartThreadSumEvenOddStatistic()
        Call wcSumEvenOddStatistic.Instance1(Frm1)
        Call wcSumEvenOddStatistic.Instance2(Me)
        Me.grpA.Text = "總和雙 (最多連續0期)"
        Me.grpB.Text = "總和單 (最多連續0期)"
        Me.lblA.Size = New System.Drawing.Size(76, 16)
        Call initStatusBar()
        wcSumEvenOddStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")
        startTime = Date.Now()
        Me.bgwSumEvenOddStatistic.RunWorkerAsync(wcSumEvenOddStatistic)
    End Sub

    ''' <summary>
    ''' Same refresh sequence as the other statistics, with the side A and B titles worded for this
    ''' statistic.
    ''' </summary>
    Private Sub bgwSumEvenOddStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwSumEvenOddStatistic.ProgressChanged
        Dim state As classSumEvenOddStatistic.CurrentState = CType(e.UserState, classSumEvenOddStatistic.CurrentState)
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        Call showSourceGroup(wcSumEvenOddStatistic.ResultPassArray, state.drawCount, 1, 7)
        Me.grpA.Text = "總和雙 (最多連續" & state.maxA & "期, 最近連續" & state.ACount & "期)"
        Me.grpB.Text = "總和單 (最多連續" & state.maxB & "期, 最近連續" & state.BCount & "期)"
        Call updateLabelStatus(state.winFirstArray, wcSumEvenOddStatistic.maxCount)
        Call updateStatusBar("計算中: ", state.compareCount, wcSumEvenOddStatistic.maxCount, "次")
        Call Application.DoEvents()
        wcSumEvenOddStatistic.stopProcess = False
    End Sub

    Private Sub bgwSumEvenOddStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSumEvenOddStatistic.RunWorkerCompleted
        Call wcCompleted(e)
    End Sub

#End Region

#Region " SeparateMostStatistic "

    ''' <summary>
    ''' Worker-thread entry point. The shared wcSeparateMostStatistic object does the work.
    ''' </summary>
    Private Sub bgwSeparateMostStatistic_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bgwSeparateMostStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classSeparateMostStatistic = CType(e.Argument, classSeparateMostStatistic)
        Call wcSeparateMostStatistic.separateMostStatistic(worker, e)
    End Sub

    ''' <summary>
    ''' maxCount is one less than the total number of draws, so progress and percentages for this
    ''' run are measured against the reduced count.
    ''' </summary>
    Private Sub StartThreadSeparateMostStatistic()
        Call wcSeparateMostStatistic.Instance1(Frm1)
        Call wcSeparateMostStatistic.Instance2(Me)
        Me.grpA.Text = "有開出 (最多連續0期)"
        Me.grpB.Text = "冇開出 (最多連續0期)"
        Me.lblA.Size = New System.Drawing.Size(76, 16)
        Call initStatusBar()
        '---not first 1
        wcSeparateMostStatistic.maxCount = Frm1.totalNumberOfDraws("1_36") - 1
        '---not first 1
        startTime = Date.Now()
        Me.bgwSeparateMostStatistic.RunWorkerAsync(wcSeparateMostStatistic)
    End Sub

    ''' <summary>
    ''' Same refresh sequence as the other statistics. The percentages in updateLabelStatus use the
    ''' reduced maxCount set in StartThreadSeparateMostStatistic.
    ''' </summary>
    Private Sub bgwSeparateMostStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwSeparateMostStatistic.ProgressChanged
        Dim state As classSeparateMostStatistic.CurrentState = CType(e.UserState, classSeparateMostStatistic.CurrentState)
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        Call showSourceGroup(wcSeparateMostStatistic.ResultPassArray, state.drawCount, 1, 7)
        Me.grpA.Text = "有開出 (最多連續" & state.maxA & "期, 最近連續" & state.ACount & "期)"
        Me.grpB.Text = "冇開出 (最多連續" & state.maxB & "期, 最近連續" & state.BCount & "期)"
        Call updateLabelStatus(state.winFirstArray, wcSeparateMostStatistic.maxCount)
        Call updateStatusBar("計算中: ", state.compareCount, wcSeparateMostStatistic.maxCount, "次")
        Call Application.DoEvents()
        wcSeparateMostStatistic.stopProcess = False
    End Sub

#End Region

End Class
