' Counts, draw by draw over the stored history, how many numbers of each draw also appeared among
' a set number of preceding draws, and shows the tallies on the form. compareRepeatLastStatistic
' walks years and draws in order, keeping a sliding window of the last seven draws. It records
' each draw's match count in the shared statisticArray, both overall and by period row, and calls
' updateLabelStatus after every draw to refresh the labels and progress bars. Draws matching six
' or more numbers are listed in rtbStatistic. wcCompleted resets the controls after a background
' run finishes and reports an error, a cancellation or the elapsed time.
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class frmRepeat
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Column c of statisticArray holds the count of draws with c matching numbers (0 to 7). Row 0
    ''' is the whole-history total, and rows 1 to 6 are per-period tallies shown in the _36 to _49
    ''' labels. Percentages divide by m49: 1234 of 2000 draws gives "61.700%" and a bar value of 62,
    ''' since 61.7 is rounded to an integer.
    ''' </summary>
    Private Sub updateLabelStatus(ByRef statisticArray(,) As Long, ByVal m49 As Long)

        lbl0Same.Text = statisticArray(0, 0)
        lbl0SamePercent.Text = FormatPercent(statisticArray(0, 0) / m49, 3)
        pbr0.Maximum = 100
        pbr0.Value = (statisticArray(0, 0) / m49) * 100
        lbl0_36.Text = statisticArray(1, 0)
        lbl0_40.Text = statisticArray(2, 0)
        lbl0_42.Text = statisticArray(3, 0)
        lbl0_45.Text = statisticArray(4, 0)
        lbl0_47.Text = statisticArray(5, 0)
        lbl0_49.Text = statisticArray(6, 0)

        lbl1Same.Text = statisticArray(0, 1)
        lbl1SamePercent.Text = FormatPercent(statisticArray(0, 1) / m49, 3)
        pbr1.Maximum = 100
        pbr1.Value = (statisticArray(0, 1) / m49) * 100
        lbl1_36.Text = statisticArray(1, 1)
        lbl1_40.Text = statisticArray(2, 1)
        lbl1_42.Text = statisticArray(3, 1)
        lbl1_45.Text = statisticArray(4, 1)
        lbl1_47.Text = statisticArray(5, 1)
        lbl1_49.Text = statisticArray(6, 1)

        lbl2Same.Text = statisticArray(0, 2)
        lbl2SamePercent.Text = FormatPercent(statisticArray(0, 2) / m49, 3)
        pbr2.Maximum = 100
        pbr2.Value = (statisticArray(0, 2) / m49) * 100
        lbl2_36.Text = statisticArray(1, 2)
        lbl2_40.Text = statisticArray(2, 2)
        lbl2_42.Text = statisticArray(3, 2)
        lbl2_45.Text = statisticArray(4, 2)
        lbl2_47.Text = statisticArray(5, 2)
        lbl2_49.Text = statisticArray(6, 2)

        lbl3Same.Text = statisticArray(0, 3)
        lbl3SamePercent.Text = FormatPercent(statisticArray(0, 3) / m49, 3)
        pbr3.Maximum = 100
        pbr3.Value = (statisticArray(0, 3) / m49) * 100
        lbl3_36.Text = statisticArray(1, 3)
        lbl3_40.Text = statisticArray(2, 3)
        lbl3_42.Text = statisticArray(3, 3)
        lbl3_45.Text = statisticArray(4, 3)
        lbl3_47.Text = statisticArray(5, 3)
        lbl3_49.Text = statisticArray(6, 3)

        lbl4Same.Text = statisticArray(0, 4)
        lbl4SamePercent.Text = FormatPercent(statisticArray(0, 4) / m49, 3)
        pbr4.Maximum = 100
        pbr4.Value = (statisticArray(0, 4) / m49) * 100
        lbl4_36.Text = statisticArray(1, 4)
        lbl4_40.Text = statisticArray(2, 4)
        lbl4_42.Text = statisticArray(3, 4)
        lbl4_45.Text = statisticArray(4, 4)
        lbl4_47.Text = statisticArray(5, 4)
        lbl4_49.Text = statisticArray(6, 4)

        lbl5Same.Text = statisticArray(0, 5)
        lbl5SamePercent.Text = FormatPercent(statisticArray(0, 5) / m49, 3)
        pbr5.Maximum = 100
        pbr5.Value = (statisticArray(0, 5) / m49) * 100
        lbl5_36.Text = statisticArray(1, 5)
        lbl5_40.Text = statisticArray(2, 5)
        lbl5_42.Text = statisticArray(3, 5)
        lbl5_45.Text = statisticArray(4, 5)
        lbl5_47.Text = statisticArray(5, 5)
        lbl5_49.Text = statisticArray(6, 5)

        lbl6Same.Text = statisticArray(0, 6)
        lbl6SamePercent.Text = FormatPercent(statisticArray(0, 6) / m49, 3)
        pbr6.Maximum = 100
        pbr6.Value = (statisticArray(0, 6) / m49) * 100
        lbl6_36.Text = statisticArray(1, 6)
        lbl6_40.Text = statisticArray(2, 6)
        lbl6_42.Text = statisticArray(3, 6)
        lbl6_45.Text = statisticArray(4, 6)
        lbl6_47.Text = statisticArray(5, 6)
        lbl6_49.Text = statisticArray(6, 6)

        lbl7Same.Text = statisticArray(0, 7)
        lbl7SamePercent.Text = FormatPercent(statisticArray(0, 7) / m49, 3)
        pbr7.Maximum = 100
        pbr7.Value = (statisticArray(0, 7) / m49) * 100
        lbl7_36.Text = statisticArray(1, 7)
        lbl7_40.Text = statisticArray(2, 7)
        lbl7_42.Text = statisticArray(3, 7)
        lbl7_45.Text = statisticArray(4, 7)
        lbl7_47.Text = statisticArray(5, 7)
        lbl7_49.Text = statisticArray(6, 7)

    End Sub

    Public Sub wcCompleted(ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        clearBalls()
        grpA.Text = ""
        grpB.Text = ""
        maxText = ""
        resetStatusBar()
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        cmdExit.Focus()

        If Not (e.Error Is Nothing) Then
            MsgBox("Error: " & e.Error.Message)

        ElseIf e.Cancelled Then
            rtbStatistic.Text = "計算被取消了..." & CrLf & rtbStatistic.Text
            Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)
            lblProgress.Text = "計算被取消了!"
            rtbStatistic.Focus()
        Else
            ' startTime is earlier than now, so the difference is negative and Duration makes it
            ' positive. Trimming the last five characters of a string such as "00:01:23.4567890"
            ' leaves "00:01:23.45".
            Dim endTime As TimeSpan = startTime.Subtract(DateTime.Now())
            Dim totalTime As String = endTime.Duration.ToString
            lblProgress.Text = "計算完成! [總時間: " & totalTime.Substring(0, totalTime.Length - 5) & "]"
        End If
    End Sub

    Private Sub compareRepeatLastStatistic()
        Dim my6 As Short

        Dim my49 As Long = 0
        Dim k As Short
        Dim jj As Short
        Dim q As Byte
        Dim j(8), i(8) As Short
        Dim a(8, 8) As Short

        Dim comBall As Byte
        Dim repeatCount As Byte
        Dim maxDuplicateNumbers As Short
        Dim qq As Short = 1976
        Dim ss As Short = 1

        Dim periodTotal As Short = 0

        my6 = 0

        ' The digit at position 6 of compareType is the number of preceding draws each draw is
        ' compared against.
        comBall = CByte(compareType.Substring(6, 1))

        ' Indexed by ball number 1 to 49; the counting loops never read index 0.
        Dim haveRepeat(49) As Boolean

        cancelGeneration = False
        initStatusBar()

        Dim m49 As Long = Frm1.totalNumberOfDraws("1_36")
        startTime = DateTime.Now()

        ' Loads the first year's draws into ResultPassArray, indexed by draw number and then ball
        ' position 1 to 7, and sets numberDraw to that year's draw count.
        Frm1.loadpass(qq, ResultPassArray, numberDraw, "SORT")

        ' Stops after draw numberDraw of RECENTYEAR, on cancellation, or when a loaded year has no
        ' draws.
        Do While ((qq < RECENTYEAR) Or (qq = RECENTYEAR And ss <= numberDraw)) And numberDraw > 0 And Not cancelGeneration

            ' At the start of 1976 fewer earlier draws exist than requested, so the window shrinks
            ' to ss - 1. For example, with a window of 3, draw 2 is compared against draw 1 only.
            If qq = 1976 And ss <= CByte(compareType.Substring(6, 1)) Then
                comBall = CByte(ss - 1)
            Else
                comBall = CByte(compareType.Substring(6, 1))
            End If

            Array.Clear(haveRepeat, 0, haveRepeat.Length)

            ' Rows 1 to 7 of a, with the year in j and the draw number in i, form a sliding window
            ' whose row 7 is the current draw. Shifting each row up one drops the oldest draw.
            ' During the shift, all seven numbers of the last comBall rows are flagged, so
            ' repeatCount counts the distinct numbers in that window. The first 1976 draw has no
            ' earlier draw and skips this step.
            If (qq = 1976 And ss > 1) Or (qq > 1976) Then
                For jj = 1 To 6
                    j(jj) = j(jj + 1)
                    i(jj) = i(jj + 1)
                    For k = 1 To 7
                        a(jj, k) = a(jj + 1, k)
                    Next

                    If jj >= 7 - comBall Then
                        For k = 1 To 7
                            haveRepeat(a(jj, k)) = True
                        Next
                    End If

                Next
            End If
            j(7) = qq
            i(7) = ss
            For k = 1 To 7
                a(7, k) = ResultPassArray(ss, k)
            Next


            grpA.Text = CStr(j(7)) & "年" & Format(i(7), "000") & "期"
            grpB.Text = CStr(j(6)) & "年" & Format(i(6), "000") & "期"

            repeatCount = 0
            For jj = 1 To 49
                If haveRepeat(jj) = True Then
                    repeatCount = repeatCount + 1
                End If
            Next

            ' The flags are cleared so they can now mark which of the current draw's numbers were
            ' already counted as matches, keeping a number from counting twice.
            Array.Clear(haveRepeat, 0, haveRepeat.Length)

            If (qq = 1976 And ss > 1) Or (qq > 1976) Then
                ' Each of the current draw's six main numbers is checked against the six main
                ' numbers of every draw in the window. my6 counts the distinct numbers that
                ' matched.
                For jj = 1 To 6

                    showSource(a, 7, jj, "OFF")

                    For q = 7 - comBall To 6

                        grpB.Text = CStr(j(q)) & "年" & Format(i(q), "000") & "期"

                        For k = 1 To 6

                            If a(7, jj) = a(q, k) Then
                                If haveRepeat(a(7, jj)) = False Then
                                    haveRepeat(a(7, jj)) = True
                                    my6 = my6 + 1
                                End If
                            End If

                            showResult(a, q, k)

                        Next
                    Next

                Next

                ' The special number at position 7 is compared only when all six main numbers
                ' matched, and only against earlier special numbers, so my6 can reach 7.
                If my6 = 6 Then
                    showSource(a, 7, 7, "OFF")
                    For q = 7 - comBall To 6

                        grpB.Text = CStr(j(q)) & "年" & Format(i(q), "000") & "期"

                        showResult(a, q, 7)
                        If a(7, 7) = a(q, 7) Then
                            If haveRepeat(a(7, 7)) = False Then
                                haveRepeat(a(7, 7)) = True
                                my6 = my6 + 1
                            End If
                        End If

                    Next
                End If


            End If

            ' Using >= refreshes maxText on ties as well. maxText is shown at the end only if no
            ' draw reached six matches.
            If my6 >= maxDuplicateNumbers Then
                maxDuplicateNumbers = my6
                maxText = "最多" & CStr(maxDuplicateNumbers) & "個號碼重複"
            End If

            ' my6 (0 to 7) selects the column. Row 0 accumulates every draw, and row periodCount
            ' accumulates the current period.
            statisticArray(0, my6) += 1
            statisticArray(periodCount, my6) += 1

            updateLabelStatus(statisticArray, m49)

            ' Draws with six or seven matches are listed as "year-draw - n1, ..., n6 (special)".
            ' The first such draw clears the earlier box text.
            If my6 >= 6 Then
                periodTotal = periodTotal + 1

                If periodTotal = 1 Then rtbStatistic.Text = ""

                rtbStatistic.Text = rtbStatistic.Text & grpA.Text & " - "
                For k = 1 To 7

                    rtbStatistic.Text = rtbStatistic.Text & Format(a(7, k), "00")
                    ' k below 6 adds a comma, k equal to 6 opens the bracket before the special
                    ' number, and k equal to 7 closes it.
                    If k < 6 Then
                        rtbStatistic.Text = rtbStatistic.Text & ", "
                    ElseIf k = 6 Then
                        rtbStatistic.Text = rtbStatistic.Text & " ("
                    ElseIf k = 7 Then
                        rtbStatistic.Text = rtbStatistic.Text & ")"
                    End If

                Next

                rtbStatistic.Text = rtbStatistic.Text & " 重複6個近" & compareType.Substring(6, 1) & "期的" & CStr(repeatCount) & "個號碼!"

                rtbStatistic.Text = rtbStatistic.Text & CrLf

            End If

            my49 = my49 + 1
            updateStatusBar("比較中: ", my49, m49, "期")

            ' periodCount advances after these fixed draws, so the following draws are tallied in
            ' the next row of statisticArray.
            If (qq = 1983 And ss = 64) Or (qq = 1987 And ss = 78) Or (qq = 1990 And ss = 7) Or (qq = 1996 And ss = 45) Or (qq = 2002 And ss = 52) Then
                periodCount = periodCount + 1
            End If

            my6 = 0

            ' After a year's last draw, the next year's draws are loaded and draw numbering
            ' restarts at 1.
            If ss = numberDraw Then
                qq = qq + 1
                ss = 1
                Frm1.loadpass(qq, ResultPassArray, numberDraw, "SORT")
            Else
                ss = ss + 1
            End If

        Loop

        ' The summary names the last compared pair of draws. With no six-match draws it shows
        ' maxText; otherwise it puts the count of such draws above the listed draws.
        If periodTotal = 0 Then rtbStatistic.Text = "到 '" & grpA.Text & "' 和 '" & grpB.Text & "' 比較為止! " & maxText & "!" Else rtbStatistic.Text = "到 '" & grpA.Text & "' 和 '" & grpB.Text & "' 比較為止! 有" & CStr(periodTotal) & "次重複6個近" & compareType.Substring(6, 1) & "期號碼出現!" & CrLf & CrLf & rtbStatistic.Text

        If cancelGeneration Then

            rtbStatistic.Text = "計算被取消了..." & CrLf & rtbStatistic.Text
            Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)

        Else

            rtbStatistic.Text = "計算完成!" & CrLf & rtbStatistic.Text

        End If

        rtbStatistic.Focus()

        ' Resets the controls the run used, much as wcCompleted does.
        clearBalls()
        grpA.Text = ""
        grpB.Text = ""
        maxText = ""
        chkShowBallEffect.Enabled = False
        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        resetStatusBar()
        cmdExit.Focus()

    End Sub


End Class
