' Generates every six-number combination from the balls the user has selected and keeps the ones
' that pass the active filters. genFullResult gathers the selected balls into Result, walks all
' combinations of them with six nested index loops, and passes each one to checkfilterAll.
' Accepted combinations go into rows of ResultGenArray, one page button is shown per 1000 rows,
' and a text header with counts and cost is built in titleResultGen. The shared flag
' cancelGeneration stops the loops early, and the tabMark6 tab is disabled while a run is in
' progress. filterTitle turns seven Boolean flags into a short label listing which of the digits 0
' to 6 are turned off.
Imports Microsoft.Win32
Imports System.Math

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region " Declaration "

#End Region

#Region " filterTitle "
    ''' <summary>
    ''' Returns a label naming which of the flags f0 to f6 are False, each flag standing for the
    ''' digit with the same number. Example: f0 = False, f3 = False and the rest True gives "冇(0,
    ''' 3)" followed by type and two spaces. All seven False gives "冇" plus type, with no list. All
    ''' seven True matches neither branch, so the empty string is returned.
    ''' </summary>
    Private Function filterTitle(ByVal type As String, ByVal f0 As Boolean, ByVal f1 As Boolean, ByVal f2 As Boolean, _
                                 ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, _
                                 ByVal f6 As Boolean) As String
        Dim s As String = ""

        If f0 = False And f1 = False And f2 = False And f3 = False And f4 = False And f5 = False And f6 = False Then
            s &= "冇" & type & "  "
        ElseIf f0 = False Or f1 = False Or f2 = False Or f3 = False Or f4 = False Or f5 = False Or f6 = False Then
            s &= "冇("
            If f0 = False Then s &= "0"
            If f1 = False Then
                ' A separator goes in front of a digit only if some earlier flag was False,
                ' meaning a digit has already been written. The list therefore never starts with
                ' ", ", and the same test grows by one flag for each later digit.
                If f0 = False Then s &= ", "
                s &= "1"
            End If
            If f2 = False Then
                If f0 = False Or f1 = False Then s &= ", "
                s &= "2"
            End If
            If f3 = False Then
                If f0 = False Or f1 = False Or f2 = False Then s &= ", "
                s &= "3"
            End If
            If f4 = False Then
                If f0 = False Or f1 = False Or f2 = False Or f3 = False Then s &= ", "
                s &= "4"
            End If
            If f5 = False Then
                If f0 = False Or f1 = False Or f2 = False Or f3 = False Or f4 = False Then s &= ", "
                s &= "5"
            End If
            If f6 = False Then
                If f0 = False Or f1 = False Or f2 = False Or f3 = False Or f4 = False Or f5 = False Then s &= ", "
                s &= "6"
            End If
            ' The closing bracket and the type text are added once, after all the listed digits.
            s &= ")" & type & "  "
        End If

        Return s
    End Function
#End Region

