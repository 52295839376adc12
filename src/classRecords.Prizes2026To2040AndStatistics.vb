' Walks every stored draw from 1976 to 2026 on a BackgroundWorker and, for a chosen rule, marks
' each draw as a hit (A) or a miss (B), keeping totals per number-range segment and the longest
' unbroken run of each. Both statistic classes load one year at a time by calling loadpass on the
' stored frmMark6 into ResultPassArray, then loop over that year's draws while carrying history
' across years. About every 20 ms the worker passes its CurrentState to ReportProgress and spins
' until another thread clears stopProcess; after every draw it also waits on locker, so resetting
' that event pauses the run. Instance1 must be called before a run, since loadpass is called
' through the stored form. The per-year prize loaders for 2026 to 2040 take an array by reference
' and leave it unchanged.
Partial Public Class classRecords

    Public Sub loadPassPrize2026(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2027(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2028(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2029(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2030(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2031(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2032(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2033(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2034(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2035(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2036(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2037(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2038(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2039(ByRef inputArray As Array)
    End Sub
    Public Sub loadPassPrize2040(ByRef inputArray As Array)
    End Sub
End Class

''' <summary>
''' Counts a draw as a hit when its value under the rule named by type equals one of the same values
''' from the most recent lastDrawCount draws, carried across year boundaries.
''' </summary>
Public Class classRepeatStatistic
    ''' <summary>
    ''' Progress state handed to ReportProgress; the worker waits on stopProcess after each report,
    ''' so the receiver reads it while no field is changing.
    ''' </summary>
    Class CurrentState
        ''' <summary>
        ''' Row 0 holds run totals and rows 1 onward hold totals per number-range segment selected
        ''' by fileCol; column 0 counts A hits, column 1 counts B misses, and column 2 (row 0 only)
        ''' counts special-number hits, which rows 1 onward add to column 0.
        ''' </summary>
        Public winFirstArray(7, 3) As Int16
        ''' <summary>
        ''' Number of draws compared so far; the first draw of 1976 only seeds the history and is
        ''' not counted.
        ''' </summary>
        Public compareCount As Int64
        Public maxA As Int16
        Public maxB As Int16
        ''' <summary>
        ''' Current run lengths: ACount grows while each draw is a hit of any kind and drops to 0 on
        ''' a miss, and BCount does the opposite; maxA and maxB keep the largest values reached.
        ''' </summary>
        Public ACount As Int16
        Public BCount As Int16
        Public YearCount As Int16
        Public drawCount As Int16
    End Class
    Const RECENTYEAR As Int16 = 2026
    Const FULL As Int16 = 49
    Dim Frm1 As frmMark6
    Dim Frm2 As frmYesNoStatistic
    Public type As String
    Public maxCount As Int64
    ''' <summary>
    ''' Refilled by each loadpass call: row n is draw n of the loaded year, columns 1 to 6 are the
    ''' main numbers and column 7 the number the special-number rule handles apart from them.
    ''' </summary>
    Public ResultPassArray(157, 8) As Int16
    ''' <summary>
    ''' Handshake flag: the worker sets it before ReportProgress and spins in 1 ms sleeps until
    ''' another thread sets it back to False, so a receiver that never clears it stalls the run.
    ''' </summary>
    Public stopProcess As Boolean = False
    ''' <summary>
    ''' Created signaled, so WaitOne returns at once; calling Reset from another thread holds the
    ''' worker after its current draw until Set is called.
    ''' </summary>
    Public locker As New System.Threading.ManualResetEvent(True)
    ''' <summary>
    ''' Window size for the history check; with 20 the compared slots are 137 to 156. Values above
    ''' 156 push the start index below 0, and 0 leaves every draw a miss.
    ''' </summary>
    Public lastDrawCount As Int16
    Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    Sub Instance2(ByVal frm As frmYesNoStatistic)
        Frm2 = frm
    End Sub

    ''' <summary>
    ''' The history in compareArray and the counters in myCurrent carry across years, so the same
    ''' window reaches back into the previous year. On cancel it still sends a final report and
    ''' waits on stopProcess.
    ''' </summary>
    Sub repeatStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, _
                           ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim interval As Int16 = 20
        Dim preAHead As Int16
        Dim preBHead As Int16
        Dim myCurrent As New CurrentState()
        Dim progressStartTime As DateTime = Now
        Dim fileCol As Byte = 1
        Dim winFlag As Byte 'winflag=0:A win; winflag=1:B win
        Dim last20Count As Int16 = 0
        Dim drawTotal As Int16
        ' Shift register of past values: slot 156 is the newest, 155 the one before it, and so on.
        ' Slots not yet filled hold 0, so a current value of 0 can match them early in the run.
        Dim compareArray(157) As Int16
        myCurrent.YearCount = 1976
        While myCurrent.YearCount <= 2026
            If worker.CancellationPending Then
                e.Cancel = True
                Exit While
            End If
            Frm1.loadpass(myCurrent.YearCount, ResultPassArray, drawTotal, "SORT")
            ' The first draw of 1976 has nothing to compare against, so its value only seeds slot
            ' 156 and the loop starts at draw 2; later years start at draw 1.
            If myCurrent.YearCount = 1976 Then
                Select Case type
                    Case "頭尾號碼相距"
                        compareArray(156) = ResultPassArray(1, 6) - ResultPassArray(1, 1)
                    Case "頭尾段總和相距"
                        compareArray(156) = ResultPassArray(1, 4) + ResultPassArray(1, 5) + ResultPassArray(1, 6) - ResultPassArray(1, 1) - ResultPassArray(1, 2) - ResultPassArray(1, 3)
                    Case "總和"
                        compareArray(156) = ResultPassArray(1, 1) + ResultPassArray(1, 2) + ResultPassArray(1, 3) + ResultPassArray(1, 4) + ResultPassArray(1, 5) + ResultPassArray(1, 6)
                    Case "三段相距總和"
                        compareArray(156) = (ResultPassArray(1, 2) - ResultPassArray(1, 1)) + (ResultPassArray(1, 4) - ResultPassArray(1, 3)) + (ResultPassArray(1, 6) - ResultPassArray(1, 5))
                    Case "總和尾數"
                        compareArray(156) = (ResultPassArray(1, 1) + ResultPassArray(1, 2) + ResultPassArray(1, 3) + ResultPassArray(1, 4) + ResultPassArray(1, 5) + ResultPassArray(1, 6)) Mod 10
                    Case "特別號碼"
                        compareArray(156) = ResultPassArray(1, 7)
                End Select
                myCurrent.drawCount = 2
            Else
                myCurrent.drawCount = 1
            End If
            ' loadpass writes the year's draw count into drawTotal; a year with no draws skips
            ' straight to the next year.
            If drawTotal > 0 Then
                While myCurrent.drawCount <= drawTotal
                    If worker.CancellationPending Then
                        e.Cancel = True
                        Exit While
                    End If
                    ' Snapshots of the totals before this draw; the run counters below compare
                    ' against them to tell whether this draw was a hit (A or special) or a miss.
                    preAHead = myCurrent.winFirstArray(0, 0) + myCurrent.winFirstArray(0, 2)
                    preBHead = myCurrent.winFirstArray(0, 1)
                    ' Defaults to miss; any match in the window below overrides it.
                    winFlag = 1
                    Select Case type
                        Case "頭尾號碼相距"
                            ' Every case follows the same three steps: scan the window for a
                            ' match, shift slots 2 to 156 down by one (dropping slot 1), then
                            ' store this draw's value in slot 156. The scan must come first or the
                            ' draw would match itself.
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                If ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 1) = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 1)
                        Case "頭尾段總和相距"
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                If ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 1) - ResultPassArray(myCurrent.drawCount, 2) - ResultPassArray(myCurrent.drawCount, 3) = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 1) - ResultPassArray(myCurrent.drawCount, 2) - ResultPassArray(myCurrent.drawCount, 3)
                        Case "總和"
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                If ResultPassArray(myCurrent.drawCount, 1) + ResultPassArray(myCurrent.drawCount, 2) + ResultPassArray(myCurrent.drawCount, 3) + ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6) = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = ResultPassArray(myCurrent.drawCount, 1) + ResultPassArray(myCurrent.drawCount, 2) + ResultPassArray(myCurrent.drawCount, 3) + ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6)
                        Case "三段相距總和"
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                If (ResultPassArray(myCurrent.drawCount, 2) - ResultPassArray(myCurrent.drawCount, 1)) + (ResultPassArray(myCurrent.drawCount, 4) - ResultPassArray(myCurrent.drawCount, 3)) + (ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 5)) = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = (ResultPassArray(myCurrent.drawCount, 2) - ResultPassArray(myCurrent.drawCount, 1)) + (ResultPassArray(myCurrent.drawCount, 4) - ResultPassArray(myCurrent.drawCount, 3)) + (ResultPassArray(myCurrent.drawCount, 6) - ResultPassArray(myCurrent.drawCount, 5))
                        Case "總和尾數"
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                If (ResultPassArray(myCurrent.drawCount, 1) + ResultPassArray(myCurrent.drawCount, 2) + ResultPassArray(myCurrent.drawCount, 3) + ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6)) Mod 10 = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = (ResultPassArray(myCurrent.drawCount, 1) + ResultPassArray(myCurrent.drawCount, 2) + ResultPassArray(myCurrent.drawCount, 3) + ResultPassArray(myCurrent.drawCount, 4) + ResultPassArray(myCurrent.drawCount, 5) + ResultPassArray(myCurrent.drawCount, 6)) Mod 10
                        Case "特別號碼"
                            last20Count = 156 - lastDrawCount + 1
                            While last20Count <= 156
                                ' Here the window holds past special numbers: a main number equal
                                ' to one sets 0, and this draw's special number equal to one sets
                                ' 2. The flag ends as the result from the latest matching slot,
                                ' and at the same slot the special-number check wins.
                                If ResultPassArray(myCurrent.drawCount, 1) = compareArray(last20Count) Or _
                                        ResultPassArray(myCurrent.drawCount, 2) = compareArray(last20Count) Or _
                                        ResultPassArray(myCurrent.drawCount, 3) = compareArray(last20Count) Or _
                                        ResultPassArray(myCurrent.drawCount, 4) = compareArray(last20Count) Or _
                                        ResultPassArray(myCurrent.drawCount, 5) = compareArray(last20Count) Or _
                                        ResultPassArray(myCurrent.drawCount, 6) = compareArray(last20Count) Then
                                    winFlag = 0
                                End If
                                If ResultPassArray(myCurrent.drawCount, 7) = compareArray(last20Count) Then
                                    winFlag = 2
                                End If
                                last20Count = last20Count + 1
                            End While
                            last20Count = 2
                            Do Until last20Count > 156
                                compareArray(last20Count - 1) = compareArray(last20Count)
                                last20Count = last20Count + 1
                            Loop
                            compareArray(156) = ResultPassArray(myCurrent.drawCount, 7)
                    End Select
                    ' Flag 2 adds to total column 2 but to segment column 0, so segment rows count
                    ' every hit in column 0 while row 0 keeps special-number hits apart.
                    Select Case winFlag
                        Case 0 'A win
                            myCurrent.winFirstArray(0, 0) += 1
                            myCurrent.winFirstArray(fileCol, 0) += 1
                        Case 1 'B win
                            myCurrent.winFirstArray(0, 1) += 1
                            myCurrent.winFirstArray(fileCol, 1) += 1
                        Case 2
                            myCurrent.winFirstArray(0, 2) += 1
                            myCurrent.winFirstArray(fileCol, 0) += 1
                    End Select
                    ' The A total changes only on a hit, so a draw that hits after three earlier
                    ' hits makes ACount 4, and a miss resets it to 0.
                    If (myCurrent.winFirstArray(0, 0) + myCurrent.winFirstArray(0, 2)) <> preAHead Then
                        myCurrent.ACount += 1
                    Else
                        myCurrent.ACount = 0
                    End If
                    If myCurrent.ACount > myCurrent.maxA Then
                        myCurrent.maxA = myCurrent.ACount
                    End If
                    If myCurrent.winFirstArray(0, 1) <> preBHead Then
                        myCurrent.BCount += 1
                    Else
                        myCurrent.BCount = 0
                    End If
                    If myCurrent.BCount > myCurrent.maxB Then
                        myCurrent.maxB = myCurrent.BCount
                    End If
                    myCurrent.compareCount += 1
                    ' Reports once more than 20 ms have passed since progressStartTime; the worker
                    ' then blocks until another thread clears stopProcess.
                    If DateTime.Compare(Now, progressStartTime.AddMilliseconds(interval)) > 0 Then
                        stopProcess = True
                        worker.ReportProgress(0, myCurrent)
                        While stopProcess = True
                            System.Threading.Thread.Sleep(1)
                        End While
                        ' Setting the start 20 ms ahead of the time the pause ends means the next
                        ' report waits at least 40 ms after the pause.
                        progressStartTime = Now.AddMilliseconds(interval)
                    End If
                    ' These are the last draws before each change of number range (the same
                    ' boundaries classSeparateMostStatistic uses for 36, 40, 42, 45, 47 and 49),
                    ' so fileCol selects segment rows 1 to 6 in turn.
                    If (myCurrent.YearCount = 1983 And myCurrent.drawCount = 64) Or (myCurrent.YearCount = 1987 And myCurrent.drawCount = 78) Or (myCurrent.YearCount = 1990 And myCurrent.drawCount = 7) Or (myCurrent.YearCount = 1996 And myCurrent.drawCount = 45) Or (myCurrent.YearCount = 2002 And myCurrent.drawCount = 52) Then
                        fileCol += 1
                    End If
                    myCurrent.drawCount += 1
                    ' Blocks here while locker is reset. Because of this, one draw has already
                    ' been fully counted before a pause takes hold.
                    locker.WaitOne()
                End While
            End If
            myCurrent.YearCount += 1
        End While
        ' After the loops YearCount is one past the last year and drawCount is one past its last
        ' draw, so these steps leave the final year and draw number in the report.
        myCurrent.drawCount -= 1
        ' A count of 0 means the last year loaded had no draws, so earlier years are reloaded
        ' until loadpass reports a non-zero count, which becomes the last draw number.
        If myCurrent.drawCount = 0 Then
            While myCurrent.drawCount = 0
                myCurrent.YearCount -= 1
                Frm1.loadpass(myCurrent.YearCount, ResultPassArray, myCurrent.drawCount, "SORT")
            End While
        Else
            myCurrent.YearCount -= 1
        End If
        ' The final report uses the same handshake, so the method returns only after the receiver
        ' clears stopProcess.
        stopProcess = True
        worker.ReportProgress(0, myCurrent)
        While stopProcess = True
            System.Threading.Thread.Sleep(1)
        End While
    End Sub
End Class

''' <summary>
''' Counts a draw as a hit when any of its seven numbers is one that had gone the longest without
''' appearing among the numbers in play at that draw.
''' </summary>
Public Class classSeparateMostStatistic
    ''' <summary>
    ''' Same layout as in classRepeatStatistic; this rule produces no special-number hits, so column
    ''' 2 of winFirstArray stays 0.
    ''' </summary>
    Class CurrentState
        Public winFirstArray(7, 3) As Int16
        Public compareCount As Int64
        Public maxA As Int16
        Public maxB As Int16
        Public ACount As Int16
        Public BCount As Int16
        Public YearCount As Int16
        Public drawCount As Int16
        Public count As Int16
    End Class
    Const RECENTYEAR As Int16 = 2026
    Const FULL As Int16 = 49
    Dim Frm1 As frmMark6
    Dim Frm2 As frmYesNoStatistic
    Public maxCount As Int64
    Public ResultPassArray(157, 8) As Int16
    Public locker As New System.Threading.ManualResetEvent(True)
    Public stopProcess As Boolean = False
    Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    Sub Instance2(ByVal frm As frmYesNoStatistic)
        Frm2 = frm
    End Sub

    ''' <summary>
    ''' compareArray(n) holds how many draws have passed since number n last appeared. For each draw
    ''' it takes the largest such gap in range, checks the draw against it, then ages all numbers
    ''' and resets the drawn ones.
    ''' </summary>
    Sub separateMostStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, _
                           ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim interval As Int16 = 20
        Dim preAHead As Int16
        Dim preBHead As Int16
        Dim myCurrent As New CurrentState()
        Dim progressStartTime As DateTime = Now
        Dim fileCol As Byte = 1
        Dim seq3 As Int16
        Dim max_missing As Int16
        Dim part_max_range As Byte
        Dim winFlag As Byte 'winflag=0:A win; winflag=1:B win
        Dim last20Count As Int16 = 0
        ' Indexed by ball number 1 to 49 with slot 0 unused; the values are gaps measured in
        ' draws.
        Dim compareArray(50) As Int16
        myCurrent.YearCount = 1976
        While myCurrent.YearCount <= 2026
            If worker.CancellationPending Then
                e.Cancel = True
                Exit While
            End If
            ' Here last20Count receives the year's draw count from loadpass and the loop below
            ' runs up to it.
            Frm1.loadpass(myCurrent.YearCount, ResultPassArray, last20Count, "SORT")
            If myCurrent.YearCount = 1976 Then
                ' Seeds every number with a gap of 1, then the seven numbers of the first draw of
                ' 1976 reset to 0, and the loop starts at draw 2.
                For seq3 = 1 To FULL
                    compareArray(seq3) += 1
                Next
                For seq3 = 1 To 7
                    compareArray(ResultPassArray(1, seq3)) = 0
                Next
                myCurrent.drawCount = 2
            Else
                myCurrent.drawCount = 1
            End If
            If last20Count > 0 Then
                While myCurrent.drawCount <= last20Count
                    If worker.CancellationPending Then
                        e.Cancel = True
                        Exit While
                    End If
                    ' Chooses how many numbers are in play for this draw. The boundaries match the
                    ' fileCol changes, so 1983 draw 64 still uses 36 and draw 65 uses 40.
                    If myCurrent.YearCount <= 1982 Or _
                           (myCurrent.YearCount = 1983 And myCurrent.drawCount < 65) Then
                        part_max_range = 36
                    ElseIf myCurrent.YearCount <= 1986 Or _
                    (myCurrent.YearCount = 1987 And myCurrent.drawCount < 79) Then
                        part_max_range = 40
                    ElseIf myCurrent.YearCount <= 1989 Or _
                    (myCurrent.YearCount = 1990 And myCurrent.drawCount < 8) Then
                        part_max_range = 42
                    ElseIf myCurrent.YearCount <= 1995 Or _
                  (myCurrent.YearCount = 1996 And myCurrent.drawCount < 46) Then
                        part_max_range = 45
                    ElseIf myCurrent.YearCount <= 2001 Or _
                  (myCurrent.YearCount = 2002 And myCurrent.drawCount < 53) Then
                        part_max_range = 47
                    Else 'range 49
                        part_max_range = 49
                    End If
                    ' Numbers above part_max_range are left out of the maximum. When the range
                    ' widens they join with the gap of 1 from the seed, because they were never
                    ' aged.
                    max_missing = 0
                    For seq3 = 1 To part_max_range
                        If compareArray(seq3) > max_missing Then
                            max_missing = compareArray(seq3)
                        End If
                    Next
                    winFlag = 1
                    ' Holds for every draw reached here, since 1976 starts at draw 2.
                    If (((myCurrent.YearCount = 1976) And (myCurrent.drawCount > 1)) Or (myCurrent.YearCount > 1976)) Then
                        For seq3 = 1 To 7
                            ' All seven columns, including column 7, are checked. Several numbers
                            ' can share the largest gap, and drawing any one of them counts as a
                            ' hit. Example: if the gaps in range peak at 12, a draw with any
                            ' number whose gap is 12 is a hit.
                            If compareArray(ResultPassArray(myCurrent.drawCount, seq3)) = max_missing Then
                                winFlag = 0
                            End If
                        Next
                    End If
                    preAHead = myCurrent.winFirstArray(0, 0) + myCurrent.winFirstArray(0, 2)
                    preBHead = myCurrent.winFirstArray(0, 1)
                    Select Case winFlag
                        Case 0 'A win
                            myCurrent.winFirstArray(0, 0) += 1
                            myCurrent.winFirstArray(fileCol, 0) += 1
                        Case 1 'B win
                            myCurrent.winFirstArray(0, 1) += 1
                            myCurrent.winFirstArray(fileCol, 1) += 1
                    End Select
                    ' With no flag 2 here, this reduces to whether column 0 went up, which gives
                    ' the same run rule as in classRepeatStatistic.
                    If (myCurrent.winFirstArray(0, 0) + myCurrent.winFirstArray(0, 2)) <> preAHead Then
                        myCurrent.ACount += 1
                    Else
                        myCurrent.ACount = 0
                    End If
                    If myCurrent.ACount > myCurrent.maxA Then
                        myCurrent.maxA = myCurrent.ACount
                    End If
                    If myCurrent.winFirstArray(0, 1) <> preBHead Then
                        myCurrent.BCount += 1
                    Else
                        myCurrent.BCount = 0
                    End If
                    If myCurrent.BCount > myCurrent.maxB Then
                        myCurrent.maxB = myCurrent.BCount
                    End If
                    ' Aging comes after the check so the gaps compared belong to draws before this
                    ' one; the drawn numbers then reset to 0. For example, a number at 12 that is
                    ' drawn ends this step at 0, and one not drawn moves to 13.
                    For seq3 = 1 To part_max_range
                        compareArray(seq3) += 1
                    Next
                    For seq3 = 1 To 7
                        compareArray(ResultPassArray(myCurrent.drawCount, seq3)) = 0
                    Next
                    myCurrent.compareCount += 1
                    If DateTime.Compare(Now, progressStartTime.AddMilliseconds(interval)) > 0 Then
                        stopProcess = True
                        worker.ReportProgress(0, myCurrent)
                        While stopProcess = True
                            System.Threading.Thread.Sleep(1)
                        End While
                        progressStartTime = Now.AddMilliseconds(interval)
                    End If
                    ' Advances the segment row on the last draw of each range, so the next draw,
                    ' which uses the wider range, is counted in the next row.
                    If (myCurrent.YearCount = 1983 And myCurrent.drawCount = 64) Or (myCurrent.YearCount = 1987 And myCurrent.drawCount = 78) Or (myCurrent.YearCount = 1990 And myCurrent.drawCount = 7) Or (myCurrent.YearCount = 1996 And myCurrent.drawCount = 45) Or (myCurrent.YearCount = 2002 And myCurrent.drawCount = 52) Then
                        fileCol += 1
                    End If
                    myCurrent.drawCount += 1
                    locker.WaitOne()
                End While
            End If
            myCurrent.YearCount += 1
        End While
        ' Restores the last year and draw number for the final report, reloading earlier years
        ' while the last year loaded reports no draws.
        myCurrent.drawCount -= 1
        If myCurrent.drawCount = 0 Then
            While myCurrent.drawCount = 0
                myCurrent.YearCount -= 1
                Frm1.loadpass(myCurrent.YearCount, ResultPassArray, myCurrent.drawCount, "SORT")
            End While
        Else
            myCurrent.YearCount -= 1
        End If
        stopProcess = True
        worker.ReportProgress(0, myCurrent)
        While stopProcess = True
            System.Threading.Thread.Sleep(1)
        End While
    End Sub
End Class
