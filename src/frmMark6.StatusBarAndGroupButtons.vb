' Drives the form's progress readout and its group-selection buttons. updateStatusBar turns a
' running count into a progress-bar value, a percentage, an estimated remaining time and an
' elapsed time. It recalculates the rate at most once per wall-clock second, using fields that
' persist between calls. Each group button passes a key string to groupButtonClick, which copies
' BallsArray, switches one group of numbers on or off, clears the page and replays the resulting
' selection through autoBallClick. The settings button animates on hover through a timer and opens
' a settings form linked back to this one.
Option Strict On
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the progress bar and label for item count out of maxCount; s is a prefix and type
    ''' a unit word placed around the "count/maxCount" text. The remaining-time estimate lives in
    ''' the time field, so between recalculations the label keeps showing the last estimate.
    ''' </summary>
    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        Dim percentage As Double
        ' startTime is earlier than now, so this span is negative; Duration later makes it
        ' positive for the elapsed-time display.
        Dim span = startTime.Subtract(Date.Now)
        ' The rate is recalculated only when the wall-clock second differs from the one stored in
        ' lastCalculateSec, so many calls within one second share one estimate.
        If lastCalculateSec <> Date.Now.Second Then
            lastCalculateSec = CType(Date.Now.Second, Int16)
            ' Remaining seconds equal the items left divided by the items done since the last
            ' recalculation, taken as a per-second rate. Example: maxCount 1000, count 400,
            ' lastCount 350 gives 600 / 50 = 12 seconds. If count has not moved, time keeps its
            ' previous value, and the Double result is rounded to the nearest Long.
            If count <> lastCount Then time = CType((maxCount - count) / Math.Abs(count - lastCount), Long)
            ' lastCount is stored for the next second's rate, whether or not time was updated.
            lastCount = count
        End If
        ' Long divided by Long gives a Double fraction in VB, e.g. 250 / 1000 = 0.25.
        percentage = (count / maxCount)
        ' The fraction is scaled to whole percent for the bar and rounded to nearest, so 0.25
        ' becomes 25.
        ProgressBar.Value = CType(percentage * 100, Int32)
        ' With the checkbox cleared, only the progress bar moves and the text label is blanked.
        If chkShowUpdateStatus.Checked Then
            ' At the ends (near zero or exactly done), the true fraction is shown. Everywhere else
            ' 0.0001 is taken off so rounding to two decimals never reads 100.00% before the work
            ' is finished.
            If percentage < 0.0001 Or percentage = 1 Then
                lblProgress.Text = s & CType(count, String) & "/" & CType(maxCount, String) & " " & type & " [" & FormatPercent(percentage, 2) & "]"
            Else
                ' Example: 999.6 of 1000 would round to 100.00%; with 0.9996 - 0.0001 = 0.9995 it
                ' shows 99.95%, and 0.99996 shows 99.99% instead of 100.00%.
                lblProgress.Text = s & CType(count, String) & "/" & CType(maxCount, String) & " " & type & " [" & FormatPercent(percentage - 0.0001, 2) & "]"
            End If
            ' The bracketed text reads "remaining time" and is followed by hh:mm:ss built from the
            ' seconds in time.
            lblProgress.Text = lblProgress.Text & " [剩餘時間: "
            ' Whole hours. Example: time 3725 gives Floor(1.03) = 1, shown as "01".
            lblProgress.Text = lblProgress.Text & Format(Math.Floor(time / 3600), "00") & ":"
            ' Minutes from the seconds left after whole hours. 3725 Mod 3600 = 125, 125 / 60 =
            ' 2.08, shown as "02".
            lblProgress.Text = lblProgress.Text & Format(Math.Floor((time Mod 3600) / 60), "00") & ":"
            ' Seconds left after whole minutes. 125 Mod 60 = 5, shown as "05", giving 01:02:05 in
            ' total.
            lblProgress.Text = lblProgress.Text & Format(Math.Floor((time Mod 3600) Mod 60), "00") & "]"
            ' TimeSpan's default string has the form "hh:mm:ss.fffffff" (with a leading "d." once
            ' days are involved).
            Dim temp As String = span.Duration.ToString
            ' Cutting the last 8 characters removes the dot and seven fraction digits, leaving
            ' whole elapsed time after the "total time" caption.
            lblProgress.Text = lblProgress.Text & " [總時間: " & temp.Substring(0, temp.Length - 8) & "]"
        Else
            lblProgress.Text = ""
        End If
        ' Pumps pending window messages so the new bar and label paint, and input is handled, even
        ' when this is called from a long loop on the UI thread.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Applies one group key to the current selection. The key is a digit "0"–"9" (numbers ending
    ''' in that digit), a tens value "10"–"50" (a block of numbers), or a word naming a fixed set.
    ''' Most keys toggle: if any member's checkbox is unchecked, the whole group is switched on; if
    ''' all are checked, it is switched off. The result is then rebuilt on a cleared page.
    ''' </summary>
    Private Sub groupButtonClick(ByVal type As String)
        Dim chooseCount As Int16 = 0, i As Int16
        ' Indexes 1 to 49 are used, matching BallsArray; changes are made on this copy so
        ' BallsArray can be reset by ClearMainPage before the new selection is replayed.
        Dim tempBall(50) As Boolean
        For i = 1 To 49
            tempBall(i) = BallsArray(i)
        Next
        ' Option Strict makes every case a string comparison, so CType(1, String) matches the key
        ' "1" sent by btnGroup1. A key matching no case leaves the copy unchanged, so the page is
        ' simply rebuilt as it was.
        Select Case type
            Case CType(1, String)
                ' The toggle test reads the checkboxes, not BallsArray. Example: with 1, 11 and 21
                ' checked but 31 not, the test is true and all of 1, 11, 21, 31 and 41 become
                ' selected.
                If (Not chkBall1.Checked) Or (Not chkBall11.Checked) Or (Not chkBall21.Checked) Or (Not chkBall31.Checked) Or (Not chkBall41.Checked) Then
                    tempBall(1) = True
                    tempBall(11) = True
                    tempBall(21) = True
                    tempBall(31) = True
                    tempBall(41) = True
                Else
                    tempBall(1) = False
                    tempBall(11) = False
                    tempBall(21) = False
                    tempBall(31) = False
                    tempBall(41) = False
                End If
            Case CType(2, String)
                If (Not chkBall2.Checked) Or (Not chkBall12.Checked) Or (Not chkBall22.Checked) Or (Not chkBall32.Checked) Or (Not chkBall42.Checked) Then
                    tempBall(2) = True
                    tempBall(12) = True
                    tempBall(22) = True
                    tempBall(32) = True
                    tempBall(42) = True
                Else
                    tempBall(2) = False
                    tempBall(12) = False
                    tempBall(22) = False
                    tempBall(32) = False
                    tempBall(42) = False
                End If
            Case CType(3, String)
                If (Not chkBall3.Checked) Or (Not chkBall13.Checked) Or (Not chkBall23.Checked) Or (Not chkBall33.Checked) Or (Not chkBall43.Checked) Then
                    tempBall(3) = True
                    tempBall(13) = True
                    tempBall(23) = True
                    tempBall(33) = True
                    tempBall(43) = True
                Else
                    tempBall(3) = False
                    tempBall(13) = False
                    tempBall(23) = False
                    tempBall(33) = False
                    tempBall(43) = False
                End If
            Case CType(4, String)
                If (Not chkBall4.Checked) Or (Not chkBall14.Checked) Or (Not chkBall24.Checked) Or (Not chkBall34.Checked) Or (Not chkBall44.Checked) Then
                    tempBall(4) = True
                    tempBall(14) = True
                    tempBall(24) = True
                    tempBall(34) = True
                    tempBall(44) = True
                Else
                    tempBall(4) = False
                    tempBall(14) = False
                    tempBall(24) = False
                    tempBall(34) = False
                    tempBall(44) = False
                End If
            Case CType(5, String)
                If (Not chkBall5.Checked) Or (Not chkBall15.Checked) Or (Not chkBall25.Checked) Or (Not chkBall35.Checked) Or (Not chkBall45.Checked) Then
                    tempBall(5) = True
                    tempBall(15) = True
                    tempBall(25) = True
                    tempBall(35) = True
                    tempBall(45) = True
                Else
                    tempBall(5) = False
                    tempBall(15) = False
                    tempBall(25) = False
                    tempBall(35) = False
                    tempBall(45) = False
                End If
            Case CType(6, String)
                If (Not chkBall6.Checked) Or (Not chkBall16.Checked) Or (Not chkBall26.Checked) Or (Not chkBall36.Checked) Or (Not chkBall46.Checked) Then
                    tempBall(6) = True
                    tempBall(16) = True
                    tempBall(26) = True
                    tempBall(36) = True
                    tempBall(46) = True
                Else
                    tempBall(6) = False
                    tempBall(16) = False
                    tempBall(26) = False
                    tempBall(36) = False
                    tempBall(46) = False
                End If
            Case CType(7, String)
                If (Not chkBall7.Checked) Or (Not chkBall17.Checked) Or (Not chkBall27.Checked) Or (Not chkBall37.Checked) Or (Not chkBall47.Checked) Then
                    tempBall(7) = True
                    tempBall(17) = True
                    tempBall(27) = True
                    tempBall(37) = True
                    tempBall(47) = True
                Else
                    tempBall(7) = False
                    tempBall(17) = False
                    tempBall(27) = False
                    tempBall(37) = False
                    tempBall(47) = False
                End If
            Case CType(8, String)
                If (Not chkBall8.Checked) Or (Not chkBall18.Checked) Or (Not chkBall28.Checked) Or (Not chkBall38.Checked) Or (Not chkBall48.Checked) Then
                    tempBall(8) = True
                    tempBall(18) = True
                    tempBall(28) = True
                    tempBall(38) = True
                    tempBall(48) = True
                Else
                    tempBall(8) = False
                    tempBall(18) = False
                    tempBall(28) = False
                    tempBall(38) = False
                    tempBall(48) = False
                End If
            Case CType(9, String)
                If (Not chkBall9.Checked) Or (Not chkBall19.Checked) Or (Not chkBall29.Checked) Or (Not chkBall39.Checked) Or (Not chkBall49.Checked) Then
                    tempBall(9) = True
                    tempBall(19) = True
                    tempBall(29) = True
                    tempBall(39) = True
                    tempBall(49) = True
                Else
                    tempBall(9) = False
                    tempBall(19) = False
                    tempBall(29) = False
                    tempBall(39) = False
                    tempBall(49) = False
                End If
            ' Numbers ending in 0 stop at 40 within 1–49, so this group has four members instead
            ' of five.
            Case CType(0, String)
                If (Not chkBall10.Checked) Or (Not chkBall20.Checked) Or (Not chkBall30.Checked) Or (Not chkBall40.Checked) Then
                    tempBall(10) = True
                    tempBall(20) = True
                    tempBall(30) = True
                    tempBall(40) = True
                Else
                    tempBall(10) = False
                    tempBall(20) = False
                    tempBall(30) = False
                    tempBall(40) = False
                End If
            ' Tens keys select a consecutive block: "10" covers 1–10, "20" covers 11–20, and so
            ' on.
            Case CType(10, String)
                If (Not chkBall1.Checked) Or (Not chkBall2.Checked) Or (Not chkBall3.Checked) Or (Not chkBall4.Checked) Or (Not chkBall5.Checked) Or (Not chkBall6.Checked) Or (Not chkBall7.Checked) Or (Not chkBall8.Checked) Or (Not chkBall9.Checked) Or (Not chkBall10.Checked) Then
                    tempBall(1) = True
                    tempBall(2) = True
                    tempBall(3) = True
                    tempBall(4) = True
                    tempBall(5) = True
                    tempBall(6) = True
                    tempBall(7) = True
                    tempBall(8) = True
                    tempBall(9) = True
                    tempBall(10) = True
                Else
                    tempBall(1) = False
                    tempBall(2) = False
                    tempBall(3) = False
                    tempBall(4) = False
                    tempBall(5) = False
                    tempBall(6) = False
                    tempBall(7) = False
                    tempBall(8) = False
                    tempBall(9) = False
                    tempBall(10) = False
                End If
            Case CType(20, String)
                If (Not chkBall11.Checked) Or (Not chkBall12.Checked) Or (Not chkBall13.Checked) Or (Not chkBall14.Checked) Or (Not chkBall15.Checked) Or (Not chkBall16.Checked) Or (Not chkBall17.Checked) Or (Not chkBall18.Checked) Or (Not chkBall19.Checked) Or (Not chkBall20.Checked) Then
                    tempBall(11) = True
                    tempBall(12) = True
                    tempBall(13) = True
                    tempBall(14) = True
                    tempBall(15) = True
                    tempBall(16) = True
                    tempBall(17) = True
                    tempBall(18) = True
                    tempBall(19) = True
                    tempBall(20) = True
                Else
                    tempBall(11) = False
                    tempBall(12) = False
                    tempBall(13) = False
                    tempBall(14) = False
                    tempBall(15) = False
                    tempBall(16) = False
                    tempBall(17) = False
                    tempBall(18) = False
                    tempBall(19) = False
                    tempBall(20) = False
                End If
            Case CType(30, String)
                If (Not chkBall21.Checked) Or (Not chkBall22.Checked) Or (Not chkBall23.Checked) Or (Not chkBall24.Checked) Or (Not chkBall25.Checked) Or (Not chkBall26.Checked) Or (Not chkBall27.Checked) Or (Not chkBall28.Checked) Or (Not chkBall29.Checked) Or (Not chkBall30.Checked) Then
                    tempBall(21) = True
                    tempBall(22) = True
                    tempBall(23) = True
                    tempBall(24) = True
                    tempBall(25) = True
                    tempBall(26) = True
                    tempBall(27) = True
                    tempBall(28) = True
                    tempBall(29) = True
                    tempBall(30) = True
                Else
                    tempBall(21) = False
                    tempBall(22) = False
                    tempBall(23) = False
                    tempBall(24) = False
                    tempBall(25) = False
                    tempBall(26) = False
                    tempBall(27) = False
                    tempBall(28) = False
                    tempBall(29) = False
                    tempBall(30) = False
                End If
            Case CType(40, String)
                If (Not chkBall31.Checked) Or (Not chkBall32.Checked) Or (Not chkBall33.Checked) Or (Not chkBall34.Checked) Or (Not chkBall35.Checked) Or (Not chkBall36.Checked) Or (Not chkBall37.Checked) Or (Not chkBall38.Checked) Or (Not chkBall39.Checked) Or (Not chkBall40.Checked) Then
                    tempBall(31) = True
                    tempBall(32) = True
                    tempBall(33) = True
                    tempBall(34) = True
                    tempBall(35) = True
                    tempBall(36) = True
                    tempBall(37) = True
                    tempBall(38) = True
                    tempBall(39) = True
                    tempBall(40) = True
                Else
                    tempBall(31) = False
                    tempBall(32) = False
                    tempBall(33) = False
                    tempBall(34) = False
                    tempBall(35) = False
                    tempBall(36) = False
                    tempBall(37) = False
                    tempBall(38) = False
                    tempBall(39) = False
                    tempBall(40) = False
                End If
            ' The last block covers only 41–49, nine numbers, because the range ends at 49.
            Case CType(50, String)
                If (Not chkBall41.Checked) Or (Not chkBall42.Checked) Or (Not chkBall43.Checked) Or (Not chkBall44.Checked) Or (Not chkBall45.Checked) Or (Not chkBall46.Checked) Or (Not chkBall47.Checked) Or (Not chkBall48.Checked) Or (Not chkBall49.Checked) Then
                    tempBall(41) = True
                    tempBall(42) = True
                    tempBall(43) = True
                    tempBall(44) = True
                    tempBall(45) = True
                    tempBall(46) = True
                    tempBall(47) = True
                    tempBall(48) = True
                    tempBall(49) = True
                Else
                    tempBall(41) = False
                    tempBall(42) = False
                    tempBall(43) = False
                    tempBall(44) = False
                    tempBall(45) = False
                    tempBall(46) = False
                    tempBall(47) = False
                    tempBall(48) = False
                    tempBall(49) = False
                End If
            ' The test lists the 24 even numbers 2–48; the loops apply the same set using i Mod 2
            ' = 0.
            Case CType("Even", String)
                If (Not chkBall2.Checked) Or (Not chkBall4.Checked) Or (Not chkBall6.Checked) Or (Not chkBall8.Checked) Or (Not chkBall10.Checked) Or (Not chkBall12.Checked) Or (Not chkBall14.Checked) Or (Not chkBall16.Checked) Or (Not chkBall18.Checked) Or (Not chkBall20.Checked) Or (Not chkBall22.Checked) Or (Not chkBall24.Checked) Or (Not chkBall26.Checked) Or (Not chkBall28.Checked) Or (Not chkBall30.Checked) Or (Not chkBall32.Checked) Or (Not chkBall34.Checked) Or (Not chkBall36.Checked) Or (Not chkBall38.Checked) Or (Not chkBall40.Checked) Or (Not chkBall42.Checked) Or (Not chkBall44.Checked) Or (Not chkBall46.Checked) Or (Not chkBall48.Checked) Then
                    For i = 1 To 49
                        If i Mod 2 = 0 Then tempBall(i) = True
                    Next
                Else
                    For i = 1 To 49
                        If i Mod 2 = 0 Then tempBall(i) = False
                    Next
                End If
            ' The test lists the 25 odd numbers 1–49; the loops use i Mod 2 = 1 to match.
            Case CType("Odd", String)
                If (Not chkBall1.Checked) Or (Not chkBall3.Checked) Or (Not chkBall5.Checked) Or (Not chkBall7.Checked) Or (Not chkBall9.Checked) Or (Not chkBall11.Checked) Or (Not chkBall13.Checked) Or (Not chkBall15.Checked) Or (Not chkBall17.Checked) Or (Not chkBall19.Checked) Or (Not chkBall21.Checked) Or (Not chkBall23.Checked) Or (Not chkBall25.Checked) Or (Not chkBall27.Checked) Or (Not chkBall29.Checked) Or (Not chkBall31.Checked) Or (Not chkBall33.Checked) Or (Not chkBall35.Checked) Or (Not chkBall37.Checked) Or (Not chkBall39.Checked) Or (Not chkBall41.Checked) Or (Not chkBall43.Checked) Or (Not chkBall45.Checked) Or (Not chkBall47.Checked) Or (Not chkBall49.Checked) Then
                    For i = 1 To 49
                        If i Mod 2 = 1 Then tempBall(i) = True
                    Next
                Else
                    For i = 1 To 49
                        If i Mod 2 = 1 Then tempBall(i) = False
                    Next
                End If
            ' Red (17 numbers), Green (16) and Blue (16) are fixed lists. Together they cover each
            ' number from 1 to 49 exactly once, so changing one list without the others breaks
            ' that split.
            Case CType("Red", String)
                If (Not chkBall1.Checked) Or (Not chkBall2.Checked) Or (Not chkBall7.Checked) Or (Not chkBall8.Checked) Or (Not chkBall12.Checked) Or (Not chkBall13.Checked) Or (Not chkBall18.Checked) Or (Not chkBall19.Checked) Or (Not chkBall23.Checked) Or (Not chkBall24.Checked) Or (Not chkBall29.Checked) Or (Not chkBall30.Checked) Or (Not chkBall34.Checked) Or (Not chkBall35.Checked) Or (Not chkBall40.Checked) Or (Not chkBall45.Checked) Or (Not chkBall46.Checked) Then
                    tempBall(1) = True
                    tempBall(2) = True
                    tempBall(7) = True
                    tempBall(8) = True
                    tempBall(12) = True
                    tempBall(13) = True
                    tempBall(18) = True
                    tempBall(19) = True
                    tempBall(23) = True
                    tempBall(24) = True
                    tempBall(29) = True
                    tempBall(30) = True
                    tempBall(34) = True
                    tempBall(35) = True
                    tempBall(40) = True
                    tempBall(45) = True
                    tempBall(46) = True
                Else
                    tempBall(1) = False
                    tempBall(2) = False
                    tempBall(7) = False
                    tempBall(8) = False
                    tempBall(12) = False
                    tempBall(13) = False
                    tempBall(18) = False
                    tempBall(19) = False
                    tempBall(23) = False
                    tempBall(24) = False
                    tempBall(29) = False
                    tempBall(30) = False
                    tempBall(34) = False
                    tempBall(35) = False
                    tempBall(40) = False
                    tempBall(45) = False
                    tempBall(46) = False
                End If
            Case CType("Green", String)
                If (Not chkBall5.Checked) Or (Not chkBall6.Checked) Or (Not chkBall11.Checked) Or (Not chkBall16.Checked) Or (Not chkBall17.Checked) Or (Not chkBall21.Checked) Or (Not chkBall22.Checked) Or (Not chkBall27.Checked) Or (Not chkBall28.Checked) Or (Not chkBall32.Checked) Or (Not chkBall33.Checked) Or (Not chkBall38.Checked) Or (Not chkBall39.Checked) Or (Not chkBall43.Checked) Or (Not chkBall44.Checked) Or (Not chkBall49.Checked) Then
                    tempBall(5) = True
                    tempBall(6) = True
                    tempBall(11) = True
                    tempBall(16) = True
                    tempBall(17) = True
                    tempBall(21) = True
                    tempBall(22) = True
                    tempBall(27) = True
                    tempBall(28) = True
                    tempBall(32) = True
                    tempBall(33) = True
                    tempBall(38) = True
                    tempBall(39) = True
                    tempBall(43) = True
                    tempBall(44) = True
                    tempBall(49) = True
                Else
                    tempBall(5) = False
                    tempBall(6) = False
                    tempBall(11) = False
                    tempBall(16) = False
                    tempBall(17) = False
                    tempBall(21) = False
                    tempBall(22) = False
                    tempBall(27) = False
                    tempBall(28) = False
                    tempBall(32) = False
                    tempBall(33) = False
                    tempBall(38) = False
                    tempBall(39) = False
                    tempBall(43) = False
                    tempBall(44) = False
                    tempBall(49) = False
                End If
            Case CType("Blue", String)
                If (Not chkBall3.Checked) Or (Not chkBall4.Checked) Or (Not chkBall9.Checked) Or (Not chkBall10.Checked) Or (Not chkBall14.Checked) Or (Not chkBall15.Checked) Or (Not chkBall20.Checked) Or (Not chkBall25.Checked) Or (Not chkBall26.Checked) Or (Not chkBall31.Checked) Or (Not chkBall36.Checked) Or (Not chkBall37.Checked) Or (Not chkBall41.Checked) Or (Not chkBall42.Checked) Or (Not chkBall47.Checked) Or (Not chkBall48.Checked) Then
                    tempBall(3) = True
                    tempBall(4) = True
                    tempBall(9) = True
                    tempBall(10) = True
                    tempBall(14) = True
                    tempBall(15) = True
                    tempBall(20) = True
                    tempBall(25) = True
                    tempBall(26) = True
                    tempBall(31) = True
                    tempBall(36) = True
                    tempBall(37) = True
                    tempBall(41) = True
                    tempBall(42) = True
                    tempBall(47) = True
                    tempBall(48) = True
                Else
                    tempBall(3) = False
                    tempBall(4) = False
                    tempBall(9) = False
                    tempBall(10) = False
                    tempBall(14) = False
                    tempBall(15) = False
                    tempBall(20) = False
                    tempBall(25) = False
                    tempBall(26) = False
                    tempBall(31) = False
                    tempBall(36) = False
                    tempBall(37) = False
                    tempBall(41) = False
                    tempBall(42) = False
                    tempBall(47) = False
                    tempBall(48) = False
                End If
            ' Inverts the selection held in BallsArray rather than toggling by checkboxes.
            ' Example: if 1 and 2 were selected, every number except 1 and 2 becomes selected.
            Case CType("Opposite", String)
                For i = 1 To 49
                    If BallsArray(i) Then
                        tempBall(i) = False
                    Else
                        tempBall(i) = True
                    End If
                Next
            ' Selects all 49 numbers unconditionally, with no toggle test.
            Case CType("Full", String)
                For i = 1 To 49
                    tempBall(i) = True
                Next
        End Select
        ' x counts the selected numbers already replayed, so the last selected one can be
        ' recognised below.
        Dim x As Int16 = 0
        For i = 1 To 49
            If tempBall(i) Then chooseCount += 1S
        Next
        ' The page is cleared before the copy is replayed, so nothing from the old selection
        ' survives unless it is also set in tempBall.
        ClearMainPage()
        ' If the toggle switched off every selected number, chooseCount is 0 and the page stays
        ' cleared.
        If chooseCount > 0 Then
            For i = 1 To 49
                If tempBall(i) Then
                    x += 1S
                    ' Every selected number except the last is marked in BallsArray before its
                    ' autoBallClick call. The last one is left as ClearMainPage set it, and
                    ' lblTotalBalls is first set to the number of balls already marked. Example:
                    ' selection {1, 11, 21} gives chooseCount 3; 1 and 11 are marked, and before
                    ' 21 is clicked the label reads "2".
                    If x < chooseCount Then
                        BallsArray(i) = True
                    Else
                        lblTotalBalls.Text = CType(chooseCount - 1, String)
                    End If
                    ' autoBallClick runs for every selected number in ascending order, including
                    ' the last, after the BallsArray or label update for that number.
                    autoBallClick(CType(i, Int16))
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Each handler below just forwards the key string for its button; the key must match a Case
    ''' label in groupButtonClick exactly, or the click only rebuilds the current selection.
    ''' </summary>
    Private Sub btnGroup1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup1.Click
        groupButtonClick(CType(1, String))
    End Sub
    Private Sub btnGroup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup2.Click
        groupButtonClick(CType(2, String))
    End Sub
    Private Sub btnGroup3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup3.Click
        groupButtonClick(CType(3, String))
    End Sub
    Private Sub btnGroup4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup4.Click
        groupButtonClick(CType(4, String))
    End Sub
    Private Sub btnGroup5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup5.Click
        groupButtonClick(CType(5, String))
    End Sub
    Private Sub btnGroup6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup6.Click
        groupButtonClick(CType(6, String))
    End Sub
    Private Sub btnGroup7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup7.Click
        groupButtonClick(CType(7, String))
    End Sub
    Private Sub btnGroup8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup8.Click
        groupButtonClick(CType(8, String))
    End Sub
    Private Sub btnGroup9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup9.Click
        groupButtonClick(CType(9, String))
    End Sub
    Private Sub btnGroup0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup0.Click
        groupButtonClick(CType(0, String))
    End Sub
    Private Sub btnGroup10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup10.Click
        groupButtonClick(CType(10, String))
    End Sub
    Private Sub btnGroup20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup20.Click
        groupButtonClick(CType(20, String))
    End Sub
    Private Sub btnGroup30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup30.Click
        groupButtonClick(CType(30, String))
    End Sub
    Private Sub btnGroup40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup40.Click
        groupButtonClick(CType(40, String))
    End Sub
    Private Sub btnGroup50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGroup50.Click
        groupButtonClick(CType(50, String))
    End Sub
    Private Sub btnAllEven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllEven.Click
        groupButtonClick(CType("Even", String))
    End Sub
    Private Sub btnAllOdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOdd.Click
        groupButtonClick(CType("Odd", String))
    End Sub
    Private Sub btnAllRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllRed.Click
        groupButtonClick(CType("Red", String))
    End Sub
    Private Sub btnAllGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllGreen.Click
        groupButtonClick(CType("Green", String))
    End Sub
    Private Sub btnAllBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllBlue.Click
        groupButtonClick(CType("Blue", String))
    End Sub
    Private Sub btnOpposite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpposite.Click
        groupButtonClick(CType("Opposite", String))
    End Sub
    ''' <summary>
    ''' Starts the hover animation from frame count 1 on button slot 9. The tmrButton tick that uses
    ''' these fields is what advances the frames.
    ''' </summary>
    Private Sub btnSetting_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.MouseEnter
        animationButtonCount = 1S
        animationButtonSelect = 9
        tmrButton.Enabled = True
    End Sub
    Private Sub btnSetting_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.MouseLeave
        ' The timer is stopped before the image is reset, so a late tick cannot overwrite the
        ' restored image at index 9 of the 24-pixel button list.
        tmrButton.Enabled = False
        btnSetting.Image = ImageListButton24.Images(9)
    End Sub
    ''' <summary>
    ''' Opens a new settings form and hands it this form through Instance before it is shown, so the
    ''' settings form can refer back to this one from the start.
    ''' </summary>
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        Dim settingFrm As New frmSetting
        settingFrm.Instance(Me)
        ' Show is modeless and this form stays usable, so disabling the button stops repeated
        ' clicks from creating more settings forms while it stays disabled.
        btnSetting.Enabled = False
        settingFrm.Show()
    End Sub
End Class
