''' <summary>
''' Runs as a BackgroundWorker job that walks the stored draws year by year from 1976 to RECENTYEAR,
''' adds up the six numbers of each draw and counts whether the sum is even or odd. Draws are loaded
''' into ResultPassArray through the frmMark6 set by Instance1, so Instance1 must be called before
''' sumEvenOddStatistic. Totals, current streaks and longest streaks live in a CurrentState object
''' that is passed to ReportProgress. After each report the worker waits until stopProcess is set
''' back to False, and locker can pause it between draws.
''' </summary>
Public Class classSumEvenOddStatistic

    Private Const RECENTYEAR As Int16 = 2026
    Private Const FULL As Int16 = 49
    Private Frm1 As frmMark6
    Private Frm2 As frmYesNoStatistic
    Public maxCount As Long
    ''' <summary>
    ''' loadpass fills this for one year at a time; rows start at 1 for the first draw, and columns
    ''' 1 to 6 hold the drawn numbers.
    ''' </summary>
    Public ResultPassArray(157, 8) As Int16
    ''' <summary>
    ''' Starts signalled, so WaitOne lets the worker through until another thread calls Reset to
    ''' pause it after the current draw.
    ''' </summary>
    Public locker As New Threading.ManualResetEvent(True)
    ''' <summary>
    ''' The worker sets this flag before each progress report and then sleeps in a loop until it
    ''' becomes False again.
    ''' </summary>
    Public stopProcess As Boolean = False

    Public Sub New()

    End Sub
    Public Sub Instance1(ByVal frm As frmMark6)

        Frm1 = frm
    End Sub

    Public Sub Instance2(ByVal frm As frmYesNoStatistic)

        Frm2 = frm
    End Sub

    Public Sub sumEvenOddStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim firstCurrentA, firstCurrentB As Int16
        Dim oldDate As Date
        Dim sumNumber As Int16
        Dim howmany As Int16 = 0
        Dim currentState As New CurrentState
        Dim showItem As Int16 = 20
        ' Selects the period row of winFirstArray; it starts at 1 because row 0 holds totals over
        ' all draws.
        Dim firstDrawTrack As Byte
        oldDate = Now
        firstDrawTrack = 1
        currentState.YearCount = 1976

        Do While currentState.YearCount <= RECENTYEAR

            If worker.CancellationPending Then

                e.Cancel = True
                Exit Do
            Else

                'Year By Year go
                Frm1.loadpass(currentState.YearCount, ResultPassArray, howmany, "SORT")
                currentState.drawCount = 1

                ' A year with no draws skips the inner loop and leaves drawCount at 1.
                If howmany > 0 Then
                    Do While currentState.drawCount <= howmany

                        If worker.CancellationPending Then

                            e.Cancel = True
                            Exit Do
                        Else
                            ' Working part
                            firstCurrentA = currentState.winFirstArray(0, 0) + currentState.winFirstArray(0, 2)
                            firstCurrentB = currentState.winFirstArray(0, 1)
                            sumNumber = ResultPassArray(currentState.drawCount, 1) + ResultPassArray(currentState.drawCount, 2) + ResultPassArray(currentState.drawCount, 3)
                            sumNumber = sumNumber + ResultPassArray(currentState.drawCount, 4) + ResultPassArray(currentState.drawCount, 5) + ResultPassArray(currentState.drawCount, 6)

                            ' For example, numbers 3, 8, 15, 22, 30 and 41 sum to 119, so Mod 2 is
                            ' 1 and the draw is counted as odd.
                            Select Case sumNumber Mod 2

                                Case 0
                                    currentState.winFirstArray(0, 0) += 1
                                    currentState.winFirstArray(firstDrawTrack, 0) += 1

                                Case 1
                                    currentState.winFirstArray(0, 1) += 1
                                    currentState.winFirstArray(firstDrawTrack, 1) += 1
                            End Select

                            ' ACount is the current run of even sums and BCount the current run of
                            ' odd sums. A draw extends one run and resets the other to 0, while
                            ' maxA and maxB keep the longest runs.
                            If currentState.winFirstArray(0, 0) + currentState.winFirstArray(0, 2) <> firstCurrentA Then currentState.ACount += 1 Else currentState.ACount = 0
                            If currentState.ACount > currentState.maxA Then currentState.maxA = currentState.ACount
                            If currentState.winFirstArray(0, 1) <> firstCurrentB Then currentState.BCount += 1 Else currentState.BCount = 0
                            If currentState.BCount > currentState.maxB Then currentState.maxB = currentState.BCount

                            currentState.compareCount += 1
                            'State Passing
                            If Now > oldDate.AddMilliseconds(showItem) Then
                                stopProcess = True
                                worker.ReportProgress(0, currentState)
                                Do While (stopProcess = True)
                                    System.Threading.Thread.Sleep(1)
                                Loop
                                oldDate = Now.AddMilliseconds(showItem)
                            End If

                            ' After these fixed year and draw positions, later draws go into the
                            ' next period row, giving rows 1 to 6.
                            If (currentState.YearCount = 1983 And currentState.drawCount = 64) Or _
                              (currentState.YearCount = 1987 And currentState.drawCount = 78) Or _
                              (currentState.YearCount = 1990 And currentState.drawCount = 7) Or _
                              (currentState.YearCount = 1996 And currentState.drawCount = 45) Or _
                              (currentState.YearCount = 2002 And currentState.drawCount = 52) Then

                                firstDrawTrack += 1 'Count re-initial

                            End If

                            currentState.drawCount += 1

                        End If

                        ' Blocks here while locker is reset.
                        locker.WaitOne()
                    Loop

                End If
                currentState.YearCount += 1
            End If

        Loop
        ' After the loops, drawCount is one past the last draw processed and YearCount is one past
        ' the last year, so both are stepped back.
        currentState.drawCount -= 1
        If currentState.drawCount = 0 Then

            ' If the last year had no draws, earlier years are reloaded until loadpass writes a
            ' nonzero count into drawCount.
            Do While currentState.drawCount = 0
                currentState.YearCount -= 1
                Frm1.loadpass(currentState.YearCount, ResultPassArray, currentState.drawCount, "SORT")
            Loop
        Else
            currentState.YearCount -= 1

        End If
        stopProcess = True
        worker.ReportProgress(0, currentState)
        Do While (stopProcess = True)
            System.Threading.Thread.Sleep(1)
        Loop

    End Sub

    ''' <summary>
    ''' Snapshot passed to ReportProgress: column 0 counts even sums and column 1 counts odd sums,
    ''' in row 0 overall and in rows from 1 per period. compareCount counts the draws examined.
    ''' </summary>
    Public Class CurrentState
        Public winFirstArray(7, 3) As Int16
        Public compareCount As Long
        Public maxA As Int16
        Public maxB As Int16
        Public ACount As Int16
        Public BCount As Int16
        Public YearCount As Int16
        Public drawCount As Int16

    End Class

End Class
