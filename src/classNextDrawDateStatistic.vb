''' <summary>
''' Walks every stored draw from 1976 to RECENTYEAR on a BackgroundWorker thread and checks whether
''' numbers taken from the draw's date string appear among the draw's numbers. The type field
''' chooses whether the month, the day or both are checked. For each year, Frm1.loadPassDate and
''' Frm1.loadpass fill parallel arrays. Each draw is then counted in column 0, 1 or 2 of
''' winFirstArray in a shared CurrentState, which also tracks current and longest runs. Progress
''' uses the same stopProcess handshake and locker pause point as the worker loop, and type and
''' Instance1 must be set before the run starts.
''' </summary>
Public Class classNextDrawDateStatistic

    Const RECENTYEAR As Short = 2026
    Const FULL As Short = 49

    Dim Frm1 As frmMark6
    Dim Frm2 As frmYesNoStatistic

    ''' <summary>
    ''' Read as MONTH, DAY or BOTH; any other value leaves both result flags False, so every draw is
    ''' counted in column 1.
    ''' </summary>
    Public type As String
    Public maxCount As Long
    Public ResultPassArray(157, 8) As Short
    Public ResultPassDateArray(157) As String
    Public locker As New Threading.ManualResetEvent(True)
    Public stopProcess As Boolean = False

    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub Instance2(ByVal frm As frmYesNoStatistic)
        Frm2 = frm
    End Sub

    Public Sub nextDrawDateStatistic(ByVal worker As System.ComponentModel.BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Dim state As New CurrentState

        Dim speed As Short = 20
        Dim oldDate As Date = Now
        Dim X As Short
        Dim Y As Short
        Dim loop1 As Short

        ' Declared outside the draw loop and cleared after each draw; without that reset, one
        ' match would carry into every later draw.
        Dim monthFound As Boolean = False
        Dim dayFound As Boolean = False
        Dim monthFound2 As Boolean = False
        Dim dayFound2 As Boolean = False

        Dim yesNoStatistic As Boolean = False
        Dim yesNoStatistic2 As Boolean = False

        Dim loop2 As Short
        Dim resultCount As Short
        Dim tempInt As Byte = 1

        state.YearCount = 1976
        While state.YearCount <= RECENTYEAR
            If worker.CancellationPending Then
                e.Cancel = True
                Exit While
            Else
                ' Stores date strings by draw number, so ResultPassDateArray(n) pairs with row n
                ' of ResultPassArray.
                Frm1.loadPassDate(state.YearCount, ResultPassDateArray)
                Frm1.loadpass(state.YearCount, ResultPassArray, resultCount, "SORT")

                state.drawCount = 1
                If resultCount > 0 Then
                    While state.drawCount <= resultCount

                        If worker.CancellationPending Then
                            e.Cancel = True
                            Exit While
                        Else

                            ' Totals taken before this draw; column 2 is added to column 0, so a
                            ' draw counted in either one extends ACount.
                            X = state.winFirstArray(0, 0) + state.winFirstArray(0, 2)
                            Y = state.winFirstArray(0, 1)

                            loop2 = 1
                            While loop2 <= 7
                                ' Shows the year, draw number and loop2 whenever this draw's date
                                ' string is empty; being inside the column loop, it repeats for
                                ' each pass.
                                If ResultPassDateArray(state.drawCount) = "" Then
                                    MsgBox(state.YearCount & ", " & state.drawCount & " , " & loop2)
                                End If
                                ' Columns 1 to 6 are compared numerically with the first two
                                ' characters of the date and with characters four and five; column
                                ' 7 sets the separate *2 flags. For example, with 03 and 14 there,
                                ' a 3 in columns 1 to 6 sets monthFound and a 14 in column 7 sets
                                ' dayFound2.
                                If loop2 <= 6 And ResultPassArray(state.drawCount, loop2) = CShort(Mid(ResultPassDateArray(state.drawCount), 1, 2)) Then
                                    monthFound = True
                                End If
                                If loop2 <= 6 And ResultPassArray(state.drawCount, loop2) = CShort(Mid(ResultPassDateArray(state.drawCount), 4, 2)) Then
                                    dayFound = True
                                End If
                                If loop2 = 7 And ResultPassArray(state.drawCount, loop2) = CShort(Mid(ResultPassDateArray(state.drawCount), 1, 2)) Then
                                    monthFound2 = True
                                End If
                                If loop2 = 7 And ResultPassArray(state.drawCount, loop2) = CShort(Mid(ResultPassDateArray(state.drawCount), 4, 2)) Then
                                    dayFound2 = True
                                End If

                                loop2 += 1
                            End While

                            If type = "MONTH" Then
                                If monthFound = True Then
                                    yesNoStatistic = True
                                End If
                                If monthFound2 = True Then
                                    yesNoStatistic2 = True
                                End If
                            ElseIf type = "DAY" Then
                                If dayFound = True Then
                                    yesNoStatistic = True
                                End If
                                If dayFound2 = True Then
                                    yesNoStatistic2 = True
                                End If
                            ElseIf type = "BOTH" Then
                                ' yesNoStatistic needs month and day both within columns 1 to 6;
                                ' yesNoStatistic2 needs one of them there and the other in column
                                ' 7.
                                If monthFound = True And dayFound = True Then
                                    yesNoStatistic = True
                                End If
                                If (monthFound = True And dayFound2 = True) Or (monthFound2 = True And dayFound = True) Then
                                    yesNoStatistic2 = True
                                End If
                            End If

                            ' Column 2 takes priority, so a draw with both flags set is counted
                            ' only once, in column 2; the last ElseIf covers every remaining case.
                            If yesNoStatistic2 = True Then
                                state.winFirstArray(0, 2) += 1
                                state.winFirstArray(tempInt, 2) += 1
                            ElseIf yesNoStatistic = True Then
                                state.winFirstArray(0, 0) += 1
                                state.winFirstArray(tempInt, 0) += 1
                            ElseIf yesNoStatistic = False Then
                                state.winFirstArray(0, 1) += 1
                                state.winFirstArray(tempInt, 1) += 1
                            End If

                            ' ACount is the run of consecutive draws in column 0 or 2, BCount the
                            ' run in column 1, and maxA and maxB keep the longest runs.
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

                            ' The live state object is passed, so the worker spins until
                            ' stopProcess is cleared; the next report then needs about 40 ms,
                            ' since oldDate is moved 20 ms ahead and tested with another 20 ms.
                            If Now > oldDate.AddMilliseconds(speed) Then
                                stopProcess = True
                                worker.ReportProgress(0, state)
                                While (stopProcess = True)
                                    System.Threading.Thread.Sleep(1)
                                End While
                                oldDate = Now.AddMilliseconds(speed)
                            End If

                            ' Last draw of each era: tempInt moves to the next winFirstArray row,
                            ' so 1983 draw 65 onward is counted in row 2.
                            If (state.YearCount = 1983 And state.drawCount = 64) Or _
                            (state.YearCount = 1987 And state.drawCount = 78) Or _
                            (state.YearCount = 1990 And state.drawCount = 7) Or (state.YearCount = 1996 And state.drawCount = 45) _
                                Or (state.YearCount = 2002 And state.drawCount = 52) Then
                                tempInt += 1
                            End If

                            state.drawCount += 1
                            monthFound = False
                            dayFound = False
                            yesNoStatistic = False
                            monthFound2 = False
                            dayFound2 = False
                            yesNoStatistic2 = False
                            locker.WaitOne()
                        End If

                    End While
                End If
            End If
            state.YearCount += 1
        End While

        ' Turns one-past-last into the last processed draw. A final year with no draws gives 0,
        ' and the loop below walks back to the latest year that loadpass reports draws for.
        state.drawCount -= 1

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
