' Runs two background statistics on this form, repeat statistics and first-prize statistics, and
' sends a third worker's completion into the same finishing routine. Each Start routine runs on
' the UI thread. It hands the main form and this form to a shared worker object, resets the
' captions and status bar, and copies control values into that object. It then records startTime
' and calls RunWorkerAsync with the object as argument. DoWork passes the BackgroundWorker and
' event args to the object's method on the worker thread, ProgressChanged redraws the display from
' the reported state, and every RunWorkerCompleted handler calls wcCompleted.
Imports System.ComponentModel

Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form

#Region "軍獨式統計"

    ''' <summary>
    ''' Uses the same wcCompleted as the repeat and first-prize workers, so the finishing work for
    ''' all three runs lives in one routine.
    ''' </summary>
    Private Sub bgwSeparateMostStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSeparateMostStatistic.RunWorkerCompleted
        Me.wcCompleted(e)
    End Sub

#End Region

#Region "多組重複-最新"

    'REPEAT STATISTIC: DO WORK-------------------------------------------------------------------------------------------------------------------
    Private Sub bgwRepeatStatistic_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwRepeatStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classRepeatStatistic = CType(e.Argument, classRepeatStatistic)
        ' Runs on the worker thread and calls the routine on the wcRepeatStatistic field, the same
        ' object StartThreadRepeatStatistic passed as the argument, handing it the worker and the
        ' event args.
        wcRepeatStatistic.repeatStatistic(worker, e)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub StartThreadRepeatStatistic(ByVal type As String)
        'Set instance for new thread-----------------------------------------------------------------------------------------------------------
        wcRepeatStatistic.Instance1(Frm1)                      'Pass main Form
        ' Both forms are handed over before RunWorkerAsync, so the worker object already holds
        ' them when DoWork begins.
        wcRepeatStatistic.Instance2(CType(Me, Form))           'Pass current Form
        'Set appearance------------------------------------------------------------------------------------------------------------------------
        'Reset group text
        grpA.Text = "有重複 (最多連續0期)"
        ' Captions start at zero and are rewritten on every progress report.
        grpB.Text = "冇重複 (最多連續0期)"
        'Set error message label at left bottom (1 rows) according to type
        Select Case type
            ' Each case reads its draw count from a numeric control on Frm2 while still on the UI
            ' thread. Convert.ToInt16 rounds the decimal and throws if it is outside Short range.
            ' 特別號碼 leaves lblA at its current size, and a type matching no case keeps the previous
            ' lastDrawCount.
            Case "頭尾號碼相距"
                lblA.Size = New Size(76, 16)
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeatHeadTailDraw.Value)         'nud value get from UI thread, save for background worker thread
            Case "頭尾段總和相距"
                lblA.Size = New Size(76, 16)
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeat2PartSumDiffDraw.Value)         'nud value get from UI thread, save for background worker thread
            Case "總和"
                lblA.Size = New Size(76, 16)
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeatSumDraw.Value)         'nud value get from UI thread, save for background worker thread
            Case "三段相距總和"
                lblA.Size = New Size(76, 16)
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeatThreePartDiffSumDraw.Value)         'nud value get from UI thread, save for background worker thread
            Case "總和尾數"
                lblA.Size = New Size(76, 16)
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeatSumLastDigitDraw.Value)         'nud value get from UI thread, save for background worker thread
            Case "特別號碼"
                wcRepeatStatistic.lastDrawCount = Convert.ToInt16(Me.Frm2.nudRepeatSpecialDraw.Value)         'nud value get from UI thread, save for background worker thread
        End Select
        ' Example: lastDrawCount 10 and type 總和 give the title 近 10 期有重複總和嗎?.
        Me.Text = "近 " & wcRepeatStatistic.lastDrawCount & " 期有重複" & type & "嗎?"
        'Initialize status bar and label
        initStatusBar()
        'Send Parameter to class-----------------------------------------------------------------------------------------------------------------
        wcRepeatStatistic.type = type                                               'pass type of statistic
        ' maxCount is one less than the draw total for 1_36, e.g. 500 draws give 499. It becomes
        ' the denominator for the label and status bar updates during progress.
        wcRepeatStatistic.maxCount = Frm1.totalNumberOfDraws("1_36") - 1            '最後的數要打>35才可以
        '---------------------------------------------------------------------------------------------------------------------------------------
        startTime = DateTime.Now
        ' startTime is taken just before launch so the elapsed time covers only the background
        ' run.
        Me.bgwRepeatStatistic.RunWorkerAsync(wcRepeatStatistic)
    End Sub

    'REPEAT STATISTIC: PROGRESS CHANGED----------------------------------------------------------------------------------------------------------
    Private Sub bgwRepeatStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwRepeatStatistic.ProgressChanged
        ' Runs on the UI thread, so controls are updated directly from the state the worker
        ' reported.
        Dim state As classRepeatStatistic.CurrentState = CType(e.UserState, classRepeatStatistic.CurrentState)
        'Show current result data------------------------------------------------------------------------------------------------------------->
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        ' 頭尾號碼相距 uses showSourceSelect with its fixed flag pattern, and the other five types use
        ' showSourceGroup with 1 and 6. A type matching neither case leaves the source view as it
        ' was.
        Select Case wcRepeatStatistic.type
            Case "頭尾號碼相距"
                Me.showSourceSelect(wcRepeatStatistic.ResultPassArray, state.drawCount, True, False, False, False, False, True, False)
            Case "頭尾段總和相距", "總和", "三段相距總和", "總和尾數", "特別號碼"
                Me.showSourceGroup(wcRepeatStatistic.ResultPassArray, state.drawCount, 1, 6)
        End Select

        ' The captions show maxA and maxB as the longest runs and ACount and BCount as the latest
        ' runs.
        Me.grpA.Text = "有重複 (最多連續" & state.maxA & "期, " & "最近連續" & state.ACount & "期)"
        Me.grpB.Text = "冇重複 (最多連續" & state.maxB & "期, " & "最近連續" & state.BCount & "期)"
        Me.updateLabelStatus(state.winFirstArray, wcRepeatStatistic.maxCount)
        ' Progress is compareCount out of maxCount, the same total given to updateLabelStatus.
        Me.updateStatusBar("計算中: ", state.compareCount, wcRepeatStatistic.maxCount, "次")
        ' DoEvents processes pending messages so the updates above can paint before the flag below
        ' changes.
        Application.DoEvents()
        ' stopProcess is cleared only after every display update in this handler has run.
        wcRepeatStatistic.stopProcess = False
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub bgwRepeatStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwRepeatStatistic.RunWorkerCompleted
        ' Ends the same way as the other two workers.
        Me.wcCompleted(e)
    End Sub

