''' <summary>
''' Walks every stored draw from 1976 to RECENTYEAR on a BackgroundWorker thread and sorts each draw
''' into one of two classes. The class depends on the sum of the draw's first six numbers compared
''' with a cut-off, and that cut-off changes at fixed year-and-draw boundaries. Frm1.loadpass fills
''' ResultPassArray one year at a time. Totals, current runs and longest runs build up in a single
''' CurrentState object, which goes to ReportProgress every few tens of milliseconds and once more
''' at the end. Instance1 must be called first, because Frm1 loads the data.
''' </summary>
Public Class classLargeSmallStatistic

    Const RECENTYEAR As Short = 2026
    Const FULL As Short = 49

    Dim Frm1 As frmMark6
    Dim Frm2 As frmYesNoStatistic

    Public maxCount As Long
    Public ResultPassArray(157, 8) As Short
    ''' <summary>
    ''' Created signalled, so WaitOne after each draw returns at once; resetting it from another
    ''' thread pauses the worker between draws.
    ''' </summary>
    Public locker As New Threading.ManualResetEvent(True)
    ''' <summary>
    ''' Handshake flag: the worker sets it True before each report and busy-waits until other code
    ''' sets it back to False.
    ''' </summary>
    Public stopProcess As Boolean = False

    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub Instance2(ByVal frm As frmYesNoStatistic)
        Frm2 = frm
    End Sub

    Public Sub largeSmallStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Dim state As New CurrentState

        Dim speed As Short = 20
        Dim oldDate As Date = Now
        Dim X As Short
        Dim Y As Short
        Dim smallLarge As Short

        Dim loop1 As Short
        Dim loop2 As Short
        Dim resultCount As Short
        ' Row of winFirstArray that gets the per-era counts; it starts at 1 because row 0 holds
        ' the running totals.
        Dim tempInt As Byte = 1

        state.YearCount = 1976
        While state.YearCount <= RECENTYEAR
            If worker.CancellationPending Then
                e.Cancel = True
                Exit While
            Else
                ' Fills ResultPassArray from row 1, using columns 1 to 6 below, and the draw count
                ' comes back through resultCount.
                Frm1.loadpass(state.YearCount, ResultPassArray, resultCount, "SORT")

                state.drawCount = 1
                If resultCount > 0 Then
                    While state.drawCount <= resultCount

                        If worker.CancellationPending Then
                            e.Cancel = True
                            Exit While
                        Else

                            ' Totals taken before this draw is counted; comparing them afterwards
                            ' shows which column the draw fell in, without repeating the era
                            ' branches.
                            X = state.winFirstArray(0, 0) + state.winFirstArray(0, 2)
                            Y = state.winFirstArray(0, 1)
                            smallLarge = ResultPassArray(state.drawCount, 1) + ResultPassArray(state.drawCount, 2) + ResultPassArray(state.drawCount, 3)
                            smallLarge = smallLarge + ResultPassArray(state.drawCount, 4) + _
                                        ResultPassArray(state.drawCount, 5) + ResultPassArray(state.drawCount, 6)
                            ' The cut-off depends on the era. For example, a sum of 110 in 1980 is
                            ' below 111 and goes in column 0, while 111 goes in column 1. From
                            ' 2002 draw 53 on, the cut-off is 151. Each branch adds to both the
                            ' row 0 total and the current era row.
                            If state.YearCount <= 1982 Or (state.YearCount = 1983 And state.drawCount < 65) Then
                                If smallLarge < 111 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            ElseIf state.YearCount <= 1986 Or (state.YearCount = 1987 And state.drawCount < 79) Then
                                If smallLarge < 123 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            ElseIf state.YearCount <= 1989 Or (state.YearCount = 1990 And state.drawCount < 8) Then
                                If smallLarge < 129 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            ElseIf state.YearCount <= 1995 Or (state.YearCount = 1996 And state.drawCount < 46) Then
                                If smallLarge < 138 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            ElseIf state.YearCount <= 2001 Or (state.YearCount = 2002 And state.drawCount < 53) Then
                                If smallLarge < 144 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            Else
                                If smallLarge < 151 Then
                                    state.winFirstArray(0, 0) += 1
                                    state.winFirstArray(tempInt, 0) += 1
                                Else
                                    state.winFirstArray(0, 1) += 1
                                    state.winFirstArray(tempInt, 1) += 1
                                End If
                            End If

                            ' ACount is the current run of draws in column 0, and BCount is the
                            ' run in column 1. After three column-0 draws ACount is 3; a column-1
                            ' draw then sets ACount to 0 and BCount to 1, while maxA keeps 3.
                            If state.winFirstArray(0, 0) + state.winFirstArray(0, 2) <> X Then
                                state.ACount += 1
                            Else
                                state.ACount = 0
                            End If
                            If state.ACount > state.maxA Then
                                state.maxA = state.ACount
                            End If
                            If state.winFirstArray(0, 1) <> Y Then
                                state.BCount += 1
                            Else
                                state.BCount = 0
                            End If
                            If state.BCount > state.maxB Then
                                state.maxB = state.BCount
                            End If

                            state.compareCount += 1

                            ' The state object itself is passed, so the worker waits until
                            ' stopProcess is cleared and does not change it while it is read.
                            ' oldDate is then set 20 ms ahead and tested with another 20 ms, so
                            ' later reports are at least about 40 ms apart.
                            If Now > oldDate.AddMilliseconds(speed) Then
                                stopProcess = True
                                worker.ReportProgress(0, state)
                                While (stopProcess = True)
                                    System.Threading.Thread.Sleep(1)
                                End While
                                oldDate = Now.AddMilliseconds(speed)
                            End If

                            ' These are the last draws of each era in the branches above. After
                            ' 1983 draw 64 is counted in row 1, tempInt becomes 2, so draw 65
                            ' lands in row 2; the five steps keep tempInt within rows 1 to 6.
                            If (state.YearCount = 1983 And state.drawCount = 64) Or _
                            (state.YearCount = 1987 And state.drawCount = 78) Or _
                            (state.YearCount = 1990 And state.drawCount = 7) Or (state.YearCount = 1996 And state.drawCount = 45) _
                                Or (state.YearCount = 2002 And state.drawCount = 52) Then
                                tempInt += 1
                            End If

                            state.drawCount += 1
                            locker.WaitOne()

                        End If
                    End While
                End If
            End If
            state.YearCount += 1
        End While

        ' drawCount is one past the last processed draw, for example 31 after 30 draws, so this
        ' makes it 30.
        state.drawCount -= 1

        ' If the final year had no draws, drawCount is 0, so years are walked back until loadpass
        ' returns a non-zero count. Otherwise YearCount only undoes the last increment, which also
        ' runs after a cancel.
        If state.drawCount = 0 Then
            While state.drawCount = 0
                state.YearCount -= 1
                Frm1.loadpass(state.YearCount, ResultPassArray, state.drawCount, "SORT")
            End While
        Else
            state.YearCount -= 1
        End If

        stopProcess = True
        worker.ReportProgress(0, state)
        While (stopProcess = True)
            System.Threading.Thread.Sleep(1)
        End While

    End Sub

    ''' <summary>
    ''' Shared with the progress handler: row 0 of winFirstArray holds overall totals, rows 1 to 6
    ''' hold per-era totals, and columns 0 to 2 hold the classes.
    ''' </summary>
    Public Class CurrentState
        Public winFirstArray(7, 3) As Short
        Public compareCount As Long
        Public maxA As Short
        Public maxB As Short
        Public ACount As Short
        Public BCount As Short

        Public YearCount As Short
        Public drawCount As Short
    End Class

End Class
