' Tallies two per-draw measures over every draw loaded for years 1976 to 2026: the span between
' the sixth and first numbers of a draw, and the sum of three paired gaps. Each value adds one to
' its slot in the form field distanceArray. updateDistanceCount then repaints fifty per-value
' labels, and updateBarChart folds the slots into five ranges of ten for progress bars and
' percentages. Both loops check the shared cancelGeneration flag before each draw, and the
' DoEvents call in updateBarChart lets UI events run between draws. Neither routine clears
' distanceArray, so each run adds to whatever counts it already holds.
Option Explicit On
Partial Public Class frmHeadTail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints labels 1 to 50 from distanceArray and marks in red every slot whose count equals
    ''' the highest count, so ties all turn red. If all slots are zero, maxCount stays 0 and every
    ''' label is red.
    ''' </summary>
    Private Sub updateDistanceCount()
        Dim Count1 As Short
        Dim maxCount As Short
        maxCount = 0
        ' Finds the peak count first, because the colouring below compares each slot against it.
        For Count1 = 1 To 50
            If distanceArray(Count1) > maxCount Then maxCount = distanceArray(Count1)
        Next Count1

        If distanceArray(1) = maxCount Then lblDistance1.ForeColor = Color.Red Else lblDistance1.ForeColor = Color.Black
        lblDistance1.Text = CStr(distanceArray(1))
        If distanceArray(2) = maxCount Then lblDistance2.ForeColor = Color.Red Else lblDistance2.ForeColor = Color.Black
        lblDistance2.Text = CStr(distanceArray(2))
        If distanceArray(3) = maxCount Then lblDistance3.ForeColor = Color.Red Else lblDistance3.ForeColor = Color.Black
        lblDistance3.Text = CStr(distanceArray(3))
        If distanceArray(4) = maxCount Then lblDistance4.ForeColor = Color.Red Else lblDistance4.ForeColor = Color.Black
        lblDistance4.Text = CStr(distanceArray(4))
        If distanceArray(5) = maxCount Then lblDistance5.ForeColor = Color.Red Else lblDistance5.ForeColor = Color.Black
        lblDistance5.Text = CStr(distanceArray(5))
        If distanceArray(6) = maxCount Then lblDistance6.ForeColor = Color.Red Else lblDistance6.ForeColor = Color.Black
        lblDistance6.Text = CStr(distanceArray(6))
        If distanceArray(7) = maxCount Then lblDistance7.ForeColor = Color.Red Else lblDistance7.ForeColor = Color.Black
        lblDistance7.Text = CStr(distanceArray(7))
        If distanceArray(8) = maxCount Then lblDistance8.ForeColor = Color.Red Else lblDistance8.ForeColor = Color.Black
        lblDistance8.Text = CStr(distanceArray(8))
        If distanceArray(9) = maxCount Then lblDistance9.ForeColor = Color.Red Else lblDistance9.ForeColor = Color.Black
        lblDistance9.Text = CStr(distanceArray(9))
        If distanceArray(10) = maxCount Then lblDistance10.ForeColor = Color.Red Else lblDistance10.ForeColor = Color.Black
        lblDistance10.Text = CStr(distanceArray(10))
        If distanceArray(11) = maxCount Then lblDistance11.ForeColor = Color.Red Else lblDistance11.ForeColor = Color.Black
        lblDistance11.Text = CStr(distanceArray(11))
        If distanceArray(12) = maxCount Then lblDistance12.ForeColor = Color.Red Else lblDistance12.ForeColor = Color.Black
        lblDistance12.Text = CStr(distanceArray(12))
        If distanceArray(13) = maxCount Then lblDistance13.ForeColor = Color.Red Else lblDistance13.ForeColor = Color.Black
        lblDistance13.Text = CStr(distanceArray(13))
        If distanceArray(14) = maxCount Then lblDistance14.ForeColor = Color.Red Else lblDistance14.ForeColor = Color.Black
        lblDistance14.Text = CStr(distanceArray(14))
        If distanceArray(15) = maxCount Then lblDistance15.ForeColor = Color.Red Else lblDistance15.ForeColor = Color.Black
        lblDistance15.Text = CStr(distanceArray(15))
        If distanceArray(16) = maxCount Then lblDistance16.ForeColor = Color.Red Else lblDistance16.ForeColor = Color.Black
        lblDistance16.Text = CStr(distanceArray(16))
        If distanceArray(17) = maxCount Then lblDistance17.ForeColor = Color.Red Else lblDistance17.ForeColor = Color.Black
        lblDistance17.Text = CStr(distanceArray(17))
        If distanceArray(18) = maxCount Then lblDistance18.ForeColor = Color.Red Else lblDistance18.ForeColor = Color.Black
        lblDistance18.Text = CStr(distanceArray(18))
        If distanceArray(19) = maxCount Then lblDistance19.ForeColor = Color.Red Else lblDistance19.ForeColor = Color.Black
        lblDistance19.Text = CStr(distanceArray(19))
        If distanceArray(20) = maxCount Then lblDistance20.ForeColor = Color.Red Else lblDistance20.ForeColor = Color.Black
        lblDistance20.Text = CStr(distanceArray(20))
        If distanceArray(21) = maxCount Then lblDistance21.ForeColor = Color.Red Else lblDistance21.ForeColor = Color.Black
        lblDistance21.Text = CStr(distanceArray(21))
        If distanceArray(22) = maxCount Then lblDistance22.ForeColor = Color.Red Else lblDistance22.ForeColor = Color.Black
        lblDistance22.Text = CStr(distanceArray(22))
        If distanceArray(23) = maxCount Then lblDistance23.ForeColor = Color.Red Else lblDistance23.ForeColor = Color.Black
        lblDistance23.Text = CStr(distanceArray(23))
        If distanceArray(24) = maxCount Then lblDistance24.ForeColor = Color.Red Else lblDistance24.ForeColor = Color.Black
        lblDistance24.Text = CStr(distanceArray(24))
        If distanceArray(25) = maxCount Then lblDistance25.ForeColor = Color.Red Else lblDistance25.ForeColor = Color.Black
        lblDistance25.Text = CStr(distanceArray(25))
        If distanceArray(26) = maxCount Then lblDistance26.ForeColor = Color.Red Else lblDistance26.ForeColor = Color.Black
        lblDistance26.Text = CStr(distanceArray(26))
        If distanceArray(27) = maxCount Then lblDistance27.ForeColor = Color.Red Else lblDistance27.ForeColor = Color.Black
        lblDistance27.Text = CStr(distanceArray(27))
        If distanceArray(28) = maxCount Then lblDistance28.ForeColor = Color.Red Else lblDistance28.ForeColor = Color.Black
        lblDistance28.Text = CStr(distanceArray(28))
        If distanceArray(29) = maxCount Then lblDistance29.ForeColor = Color.Red Else lblDistance29.ForeColor = Color.Black
        lblDistance29.Text = CStr(distanceArray(29))
        If distanceArray(30) = maxCount Then lblDistance30.ForeColor = Color.Red Else lblDistance30.ForeColor = Color.Black
        lblDistance30.Text = CStr(distanceArray(30))
        If distanceArray(31) = maxCount Then lblDistance31.ForeColor = Color.Red Else lblDistance31.ForeColor = Color.Black
        lblDistance31.Text = CStr(distanceArray(31))
        If distanceArray(32) = maxCount Then lblDistance32.ForeColor = Color.Red Else lblDistance32.ForeColor = Color.Black
        lblDistance32.Text = CStr(distanceArray(32))
        If distanceArray(33) = maxCount Then lblDistance33.ForeColor = Color.Red Else lblDistance33.ForeColor = Color.Black
        lblDistance33.Text = CStr(distanceArray(33))
        If distanceArray(34) = maxCount Then lblDistance34.ForeColor = Color.Red Else lblDistance34.ForeColor = Color.Black
        lblDistance34.Text = CStr(distanceArray(34))
        If distanceArray(35) = maxCount Then lblDistance35.ForeColor = Color.Red Else lblDistance35.ForeColor = Color.Black
        lblDistance35.Text = CStr(distanceArray(35))
        If distanceArray(36) = maxCount Then lblDistance36.ForeColor = Color.Red Else lblDistance36.ForeColor = Color.Black
        lblDistance36.Text = CStr(distanceArray(36))
        If distanceArray(37) = maxCount Then lblDistance37.ForeColor = Color.Red Else lblDistance37.ForeColor = Color.Black
        lblDistance37.Text = CStr(distanceArray(37))
        If distanceArray(38) = maxCount Then lblDistance38.ForeColor = Color.Red Else lblDistance38.ForeColor = Color.Black
        lblDistance38.Text = CStr(distanceArray(38))
        If distanceArray(39) = maxCount Then lblDistance39.ForeColor = Color.Red Else lblDistance39.ForeColor = Color.Black
        lblDistance39.Text = CStr(distanceArray(39))
        If distanceArray(40) = maxCount Then lblDistance40.ForeColor = Color.Red Else lblDistance40.ForeColor = Color.Black
        lblDistance40.Text = CStr(distanceArray(40))
        If distanceArray(41) = maxCount Then lblDistance41.ForeColor = Color.Red Else lblDistance41.ForeColor = Color.Black
        lblDistance41.Text = CStr(distanceArray(41))
        If distanceArray(42) = maxCount Then lblDistance42.ForeColor = Color.Red Else lblDistance42.ForeColor = Color.Black
        lblDistance42.Text = CStr(distanceArray(42))
        If distanceArray(43) = maxCount Then lblDistance43.ForeColor = Color.Red Else lblDistance43.ForeColor = Color.Black
        lblDistance43.Text = CStr(distanceArray(43))
        If distanceArray(44) = maxCount Then lblDistance44.ForeColor = Color.Red Else lblDistance44.ForeColor = Color.Black
        lblDistance44.Text = CStr(distanceArray(44))
        If distanceArray(45) = maxCount Then lblDistance45.ForeColor = Color.Red Else lblDistance45.ForeColor = Color.Black
        lblDistance45.Text = CStr(distanceArray(45))
        If distanceArray(46) = maxCount Then lblDistance46.ForeColor = Color.Red Else lblDistance46.ForeColor = Color.Black
        lblDistance46.Text = CStr(distanceArray(46))
        If distanceArray(47) = maxCount Then lblDistance47.ForeColor = Color.Red Else lblDistance47.ForeColor = Color.Black
        lblDistance47.Text = CStr(distanceArray(47))
        If distanceArray(48) = maxCount Then lblDistance48.ForeColor = Color.Red Else lblDistance48.ForeColor = Color.Black
        lblDistance48.Text = CStr(distanceArray(48))
        If distanceArray(49) = maxCount Then lblDistance49.ForeColor = Color.Red Else lblDistance49.ForeColor = Color.Black
        lblDistance49.Text = CStr(distanceArray(49))
        If distanceArray(50) = maxCount Then lblDistance50.ForeColor = Color.Red Else lblDistance50.ForeColor = Color.Black
        lblDistance50.Text = CStr(distanceArray(50))

        ' Shows the peak count found above, not a total.
        lblMaxCount.Text = "最多出現次數: " & CStr(maxCount)
    End Sub
    ''' <summary>
    ''' Sums distanceArray into five ranges of ten, 1-10 through 41-50, and shows each range as a
    ''' count, a bar and a share. The maxCount parameter is the total number of draws from the
    ''' caller, not the peak bucket count.
    ''' </summary>
    Private Sub updateBarChart(ByVal maxCount As Long)
        Dim Count1 As Short
        Dim maxRange As Byte
        Dim max As Short
        Dim maxRangeTotal As Short
        Dim distanceRangeArray() As Short
        ' maxRange is the range being filled, starting at 1. max is the progress-bar ceiling,
        ' which starts at 1450 and only grows.
        maxRange = 1
        max = 1450
        maxRangeTotal = 0
        ' Slots 0 to 10 are created, and all start at zero. Only slots 1 to 6 are touched.
        ReDim distanceRangeArray(10)
        For Count1 = 1 To 50
            distanceRangeArray(maxRange) = distanceRangeArray(maxRange) + distanceArray(Count1)
            ' Every tenth value closes a range. For example, Count1 = 10 finishes range 1. The
            ' ceiling is raised if this range's total is bigger, and the loop moves on to the next
            ' range.
            If Count1 Mod 10 = 0 Then
                ' Because the ceiling is at least the largest range total, setting each bar's
                ' Value below can never go past its Maximum.
                If distanceRangeArray(maxRange) > max Then max = distanceRangeArray(maxRange)
                maxRange = maxRange + 1
            End If
        Next Count1
        ' After value 50, maxRange is 6. Slot 6 was never filled, so it stays zero and cannot
        ' change the maximum.
        For Count1 = 1 To maxRange
            If distanceRangeArray(Count1) > maxRangeTotal Then maxRangeTotal = distanceRangeArray(Count1)
        Next Count1

        ' Ranges that tie for the largest total are shown in red, and the others in lime green.
        ' For totals 120, 900, 1600, 700 and 30, only the 21-30 label turns red.
        If distanceRangeArray(1) = maxRangeTotal Then lblDistance1_10.ForeColor = Color.Red Else lblDistance1_10.ForeColor = Color.LimeGreen
        lblDistance1_10.Text = CStr(distanceRangeArray(1))
        If distanceRangeArray(2) = maxRangeTotal Then lblDistance11_20.ForeColor = Color.Red Else lblDistance11_20.ForeColor = Color.LimeGreen
        lblDistance11_20.Text = CStr(distanceRangeArray(2))
        If distanceRangeArray(3) = maxRangeTotal Then lblDistance21_30.ForeColor = Color.Red Else lblDistance21_30.ForeColor = Color.LimeGreen
        lblDistance21_30.Text = CStr(distanceRangeArray(3))
        If distanceRangeArray(4) = maxRangeTotal Then lblDistance31_40.ForeColor = Color.Red Else lblDistance31_40.ForeColor = Color.LimeGreen
        lblDistance31_40.Text = CStr(distanceRangeArray(4))
        If distanceRangeArray(5) = maxRangeTotal Then lblDistance41_50.ForeColor = Color.Red Else lblDistance41_50.ForeColor = Color.LimeGreen
        lblDistance41_50.Text = CStr(distanceRangeArray(5))

        ' Every bar shares one ceiling, so bar lengths can be compared directly. With the totals
        ' above, the ceiling is 1600 because 1600 is more than 1450.
        pbr1_10.Maximum = max
        pbr11_20.Maximum = max
        pbr21_30.Maximum = max
        pbr31_40.Maximum = max
        pbr41_50.Maximum = max
        pbr1_10.Value = distanceRangeArray(1)
        pbr11_20.Value = distanceRangeArray(2)
        pbr21_30.Value = distanceRangeArray(3)
        pbr31_40.Value = distanceRangeArray(4)
        pbr41_50.Value = distanceRangeArray(5)

        ' Each share is the range total divided by the total draw count, shown with 3 decimals.
        ' For example, 900 / 3000 is shown as 30.000%.
        lblPercent1_10.Text = FormatPercent(distanceRangeArray(1) / maxCount, 3)
        lblPercent11_20.Text = FormatPercent(distanceRangeArray(2) / maxCount, 3)
        lblPercent21_30.Text = FormatPercent(distanceRangeArray(3) / maxCount, 3)
        lblPercent31_40.Text = FormatPercent(distanceRangeArray(4) / maxCount, 3)
        lblPercent41_50.Text = FormatPercent(distanceRangeArray(5) / maxCount, 3)

        ' Called once per draw, this lets the form repaint and handle button clicks while the long
        ' loop runs. That is how a cancel click can set cancelGeneration.
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Counts the head-to-tail span of each draw, which is column 6 minus column 1.
    ''' </summary>
    Private Sub distanceStatistic()
        Dim tempValue As Short
        Dim CountTimes As Long
        Dim maxDistanceCount As Short
        Dim numberOfWholeDraw As Long
        Dim minDistanceCount As Short
        Dim Years As Short
        Dim Count1 As Short

        ' These are starting records. A span of 5 or more raises the high record, and a span of 48
        ' or less lowers the low record. Because the tests use >= and <=, a value equal to the
        ' current record also rewrites its label.
        maxDistanceCount = 5
        minDistanceCount = 48
        CountTimes = 0
        Years = 1976  ' default value
        tempValue = 0
        cancelGeneration = False

        Call initStatusBar()

        ' Total number of draws. It is the denominator for the progress status and for the
        ' bar-chart percentages.
        numberOfWholeDraw = Frm1.totalNumberOfDraws("1_36")
        startTime = Date.Now
        rtbStatistic.Text = "計算中" & vbCrLf
        ' Goes through each year in order. Cancellation stops it before the next year or the next
        ' draw, and the counts gathered so far are kept.
        Do While Years <= 2026 And cancelGeneration = False
            ' After this call, numberDraw gives how many rows of ResultPassArray to read for this
            ' year. A year with no rows is skipped.
            Call Frm1.loadpass(Years, ResultPassArray, numberDraw, "SORT")
            Count1 = 1
            If numberDraw > 0 Then
                Do While Count1 <= numberDraw And cancelGeneration = False

                    ' Caption showing the year and the draw number padded to three digits, such as
                    ' 1976 followed by 005. The summary after the loop reads this caption.
                    grpSource.Text = CStr(Years) & "年" & Format(Count1, "000") & "期"
                    showSourceSelect(ResultPassArray, Count1, True, False, False, False, False, True, False)
                    ' Treats columns 1 to 6 as ascending. For the draw 3, 8, 15, 22, 30, 36 the
                    ' span is 36 - 3 = 33, so slot 33 gains one.
                    tempValue = ResultPassArray(Count1, 6) - ResultPassArray(Count1, 1)
                    distanceArray(tempValue) = distanceArray(tempValue) + 1

                    ' Both displays are redrawn after every single draw, which keeps the screen
                    ' current but makes the loop slower.
                    Call updateDistanceCount()
                    Call updateBarChart(numberOfWholeDraw)
                    If tempValue <= minDistanceCount Then
                        minDistanceCount = tempValue
                        lblMin.Text = "最低相距記錄: " & CStr(minDistanceCount)
                    End If
                    If tempValue >= maxDistanceCount Then
                        maxDistanceCount = tempValue
                        lblMax.Text = "最高相距記錄: " & CStr(maxDistanceCount)
                    End If
                    ' CountTimes counts draws across all years, so the status bar shows overall
                    ' progress against numberOfWholeDraw.
                    CountTimes = CountTimes + 1
                    Call updateStatusBar("計算中: ", CountTimes, numberOfWholeDraw, "次")
                    ' Clears the value before the next draw. Every path sets it again, so this is
                    ' only tidying.
                    tempValue = 0
                    Count1 = Count1 + 1
                Loop
            End If
            Years = Years + 1
        Loop
        ' Reports how often slot 5 was hit. For six distinct ascending numbers, that is the
        ' smallest span possible. This must run before grpSource.Text is cleared, because the
        ' message quotes the last draw processed.
        If Me.distanceArray(5) = 0 Then rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbCrLf & "未有頭尾相距5出現過!" Else rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbCrLf & "有" & CStr(Me.distanceArray(5)) & "次頭尾相距5出現過!" & vbCrLf

        ' The status line is put in front of the summary. The red colouring runs after the text is
        ' set, because it colours text already in the box.
        If cancelGeneration Then
            rtbStatistic.Text = "計算被取消了..." & vbCrLf & rtbStatistic.Text
            Call Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)
        Else
            rtbStatistic.Text = "計算完成!" & vbCrLf & rtbStatistic.Text
        End If
        ' Clears the ball display and the caption, then turns off the pause, cancel and effect
        ' controls, since no run is active.
        Call clearBalls()
        grpSource.Text = ""

        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        Call resetStatusBar()

        ' Moves focus to the exit button once the run is over.
        cmdExit.Focus()
    End Sub
    ''' <summary>
    ''' Same loop as distanceStatistic, but the measure is the sum of three paired gaps: column 2
    ''' minus 1, column 4 minus 3, and column 6 minus 5.
    ''' </summary>
    Private Sub threePartDiffSumStatistic()
        Dim tempValue As Short
        Dim CountTimes As Long
        Dim maxDistanceCount As Short
        Dim numberOfWholeDraw As Long
        Dim minDistanceCount As Short
        Dim Years As Short
        Dim Count1 As Short

        ' Starting records for this measure. A value of 3 or more raises the high record, and a
        ' value of 46 or less lowers the low record.
        maxDistanceCount = 3
        minDistanceCount = 46
        CountTimes = 0
        Years = 1976  ' default value
        tempValue = 0
        cancelGeneration = False

        Call initStatusBar()

        numberOfWholeDraw = Frm1.totalNumberOfDraws("1_36")
        startTime = Date.Now
        rtbStatistic.Text = "計算中" & vbCrLf
        Do While Years <= 2026 And cancelGeneration = False
            Call Frm1.loadpass(Years, ResultPassArray, numberDraw, "SORT")
            Count1 = 1
            If numberDraw > 0 Then
                Do While Count1 <= numberDraw And cancelGeneration = False
                    grpSource.Text = CStr(Years) & "年" & Format(Count1, "000") & "期"
                    ' Shows all six numbers of the current draw as one group.
                    showSourceGroup(ResultPassArray, Count1, 1, 6)
                    ' For the draw 3, 8, 15, 22, 30, 36 the value is (8-3) + (22-15) + (36-30) = 5
                    ' + 7 + 6 = 18, so slot 18 gains one. With ascending distinct numbers, each
                    ' gap is at least 1, so the sum is at least 3.
                    tempValue = (ResultPassArray(Count1, 2) - ResultPassArray(Count1, 1)) + (ResultPassArray(Count1, 4) - ResultPassArray(Count1, 3)) + (ResultPassArray(Count1, 6) - ResultPassArray(Count1, 5))
                    distanceArray(tempValue) = distanceArray(tempValue) + 1
                    Call updateDistanceCount()
                    Call updateBarChart(numberOfWholeDraw)
                    ' Same record logic as the span loop, using the seeds set above.
                    If tempValue <= minDistanceCount Then
                        minDistanceCount = tempValue
                        lblMin.Text = "最低相距記錄: " & CStr(minDistanceCount)
                    End If
                    If tempValue >= maxDistanceCount Then
                        maxDistanceCount = tempValue
                        lblMax.Text = "最高相距記錄: " & CStr(maxDistanceCount)
                    End If
                    CountTimes = CountTimes + 1
                    Call updateStatusBar("計算中: ", CountTimes, numberOfWholeDraw, "次")
                    tempValue = 0
                    Count1 = Count1 + 1
                Loop
            End If
            Years = Years + 1
        Loop
        ' Reports how often the smallest possible sum, 3, was hit. Like the span summary, it
        ' quotes the caption before it is cleared.
        If Me.distanceArray(3) = 0 Then rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbCrLf & "未有三段相距總和3出現過嗎" Else rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbCrLf & "有" & CStr(Me.distanceArray(3)) & "次三段相距總和3出現過!" & vbCrLf

        ' The cancel or completion line is added in front of the summary in the same way as in the
        ' span routine.
        If cancelGeneration Then
            rtbStatistic.Text = "計算被取消了..." & vbCrLf & rtbStatistic.Text
            Call Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)
        Else
            rtbStatistic.Text = "計算完成!" & vbCrLf & rtbStatistic.Text
        End If
        ' Resets the display and controls the same way as the span routine.
        Call clearBalls()
        grpSource.Text = ""

        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        Call resetStatusBar()

        cmdExit.Focus()
    End Sub
End Class