#End Region

#Region "頭獎策略統計"

    'FIRST CHANCE STATISTIC: DO WORK-------------------------------------------------------------------------------------------------------------
    Private Sub bgwFirstChanceStatistic_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwFirstChanceStatistic.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim arg As classFirstChanceStatistic = CType(e.Argument, classFirstChanceStatistic)
        ' Same pattern as the repeat worker: calls the routine on the wcFirstChanceStatistic field
        ' with the worker and the event args.
        wcFirstChanceStatistic.firstChanceStatistic(worker, e)
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub StartThreadFirstChanceStatistic()
        'Set instance for new thread-----------------------------------------------------------------------------------------------------------
        wcFirstChanceStatistic.Instance1(Frm1)                      'Pass main Form
        wcFirstChanceStatistic.Instance2(CType(Me, Form))           'Pass current Form
        'Set appearance------------------------------------------------------------------------------------------------------------------------
        'Reset group text
        grpA.Text = "有中頭獎 (最多連續0期)"
        ' Captions start at zero and are rewritten on each progress report.
        grpB.Text = "冇中頭獎 (最多連續0期)"
        'Set error message label at left bottom (1 rows)
        lblA.Size = New Size(76, 16)
        'Initialize status bar and label
        initStatusBar()
        '---------------------------------------------------------------------------------------------------------------------------------------
        wcFirstChanceStatistic.maxCount = Frm1.totalNumberOfDraws("1_36")
        ' maxCount above is the full draw total for 1_36, unlike the repeat run, which uses one
        ' less; e.g. 500 draws give 500 here.
        startTime = DateTime.Now
        Me.bgwFirstChanceStatistic.RunWorkerAsync(wcFirstChanceStatistic)
    End Sub

    'FIRST CHANCE STATISTIC: PROGRESS CHANGED----------------------------------------------------------------------------------------------------
    Private Sub bgwFirstChanceStatistic_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwFirstChanceStatistic.ProgressChanged
        ' Runs on the UI thread with the state reported by the first-prize worker.
        Dim state As classFirstChanceStatistic.CurrentState = CType(e.UserState, classFirstChanceStatistic.CurrentState)
        'Show current result data------------------------------------------------------------------------------------------------------------->
        Me.grpSource.Text = state.YearCount & "年" & Format(state.drawCount, "000") & "期"
        ' This statistic has a single view: showSourceGroup with 1 and 7, where the repeat group
        ' types use 1 and 6.
        Me.showSourceGroup(wcFirstChanceStatistic.ResultPassArray, state.drawCount, 1, 7)
        Me.grpA.Text = "有中頭獎 (最多連續" & state.maxA & "期, " & "最近連續" & state.ACount & "期)"
        Me.grpB.Text = "冇中頭獎 (最多連續" & state.maxB & "期, " & "最近連續" & state.BCount & "期)"
        ' Label status and status bar share maxCount as their total.
        Me.updateLabelStatus(state.winFirstArray, wcFirstChanceStatistic.maxCount)
        Me.updateStatusBar("計算中: ", state.compareCount, wcFirstChanceStatistic.maxCount, "次")
        Application.DoEvents()
        ' As in the repeat handler, stopProcess is cleared only after DoEvents and all display
        ' updates.
        wcFirstChanceStatistic.stopProcess = False
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub bgwFirstChanceStatistic_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwFirstChanceStatistic.RunWorkerCompleted
        ' Same completion routine as the other workers.
        Me.wcCompleted(e)
    End Sub

#End Region

End Class
