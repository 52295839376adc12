' Counts how many numbers each stored draw shares with every earlier draw, over all stored years,
' and keeps the totals and the list of six- and seven-number repeats on this form. Progress is
' written to Repeat.dat when the count completes or is cancelled, and read back on the next run so
' counting continues after the last compared pair. The pause, cancel and exit handlers control a
' background worker through wcSuccessiveStatistic.locker and the cancelGeneration flag.
' StartThreadSuccessiveStatistic configures that worker object for one statistic type and starts
' it.
Option Strict Off
Option Explicit On
Imports System.IO
Imports System.Text
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Threading
Partial Public Class frmRepeat
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Takes each draw (year1, statisticGroup) as the source and compares it with each earlier draw
    ''' (year2, group2). It counts how many of the six main numbers coincide and, on a full six,
    ''' whether the seventh also matches. Counts per match size go to statisticArray row 0 and row
    ''' periodCount, and pairs sharing six or more are listed in rtbStatistic.
    ''' </summary>
    Private Sub compareRepeatAllRecordStatistic()
        Dim statisticSum As Long = 0
        Dim passNumberOfRecord As Short
        ' Resume file under Frm1.programPath. Its lines are, in order: the ball-effect flag,
        ' source year and draw, compared year and draw, pair count, best match, repeat count, the
        ' counts for one to seven matches, and then the result text.
        Dim repeatFileName As String = "Repeat.dat"
        Dim year1, year2, group2 As Short
        Dim numberOfDrawOfYear As Short
        ' Shared numbers for the current pair, from 0 to 7; it is reset after every pair, so it
        ' must start at zero.
        Dim matchRecordCount As Short = 0
        Dim statisticGroup As Short
        Dim k, l As Short
        Dim maxRepeat As Short

        ' Number of distinct draw pairs; the outer loop stops once statisticSum reaches it.
        Dim totalNumberOfPeriod As Long
        Dim temp As String

        ' True only until the restored compared-draw position has been used once; after that every
        ' inner loop starts from the beginning.
        Dim resumeStatistic As Boolean
        Dim storedYear1, storedYear2 As Short
        Dim storedGroup1, storedGroup2 As Short

        'by stored data resume
        Dim totalOfRepeatDay As Short = 0
        ' Values are read in exactly the order the save below writes them; a missing or
        ' non-numeric line makes CShort or CLng throw.
        If File.Exists(Frm1.programPath + repeatFileName) Then
            OpenFileDialog1.FileName = Frm1.programPath + repeatFileName
            Dim stream As FileStream = OpenFileDialog1.OpenFile()
            Dim sr As New StreamReader(stream, Encoding.Default)
            temp = sr.ReadLine
            ' Changing Checked here raises CheckedChanged, so a stored "N" also clears the ball
            ' images.
            If temp = "N" Then
                chkShowBallEffect.Checked = False
            Else
                chkShowBallEffect.Checked = True
            End If
            temp = sr.ReadLine
            storedYear1 = CShort(temp)
            temp = sr.ReadLine
            storedGroup1 = CShort(temp)
            grpA.Text = CStr(storedYear1) & "年" & Format(storedGroup1, "000") & "期"
            temp = sr.ReadLine
            storedYear2 = CShort(temp)
            temp = sr.ReadLine
            storedGroup2 = CShort(temp)
            grpB.Text = CStr(storedYear2) & "年" & Format(storedGroup2, "000") & "期"

            ' The saved group2 is the last draw already compared, so one is added to continue with
            ' the next; a saved draw 12 resumes at draw 13.
            storedGroup2 = storedGroup2 + 1
            temp = sr.ReadLine
            statisticSum = CLng(temp)
            temp = sr.ReadLine
            maxRepeat = CShort(temp)
            maxText = "最多" & CStr(maxRepeat) & "個號碼重複"
            temp = sr.ReadLine
            totalOfRepeatDay = CShort(temp)
            temp = sr.ReadLine
            statisticArray(0, 1) = CLng(temp)
            lbl1Same.Text = CStr(statisticArray(0, 1))
            temp = sr.ReadLine
            statisticArray(0, 2) = CLng(temp)
            lbl2Same.Text = CStr(statisticArray(0, 2))
            temp = sr.ReadLine
            statisticArray(0, 3) = CLng(temp)
            lbl3Same.Text = CStr(statisticArray(0, 3))
            temp = sr.ReadLine
            statisticArray(0, 4) = CLng(temp)
            lbl4Same.Text = CStr(statisticArray(0, 4))
            temp = sr.ReadLine
            statisticArray(0, 5) = CLng(temp)
            lbl5Same.Text = CStr(statisticArray(0, 5))
            temp = sr.ReadLine
            statisticArray(0, 6) = CLng(temp)
            lbl6Same.Text = CStr(statisticArray(0, 6))
            temp = sr.ReadLine
            statisticArray(0, 7) = CLng(temp)
            lbl7Same.Text = CStr(statisticArray(0, 7))
            ' The zero-match count is not stored; it is the pair total minus the one-to-seven
            ' counts. A sum of 1000 with those counts totalling 600 gives 400.
            statisticArray(0, 0) = statisticSum - statisticArray(0, 1) - statisticArray(0, 2) - statisticArray(0, 3) - statisticArray(0, 4) - statisticArray(0, 5) - statisticArray(0, 6) - statisticArray(0, 7)
            lbl0Same.Text = CStr(statisticArray(0, 0))

            ' The rest of the file is the earlier listing of repeats; it replaces the current text
            ' only when the file holds any.
            temp = sr.ReadToEnd
            If temp <> "" Then
                rtbStatistic.Text = ""
            End If

            rtbStatistic.Text = rtbStatistic.Text + temp

            sr.Close()
            stream.Close()

            'enable resume
            resumeStatistic = True
        Else
            'default value
            storedYear1 = 1976
            storedGroup1 = 2
            storedYear2 = 1976
            storedGroup2 = 1

            'enable resume
            resumeStatistic = False
        End If

        ' Cleared before the loops so that a flag left set by an earlier cancel does not end this
        ' run at once.
        cancelGeneration = False
        'reset result statistic
        initStatusBar()

        ' Each draw is compared with every earlier one, so N draws give 1 + 2 + ... + (N-1) =
        ' N(N-1)/2 pairs; for N = 100 that is 4950. N(N-1) is always even, so the division is
        ' exact.
        totalNumberOfPeriod = ((1 + Frm1.totalNumberOfDraws("1_36") - 1) * (Frm1.totalNumberOfDraws("1_36") - 1)) / 2 '選36個號碼球
        ' Shows the counts already held, including resumed ones, as shares of all pairs to three
        ' decimals.
        lbl0SamePercent.Text = FormatPercent(statisticArray(0, 0) / totalNumberOfPeriod, 3)
        lbl1SamePercent.Text = FormatPercent(statisticArray(0, 1) / totalNumberOfPeriod, 3)
        lbl2SamePercent.Text = FormatPercent(statisticArray(0, 2) / totalNumberOfPeriod, 3)
        lbl3SamePercent.Text = FormatPercent(statisticArray(0, 3) / totalNumberOfPeriod, 3)
        lbl4SamePercent.Text = FormatPercent(statisticArray(0, 4) / totalNumberOfPeriod, 3)
        lbl5SamePercent.Text = FormatPercent(statisticArray(0, 5) / totalNumberOfPeriod, 3)
        lbl6SamePercent.Text = FormatPercent(statisticArray(0, 6) / totalNumberOfPeriod, 3)
        lbl7SamePercent.Text = FormatPercent(statisticArray(0, 7) / totalNumberOfPeriod, 3)

        startTime = Now

        '實行讀比較有記錄的全部期間
        year1 = storedYear1
        ' Ends after the last stored year, once every pair has been counted, or on cancel.
        Do While year1 <= RECENTYEAR And statisticSum < totalNumberOfPeriod And Not cancelGeneration
            ' loadpass fills ResultPassArray and numberOfDrawOfYear for year1. The year2 loop
            ' reloads both, but it ends with year2 = year1, so the count is year1's again when the
            ' statisticGroup loop rechecks it.
            Frm1.loadpass(year1, ResultPassArray, numberOfDrawOfYear, "SORT")

            If numberOfDrawOfYear > 0 Then
                numberOfDrawOfYear = numberOfDrawOfYear
                ' The copy is needed because ResultPassArray is overwritten by each compared year
                ' below.
                For i As Short = 1 To numberOfDrawOfYear
                    For j As Short = 1 To 7
                        sourceArray(i, j) = ResultPassArray(i, j) '讀完RESULTPASSARRAY就可以復原O個數時又失去掉面的數字...
                    Next
                Next i

                ' With nothing counted yet, draw 1 has no earlier draw, so the source starts at
                ' draw 2. When resuming it starts at the stored source draw; in every other case
                ' it starts at draw 1.
                If (statisticSum = 0) Then
                    statisticGroup = 2 '第二期
                Else
                    If resumeStatistic Then
                        statisticGroup = storedGroup1
                    Else
                        statisticGroup = 1
                    End If
                End If

                Do While statisticGroup <= numberOfDrawOfYear And Not cancelGeneration
                    grpA.Text = CStr(year1) & "年" & Format(statisticGroup, "000") & "期"

                    ' Only the first source draw after a resume starts at the stored compared
                    ' year; all later ones compare back from 1976.
                    If resumeStatistic Then
                        year2 = storedYear2
                    Else
                        year2 = 1976
                    End If

                    Do While year2 <= year1 And Not cancelGeneration
                        '讀入QUERY YEAR的資料
                        Frm1.loadpass(year2, ResultPassArray, numberOfDrawOfYear, "SORT")

                        ' In the source's own year only earlier draws are compared, so source draw
                        ' 5 meets draws 1 to 4; earlier years contribute all their draws.
                        If year2 = year1 Then
                            passNumberOfRecord = statisticGroup - 1
                        Else
                            passNumberOfRecord = numberOfDrawOfYear
                        End If

                        ' The resume position is used once; clearing the flag here also makes the
                        ' next year1 start its source draws at 1.
                        If resumeStatistic Then
                            group2 = storedGroup2
                            resumeStatistic = False
                        Else
                            group2 = 1
                        End If

                        Do While group2 <= passNumberOfRecord And Not cancelGeneration
                            grpB.Text = CStr(year2) & "年" & Format(group2, "000") & "期"

                            '逐個號碼比較...
                            For k = 1 To 6
                                showSource(sourceArray, statisticGroup, k, "OFF")
                                For l = 1 To 6
                                    If (sourceArray(statisticGroup, k) = ResultPassArray(group2, l)) Then
                                        matchRecordCount = matchRecordCount + 1
                                    End If
                                    showResult(ResultPassArray, group2, l)
                                Next
                            Next

                            '補上第7個號碼的判斷
                            If matchRecordCount = 6 Then
                                showSource(sourceArray, statisticGroup, 7, "OFF")
                                showResult(ResultPassArray, group2, 7)

                                If sourceArray(statisticGroup, 7) = ResultPassArray(group2, 7) Then
                                    matchRecordCount = matchRecordCount + 1
                                End If
                            End If

                            ' Using >= refreshes maxText even when the best count is only
                            ' equalled.
                            If matchRecordCount >= maxRepeat Then
                                maxRepeat = matchRecordCount
                                maxText = "最多" & CStr(maxRepeat) & "個號碼重複"
                            End If

                            '統計個數
                            statisticArray(0, matchRecordCount) += 1

                            '計算每一期 statistic_array(periodCount, matchRecordCount)(colum=每一個個數)的匹配的數量
                            statisticArray(periodCount, matchRecordCount) += 1
                            '執行View內頁
                            updateLabelStatus(statisticArray, totalNumberOfPeriod)

                            '記下重復結果
                            If matchRecordCount >= 6 Then
                                totalOfRepeatDay = totalOfRepeatDay + 1

                                '清空看著舊出的結果
                                If totalOfRepeatDay = 1 Then
                                    rtbStatistic.Text = ""
                                End If

                                rtbStatistic.Text = rtbStatistic.Text + CStr(year1) & "年" & Format(statisticGroup, "000") & "期 - "
                                For ii As Short = 1 To 7
                                    rtbStatistic.Text = rtbStatistic.Text + Format(sourceArray(statisticGroup, ii), "00")
                                    ' Positions 1 to 5 are followed by a comma, position 6 opens
                                    ' the bracket for the seventh number, and position 7 closes
                                    ' it.
                                    If ii < 6 Then
                                        rtbStatistic.Text = rtbStatistic.Text + ", "
                                    ElseIf ii = 6 Then
                                        rtbStatistic.Text = rtbStatistic.Text + " ("
                                    ElseIf ii = 7 Then
                                        rtbStatistic.Text = rtbStatistic.Text + ")"
                                    End If
                                Next
                                rtbStatistic.Text = rtbStatistic.Text + " = "
                                rtbStatistic.Text = rtbStatistic.Text + CStr(year2) & "年" & Format(group2, "000") & "期 - "
                                For ii As Short = 1 To 7 '組成一個字串顯示起來
                                    rtbStatistic.Text = rtbStatistic.Text + Format(ResultPassArray(group2, ii), "00")

                                    If ii < 6 Then
                                        rtbStatistic.Text = rtbStatistic.Text + ", "
                                    ElseIf ii = 6 Then
                                        rtbStatistic.Text = rtbStatistic.Text + " ("
                                    ElseIf ii = 7 Then
                                        rtbStatistic.Text = rtbStatistic.Text + ")"
                                    End If
                                Next ii

                                rtbStatistic.Text = rtbStatistic.Text + vbNewLine
                            End If

                            ' Counts compared pairs; it is also the value saved for resume and
                            ' tested against totalNumberOfPeriod.
                            statisticSum = statisticSum + 1

                            '.showstatusbar
                            updateStatusBar("比較中: ", statisticSum, totalNumberOfPeriod, "次")

                            '加入新的期數
                            ' Once, after the period's last draw is compared with the draw just before it.
                            If ((year1 = 1983) And statisticGroup = 64 Or
                                    (year1 = 1987) And statisticGroup = 78 Or
                                    (year1 = 1990) And statisticGroup = 7 Or
                                    (year1 = 1996) And statisticGroup = 45 Or
                                    (year1 = 2002) And statisticGroup = 52) And year2 = year1 And group2 = passNumberOfRecord Then
                                periodCount = periodCount + 1
                            End If

                            'reset
                            matchRecordCount = 0
                            ' When this loop exits, group2 is one past the last compared draw; the
                            ' save below steps it back.
                            group2 = group2 + 1
                        Loop '逐期比較

                        ' Saving happens only here, when the total is reached or on cancel. The
                        ' loops then unwind because each of them tests the same conditions.
                        If (statisticSum = totalNumberOfPeriod) Or cancelGeneration Then
                            '記著搜尋結果
                            group2 -= 1
                            ' The order must match the reads at the top. The zero count is not
                            ' written because the loader derives it.
                            temp = CStr(year1) & vbNewLine & CStr(statisticGroup) & vbNewLine & CStr(year2) & vbNewLine & CStr(group2) & vbNewLine & CStr(statisticSum) & vbNewLine & CStr(maxRepeat) & vbNewLine & CStr(totalOfRepeatDay) & vbNewLine
                            ' The one-to-seven counts are taken from the label texts rather than
                            ' from statisticArray.
                            temp = temp & lbl1Same.Text & vbNewLine & lbl2Same.Text & vbNewLine & lbl3Same.Text & vbNewLine & lbl4Same.Text & vbNewLine & lbl5Same.Text & vbNewLine & lbl6Same.Text & vbNewLine & lbl7Same.Text & vbNewLine

                            'Save file
                            Dim stream As FileStream = New FileStream(Frm1.programPath + repeatFileName, FileMode.Create)
                            Dim sw As New StreamWriter(stream, Encoding.Default)
                            If chkShowBallEffect.Checked = True Then
                                temp = "Y" & vbNewLine & temp
                            Else
                                temp = "N" & vbNewLine & temp
                            End If
                            ' The result text goes last so the loader can take it with ReadToEnd.
                            temp = temp & rtbStatistic.Text
                            sw.Write(temp)
                            sw.Close()
                            stream.Close()
                        End If

                        year2 = year2 + 1
                    Loop '逐年比較

                    statisticGroup = statisticGroup + 1
                Loop 'statisticGroup

            End If
            ' A year without stored draws is passed over too, or the loop would load it forever.
            year1 = year1 + 1

        Loop ' 逐年比較

        ' Names the last pair reached. With no repeats it reports the largest shared count
        ' instead, otherwise the number of repeats above the listing.
        If totalOfRepeatDay = 0 Then
            rtbStatistic.Text = "到 '" & grpA.Text & "' 和 '" & grpB.Text & "' 比較為止! " & maxText & "!"
        Else
            rtbStatistic.Text = "到 '" & grpA.Text & "' 和 '" & grpB.Text & "' 比較為止! 有" & CStr(totalOfRepeatDay) & "次重複!" & vbNewLine & vbNewLine & rtbStatistic.Text
        End If

        ' A cancelled run is marked in red and tells the user it will continue next time; a
        ' completed run gets a plain line.
        If cancelGeneration = True Then
            rtbStatistic.Text = "計算被取消了..." & vbNewLine & "下次會繼續!" & vbNewLine & rtbStatistic.Text
            Frm1.colorText(rtbStatistic, "計算被取消了...", Color.Red)
        Else
            rtbStatistic.Text = "計算完成!" & vbNewLine & rtbStatistic.Text
        End If

        rtbStatistic.Focus()

        ' Resets the ball images and the captions used during the run.
        clearBalls()

        grpA.Text = ""
        grpB.Text = ""
        maxText = ""

        ' Once counting has stopped, the ball toggle, pause and cancel no longer apply, so they
        ' are disabled.
        chkShowBallEffect.Enabled = False

        cmdPause.Enabled = False
        cmdCancel.Enabled = False
        resetStatusBar()
        cmdExit.Focus()
    End Sub

    Private Sub frmRepeat_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Cancellation is only requested here; the event is set so a paused worker does not stay
        ' blocked after the form has gone, and the flag stops the repeat loop.
        bgwSuccessiveStatistic.CancelAsync()
        cancelGeneration = True
        'by doevent
        'When the form closes, set the event so our thread can stop waiting.
        wcSuccessiveStatistic.locker.Set()

        ' Re-enables Frm2 and its resume button, which stay usable whether the run finished or was
        ' cut short.
        Frm2.Enabled = True
        buttonToResume.Enabled = True
    End Sub

    Private Sub cmdPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        ' The caption doubles as the pause state: "暫停" means running. Reset on locker holds a
        ' worker that waits on it, and Set releases it.
        If cmdPause.Text = "暫停" Then
            'tick for pause
            wcSuccessiveStatistic.locker.Reset()

            'changling icon
            cmdPause.Image = Frm1.ImageListButton24.Images.Item(4)
            cmdPause.Text = "繼續"
        ElseIf cmdPause.Text = "繼續" Then
            'takeout tick for pause
            wcSuccessiveStatistic.locker.Set()

            'changling icon
            cmdPause.Image = Frm1.ImageListButton24.Images.Item(3)
            cmdPause.Text = "暫停"
        End If
    End Sub

    ''' <summary>
    ''' Wakes a paused worker so it can see the cancellation; the flag stops the loops in
    ''' compareRepeatAllRecordStatistic.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        bgwSuccessiveStatistic.CancelAsync()
        wcSuccessiveStatistic.locker.Set()
        cancelGeneration = True
    End Sub

    ''' <summary>
    ''' Me.Close raises frmRepeat_Closed, which also sets cancelGeneration and re-enables Frm2.
    ''' </summary>
    Private Sub cmdexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        bgwSuccessiveStatistic.CancelAsync()
        'by doevent
        'When the form closes, set the event so our thread can stop waiting.
        wcSuccessiveStatistic.locker.Set()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts image 1 of Frm1.ImageListOrange on all seven source boxes and all seven result boxes.
    ''' </summary>
    Private Sub clearBalls()

        imgS1.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS2.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS3.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS4.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS5.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS6.Image = Frm1.ImageListOrange.Images.Item(1)
        imgS7.Image = Frm1.ImageListOrange.Images.Item(1)

        imgR1.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR2.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR3.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR4.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR5.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR6.Image = Frm1.ImageListOrange.Images.Item(1)
        imgR7.Image = Frm1.ImageListOrange.Images.Item(1)

    End Sub

    ''' <summary>
    ''' Only unchecking clears the balls.
    ''' </summary>
    Private Sub chkShowBallEffect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowBallEffect.CheckedChanged
        If chkShowBallEffect.Checked = False Then
            clearBalls()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker's thread. The comparison itself is done in
    ''' wcSuccessiveStatistic, which receives the worker and the event arguments.
    ''' </summary>
    Private Sub bgwSuccessiveStatistic_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwSuccessiveStatistic.DoWork
        'Do some time-consuming work on this thread.
        'https://msdn2.microsoft.com/en-us/library/system.componentmodel.backgroundworker.aspx

        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        ' The argument is whatever RunWorkerAsync was given, here wcSuccessiveStatistic.
        Dim current As classSuccessiveStatistic = CType(e.Argument, classSuccessiveStatistic)

        wcSuccessiveStatistic.compareSuccessiveStatistic(worker, e)

    End Sub

    ''' <summary>
    ''' Hands Frm1 and this form to wcSuccessiveStatistic, sets minRequire, maxCount and the
    ''' captions for the chosen type, and then starts the worker.
    ''' </summary>
    Private Sub StartThreadSuccessiveStatistic(ByVal type As String)
        wcSuccessiveStatistic.Instance1(Frm1)
        wcSuccessiveStatistic.Instance2(Me)

        ' For a type not listed, minRequire and maxCount keep whatever values the object already
        ' had.
        Select Case type
            Case "個連續號碼", "個連續倍數", "個連續雙或單", "個連續相同十位", "個連續相同顏色",
                 "個質數同時", "個雙或單同時", "個相同十位同時", "個不同個位同時", "個邊緣號碼同時", "個紅色波", "個綠色波", "個藍色波"

                wcSuccessiveStatistic.minRequire = 6
                grpStatistic.Text = "結果 (如果有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現, 才會分析特別號碼)"
                rtbStatistic.Text = "未有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現過!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "個連續相同個位", "個相同個位同時", "個不同十位同時", "個相同生肖同時" '出現過的機率不大, 不會出現
                wcSuccessiveStatistic.minRequire = 5
                grpStatistic.Text = "結果 (不會分析特別號碼)"
                rtbStatistic.Text = "未有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現過!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "對二連"
                wcSuccessiveStatistic.minRequire = 3
                grpStatistic.Text = "結果 (不會分析特別號碼)"
                rtbStatistic.Text = "未有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現過!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "對三連"
                wcSuccessiveStatistic.minRequire = 2
                grpStatistic.Text = "結果 (不會分析特別號碼)"
                rtbStatistic.Text = "未有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現過!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "對二連+三連", "隻顏色波" '出現過, 但記錄只至90年代尾
                wcSuccessiveStatistic.minRequire = 1
                grpStatistic.Text = "結果 (不會分析特別號碼)"
                rtbStatistic.Text = "未有" & CStr(wcSuccessiveStatistic.minRequire) & type & "出現過!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "有重複6個近1期號碼嗎?", "有重複6個近2期號碼嗎?", "有重複6個近3期號碼嗎?",
                 "有重複6個近4期號碼嗎?", "有重複6個近5期號碼嗎?", "有重複6個近6期號碼嗎?"

                wcSuccessiveStatistic.minRequire = 6
                ' Substring(6, 1) takes the recent-draw count: in "有重複6個近3期號碼嗎?" index 6 is "3".
                grpStatistic.Text = "結果 (如果有重複6個近" & type.Substring(6, 1) & "期號碼, 才會分析特別號碼)"
                rtbStatistic.Text = "未有重複6個近" & type.Substring(6, 1) & "期號碼!"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")

            Case "相隔期數大過分隔位中過6個號碼嗎?"
                wcSuccessiveStatistic.minRequire = 6
                rtbStatistic.Text = "相隔 " & CStr(Frm2.nudDistributionMean.Value) & " 期或以上未有中過6個號碼!"
                grpStatistic.Text = "結果 (如果有中過6個號碼, 才會分析特別號碼)"
                Me.Text = "相隔 " & CStr(Frm2.nudDistributionMean.Value) & " 期或以上中過6個號碼嗎?"

                ' The two gap types use one less than the draw total and copy their range settings
                ' from Frm2 into the worker object.
                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36") - 1
                wcSuccessiveStatistic.DistributionMean = Frm2.nudDistributionMean.Value

            Case "這相隔期數內中過6個號碼嗎?"
                wcSuccessiveStatistic.minRequire = 6

                rtbStatistic.Text = "相隔 " & CStr(Frm2.nudSeparateMin.Value) & " 至 " & CStr(Frm2.nudSeparateMax.Value) & " 期內未有中過6個號碼!"
                grpStatistic.Text = "結果 (如果有中過6個號碼, 才會分析特別號碼)"
                Me.Text = "相隔 " & CStr(Frm2.nudSeparateMin.Value) & " 至 " & CStr(Frm2.nudSeparateMax.Value) & " 期內有中過6個號碼嗎?"

                wcSuccessiveStatistic.maxCount = Frm1.totalNumberOfDraws("1_36") - 1
                wcSuccessiveStatistic.SeparateMin = Frm2.nudSeparateMin.Value
                wcSuccessiveStatistic.SeparateMax = Frm2.nudSeparateMax.Value

        End Select

        wcSuccessiveStatistic.type = type
        'reset result statistic
        initStatusBar()

        startTime = Now

        ' RunWorkerAsync throws InvalidOperationException while the worker is still busy, so a new
        ' start must wait for the previous run to end.
        bgwSuccessiveStatistic.RunWorkerAsync(wcSuccessiveStatistic)

    End Sub

End Class
