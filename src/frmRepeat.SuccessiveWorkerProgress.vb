' Shows the progress and final hand-off of a background successive-statistics run. Each progress
' report carries a CurrentState, and wcSuccessiveStatistic.type decides the display. Most types
' write a year-and-draw caption into grpA, draw the source numbers with showSourceGroup, and fill
' rtbStatistic with either the best result so far or a count followed by resultText. Every report
' then updates the labels and the status bar and resets wcSuccessiveStatistic.stopProcess. On
' completion, the result is passed to wcCompleted.
Partial Public Class frmRepeat
    Inherits System.Windows.Forms.Form


    Private Sub bgwSuccessiveStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwSuccessiveStatistic.ProgressChanged

        ' ReportProgress must supply a CurrentState as the user state. Any other type makes the
        ' cast throw, and a null state fails at the first member access.
        Dim Result As classSuccessiveStatistic.CurrentState = CType(e.UserState, classSuccessiveStatistic.CurrentState)

        Select Case wcSuccessiveStatistic.type
            Case "個連續號碼", _
                "個連續倍數", _
                "個連續雙或單", _
                "個連續相同十位", _
                "個連續相同顏色", _
                "個質數同時", _
                "個雙或單同時", _
                "個相同十位同時", _
                "個不同個位同時", _
                "個邊緣號碼同時", _
                "個紅色波", _
                "個綠色波", _
                "個藍色波"

                ' Format pads the draw count to three digits, so year count 3 with draw 7 reads
                ' "3年007期".
                grpA.Text = Result.YearCount & "年" & Format(Result.drawCount, "000") & "期"

                ' (ResultPassArray, 1期, 1球, 7碼)
                showSourceGroup(wcSuccessiveStatistic.ResultPassArray, Result.drawCount, 1, 7)

                ' A zero total means no run has reached minRequire yet, so the text shows the
                ' largest run seen (max) instead of a count and resultText.
                If Result.totalSuccessive = 0 Then
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "最多" & wcSuccessiveStatistic.max & wcSuccessiveStatistic.type & "出現!"
                Else
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "有" & Result.totalSuccessive & "次" & wcSuccessiveStatistic.minRequire & wcSuccessiveStatistic.type & "出現!" & vbCrLf & vbCrLf & wcSuccessiveStatistic.resultText
                End If

            ' These types follow the same steps as the first group, but showSourceGroup gets 6 as
            ' its last argument instead of 7.
            Case "個連續相同個位", _
                "對二連", _
                "對三連", _
                "對二連+三連", _
                "個相同個位同時", _
                "個不同十位同時", _
                "個相同生肖同時", "隻顏色波"

                grpA.Text = Result.YearCount & "年" & Format(Result.drawCount, "000") & "期"

                ' (ResultPassArray, 1期, 1球, 6碼)
                showSourceGroup(wcSuccessiveStatistic.ResultPassArray, Result.drawCount, 1, 6)

                If Result.totalSuccessive = 0 Then
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "最多" & wcSuccessiveStatistic.max & wcSuccessiveStatistic.type & "出現!"
                Else
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "有" & Result.totalSuccessive & "次" & wcSuccessiveStatistic.minRequire & wcSuccessiveStatistic.type & "出現!" & vbCrLf & vbCrLf & wcSuccessiveStatistic.resultText
                End If

            ' These types change neither the caption nor the text, but they still reach the label
            ' and status-bar updates below.
            Case "有重複6個近1期號碼嗎?", _
                "有重複6個近2期號碼嗎?", _
                "有重複6個近3期號碼嗎?", _
                "有重複6個近4期號碼嗎?", _
                "有重複6個近5期號碼嗎?", _
                "有重複6個近6期號碼嗎?"
                ' to do nothing, skip these scenario

            Case "相隔期數大過分隔位中過6個號碼嗎?", _
                "這相隔期數內中過6個號碼嗎?"

                ' This group's messages speak of six matched numbers rather than repeating the
                ' type name.
                grpA.Text = Result.YearCount & "年" & Format(Result.drawCount, "000") & "期"

                ' (ResultPassArray, 1期, 1球, 7碼)
                showSourceGroup(wcSuccessiveStatistic.ResultPassArray, Result.drawCount, 1, 7)

                If Result.totalSuccessive = 0 Then
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "最多中過" & wcSuccessiveStatistic.max & "個號碼!"
                Else
                    rtbStatistic.Text = "到 '" & grpA.Text & "' 為止! " & "有" & Result.totalSuccessive & "次中過6個號碼!" & vbCrLf & vbCrLf & wcSuccessiveStatistic.resultText
                End If

        End Select
        ' Runs after every branch, including skipped types and any type that matches no Case.
        updateLabelStatus(Result.statisticArray, wcSuccessiveStatistic.maxCount)
        ' Progress is shown as compareCount out of maxCount.
        updateStatusBar("計算中: ", Result.compareCount, wcSuccessiveStatistic.maxCount, "次")
        Application.DoEvents()
        ' Cleared on every report, after DoEvents has handled pending UI messages.
        wcSuccessiveStatistic.stopProcess = False

    End Sub

    Private Sub bgwSuccessiveStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSuccessiveStatistic.RunWorkerCompleted
        ' The whole RunWorkerCompletedEventArgs is passed on, so any error or cancellation state
        ' reaches wcCompleted.
        wcCompleted(e)
    End Sub

End Class
