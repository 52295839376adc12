' Scans every stored draw year by year on a BackgroundWorker, scores each draw against one
' criterion chosen by the type string, and tallies how often each score occurs. Each year's rows
' are loaded through Frm1.loadpass, and several criteria also ask Frm1 for ball colours or side
' numbers, so the form must be registered through Instance1 before the scan starts. Each draw's
' score is kept in a CurrentState object, which counts scores over all draws and per segment, and
' draws scoring minRequire or 7 are appended to resultText. About every 20 ms, and once at the
' end, the worker hands that same CurrentState to ReportProgress and spins until the form clears
' stopProcess. Between draws, locker lets another thread pause the scan.
Imports System.ComponentModel
Imports System.Threading
''' <summary>
''' Callers set type, minRequire and, for the two gap criteria, DistributionMean or SeparateMin and
''' SeparateMax before starting compareSuccessiveStatistic. max and resultText carry results out,
''' and nothing in the scan resets them, so a second scan on the same instance adds to the values
''' left by the first.
''' </summary>
Public Class classSuccessiveStatistic
    ''' <summary>
    ''' Inclusive upper bound of the year loop. The scan walks forward one year at a time from a
    ''' fixed first year, and years after this value are never loaded or scored.
    ''' </summary>
    Private Const RECENTYEAR As Short = 2026
    Private Const FULL As Short = 49
    ''' <summary>
    ''' Every year load and the colour and side-number criteria call through this reference, so
    ''' Instance1 must have stored it before the scan begins.
    ''' </summary>
    Private Frm1 As frmMark6
    Private Frm2 As frmRepeat
    ''' <summary>
    ''' Selects the criterion in the large Select Case and must equal one of its Case strings
    ''' exactly. With no match, numberSuccessive keeps its previous value (1 at the start of a
    ''' scan), and every draw is tallied and listed under that value.
    ''' </summary>
    Public type As String
    ''' <summary>
    ''' Score a draw must equal to be listed in resultText. A score of 7 is listed as well, whatever
    ''' this value is, so a setting of 7 lists the same draws as any setting that no draw reaches.
    ''' </summary>
    Public minRequire As Short
    Public maxCount As Long
    ''' <summary>
    ''' Working buffer for one year's draws, refilled for each year. The row is the draw number
    ''' within the year (rows 1 to drawTotal are read) and columns 1 to 7 hold that draw's numbers.
    ''' Column 7 is printed in parentheses, and most criteria consult it only when columns 1 to 6
    ''' already score 6.
    ''' </summary>
    Public ResultPassArray(157, 8) As Short
    ''' <summary>
    ''' Threshold for the first gap criterion. A number counts when its nar value, the number of
    ''' draws since it last appeared, is at least this value.
    ''' </summary>
    Public DistributionMean As Short
    ''' <summary>
    ''' Inclusive bounds for the second gap criterion. A number counts when its nar value lies
    ''' between SeparateMin and SeparateMax, so a minimum above the maximum makes every score 0.
    ''' </summary>
    Public SeparateMin As Short
    Public SeparateMax As Short
    ''' <summary>
    ''' Created in the signalled state, so the WaitOne at the end of each draw returns at once. If
    ''' another thread resets the event, the worker stops before its next draw and stays stopped
    ''' until the event is set again.
    ''' </summary>
    Public locker As New ManualResetEvent(True)
    ''' <summary>
    ''' Handshake flag. The worker sets it to True before each ReportProgress and spins until
    ''' another thread sets it back to False. While the worker spins it does not touch the shared
    ''' CurrentState, so the handler should clear the flag only after it has finished reading state.
    ''' </summary>
    Public stopProcess As Boolean = False

    ''' <summary>
    ''' Highest score seen. It is only ever raised, and the scan never resets it.
    ''' </summary>
    Public max As Short = 0
    ''' <summary>
    ''' Holds one line for each listed draw, in the format built after the criterion Select. The
    ''' scan only appends to it and never clears it.
    ''' </summary>
    Public resultText As String = ""

    ''' <summary>
    ''' Snapshot passed as UserState to ReportProgress. The worker passes the same instance every
    ''' time and keeps changing it after the handshake, so a handler that stores the reference will
    ''' see later values unless it copies them while the worker waits.
    ''' </summary>
    Public Class CurrentState
        ''' <summary>
        ''' Row 0 counts scores over all draws. Rows 1 onward count them per segment, and the
        ''' current segment is the local o. The column index is the score itself, from 0 to 7, which
        ''' fits inside the 0 to 8 bounds.
        ''' </summary>
        Public statisticArray(0 To 8, 0 To 8) As Long
        ''' <summary>
        ''' Score of the draw just evaluated. Most criteria give 0 to 6, plus one more when column 7
        ''' extends a full six. The consecutive-type criteria start from 1, so for them a 1 means
        ''' nothing was found.
        ''' </summary>
        Public numberSuccessive As Short
        ''' <summary>
        ''' Number of draws appended to resultText. It is a Short, so it is limited to 32767
        ''' listings.
        ''' </summary>
        Public totalSuccessive As Short
        ''' <summary>
        ''' Number of draws scored. This excludes draws skipped by cancellation and the first draw,
        ''' which only seeds the gap table, in the gap criteria.
        ''' </summary>
        Public compareCount As Long
        ''' <summary>
        ''' Year being scanned. After the loops finish it is stepped back so that the final report
        ''' names the last year that actually had a scored draw.
        ''' </summary>
        Public YearCount As Short
        ''' <summary>
        ''' Row within the year being scored. After the loops it is stepped back from one past the
        ''' end to the last scored draw.
        ''' </summary>
        Public drawCount As Short
    End Class

    ''' <summary>
    ''' Stores the form whose loadpass, checkBallColor and SideNumber the scan calls. This must run
    ''' before compareSuccessiveStatistic, which uses the stored reference from its first load.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub Instance2(ByVal frm As frmRepeat)
        Frm2 = frm
    End Sub

    ''' <summary>
    ''' DoWork body for a BackgroundWorker. For each year up to RECENTYEAR it loads the year's
    ''' draws, scores every draw with the criterion named by type, lists draws whose score equals
    ''' minRequire or 7, and counts every score in state.statisticArray both overall and per
    ''' segment. Cancellation is checked at the start of each year and of each draw and sets
    ''' e.Cancel. Progress goes out through ReportProgress together with the shared state, and the
    ''' method does not return until the final report's handshake has been cleared.
    ''' </summary>
    Public Sub compareSuccessiveStatistic(ByVal worker As BackgroundWorker, ByVal e As DoWorkEventArgs)
        ' Minimum spacing, in milliseconds, between progress reports. Because of the way
        ' lastReport is advanced, the actual spacing comes out at about twice this value.
        Const REPORT_INTERVAL As Short = 20
        Dim drawTotal As Short
        Dim ballColor As String
        Dim state As New CurrentState
        ' Time base for throttling ReportProgress. It starts at the moment the scan begins, so the
        ' first report can come after roughly one interval.
        Dim lastReport As Date
        lastReport = Now
        ' Shared index for column loops, window starts and bucket scans. A Byte is enough because
        ' no loop in this method runs past 49.
        Dim a As Byte
        ' Segment row in statisticArray. It starts at 1 and is incremented after each of five
        ' fixed year and draw pairs, so it reaches at most 6, inside the array's 0 to 8 rows.
        Dim o As Byte = 1
        ' ns is the length of the current same-colour run and bc2 holds the colour of the previous
        ' column. Only the colour-run criterion uses them.
        Dim ns As Short = 0
        Dim bc2 As String = ""
        ' Even and odd counters used only by the parity criterion. That criterion resets both for
        ' every draw.
        Dim nc As Short = 0
        Dim nc2 As Short = 0
        ' Bucket counts shared by the last-digit, tens, Mod 12 and colour criteria. The 13 slots
        ' cover the largest index used, which is 11 for Mod 12, and each of these criteria clears
        ' the buckets before using them.
        Dim na(12) As Short
        ' Holds, for each number, how many draws have passed since it last appeared, with 0 right
        ' after it is drawn. Only the two gap criteria maintain it. It lives outside the year
        ' loop, so the gaps carry across year boundaries.
        Dim nar(50) As Short
        ' Reset at the start of every scan. numberSuccessive starts at 1, which is the score that
        ' gets tallied if type matches no Case.
        state.totalSuccessive = 0
        state.numberSuccessive = 1
        ' The scan always starts from this first year. The gap criteria treat that year specially
        ' by seeding nar from its first draw.
        state.YearCount = 1976
        ' Outer loop with one pass per year, up to and including RECENTYEAR.
        Do While state.YearCount <= RECENTYEAR
            ' Checked once per year as well as once per draw. A cancel noticed in the draw loop
            ' only leaves that inner loop, so the scan actually ends here, after the year counter
            ' has advanced.
            If worker.CancellationPending Then
                e.Cancel = True
                Exit Do
            End If
            ' Refills ResultPassArray for this year, and the draw loop then reads rows 1 to
            ' drawTotal. Every run and progression check below compares each column only with
            ' later columns. They can therefore find a pattern only when columns 1 to 6 come back
            ' in ascending order.
            Frm1.loadpass(state.YearCount, ResultPassArray, drawTotal, "SORT")
            ' Chooses the first draw to score in this year. Only the two gap criteria, and only in
            ' the first year, start anywhere other than draw 1.
            Select Case type
                Case "相隔期數大過分隔位中過6個號碼嗎?", "這相隔期數內中過6個號碼嗎?"
                    ' In the first year, draw 1 seeds nar instead of being scored. Every number
                    ' gets 1, the seven numbers of draw 1 are set back to 0, and scoring starts at
                    ' draw 2. Example: if 5 is in draw 1, nar(5) is 0 when draw 2 is scored,
                    ' meaning it appeared in the draw just before, while a number absent from draw
                    ' 1 reads 1.
                    If state.YearCount = 1976 Then
                        For a = 1 To 49
                            nar(a) += 1
                        Next
                        ' All seven columns are zeroed here, column 7 included, which matches the
                        ' per-draw update the gap criteria perform later.
                        For a = 1 To 7
                            nar(ResultPassArray(1, a)) = 0
                        Next
                        state.drawCount = 2
                    Else
                        ' In later years nar already holds the gaps carried over from the previous
                        ' year, so no seeding is needed and scoring starts at draw 1.
                        state.drawCount = 1
                    End If
                Case Else
                    state.drawCount = 1
            End Select
            ' A year that loads no draws is skipped. drawCount then stays at the start value set
            ' above, and the step-back after the outer loop relies on that when the last year is
            ' empty.
            If drawTotal > 0 Then
            'GET SUCCESSIVE
            Do While state.drawCount <= drawTotal
                ' An exit here leaves drawCount on the draw that was not scored. The step-back
                ' after the outer loop then subtracts one, so the final report lands on the last
                ' draw that was scored, going back a year when the cancel came at draw 1.
                If worker.CancellationPending Then
                    e.Cancel = True
                    Exit Do
                End If
                Select Case type
                    ' Finds the longest run of consecutive numbers in columns 1 to 6. The full run
                    ' is tried first, then windows of 5, 4, 3 and 2, and each check runs only
                    ' while the score is still 1, so the first and longest match decides. Example:
                    ' 03 04 05 20 21 30 fails the 6, 5 and 4 windows, the 3-window at column 1
                    ' matches to give 3, and the pair checks are then skipped.
                    Case "個連續號碼"
                        state.numberSuccessive = 1
                        ' A run of six means each column is one more than the column before it,
                        ' for example 10 11 12 13 14 15, so column 6 equals column 1 plus 5.
                        If ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 6
                        End If
                        ' Windows of five can only start at columns 1 and 2. Each smaller window
                        ' size below widens the range of start columns by one: 1 to 3 for four, 1
                        ' to 4 for three and 1 to 5 for two.
                        For a = 1 To 2
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) And ResultPassArray(state.drawCount, a + 2) + 1 = ResultPassArray(state.drawCount, a + 3) And ResultPassArray(state.drawCount, a + 3) + 1 = ResultPassArray(state.drawCount, a + 4) Then
                                    state.numberSuccessive = 5
                                End If
                            End If
                        Next
                        For a = 1 To 3
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) And ResultPassArray(state.drawCount, a + 2) + 1 = ResultPassArray(state.drawCount, a + 3) Then
                                    state.numberSuccessive = 4
                                End If
                            End If
                        Next
                        For a = 1 To 4
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) Then
                                    state.numberSuccessive = 3
                                End If
                            End If
                        Next
                        ' Any adjacent pair gives 2. A draw with no adjacent pair keeps the
                        ' starting value 1 rather than 0, so for this criterion a score of 1 means
                        ' no run was found.
                        For a = 1 To 5
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) Then
                                    state.numberSuccessive = 2
                                End If
                            End If
                        Next
                        ' Column 7 extends a full six only when it is one below column 1 or one
                        ' above column 6. Example: 10 to 15 with 09 or 16 in column 7 scores 7,
                        ' which is always listed.
                        If state.numberSuccessive = 6 Then
                            If ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 1) - 1 Or ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 6) + 1 Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Looks for values that are whole multiples of one base column in unit steps
                    ' (base, 2×, 3× and so on), taken in ascending column order with gaps allowed.
                    ' Checks run from six members down to two, each guarded by score 1, so the
                    ' largest set found first decides. Example: 04 08 12 30 40 45 finds no set of
                    ' four or more, then matches 4, 8, 12 in the first three-member check, giving
                    ' 3.
                    Case "個連續倍數"
                        state.numberSuccessive = 1
                        ' A full six needs column 1 times 2 to 6 in columns 2 to 6. That only fits
                        ' in small draws such as 01 02 03 04 05 06 or 02 04 06 08 10 12.
                        If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 6 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 6
                        End If
                        ' Five-member sets take one of two forms. Either column 1 is the base and
                        ' exactly one of columns 2 to 6 is left out, or column 2 is the base for
                        ' columns 3 to 6. Example: 03 06 09 12 15 40 matches this first check,
                        ' giving 5.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 5 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) * 5 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        ' Four-member sets use column 1, 2 or 3 as the base, with the ×2, ×3 and
                        ' ×4 members in any three later columns taken in order. That gives ten
                        ' combinations for base 1, four for base 2 and one for base 3, all listed
                        ' below.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) * 3 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) * 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        ' Three-member sets use base columns 1 to 4, with the double and triple in
                        ' any two later columns, the double first. Example: 05 07 10 15 30 40
                        ' fails every larger check, skips the pairs that start with column 2, and
                        ' matches 5, 10, 15 at columns 1, 3 and 4.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) * 3 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) * 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 4) * 3 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        ' Two-member sets need any column whose double appears in a later column.
                        ' When none exists the score stays 1. Example: 07 11 22 30 41 45 finds no
                        ' double of 7, then gives 2 through 11 and 22.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 2) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) * 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) * 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) * 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) * 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) * 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 5) * 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        ' A six-member set gains one when column 7 is seven times the base or half
                        ' of it. The division produces a floating value, so an odd base can only
                        ' pass the ×7 test. Example: 02 04 06 08 10 12 with 01 or 14 in column 7
                        ' scores 7.
                        If state.numberSuccessive = 6 Then
                            If ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 1) * 7 Or ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 1) / 2 Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Uses the same largest-first scheme as the multiples case. Here the members
                    ' form a step-2 progression from a base column (base, base+2, base+4 and so
                    ' on), which keeps them all odd or all even. Example: 03 05 07 09 20 30 fails
                    ' the six- and five-member checks and matches the first four-member check,
                    ' giving 4.
                    Case "個連續雙或單"
                        state.numberSuccessive = 1
                        ' A full six requires columns 1 to 6 to rise by exactly 2 each time, for
                        ' example 01 03 05 07 09 11, so column 6 is column 1 plus 10.
                        If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 6
                        End If
                        ' Five-member progressions come in two forms: base column 1 with exactly
                        ' one of columns 2 to 6 left out, or base column 2 covering columns 3 to
                        ' 6.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 8 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 6 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 8 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        ' Four-member progressions use base column 1, 2 or 3, with the other
                        ' members in any later columns in order. Example: 02 04 05 06 08 30 fails
                        ' the five-member checks and skips column 3 to match 2, 4, 6, 8 in the
                        ' fourth check here, giving 4.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 6 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 4 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) + 6 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        ' Three-member progressions start from base columns 1 to 4. Example: 01 10
                        ' 12 14 40 45 has no member 2 above column 1, so base column 2 matches 10,
                        ' 12, 14, giving 3.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 4 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 2 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 4) + 4 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        ' Any later column exactly 2 above an earlier one gives 2. Values 2 apart
                        ' share their parity, so this is the smallest set the criterion
                        ' recognises.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 2) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 2 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 5) + 2 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        ' A full six-member progression gains one when column 7 continues it by 2
                        ' at either end. Example: 05 to 15 in steps of 2 with 03 or 17 in column 7
                        ' scores 7.
                        If state.numberSuccessive = 6 Then
                            If ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 1) - 2 Or ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 6) + 2 Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Members differ from a base column by multiples of 10, so they share the same
                    ' last digit. They are checked from six members down to two, as in the other
                    ' progression cases. Example: 01 11 21 31 41 45 fails the six-member check
                    ' because 51 is absent, then matches the first five-member check, giving 5. No
                    ' column-7 step follows this case, so its score stays at most 6.
                    Case "個連續相同個位"
                        state.numberSuccessive = 1
                        If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 50 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 6
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 40 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 30 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 40 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 5
                            End If
                        End If
                        ' Four-member sets use base columns 1 to 3, with the +10, +20 and +30
                        ' members taken from later columns in order.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 30 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 20 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) + 30 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 4
                            End If
                        End If
                        'CONSIDER TRIPLE
                        If state.numberSuccessive = 1 Then
                            ' Example: 05 15 25 30 40 45 finds no set of four because 35 is
                            ' absent, then gives 3 from columns 1 to 3.
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 1) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 2) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 20 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 3) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 3) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 10 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 4) + 20 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 3
                            End If
                        End If
                        ' Any two values ten apart, taken in ascending column order, give 2.
                        ' Without such a pair the score stays at the starting 1.
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 2) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 1) + 10 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 3) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 2) + 10 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 4) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 3) + 10 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 10 = ResultPassArray(state.drawCount, 5) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 4) + 10 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                        If state.numberSuccessive = 1 Then
                            If ResultPassArray(state.drawCount, 5) + 10 = ResultPassArray(state.drawCount, 6) Then
                                state.numberSuccessive = 2
                            End If
                        End If
                    ' Finds the longest run of consecutive numbers that also stay inside one tens
                    ' group, using the same windowed search as the plain consecutive case.
                    ' Example: 08 09 10 11 30 40 fails every window of three or more because 09
                    ' and 10 fall in different tens groups, and the first pair window then matches
                    ' 08 09, giving 2.
                    Case "個連續相同十位"
                        state.numberSuccessive = 1
                        ' Each step must both add one and keep the tens group, obtained by
                        ' dividing by 10 and rounding down, unchanged. Because the values are
                        ' ascending and one apart, the whole run then lies in one group.
                        If ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) And Math.Floor(ResultPassArray(state.drawCount, 1) / 10) = Math.Floor(ResultPassArray(state.drawCount, 2) / 10) And Math.Floor(ResultPassArray(state.drawCount, 2) / 10) = Math.Floor(ResultPassArray(state.drawCount, 3) / 10) And Math.Floor(ResultPassArray(state.drawCount, 3) / 10) = Math.Floor(ResultPassArray(state.drawCount, 4) / 10) And Math.Floor(ResultPassArray(state.drawCount, 4) / 10) = Math.Floor(ResultPassArray(state.drawCount, 5) / 10) And Math.Floor(ResultPassArray(state.drawCount, 5) / 10) = Math.Floor(ResultPassArray(state.drawCount, 6) / 10) Then
                            state.numberSuccessive = 6
                        End If
                        For a = 1 To 2
                            If state.numberSuccessive = 1 Then
                                ' Each window requires four +1 links and four equal tens groups. A
                                ' window is only tried while the score is still 1, so the first
                                ' matching start wins.
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) And ResultPassArray(state.drawCount, a + 2) + 1 = ResultPassArray(state.drawCount, a + 3) And ResultPassArray(state.drawCount, a + 3) + 1 = ResultPassArray(state.drawCount, a + 4) And Math.Floor(ResultPassArray(state.drawCount, a) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 2) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 2) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 3) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 3) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 4) / 10) Then
                                    state.numberSuccessive = 5
                                End If
                            End If
                        Next

                        For a = 1 To 3
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) And ResultPassArray(state.drawCount, a + 2) + 1 = ResultPassArray(state.drawCount, a + 3) And Math.Floor(ResultPassArray(state.drawCount, a) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 2) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 2) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 3) / 10) Then
                                    state.numberSuccessive = 4
                                End If
                            End If
                        Next
                        For a = 1 To 4
                            If state.numberSuccessive = 1 Then
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And ResultPassArray(state.drawCount, a + 1) + 1 = ResultPassArray(state.drawCount, a + 2) And Math.Floor(ResultPassArray(state.drawCount, a) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) And Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 2) / 10) Then
                                    state.numberSuccessive = 3
                                End If
                            End If
                        Next
                        For a = 1 To 5
                            If state.numberSuccessive = 1 Then
                                ' A pair qualifies only when its two values are one apart within
                                ' the same tens group. For example 19 20 does not qualify, while
                                ' 21 22 does.
                                If ResultPassArray(state.drawCount, a) + 1 = ResultPassArray(state.drawCount, a + 1) And Math.Floor(ResultPassArray(state.drawCount, a) / 10) = Math.Floor(ResultPassArray(state.drawCount, a + 1) / 10) Then
                                    state.numberSuccessive = 2
                                End If
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            ' And binds tighter than Or here. Column 7 therefore qualifies either
                            ' when it is one below column 1 in the same tens group, or when it is
                            ' one above column 6 in the same tens group.
                            If ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 1) - 1 And Math.Floor(ResultPassArray(state.drawCount, 7) / 10) = Math.Floor(ResultPassArray(state.drawCount, 1) / 10) Or ResultPassArray(state.drawCount, 7) = ResultPassArray(state.drawCount, 6) + 1 And Math.Floor(ResultPassArray(state.drawCount, 7) / 10) = Math.Floor(ResultPassArray(state.drawCount, 6) / 10) Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Finds the longest run of one colour, as checkBallColor reports it, across
                    ' columns 1 to 6 in column order. ns is zeroed for each draw, so column 1
                    ' counts as a run of 1 whether or not its colour equals bc2, which still holds
                    ' the previous draw's last colour. Example: Red Red Blue Blue Blue Green gives
                    ' 3.
                    Case "個連續相同顏色"
                        state.numberSuccessive = 0
                        ns = 0
                        For a = 1 To 6
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, a)) = bc2 Then
                                ns += 1
                            Else
                                ns = 1
                            End If
                            bc2 = Frm1.checkBallColor(ResultPassArray(state.drawCount, a))
                            ' Using >= keeps the longest run so far. Because numberSuccessive
                            ' starts at 0, column 1 always sets it to at least 1.
                            If ns >= state.numberSuccessive Then
                                state.numberSuccessive = ns
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            ' bc2 now holds column 6's colour. When the score is 6 that is the
                            ' colour of the whole run, so column 7 adds one only if it matches it.
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, 7)) = bc2 Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Each condition tests the five links between neighbouring columns, where link
                    ' k means column k plus 1 equals column k+1. The branches cover every pattern
                    ' in which no two true links are next to each other: one link scores 1, two
                    ' score 2, and links 1, 3 and 5 together score 3. Any three numbers in a row
                    ' fall through every branch and score 0. Example: 04 05 12 13 30 31 scores 3,
                    ' and 04 05 06 20 30 40 scores 0.
                    Case "對二連"
                        state.numberSuccessive = 0
                        If ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 2
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 2
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 2
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 2
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 2
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 2
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 3
                        End If
                    ' Scores 1 when the only true links are one neighbouring pair (1-2, 2-3, 3-4
                    ' or 4-5), meaning a single run of exactly three with no other adjacent
                    ' numbers. Two runs of three, columns 1 to 3 and 4 to 6, score 2. A run of
                    ' three next to a separate pair, or any longer run, scores 0. Example: 07 08
                    ' 09 20 30 41 scores 1, while 07 08 09 20 21 41 scores 0.
                    Case "對三連"
                        state.numberSuccessive = 0
                        If ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 2
                        End If
                    ' Scores 1 only for one run of exactly three plus one separate pair. The six
                    ' branches list every way those two runs fit into six columns, with a gap link
                    ' between them, and every other pattern scores 0. Example: 01 02 10 11 12 30
                    ' has links 1, 3 and 4 true and scores 1.
                    Case "對二連+三連"
                        state.numberSuccessive = 0
                        If ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And Not (ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3)) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5) And Not (ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6)) Then
                            state.numberSuccessive = 1
                        ElseIf ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And Not (ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4)) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        ElseIf Not (ResultPassArray(state.drawCount, 1) + 1 = ResultPassArray(state.drawCount, 2)) And ResultPassArray(state.drawCount, 2) + 1 = ResultPassArray(state.drawCount, 3) And ResultPassArray(state.drawCount, 3) + 1 = ResultPassArray(state.drawCount, 4) And Not (ResultPassArray(state.drawCount, 4) + 1 = ResultPassArray(state.drawCount, 5)) And ResultPassArray(state.drawCount, 5) + 1 = ResultPassArray(state.drawCount, 6) Then
                            state.numberSuccessive = 1
                        End If
                    ' Counts how many of columns 1 to 6 are among the fifteen primes from 2 to 47,
                    ' adding column 7 only when all six qualify. Example: 02 03 10 13 20 47 gives
                    ' 4.
                    Case "個質數同時"
                        state.numberSuccessive = 0
                        For a = 1 To 6
                            Select Case ResultPassArray(state.drawCount, a)
                                Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                                    state.numberSuccessive += 1
                            End Select
                        Next
                        If state.numberSuccessive = 6 Then
                            Select Case ResultPassArray(state.drawCount, 7)
                                Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                                    state.numberSuccessive += 1
                            End Select
                        End If
                    Case "個雙或單同時"
                        ' nc counts even values and nc2 odd values among columns 1 to 6. Both are
                        ' reset here for every draw.
                        state.numberSuccessive = 0
                        nc = 0
                        nc2 = 0
                        For a = 1 To 6
                            Select Case (ResultPassArray(state.drawCount, a) Mod 2)
                                Case 0 'EVEN
                                    nc += 1
                                Case 1 'ODD
                                    nc2 += 1
                            End Select
                        Next
                        ' Column 7 joins only when all six share one parity, so a score of 7 needs
                        ' column 7 to have that parity too.
                        If nc = 6 Or nc2 = 6 Then
                            Select Case (ResultPassArray(state.drawCount, 7) Mod 2)
                                Case 0 'EVEN
                                    nc += 1
                                Case 1 'ODD
                                    nc2 += 1
                            End Select
                        End If
                        ' The score is the size of the larger parity group. Six values can only
                        ' tie at 3 to 3, so the Else gives 3. After column 7 is added the total is
                        ' 7, which cannot tie. Example: four even values and two odd values give
                        ' 4.
                        If nc > nc2 Then
                            state.numberSuccessive = nc
                        ElseIf nc2 > nc Then
                            state.numberSuccessive = nc2
                        Else
                            state.numberSuccessive = 3
                        End If
                    ' Finds the largest group of values sharing a last digit, using Mod 10
                    ' buckets. Example: 03 07 13 17 23 40 fills bucket 3 three times and bucket 7
                    ' twice, giving 3. No column-7 step follows.
                    Case "個相同個位同時"
                        state.numberSuccessive = 0
                        ' The buckets must be cleared for every draw because na is shared with
                        ' several other criteria and keeps its counts from the draw before.
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            na(ResultPassArray(state.drawCount, a) Mod 10) += 1
                        Next
                        For a = 0 To 9
                            If na(a) > state.numberSuccessive Then
                                state.numberSuccessive = na(a)
                            End If
                        Next
                    ' Finds the largest group sharing a tens digit, bucketed by value divided by
                    ' 10 and rounded down, and scans only buckets 0 to 4. Example: 01 05 12 15 18
                    ' 40 fills bucket 1 three times, giving 3.
                    Case "個相同十位同時"
                        state.numberSuccessive = 0
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            na(Math.Floor(ResultPassArray(state.drawCount, a) / 10)) += 1
                        Next
                        For a = 0 To 4
                            If na(a) > state.numberSuccessive Then
                                state.numberSuccessive = na(a)
                            End If
                        Next
                        ' When all six share one tens group, column 7 is added to its own bucket
                        ' and the scan is repeated. The result is 7 only if column 7 falls into
                        ' that same group.
                        If state.numberSuccessive = 6 Then
                            na(Math.Floor(ResultPassArray(state.drawCount, 7) / 10)) += 1
                            For a = 0 To 4
                                If na(a) > state.numberSuccessive Then
                                    state.numberSuccessive = na(a)
                                End If
                            Next
                        End If
                    ' Counts how many distinct last digits columns 1 to 6 use. Example: 01 02 11
                    ' 13 24 35 has digits 1, 2, 1, 3, 4, 5 and gives 5.
                    Case "個不同個位同時"
                        state.numberSuccessive = 0
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            na(ResultPassArray(state.drawCount, a) Mod 10) += 1
                        Next
                        For a = 0 To 9
                            If na(a) > 0 Then
                                state.numberSuccessive += 1
                            End If
                        Next
                        ' Only when all six digits differ is column 7 added and the buckets
                        ' counted again. A new digit gives 7, and a repeated digit leaves the
                        ' score at 6.
                        If state.numberSuccessive = 6 Then
                            na(ResultPassArray(state.drawCount, 7) Mod 10) += 1
                            state.numberSuccessive = 0
                            For a = 0 To 9
                                If na(a) > 0 Then
                                    state.numberSuccessive += 1
                                End If
                            Next
                        End If
                    ' Counts the distinct tens groups among columns 1 to 6. Only buckets 0 to 4
                    ' are scanned, so the score is at most 5 and there is no column-7 step.
                    Case "個不同十位同時"
                        state.numberSuccessive = 0
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            na(Math.Floor(ResultPassArray(state.drawCount, a) / 10)) += 1
                        Next
                        For a = 0 To 4
                            If na(a) > 0 Then
                                state.numberSuccessive += 1
                            End If
                        Next
                    ' Finds the largest group of values with the same remainder mod 12. Example:
                    ' 01 13 25 30 37 42 puts 1, 13, 25 and 37 in bucket 1 and gives 4.
                    Case "個相同生肖同時"
                        state.numberSuccessive = 0
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            na(ResultPassArray(state.drawCount, a) Mod 12) += 1
                        Next
                        For a = 0 To 11
                            If na(a) > state.numberSuccessive Then
                                state.numberSuccessive = na(a)
                            End If
                        Next
                    ' Counts the columns for which Frm1.SideNumber returns True. The call is given
                    ' the year and draw as well as the value, and column 7 is tested only when all
                    ' six qualify.
                    Case "個邊緣號碼同時"
                        state.numberSuccessive = 0
                        For a = 1 To 6
                            If Frm1.SideNumber(state.YearCount, state.drawCount, ResultPassArray(state.drawCount, a)) = True Then
                                state.numberSuccessive += 1
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            If Frm1.SideNumber(state.YearCount, state.drawCount, ResultPassArray(state.drawCount, 7)) = True Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Scores how many of Red, Green and Blue appear among columns 1 to 6, from 0
                    ' to 3. Each slot is set to 1 rather than incremented, so repeated colours add
                    ' nothing, and column 7 plays no part.
                    Case "隻顏色波"
                        state.numberSuccessive = 0
                        Array.Clear(na, 0, na.Length)
                        For a = 1 To 6
                            ballColor = Frm1.checkBallColor(ResultPassArray(state.drawCount, a))
                            Select Case ballColor
                                Case "Red" : na(0) = 1
                                Case "Green" : na(1) = 1
                                Case "Blue" : na(2) = 1
                            End Select
                        Next
                        state.numberSuccessive = na(0) + na(1) + na(2)
                    ' Counts the red columns, testing column 7 only when all six are red. The
                    ' green and blue cases below follow the same shape and differ only in the
                    ' compared colour string.
                    Case "個紅色波"
                        state.numberSuccessive = 0
                        For a = 1 To 6
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, a)) = "Red" Then 'RED
                                state.numberSuccessive += 1
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, 7)) = "Red" Then 'RED
                                state.numberSuccessive += 1
                            End If
                        End If
                    Case "個綠色波"
                        state.numberSuccessive = 0
                        For a = 1 To 6
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, a)) = "Green" Then
                                state.numberSuccessive += 1
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, 7)) = "Green" Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    Case "個藍色波"
                        state.numberSuccessive = 0
                        For a = 1 To 6
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, a)) = "Blue" Then
                                state.numberSuccessive += 1
                            End If
                        Next
                        If state.numberSuccessive = 6 Then
                            If Frm1.checkBallColor(ResultPassArray(state.drawCount, 7)) = "Blue" Then
                                state.numberSuccessive += 1
                            End If
                        End If
                    ' Scores how many of columns 1 to 6 have gone at least DistributionMean draws
                    ' unseen, according to nar. nar is read before it is updated for this draw, so
                    ' each number is judged by its gap up to the previous draw. Column 7 is tested
                    ' only when all six qualify.
                    Case "相隔期數大過分隔位中過6個號碼嗎?"
                        state.numberSuccessive = 0
                        If (state.YearCount = 1976 And state.drawCount > 1) Or state.YearCount > 1976 Then
                            For a = 1 To 6
                                If nar(ResultPassArray(state.drawCount, a)) >= DistributionMean Then
                                    state.numberSuccessive += 1
                                End If
                            Next
                        End If
                        If state.numberSuccessive = 6 Then
                            If nar(ResultPassArray(state.drawCount, 7)) >= DistributionMean Then
                                state.numberSuccessive += 1
                            End If
                        End If
                        ' Updates nar after scoring: every gap grows by 1, and the seven numbers
                        ' of this draw, column 7 included, restart at 0. Example: a number drawn
                        ' in draw d reads 0 when draw d+1 is scored, and 11 when draw d+12 is
                        ' scored if it has not appeared in between.
                        For a = 1 To 49
                            nar(a) += 1
                        Next
                        For a = 1 To 7
                            nar(ResultPassArray(state.drawCount, a)) = 0
                        Next
                        ' At the five fixed year and draw pairs, the listed numbers also have
                        ' their gaps forced to 0. These are the same points at which the segment
                        ' row o advances after the Select.
                        If state.YearCount = 1983 And state.drawCount = 64 Then
                            nar(37) = 0
                            nar(38) = 0
                            nar(39) = 0
                            nar(40) = 0
                        ElseIf state.YearCount = 1987 And state.drawCount = 78 Then
                            nar(41) = 0
                            nar(42) = 0
                        ElseIf state.YearCount = 1990 And state.drawCount = 7 Then
                            nar(43) = 0
                            nar(44) = 0
                            nar(45) = 0
                        ElseIf state.YearCount = 1996 And state.drawCount = 45 Then
                            nar(46) = 0
                            nar(47) = 0
                        ElseIf state.YearCount = 2002 And state.drawCount = 52 Then
                            nar(48) = 0
                            nar(49) = 0
                        End If
                    ' Uses the same gap bookkeeping as the previous case, but a number counts only
                    ' when its gap lies within SeparateMin to SeparateMax inclusive. Example: with
                    ' bounds 5 and 8, gaps of 5, 6, 7 and 8 qualify, while 4 and 9 do not.
                    Case "這相隔期數內中過6個號碼嗎?"
                        state.numberSuccessive = 0
                        If (state.YearCount = 1976 And state.drawCount > 1) Or state.YearCount > 1976 Then
                            For a = 1 To 6
                                If nar(ResultPassArray(state.drawCount, a)) >= SeparateMin And nar(ResultPassArray(state.drawCount, a)) <= SeparateMax Then
                                    state.numberSuccessive += 1
                                End If
                            Next
                        End If
                        If state.numberSuccessive = 6 Then
                            If nar(ResultPassArray(state.drawCount, 7)) >= SeparateMin And nar(ResultPassArray(state.drawCount, 7)) <= SeparateMax Then
                                state.numberSuccessive += 1
                            End If
                        End If
                        ' The update and the fixed resets repeat the previous case line for line.
                        ' The two blocks must stay in step so that both criteria see the same gap
                        ' history.
                        For a = 1 To 49
                            nar(a) += 1
                        Next
                        For a = 1 To 7
                            nar(ResultPassArray(state.drawCount, a)) = 0
                        Next
                        If state.YearCount = 1983 And state.drawCount = 64 Then
                            nar(37) = 0
                            nar(38) = 0
                            nar(39) = 0
                            nar(40) = 0
                        ElseIf state.YearCount = 1987 And state.drawCount = 78 Then
                            nar(41) = 0
                            nar(42) = 0
                        ElseIf state.YearCount = 1990 And state.drawCount = 7 Then
                            nar(43) = 0
                            nar(44) = 0
                            nar(45) = 0
                        ElseIf state.YearCount = 1996 And state.drawCount = 45 Then
                            nar(46) = 0
                            nar(47) = 0
                        ElseIf state.YearCount = 2002 And state.drawCount = 52 Then
                            nar(48) = 0
                            nar(49) = 0
                        End If
                End Select

                ' Lists the draw when its score equals minRequire or is 7. Example: draw 5 holding
                ' 01 02 03 04 05 06 with 07 in column 7 becomes the year, 年, 005, 期 - and then 01,
                ' 02, 03, 04, 05, 06 (07).
                If state.numberSuccessive = minRequire Or state.numberSuccessive = 7 Then
                    state.totalSuccessive += 1
                    resultText += state.YearCount & "年" & Format(state.drawCount, "000") & "期 - "
                    For a = 1 To 7
                        resultText += Format(ResultPassArray(state.drawCount, a), "00")
                        ' Columns 1 to 5 are followed by a comma, column 6 is followed by the
                        ' opening parenthesis, and column 7 closes it.
                        If a < 6 Then
                            resultText += ", "
                        ElseIf a = 6 Then
                            resultText += " ("
                        ElseIf a = 7 Then
                            resultText += ")"
                        End If
                    Next
                    ' Each listed draw ends with CR LF, so resultText can be shown one draw per
                    ' line.
                    resultText += vbCrLf
                End If

                ' max follows the highest score across the whole run. Because it is a field, it
                ' also keeps values from earlier runs on this instance.
                If state.numberSuccessive >= max Then
                    max = state.numberSuccessive
                End If
                ' Tallies the score overall in row 0 and for the current segment in row o. Scores
                ' run from 0 to 7, inside the array's 0 to 8 columns, so any change that lets a
                ' score exceed 8 must widen the array.
                state.statisticArray(0, state.numberSuccessive) += 1
                state.statisticArray(o, state.numberSuccessive) += 1

                state.compareCount += 1

                ' Throttles reports. After each report lastReport is set 20 ms into the future,
                ' and this test adds another 20 ms, so reports come about 40 ms apart plus the
                ' time the form takes. Example: a report finishing at t=0 sets lastReport to t=20,
                ' and the next report fires once Now passes t=40.
                If Now > lastReport.AddMilliseconds(REPORT_INTERVAL) Then
                    ' Set before ReportProgress so the flag is already True by the time the
                    ' handler can clear it. If it were set after the call, the handler's clear
                    ' could come first and be overwritten, leaving the worker spinning.
                    stopProcess = True
                    ' The percentage is always 0. The handler receives state itself as UserState,
                    ' and this is the moment the form can read it.
                    worker.ReportProgress(0, state)

                    ' This wait has no timeout. If nothing on the form side clears
                    ' stopProcess, the worker stays in this loop and never looks at
                    ' CancellationPending or locker again.
                    Do
                        ' Sleeping 1 ms per check keeps this wait from holding the CPU busy.
                        System.Threading.Thread.Sleep(1)
                    Loop Until stopProcess = False

                    lastReport = Now.AddMilliseconds(REPORT_INTERVAL)

                End If

                ' After each of the five fixed year and draw pairs, the segment row o advances, so
                ' the draws that follow are tallied in the next row of statisticArray. The gap
                ' criteria reset nar at the same points.
                If (state.YearCount = 1983 And state.drawCount = 64) Or (state.YearCount = 1987 And state.drawCount = 78) Or (state.YearCount = 1990 And state.drawCount = 7) Or (state.YearCount = 1996 And state.drawCount = 45) Or (state.YearCount = 2002 And state.drawCount = 52) Then
                    o += 1
                End If
                ' drawCount advances before the pause, so when the draw loop ends it is one past
                ' drawTotal. The step-back after the outer loop relies on this.
                state.drawCount += 1
                ' Pause gate between draws. It returns at once while locker is set and blocks
                ' while another thread holds it reset.
                locker.WaitOne()
            Loop
            End If
            state.YearCount += 1
        Loop
        ' Steps back from the one-past-the-end values the loops leave, so the final report names
        ' the last draw scored. Example: if RECENTYEAR loads 20 draws, the loops exit with
        ' drawCount 21 and YearCount at RECENTYEAR plus 1, and the step-back gives draw 20 of
        ' RECENTYEAR.
        state.drawCount -= 1
        ' A value of 0 means the year just before the exit had no draws, or the scan stopped at
        ' its first draw. In that case earlier years are loaded again one at a time until one
        ' reports draws.
        If state.drawCount = 0 Then
            Do While state.drawCount = 0
                state.YearCount -= 1
                ' The loop relies on this call putting that year's draw total into
                ' state.drawCount. It also refills ResultPassArray, so afterwards the buffer holds
                ' the year the final report names.
                Frm1.loadpass(state.YearCount, ResultPassArray, state.drawCount, "SORT")
            Loop
        Else
            ' When drawCount is already a real draw, only the year needs undoing, because the
            ' outer loop advanced it once more before exiting.
            state.YearCount -= 1
        End If

        ' The final report uses the same handshake as the periodic ones. The method does not
        ' return, and the worker does not complete, until the flag has been cleared.
        stopProcess = True
        worker.ReportProgress(0, state)

        Do
            System.Threading.Thread.Sleep(1)
        Loop Until stopProcess = False
    End Sub


End Class
