' Builds a distance frequency analysis over stored draws and shows it as fourteen labeled
' progress-bar bins. distanceStatistic walks the draws loaded through Frm1.loadpass, computes each
' draw's distance and tallies it into the shared distanceArray. After every draw it calls
' updateBarChart to regroup the tallies, recolor the labels and redraw the bars. updateBarChart
' only reads distanceArray, so it must run after the tally. The cancelGeneration flag is checked
' in both draw loops, and the DoEvents call in updateBarChart lets the run stop part way.
Option Strict Off
Option Explicit On

Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    'should be cancelled or not

    '=======================================================================================

    '---------------------------------------------------------------------------------------
    'Procedure : updateBarChart
    'Purpose   : to draw the bar chart of the frequencyDistribution of one data set
    'When      : 8.4.2002; Last Updated : 6.4.2006
    '---------------------------------------------------------------------------------------
    '
    'Contains:
    '1. Private Procedure : updateBarChart
    '             Called by : distanceStatistic()
    '---------------------------------------------------------------------------------------
    '
    Private Sub updateBarChart(ByVal maxCount As Long)
        ' Groups distanceArray indices 9 to 138 into count(1) through count(14), paints the
        ' highest bin red, scales every bar to one shared maximum and shows each bin as a share of
        ' maxCount.
        Dim i As Short        'loop variable
        Dim distinctNumber As Byte
        Dim count() As Short  'Array to store the count of numbers in distanceArray
        Dim temp As Short
        Dim maxOfAllCount As Short

        ' A bin closes when i is a multiple of 10, so count(1) holds indices 9 and 10, count(2)
        ' holds 11 to 20, and so on; count(14) holds 131 to 138 and never closes, because 138 is
        ' not a multiple of 10.
        distinctNumber = 1
        ' temp is the bar scale: it starts at 900 and only rises when a closed bin, count(1) to
        ' count(13), exceeds it; a bin of 450 therefore fills half its bar.
        temp = 900
        maxOfAllCount = 0

        ReDim count(15)
        For i = 9 To 138
            count(distinctNumber) += distanceArray(i)
            If i Mod 10 = 0 Then
                If count(distinctNumber) > temp Then
                    temp = count(distinctNumber)
                End If
                distinctNumber = distinctNumber + 1
            End If
        Next i

        ' distinctNumber ends at 14, so every bin is scanned; tied bins all turn red, and when
        ' every bin is zero the maximum is 0 and every label turns red.
        For i = 1 To distinctNumber
            If count(i) > maxOfAllCount Then
                maxOfAllCount = count(i)
            End If
        Next i

        If count(1) = maxOfAllCount Then
            lblDistance1_10.ForeColor = Color.Red
        Else
            lblDistance1_10.ForeColor = Color.Black
        End If
        lblDistance1_10.Text = CStr(count(1))

        If count(2) = maxOfAllCount Then
            lblDistance11_20.ForeColor = Color.Red
        Else
            lblDistance11_20.ForeColor = Color.Black
        End If
        lblDistance11_20.Text = CStr(count(2))

        If count(3) = maxOfAllCount Then
            lblDistance21_30.ForeColor = Color.Red
        Else
            lblDistance21_30.ForeColor = Color.Black
        End If
        lblDistance21_30.Text = CStr(count(3))

        If count(4) = maxOfAllCount Then
            lblDistance31_40.ForeColor = Color.Red
        Else
            lblDistance31_40.ForeColor = Color.Black
        End If
        lblDistance31_40.Text = CStr(count(4))

        If count(5) = maxOfAllCount Then
            lblDistance41_50.ForeColor = Color.Red
        Else
            lblDistance41_50.ForeColor = Color.Black
        End If
        lblDistance41_50.Text = CStr(count(5))

        If count(6) = maxOfAllCount Then
            lblDistance51_60.ForeColor = Color.Red
        Else
            lblDistance51_60.ForeColor = Color.Black
        End If
        lblDistance51_60.Text = CStr(count(6))

        If count(7) = maxOfAllCount Then
            lblDistance61_70.ForeColor = Color.Red
        Else
            lblDistance61_70.ForeColor = Color.Black
        End If
        lblDistance61_70.Text = CStr(count(7))

        If count(8) = maxOfAllCount Then
            lblDistance71_80.ForeColor = Color.Red
        Else
            lblDistance71_80.ForeColor = Color.Black
        End If
        lblDistance71_80.Text = CStr(count(8))

        If count(9) = maxOfAllCount Then
            lblDistance81_90.ForeColor = Color.Red
        Else
            lblDistance81_90.ForeColor = Color.Black
        End If
        lblDistance81_90.Text = CStr(count(9))

        If count(10) = maxOfAllCount Then
            lblDistance91_100.ForeColor = Color.Red
        Else
            lblDistance91_100.ForeColor = Color.Black
        End If
        lblDistance91_100.Text = CStr(count(10))

        If count(11) = maxOfAllCount Then
            lblDistance101_110.ForeColor = Color.Red
        Else
            lblDistance101_110.ForeColor = Color.Black
        End If
        lblDistance101_110.Text = CStr(count(11))

        If count(12) = maxOfAllCount Then
            lblDistance111_120.ForeColor = Color.Red
        Else
            lblDistance111_120.ForeColor = Color.Black
        End If
        lblDistance111_120.Text = CStr(count(12))

        If count(13) = maxOfAllCount Then
            lblDistance121_130.ForeColor = Color.Red
        Else
            lblDistance121_130.ForeColor = Color.Black
        End If
        lblDistance121_130.Text = CStr(count(13))

        If count(14) = maxOfAllCount Then
            lblDistance131_140.ForeColor = Color.Red
        Else
            lblDistance131_140.ForeColor = Color.Black
        End If
        lblDistance131_140.Text = CStr(count(14))


        pbr1_10.Maximum = temp
        pbr11_20.Maximum = temp
        pbr21_30.Maximum = temp
        pbr31_40.Maximum = temp
        pbr41_50.Maximum = temp
        pbr51_60.Maximum = temp
        pbr61_70.Maximum = temp
        pbr71_80.Maximum = temp
        pbr81_90.Maximum = temp
        pbr91_100.Maximum = temp
        pbr101_110.Maximum = temp
        pbr111_120.Maximum = temp
        pbr121_130.Maximum = temp
        pbr131_140.Maximum = temp

        ' A ProgressBar rejects a Value above its Maximum, which temp set above.
        pbr1_10.Value = count(1)
        pbr11_20.Value = count(2)
        pbr21_30.Value = count(3)
        pbr31_40.Value = count(4)
        pbr41_50.Value = count(5)
        pbr51_60.Value = count(6)
        pbr61_70.Value = count(7)
        pbr71_80.Value = count(8)
        pbr81_90.Value = count(9)
        pbr91_100.Value = count(10)
        pbr101_110.Value = count(11)
        pbr111_120.Value = count(12)
        pbr121_130.Value = count(13)
        pbr131_140.Value = count(14)

        ' A bin of 45 with maxCount 900 shows as 5.00% in the current culture's percent format.
        lblPercent1_10.Text = FormatPercent(count(1) / maxCount, 2)
        lblPercent11_20.Text = FormatPercent(count(2) / maxCount, 2)
        lblPercent21_30.Text = FormatPercent(count(3) / maxCount, 2)
        lblPercent31_40.Text = FormatPercent(count(4) / maxCount, 2)
        lblPercent41_50.Text = FormatPercent(count(5) / maxCount, 2)
        lblPercent51_60.Text = FormatPercent(count(6) / maxCount, 2)
        lblPercent61_70.Text = FormatPercent(count(7) / maxCount, 2)
        lblPercent71_80.Text = FormatPercent(count(8) / maxCount, 2)
        lblPercent81_90.Text = FormatPercent(count(9) / maxCount, 2)
        lblPercent91_100.Text = FormatPercent(count(10) / maxCount, 2)
        lblPercent101_110.Text = FormatPercent(count(11) / maxCount, 2)
        lblPercent111_120.Text = FormatPercent(count(12) / maxCount, 2)
        lblPercent121_130.Text = FormatPercent(count(13) / maxCount, 2)
        lblPercent131_140.Text = FormatPercent(count(14) / maxCount, 2)

        ' Lets the form repaint and handle pending clicks before control returns, so a handler can
        ' change cancelGeneration while distanceStatistic is still looping.
        Application.DoEvents()

    End Sub
    '---------------------------------------------------------------------------------------
    'Procedure : distanceStatistic
    'Purpose   : to obtain height frequency distribution analysis
    'When      : 7.4.2006
    '---------------------------------------------------------------------------------------
    '
    'This sub draw the bar graph of the frequency distribution.
    Private Sub distanceStatistic()
        ' Recomputes the distribution draw by draw, refreshing the labels, bars and status bar
        ' after every single draw.
        Dim cnt As Long
        Dim distance As Short
        Dim max As Short
        Dim min As Short
        Dim totalNumberOfDraws As Long
        Dim row As Short
        Dim passNumber As Short
        cnt = 0
        ' max and min start at opposite ends of the 9 to 138 range that updateBarChart reads, so
        ' the first draw in that range sets both records.
        max = 9
        min = 138
        distance = 0

        ' Cleared before the loops so that a cancel left over from an earlier run does not stop
        ' this one at once.
        cancelGeneration = False

        initStatusBar()

        ' The total drives the status bar progress and is the denominator for every percentage in
        ' updateBarChart.
        totalNumberOfDraws = Frm1.totalNumberOfDraws("1_36")

        startTime = Now


        rtbStatistic.Text = "計算中" & vbNewLine

        For passNumber = 1976 To 2026
            If cancelGeneration = True Then Exit For
            ' Loads one pass with the "SORT" option; numberDraw, as left by this call, bounds the
            ' rows read below.
            Frm1.loadpass(passNumber, ResultPassArray, numberDraw, "SORT")
            For row = 1 To numberDraw
                If cancelGeneration = True Then Exit For
                grpSource.Text = passNumber & "年" & Format(row, "000") & "期"
                showSourceSelect(ResultPassArray, row, True, True, True, True, True, True, False)
                ' Sum of columns 4 to 6 minus sum of columns 1 to 3; for the row 3, 8, 15, 22, 30,
                ' 36 this gives 88 - 26 = 62, which lands in the bin for 61 to 70.
                distance = ((ResultPassArray(row, 4) + ResultPassArray(row, 5) + ResultPassArray(row, 6)) - (ResultPassArray(row, 1) + ResultPassArray(row, 2) + ResultPassArray(row, 3)))
                ' Adds to whatever distanceArray already holds; this method does not zero it
                ' first.
                distanceArray(distance) = distanceArray(distance) + 1

                updateDistanceCount()
                updateBarChart(totalNumberOfDraws)

                If distance <= min Then
                    min = distance
                    lblMin.Text = "最低相距紀錄: " & CStr(min)
                End If
                If distance >= max Then
                    max = distance
                    lblMax.Text = "最高相距紀錄: " & CStr(max)
                End If

                cnt = cnt + 1
                ' cnt counts only the draws actually processed, so after a cancel it stays below
                ' totalNumberOfDraws.
                updateStatusBar("計算中: ", cnt, totalNumberOfDraws, "次")
                distance = 0
            Next row
        Next passNumber


        ' grpSource.Text still holds the last draw shown, so the message names the point the run
        ' reached, finished or cancelled.
        If distanceArray(9) = 0 Then
            rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbNewLine & "未有頭尾段總和相距9出現過!"
        Else
            rtbStatistic.Text = "到 '" & grpSource.Text & "' 為止! " & vbNewLine & "有" & CStr(distanceArray(9)) & "次頭尾段總和相距9出現過!" & vbNewLine
        End If

        ' The cancel notice is put in front of the summary, and Frm1.colorText is then given that
        ' same notice text to paint red.
        If cancelGeneration = True Then
            rtbStatistic.Text = "計算被取消了..." & vbNewLine & rtbStatistic.Text
            Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)
        Else
            rtbStatistic.Text = "計算完成!" & vbNewLine & rtbStatistic.Text
        End If

        ' Runs after both completion and cancel: the draw display is cleared and the run-only
        ' controls are disabled before focus moves to the exit button.
        clearBalls()
        grpSource.Text = ""

        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        resetStatusBar()
        cmdExit.Focus()
    End Sub
End Class
