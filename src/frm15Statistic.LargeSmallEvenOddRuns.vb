' Scans every recorded draw year by year, from 1976 through 2026, and counts how long runs of
' consecutive draws stay on one side of a split: the sum of the six numbers being small or large,
' or even or odd. Both routines follow the same path. Frm1.loadpass fills ResultPassArray and
' numberDraw for one year, then each draw is shown, summed and classified, and each finished run
' is counted by its length into the form-level seqArray and seqArray_2. After each draw the
' longest runs so far go to lblA and lblB, and the count, bar chart and status bar are refreshed.
' The form-level cancelGeneration flag is cleared on entry and checked by both loops, so setting
' it stops the scan after the current draw and shows the cancelled message.
Partial Public Class frm15Statistic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Small runs are tallied in seqArray and large runs in seqArray_2. Slot n (1 to 14) counts
    ''' runs of exactly n draws, slot 15 counts runs of 15 or more, and slot 0 counts draws that
    ''' extended an open run. Neither array is cleared here, so counts add onto whatever the arrays
    ''' already held.
    ''' </summary>
    Private Sub sumSmallLargeStatistic()
        Dim maxSmallGoSmall As Short = 0   'length of small following after small; set to zero at initialization
        Dim maxLargeGoLarge As Short = 0   'length of large following after large; set to zero at initialization
        Dim PassCount As Short
        Dim addOne As Long = 0
        Dim numberCount As Short
        Dim number As Short = 1976
        ' Length of the small run now open. It starts at 0, so a small first draw makes it 1.
        Dim curSmallGoSmall As Short = 0
        Dim curLargeGoLarge As Short = 0
        ' Names the run that is currently open, and so decides which counter grows and which
        ' histogram gets the closed run.
        Dim bookMark As String = "SMALL"
        Dim totalNumberOfDraws As Long

        'reset flag
        cancelGeneration = False

        ' The flag is cleared first so that a cancel left over from an earlier run does not end
        ' this one at once.
        Call initStatusBar()
        ' The grand total of draws is the denominator for the progress bar and the bar chart.
        totalNumberOfDraws = Frm1.totalNumberOfDraws("1_36")

        startTime = Date.Now

        rtbStatistic.Text = "計算中" & vbNewLine

        ' The year number is also the era key: together with PassCount, it picks the small/large
        ' threshold below.
        Do Until number > 2026 Or cancelGeneration

            'load the passArray with numbers
            Call Frm1.loadpass(number, ResultPassArray, numberDraw, "SORT")

            ' Rows of ResultPassArray are 1-based, and loadpass has just set numberDraw to the
            ' number of rows filled for this year.
            PassCount = 1
            ' A year with no draws is skipped, but the year counter still advances.
            If numberDraw > 0 Then
                Do Until PassCount > numberDraw Or cancelGeneration
                    grpSource.Text = number & "年" & Format(PassCount, "000") & "期"
                    Call showSourceGroup(ResultPassArray, PassCount, 1, 6)

                    ' Columns 1 to 6 hold the six drawn numbers. Their sum is the value that is
                    ' classified.
                    Dim totalNumber As Short = ResultPassArray(PassCount, 1) + ResultPassArray(PassCount, 2) + ResultPassArray(PassCount, 3)
                    totalNumber = totalNumber + (ResultPassArray(PassCount, 4) + ResultPassArray(PassCount, 5) + ResultPassArray(PassCount, 6))

                    ' Each era ends partway through a year, so the test uses both the year and the
                    ' draw index. Up to 1982, and for draws 1 to 64 of 1983, a sum below 111 is
                    ' small. For example, 5+12+18+22+30+33 = 120 is large in 1980 but small in
                    ' 1985, where the cut is 123.
                    If number <= 1982 Or (number = 1983 And PassCount < 65) Then
                        If bookMark = "SMALL" Then   'divide at 110
                            If totalNumber < 111 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                ' Slot 0 counts draws that continue a small run beyond its first
                                ' draw.
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    ' Worked case: large, small, small, small, large. The first
                                    ' small sets the length to 1, the next two raise it to 3 and
                                    ' add 2 to seqArray(0), and then the large draw adds 1 to
                                    ' seqArray(3).
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                ' The draw that ends the small run is itself the first draw of the
                                ' new large run, so the large length restarts at 1 and not 0.
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 111 Then   '110 => 111
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    ' Runs of 1 to 15 large draws have their own slot, and longer
                                    ' runs are folded into slot 15, so the index never goes past
                                    ' 15.
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                ' Starts a new small run at length 1, which mirrors the switch to
                                ' large.
                                bookMark = "SMALL"
                            End If
                        End If

                    ElseIf number <= 1986 Or (number = 1987 And PassCount < 79) Then
                        ' Draws up to 1986, and draws 1 to 78 of 1987, use a cut at 123, so a sum
                        ' of 123 or more is large.
                        If bookMark = "SMALL" Then   'divide at 122
                            If totalNumber < 123 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 123 Then
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                bookMark = "SMALL"
                            End If
                        End If

                    ElseIf number <= 1989 Or (number = 1990 And PassCount < 8) Then
                        ' Draws up to 1989, and draws 1 to 7 of 1990, are small below 129 and
                        ' large from 129 up.
                        If bookMark = "SMALL" Then   'divide at 129
                            If totalNumber < 129 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 129 Then
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                bookMark = "SMALL"
                            End If
                        End If

                    ElseIf number <= 1995 Or (number = 1996 And PassCount < 46) Then  '45+1
                        ' Draws up to 1995, and draws 1 to 45 of 1996, are small below 138.
                        If bookMark = "SMALL" Then   'divide at 138
                            If totalNumber < 138 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 138 Then
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                bookMark = "SMALL"
                            End If
                        End If

                    ElseIf number <= 2001 Or (number = 2002 And PassCount < 53) Then  '52+1
                        ' Draws up to 2001, and draws 1 to 52 of 2002, are small below 144.
                        If bookMark = "SMALL" Then   'divide at 144
                            If totalNumber < 144 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 144 Then
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                bookMark = "SMALL"
                            End If
                        End If

                    Else
                        ' All later draws are small below 151 and large from 151 up.
                        If bookMark = "SMALL" Then   'divide at 151
                            If totalNumber < 151 Then
                                curSmallGoSmall = curSmallGoSmall + 1
                                seqArray(0) = seqArray(0) + 1
                            Else
                                'switch to large
                                If curSmallGoSmall > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    seqArray(curSmallGoSmall) = seqArray(curSmallGoSmall) + 1
                                End If
                                curLargeGoLarge = 1
                                bookMark = "LARGE"
                            End If

                        ElseIf bookMark = "LARGE" Then
                            If totalNumber >= 151 Then
                                curLargeGoLarge = curLargeGoLarge + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            Else
                                'switch to small
                                If curLargeGoLarge > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    seqArray_2(curLargeGoLarge) = seqArray_2(curLargeGoLarge) + 1
                                End If
                                curSmallGoSmall = 1
                                bookMark = "SMALL"
                            End If
                        End If

                    End If


                    ' now get the maximum
                    For numberCount = 1 To 15

                        ' A label is rewritten only when the open run sets a new record, so each
                        ' label keeps the longest run seen so far, even after that run has ended.
                        If curSmallGoSmall > maxSmallGoSmall Then
                            maxSmallGoSmall = curSmallGoSmall
                            lblA.Text = "最高連續小記錄: " & maxSmallGoSmall
                        End If

                        If curLargeGoLarge > maxLargeGoLarge Then
                            maxLargeGoLarge = curLargeGoLarge
                            lblB.Text = "最高連續大記錄: " & maxLargeGoLarge
                        End If

                    Next numberCount
                    ' Refreshed once per draw, after the run counters have been updated, so the
                    ' display reflects the draw that was just classified.
                    Call updateSumCount()
                    Call updateBarChart(totalNumberOfDraws)

                    ' Counts the draws processed across all years. Together with
                    ' totalNumberOfDraws, it sets how far the status bar has moved.
                    addOne = addOne + 1
                    Call updateStatusBar("計算中: ", addOne, totalNumberOfDraws, "次")

                    PassCount = PassCount + 1
                Loop
            End If

            ' The year moves on after its draws finish or after a cancel. The outer condition then
            ' ends the scan at once if the scan was cancelled.
            number = number + 1
        Loop

        If cancelGeneration Then
            ' A cancelled scan is shown in red by colorText, while a completed one keeps the
            ' default colour.
            rtbStatistic.Text = "計算被取消了..."
            Frm1.colorText(rtbStatistic, "計算被取消了...", System.Drawing.Color.Red)
        Else
            rtbStatistic.Text = "計算完成!"
        End If

        ' Clears the balls and the draw caption, and disables the pause, cancel and ball-effect
        ' controls, because there is no longer a scan to act on.
        Call clearBalls()
        grpSource.Text = ""
        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        resetStatusBar()
        cmdExit.Focus()

    End Sub
    ''' <summary>
    ''' Uses the same scan as sumSmallLargeStatistic but splits on parity. Even runs are tallied in
    ''' seqArray and odd runs in seqArray_2, with the same meaning for slots 0, 1 to 14 and 15, so
    ''' the two statistics share and add to the same arrays.
    ''' </summary>
    Private Sub sumEvenOddStatistic()
        Dim maxEvenGoEven As Short = 0   'length of even following after even; set to zero at initialization
        Dim maxOddGoOdd As Short = 0   'length of odd following after odd; set to zero at initialization
        Dim PassCount As Short
        Dim addOne As Long = 0
        Dim number As Short = 1976
        Dim curEvenGoEven As Short = 0
        Dim curOddGoOdd As Short = 0
        ' The scan starts as if an odd run were open with length 0, so an odd first draw makes
        ' that run 1 long.
        Dim bookMark As String = "ODD"
        Dim totalNumberOfDraws As Long

        'reset flag
        cancelGeneration = False

        Call initStatusBar()
        totalNumberOfDraws = Frm1.totalNumberOfDraws("1_36")

        startTime = Date.Now

        rtbStatistic.Text = "計算中" & vbNewLine

        Do Until number > 2026 Or cancelGeneration

            'load the passArray with numbers
            Call Frm1.loadpass(number, ResultPassArray, numberDraw, "SORT")

            PassCount = 1
            If numberDraw > 0 Then
                Do Until PassCount > numberDraw Or cancelGeneration
                    grpSource.Text = number & "年" & Format(PassCount, "000") & "期"

                    Call showSourceGroup(ResultPassArray, PassCount, 1, 6)
                    ' The same six-column sum as in the small/large scan. Only its parity is used
                    ' here.
                    Dim totalNumber As Short = ResultPassArray(PassCount, 1) + ResultPassArray(PassCount, 2) + ResultPassArray(PassCount, 3)
                    totalNumber = totalNumber + (ResultPassArray(PassCount, 4) + ResultPassArray(PassCount, 5) + ResultPassArray(PassCount, 6))

                    ' Parity has no era threshold, so every year is treated alike. For example,
                    ' 3+8+15+21+27+34 = 108 is even.
                    Select Case (totalNumber Mod 2)
                        Case 0
                            If bookMark = "EVEN" Then
                                curEvenGoEven = curEvenGoEven + 1
                                ' Slot 0 of seqArray counts draws that continue an even run beyond
                                ' its first draw.
                                seqArray(0) = seqArray(0) + 1
                            ElseIf bookMark = "ODD" Then
                                If curOddGoOdd > 15 Then
                                    seqArray_2(15) = seqArray_2(15) + 1
                                Else
                                    ' An even draw closes the open odd run. Its length goes into
                                    ' seqArray_2, and runs longer than 15 share slot 15.
                                    seqArray_2(curOddGoOdd) = seqArray_2(curOddGoOdd) + 1
                                End If
                                ' The even draw that closed the odd run starts the even run at
                                ' length 1.
                                curEvenGoEven = 1
                                bookMark = "EVEN"
                            End If
                        Case 1
                            If bookMark = "ODD" Then
                                curOddGoOdd = curOddGoOdd + 1
                                seqArray_2(0) = seqArray_2(0) + 1
                            ElseIf bookMark = "EVEN" Then
                                If curEvenGoEven > 15 Then
                                    seqArray(15) = seqArray(15) + 1
                                Else
                                    ' An odd draw closes the even run. Its length is counted in
                                    ' seqArray, and the odd run restarts at 1.
                                    seqArray(curEvenGoEven) = seqArray(curEvenGoEven) + 1
                                End If
                                curOddGoOdd = 1
                                bookMark = "ODD"
                            End If
                    End Select

                    Dim count As Short
                    For count = 1 To 15
                        ' As in the small/large scan, a label is rewritten only on a new record,
                        ' so lblA and lblB show the longest even run and the longest odd run
                        ' reached so far.
                        If curEvenGoEven > maxEvenGoEven Then
                            maxEvenGoEven = curEvenGoEven
                            lblA.Text = "最高連續雙記錄: " & maxEvenGoEven
                        End If

                        If curOddGoOdd > maxOddGoOdd Then
                            maxOddGoOdd = curOddGoOdd
                            lblB.Text = "最高連續單記錄: " & maxOddGoOdd
                        End If

                    Next count

                    Call updateSumCount()
                    Call updateBarChart(totalNumberOfDraws)

                    ' Progress counts one step per draw over all years, and that count is measured
                    ' against the total fetched at the start.
                    addOne = addOne + 1
                    Call updateStatusBar("計算中: ", addOne, totalNumberOfDraws, "次")
                    PassCount = PassCount + 1
                Loop
            End If

            number = number + 1

        Loop

        ' The cancel check comes after the year loop, so a cancelled scan still runs the same
        ' cleanup below as a completed one.
        If cancelGeneration Then
            rtbStatistic.Text = "計算被取消了..."
            Frm1.colorText(rtbStatistic, "計算被取消了...", System.Drawing.Color.Red)
        Else
            rtbStatistic.Text = "計算完成!"
        End If

        Call clearBalls()
        grpSource.Text = ""
        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        resetStatusBar()
        cmdExit.Focus()

    End Sub
End Class