#Region " checkfilterAll "
    ''' <summary>
    ''' Returns True when the combination n1 to n6 should be kept. generateFullResult passes the six
    ''' balls in ascending order, so n1 is the smallest and n6 the largest. With the filter checkbox
    ''' cleared, every combination is accepted without running any check.
    ''' </summary>
    Public Function checkfilterAll(ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim result As Boolean = False

        Select Case chkFilter.Checked
            Case False
                result = True
            Case True
                ' Each check reads its own setting from filterCurrent, and the If blocks are
                ' nested, so the result becomes True only if every check returns True. Checks
                ' after the first failing one are not called at all. Moving a check changes only
                ' the order in which they are evaluated, not which combinations pass.
                If checkfilterSuccessive(filterCurrent.filterSuccessiveValue, n1, n2, n3, n4, n5, n6) = True Then
                    If checkfilterColorMin(filterCurrent.filterColorValue, n1, n2, n3, n4, n5, n6) = True Then
                        ' The three color checks share one method and differ only in the
                        ' color-name string passed last.
                        If checkfilterColor(filterCurrent.filterColorRedValue, n1, n2, n3, n4, n5, n6, "RED") = True Then
                            If checkfilterColor(filterCurrent.filterColorGreenValue, n1, n2, n3, n4, n5, n6, "GREEN") = True Then
                                If checkfilterColor(filterCurrent.filterColorBlueValue, n1, n2, n3, n4, n5, n6, "BLUE") = True Then
                                    If checkfilterEvenOdd(filterCurrent.filterEvenOddValue, n1, n2, n3, n4, n5, n6) = True Then
                                        If checkfilterMultiple(filterCurrent.filterMultipleValue, n1, n2, n3, n4, n5, n6) = True Then
                                            If checkfilterEvenOddCount(filterCurrent.filterEvenOddCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                If checkfilterPrimeCount(filterCurrent.filterPrimeCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                    If checkfilterLastDigit(filterCurrent.filterLastDigitValue, n1, n2, n3, n4, n5, n6) = True Then
                                                        If checkfilterLastDigitCount(filterCurrent.filterLastDigitCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                            If checkfilterSecondDigitCount(filterCurrent.filterSecondDigitCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                If checkfilterSecondDigit(filterCurrent.filterSecondDigitValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                    If checkfilterSum(filterCurrent.filterSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterSumMinValue, filterCurrent.filterSumMaxValue) = True Then
                                                                        If checkfilterSumEvenOdd(filterCurrent.filterSumEvenOddValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                            ' Only the first and last balls are passed here,
                                                                            ' together with a minimum and a maximum from
                                                                            ' filterCurrent.
                                                                            If checkfilterHeadTail(filterCurrent.filterHeadTailValue, n1, n6, filterCurrent.filterHeadTailMinValue, filterCurrent.filterHeadTailMaxValue) = True Then
                                                                                If checkfilter2PartSumDiff(filterCurrent.filter2PartSumDiffValue, n1, n2, n3, n4, n5, n6, filterCurrent.filter2PartSumDiffMinValue, filterCurrent.filter2PartSumDiffMaxValue) = True Then
                                                                                    If checkfilterThreePartDiffSum(filterCurrent.filterThreePartDiffSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterThreePartDiffSumMinValue, filterCurrent.filterThreePartDiffSumMaxValue) = True Then
                                                                                        If checkfilterLargeSmall(filterCurrent.filterLargeSmallValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                            If checkfilterDiffLastDigitCount(filterCurrent.filterDiffLastDigitCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                If checkfilterDiffSecondDigitCount(filterCurrent.filterDiffSecondDigitCountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                    If checkfilterSuccessiveColor(filterCurrent.filterSuccessiveColorValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                        If checkfilterSuccessiveTwo(filterCurrent.filterSuccessiveTwoValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                            If checkfilterSuccessiveThree(filterCurrent.filterSuccessiveThreeValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                If checkfilterSuccessiveTwoThree(filterCurrent.filterSuccessiveTwoThreeValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                    If checkfilterTeam12Count(filterCurrent.filterTeam12CountValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                        ' The Repeat checks each take an extra Draw setting
                                                                                                                        ' from filterCurrent, in addition to their own
                                                                                                                        ' value.
                                                                                                                        If checkfilterRepeatHeadTail(filterCurrent.filterRepeatHeadTailValue, n1, n6, filterCurrent.filterRepeatHeadTailDrawValue) = True Then
                                                                                                                            If checkfilterRepeat2PartSumDiff(filterCurrent.filterRepeat2PartSumDiffValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeat2PartSumDiffDrawValue) = True Then
                                                                                                                                If checkfilterRepeatSum(filterCurrent.filterRepeatSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSumDrawValue) = True Then
                                                                                                                                    If checkfilterRepeatSumLastDigit(filterCurrent.filterRepeatSumLastDigitValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSumLastDigitDrawValue) = True Then
                                                                                                                                        If checkfilterRepeatThreePartDiffSum(filterCurrent.filterRepeatThreePartDiffSumValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatThreePartDiffSumDrawValue) = True Then
                                                                                                                                            If checkfilterRepeatSpecial(filterCurrent.filterRepeatSpecialValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterRepeatSpecialDrawValue) = True Then
                                                                                                                                                If checkfilterSeparateMost(filterCurrent.filterSeparateMostValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                                                    If checkfilterSeparate(filterCurrent.filterSeparateValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterSeparateMinValue, filterCurrent.filterSeparateMaxValue) = True Then
                                                                                                                                                        If checkfilterDistribution(filterCurrent.filterDistributionValue, n1, n2, n3, n4, n5, n6, filterCurrent.filterDistributionMeanValue) = True Then
                                                                                                                                                            ' The same method is called three times, and the
                                                                                                                                                            ' final string argument chooses MONTH, DAY or BOTH.
                                                                                                                                                            If checkfilterNextDrawDate(filterCurrent.filterNextDrawMonthValue, n1, n2, n3, n4, n5, n6, "MONTH") = True Then
                                                                                                                                                                If checkfilterNextDrawDate(filterCurrent.filterNextDrawDayValue, n1, n2, n3, n4, n5, n6, "DAY") = True Then
                                                                                                                                                                    If checkfilterNextDrawDate(filterCurrent.filterNextDrawDateValue, n1, n2, n3, n4, n5, n6, "BOTH") = True Then
                                                                                                                                                                        If checkfilterSideNumberCount(2008, 1, filterCurrent.filterSideNumberCount0, filterCurrent.filterSideNumberCount1, filterCurrent.filterSideNumberCount2, filterCurrent.filterSideNumberCount3, filterCurrent.filterSideNumberCount4, filterCurrent.filterSideNumberCount5, filterCurrent.filterSideNumberCount6, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                                                                            If checkfilterRepeatLast(filterCurrent.filterRepeatLastValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                                                                                If checkfilterRepeatAllRecord(filterCurrent.filterRepeatAllRecordValue, n1, n2, n3, n4, n5, n6) = True Then
                                                                                                                                                                                    ' Reaching this line means every check above has
                                                                                                                                                                                    ' passed.
                                                                                                                                                                                    result = True
                                                                                                                                                                                End If 'checkfilterRepeatAllRecord
                                                                                                                                                                            End If 'checkfilterRepeatLast
                                                                                                                                                                        End If 'checkfilterSideNumberCount
                                                                                                                                                                    End If 'checkfilterNextDrawDate
                                                                                                                                                                End If 'checkfilterNextDrawDate
                                                                                                                                                            End If 'checkfilterNextDrawDate
                                                                                                                                                        End If 'checkfilterDistribution
                                                                                                                                                    End If 'checkfilterSeparate
                                                                                                                                                End If 'checkfilterSeparateMost
                                                                                                                                            End If 'checkfilterRepeatSpecial
                                                                                                                                        End If 'checkfilterRepeatThreePartDiffSum
                                                                                                                                    End If 'checkfilterRepeatSumLastDigit
                                                                                                                                End If 'checkfilterRepeatSum
                                                                                                                            End If 'checkfilterRepeat2PartSumDiff
                                                                                                                        End If 'checkfilterRepeatHeadTail
                                                                                                                    End If 'checkfilterTeam12Count
                                                                                                                End If 'checkfilterSuccessiveTwoThree
                                                                                                            End If 'checkfilterSuccessiveThree
                                                                                                        End If 'checkfilterSuccessiveTwo
                                                                                                    End If 'checkfilterSuccessiveColor
                                                                                                End If 'checkfilterDiffSecondDigitCount
                                                                                            End If 'checkfilterDiffLastDigitCount
                                                                                        End If 'checkfilterLargeSmall
                                                                                    End If 'checkfilterThreePartDiffSum
                                                                                End If 'checkfilter2PartSumDiff
                                                                            End If 'checkfilterHeadTail
                                                                        End If 'checkfilterSumEvenOdd
                                                                    End If 'checkfilterSum
                                                                End If 'checkfilterSecondDigit
                                                            End If 'checkfilterSecondDigitCount
                                                        End If 'checkfilterLastDigitCount
                                                    End If 'checkfilterLastDigit
                                                End If 'checkfilterPrimeCount
                                            End If 'checkfilterEvenOddCount
                                        End If 'checkfilterMultiple
                                    End If 'checkfilterEvenOdd
                                End If 'checkfilterColor
                            End If 'checkfilterColor
                        End If 'checkfilterColor
                    End If 'checkfilterColorMin
                End If 'checkfilterSuccessive
        End Select

        Return result
    End Function
#End Region

#Region " genFullResult "
    ''' <summary>
    ''' Runs a full or filtered generation over the selected balls and fills ResultGenArray,
    ''' TotalTickets and titleResultGen. It also drives the buttons and status bar. The mode is
    ''' fixed at the start from chkFilter.
    ''' </summary>
    Private Sub genFullResult()
        ' In the loops, i is the next free row in ResultGenArray, which is the accepted count plus
        ' one, and j counts every combination visited. Later in the method j is reused as a plain
        ' counter.
        Dim i, j As Long
        Dim n1, n2, n3, n4, n5, n6 As Short
        Dim GenNum As Long
        ' z is the number of result pages and starts at one page.
        Dim z As Short = 1
        Dim gType As String = ""
        Dim calcType As String

        If chkFilter.Checked Then
            calcType = "FILTER"
        Else
            calcType = "FULL"
        End If

        'Check data availability
        If tabMark6.Enabled = False Or CByte(lblTotalBalls.Text) < 6 Then
            ' The guard also stops a second run while one is active, because tabMark6 is disabled
            ' until generation ends. Fewer than six selected balls cannot form any ticket, so the
            ' method leaves with optFull cleared.
            optFull.Checked = False
            Exit Sub
        End If

        'Initialization
        If calcType = "FILTER" Then
            ' gType is reused in the status bar text and in the title of the summary message box.
            readFilterRegistry()
            gType = "複式過濾"
        ElseIf calcType = "FULL" Then
            resetFilterRegistryValue()
            gType = "複式"
        End If

        hidePageButton()
        hideCheckPageButton()

        ' The flag is cleared before the loops start. Otherwise a cancel left over from an earlier
        ' run would end this run at once.
        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True

        clearPrize()

        'Get BallsArray of result
        j = 1
        ' Result(1..k) gets the selected ball numbers in ascending order. The loops below index
        ' Result up to lblTotalBalls.Text, so they rely on that label matching the number of True
        ' entries in BallsArray.
        For i = 1 To 49
            If BallsArray(i) = True Then
                Result(j) = i
                j += 1
            End If
        Next

        'Init Gen
        rtbText(rtbResult, "六合彩" & gType & " 計算中!", Color.Black)

        ' The tab stays disabled for the whole run and is enabled again after the loops finish.
        tabMark6.Enabled = False

        initStatusBar(True)

        'Gen full combination
        GenNum = nCr(CByte(lblTotalBalls.Text), 6)

        ' ReDim creates a new array, so old results are cleared. Rows 1 to GenNum can hold every
        ' combination, and row GenNum + 1 stays empty, which lets the counting loop stop even if
        ' every combination passes. Example: 10 balls gives nCr = 210, so rows 0 to 211 exist. Row
        ' 0 and column 0 are unused.
        ReDim ResultGenArray(GenNum + 1, 7)

        'at least cater 1000 pages
        i = 1
        ' The loop variables n1 to n6 are positions in Result, not ball numbers. Each one starts
        ' just above the one before it, so every six-ball subset is visited exactly once, in
        ' lexicographic order. Example with 7 balls: (1,2,3,4,5,6), then (1,2,3,4,5,7), and so on
        ' up to (2,3,4,5,6,7), which is 7 combinations.
        j = 1

        n1 = 1
        ' Every While condition tests cancelGeneration. When it becomes True, each loop level
        ' exits at its next test instead of finishing the remaining combinations.
        While n1 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
            n2 = n1 + 1
            While n2 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
                n3 = n2 + 1
                While n3 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
                    n4 = n3 + 1
                    While n4 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
                        n5 = n4 + 1
                        While n5 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
                            n6 = n5 + 1
                            While n6 <= CInt(lblTotalBalls.Text) And Not cancelGeneration
                                If checkfilterAll(Result(n1), Result(n2), Result(n3), Result(n4), Result(n5), Result(n6)) = True Then
                                    ResultGenArray(i, 1) = Result(n1)
                                    ResultGenArray(i, 2) = Result(n2)
                                    ResultGenArray(i, 3) = Result(n3)
                                    ResultGenArray(i, 4) = Result(n4)
                                    ResultGenArray(i, 5) = Result(n5)
                                    ResultGenArray(i, 6) = Result(n6)

                                    ' A new page button appears each time a row number 1001, 2001,
                                    ' 3001 and so on is filled, so each page holds up to 1000
                                    ' rows. Example: 2500 accepted combinations raise z at rows
                                    ' 1001 and 2001, which gives 3 pages.
                                    If i > 1000 And i Mod 1000 = 1 Then
                                        z += 1
                                        showPageButton(z)
                                    End If

                                    i += 1
                                End If
                                ' Progress is counted over all visited combinations, j out of
                                ' GenNum, whether or not each one passed the filters.
                                updateStatusBar("" & gType & " 計算中: ", j, GenNum, "注")
                                j += 1

                                n6 += 1
                            End While
                            n5 += 1
                        End While
                        n4 += 1
                    End While
                    n3 += 1
                End While
                n2 += 1
            End While
            n1 += 1
        End While

        'Compute Total Number of Tickets
        j = 1
        ' Rows are filled one after another from 1, and ball numbers are never zero. Counting rows
        ' until the first empty one therefore gives the number of accepted combinations, which is
        ' i - 1.
        TotalTickets = 0
        While ResultGenArray(j, 1) <> Nothing
            TotalTickets += 1
            j += 1
        End While

        titleResultGen = "六合彩複式" & vbNewLine
        'Add title
        If calcType = "FILTER" Then
            filterTitle()
        ElseIf calcType = "FULL" Then
            titleResultGen = titleResultGen & "無過濾"
        End If
        titleResultGen = titleResultGen & vbNewLine & vbNewLine

        titleResultGen = titleResultGen & "選取號碼: " & lblTotalBalls.Text & "個" & vbNewLine

        'Add selected number
        For j = 1 To CByte(lblTotalBalls.Text)
            ' The selected balls are listed as two-digit numbers separated by commas, with no
            ' comma after the last one.
            titleResultGen &= Format(Result(j), "00")
            If j < CByte(lblTotalBalls.Text) Then titleResultGen &= ", "
        Next j

        ' The cost shown is TotalTickets times chargeForTicket, formatted with no decimal places.
        titleResultGen = titleResultGen & "" & vbNewLine & vbNewLine & _
                                          "注數 : " & TotalTickets & "注 ($" & FormatNumber(TotalTickets * chargeForTicket, 0) & ")" & vbNewLine & vbNewLine & _
                                          "計算結果:" & vbNewLine
        ' These buttons are set for a finished run. The cancel branch below then takes back Save
        ' if the run was stopped.
        cmdPrintGen.Enabled = True
        cmdSave.Enabled = True
        cmdCancel.Enabled = False
        cmdPause.Enabled = False

        tabMark6.Enabled = True

        ' A cancelled run keeps whatever rows were accepted before the stop. The header gets a
        ' cancel notice in front of it and saving is turned off.
        If cancelGeneration = True Then
            titleResultGen = "計算被取消了..." & vbNewLine & vbNewLine & titleResultGen
            optFull.Checked = False
            cmdSave.Enabled = False
        End If

        resetStatusBar()
        generationEnd(z)

        ' The timing summary appears only for a completed run with more than six balls. Six balls
        ' give just one combination.
        If Not cancelGeneration And CByte(lblTotalBalls.Text) > 6 Then
            With Registry.LocalMachine
                Dim totalHourMinuteSecond As TimeSpan
                Dim totalComputeTime As String

                ' startTime minus now gives a negative span, and Duration turns it positive. The
                ' first eight characters of its text are hh:mm:ss. Example: 00:01:23.4567890
                ' becomes 00:01:23.
                totalHourMinuteSecond = startTime.Subtract(DateTime.Now)

                'Create Key
                With .OpenSubKey("SOFTWARE", True)
                    ' The key is created first so that the OpenSubKey below does not return
                    ' Nothing. A Nothing result would make the GetValue call fail.
                    .CreateSubKey("SmartMark6").Close()
                    .Close()
                End With

                'Read Registry Key & Value
                With .OpenSubKey("Software\SmartMark6", True)
                    ' A missing value falls back to "None", so the summary is shown unless the
                    ' value is exactly "n". Both branches close the key, and in the show branch it
                    ' is closed before the modal message box opens.
                    If .GetValue("showsummary", "None") <> "n" Then
                        .Close()

                        totalComputeTime = checkCPU() & vbNewLine & checkOSVersion() & vbNewLine & _
                                           "總計算時間: " & totalHourMinuteSecond.Duration.ToString.Substring(0, 8)


                        MsgBox(totalComputeTime, MsgBoxStyle.Information, "" & lblTotalBalls.Text & "個號碼" & gType & " 計算完成")
                    Else
                        .Close()
                    End If
                End With
            End With
        End If

        ' optFull is cleared on every path that reaches the end, the same as on the early exit at
        ' the top.
        optFull.Checked = False

    End Sub
#End Region
End Class
