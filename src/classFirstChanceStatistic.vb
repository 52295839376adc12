''' <summary>
''' Walks the stored draws year by year from 1976 through RECENTYEAR on a BackgroundWorker thread,
''' counting how many pass or fail the statistics form's filter and tracking the longest runs of
''' each. For each year, the mark-six form fills ResultPassArray, and the six numbers of each draw
''' go to checkfilterAll. About every 40 ms, and once at the end, it reports a CurrentState and
''' spins until the UI side clears stopProcess. Between draws, locker lets the caller pause the
''' loop. Instance1 and Instance2 must both be called before firstChanceStatistic.
''' </summary>
Public Class classFirstChanceStatistic

    Private Const RECENTYEAR As Short = 2026
    Private Const FULL As Short = 49

    Private Frm1 As frmMark6
    Private Frm2 As frmYesNoStatistic

    Public [type] As String
    Public maxCount As Long
    Public ResultPassArray(157, 8) As Short
    ''' <summary>
    ''' Starts signaled, so WaitOne passes until the caller resets it.
    ''' </summary>
    Public locker As New System.Threading.ManualResetEvent(True)
    Public stopProcess As Boolean = False
    Public lastDrawCount As Short

    ''' <summary>
    ''' In winFirstArray, row 0 holds overall totals and rows 1 to 7 hold per-segment tallies chosen
    ''' by Item. Column 0 counts passes and column 1 counts fails, and column 2 is added into the
    ''' pass total but never incremented here.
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

    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub Instance2(ByVal frm As frmYesNoStatistic)
        Frm2 = frm
    End Sub
    Public Sub firstChanceStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Dim pause As Short
        Dim drawcounter As Short, totalno As Short, YDraw As Short
        Dim startProcess As Date
        Dim Item As Byte
        Dim cs As New CurrentState()

        pause = 20
        startProcess = Now
        Item = 1
        cs.YearCount = 1976

        Do While cs.YearCount <= RECENTYEAR
            If worker.CancellationPending Then
                e.Cancel = True
                Exit Do
            End If

            Frm1.loadpass(cs.YearCount, ResultPassArray, YDraw, "SORT")
            cs.drawCount = 1
            If YDraw > 0 Then
                Do While cs.drawCount <= YDraw
                    If worker.CancellationPending Then
                        e.Cancel = True
                        Exit Do
                    End If
                    ' These totals are captured before the filter call so that the checks below
                    ' can tell which branch incremented.
                    drawcounter = cs.winFirstArray(0, 0) + cs.winFirstArray(0, 2)
                    totalno = cs.winFirstArray(0, 1)
                    If Frm2.checkfilterAll(ResultPassArray(cs.drawCount, 1), ResultPassArray(cs.drawCount, 2), ResultPassArray(cs.drawCount, 3), ResultPassArray(cs.drawCount, 4), ResultPassArray(cs.drawCount, 5), ResultPassArray(cs.drawCount, 6), cs.YearCount, cs.drawCount) = True Then
                        cs.winFirstArray(0, 0) = cs.winFirstArray(0, 0) + 1
                        cs.winFirstArray(Item, 0) = cs.winFirstArray(Item, 0) + 1
                    Else
                        cs.winFirstArray(0, 1) = cs.winFirstArray(0, 1) + 1
                        cs.winFirstArray(Item, 1) = cs.winFirstArray(Item, 1) + 1
                    End If
                    ' ACount is the current run of consecutive passes: pass, pass, fail gives 1,
                    ' 2, 0, so maxA becomes 2.
                    If cs.winFirstArray(0, 0) + cs.winFirstArray(0, 2) <> drawcounter Then
                        cs.ACount = cs.ACount + 1
                    Else
                        cs.ACount = 0
                    End If
                    If cs.ACount > cs.maxA Then cs.maxA = cs.ACount
                    If cs.winFirstArray(0, 1) <> totalno Then
                        cs.BCount = cs.BCount + 1
                    Else
                        cs.BCount = 0
                    End If
                    If cs.BCount > cs.maxB Then cs.maxB = cs.BCount

                    cs.compareCount += 1

                    ' The same cs instance is sent every time. Because startProcess is reset to
                    ' Now plus pause, and this test adds pause again, reports come roughly 40 ms
                    ' apart.
                    If Now > startProcess.AddMilliseconds(pause) Then
                        stopProcess = True
                        worker.ReportProgress(0, cs)

                        'pause process
                        Do
                            System.Threading.Thread.Sleep(1)
                        Loop While stopProcess = True

                        startProcess = Now.AddMilliseconds(pause)
                    End If
                    ' At these fixed year and draw pairs, Item moves tallies to the next row.
                    ' There are five pairs, so Item ends at 6 or below.
                    If cs.YearCount = 1983 And cs.drawCount = 64 Or cs.YearCount = 1987 And cs.drawCount = 78 Or cs.YearCount = 1990 And cs.drawCount = 7 Or cs.YearCount = 1996 And cs.drawCount = 45 Or cs.YearCount = 2002 And cs.drawCount = 52 Then
                        Item += 1
                    End If
                    cs.drawCount += 1

                    'pause process
                    locker.WaitOne()

                Loop
            End If
            cs.YearCount += 1

        Loop
        ' On exit, drawCount is one past the last processed draw, and YearCount is one past the
        ' last year. If the final year had no draws, earlier years are reloaded until one has
        ' draws, and drawCount is left at that year's count.
        cs.drawCount = cs.drawCount - 1
        If cs.drawCount = 0 Then
            Do While cs.drawCount = 0
                cs.YearCount -= 1
                Frm1.loadpass(cs.YearCount, ResultPassArray, cs.drawCount, "SORT")
            Loop
        Else
            cs.YearCount -= 1
        End If

        ' The final report uses the same handshake, so the method returns only after the UI clears
        ' stopProcess.
        stopProcess = True
        worker.ReportProgress(0, cs)

        'pause process
        Do
            System.Threading.Thread.Sleep(1)
        Loop While stopProcess = True

    End Sub

End Class
