' Counts, for a chosen span of draws, how often each pair of numbers appeared together in one
' draw, and shows the result on this form. Each period option's CheckedChanged handler calls
' countTotal. countTotal works out the span from the checked option and clears the shared
' twoInSameDrawArray and max. It then reloads draws year by year through Frm1.loadpass into
' ResultPassArray and numberDraw, tallies every pair and finishes with showText. labelText
' compares each count against max, so its colours only make sense after countTotal has refreshed
' max. Form load sets up the two numeric inputs and then checks the all-years option, which
' triggers the first count.
Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one pair count into a label. Zero and negative counts show as blank text. The label
    ''' turns red when the count equals the current max, so every pair tied for the highest count is
    ''' highlighted. If max is still 0, zero counts are coloured red even though their text is
    ''' blank.
    ''' </summary>
    Private Sub labelText(ByRef l As Label, ByVal n As Short)
        If n > 0 Then
            l.Text = n
        Else
            l.Text = ""
        End If
        If n = max Then
            l.ForeColor = Color.Red
        Else
            l.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole pair table from scratch on every call. It sets the group caption and a
    ''' mode key from the checked option, zeroes the table and max, accumulates pairs over the years
    ''' and draw ranges for that mode, and then redraws through showText. The key stays empty when
    ''' no option is checked, so no Case matches and the table stays all zero.
    ''' </summary>
    Private Sub countTotal()
        Dim draw_temp As Short
        Dim draw_first As Short
        Dim draw_last As Short
        Dim i_start As Short
        Dim i_stop As Short
        Dim 選擇時期 As String = ""
        If optAllYear.Checked = True Then
            grpTwoInSameDraw.Text = optAllYear.Text + " 同期開出次數"
            選擇時期 = "ALL"
        ElseIf opt36.Checked = True Then
            grpTwoInSameDraw.Text = "36 時期 同期開出次數"
            選擇時期 = "36"
        ElseIf opt40.Checked = True Then
            grpTwoInSameDraw.Text = "40 時期 同期開出次數"
            選擇時期 = "40"
        ElseIf opt42.Checked = True Then
            grpTwoInSameDraw.Text = "42 時期 同期開出次數"
            選擇時期 = "42"
        ElseIf opt45.Checked = True Then
            grpTwoInSameDraw.Text = "45 時期 同期開出次數"
            選擇時期 = "45"
        ElseIf opt47.Checked = True Then
            grpTwoInSameDraw.Text = "47 時期 同期開出次數"
            選擇時期 = "47"
        ElseIf opt49.Checked = True Then
            grpTwoInSameDraw.Text = "49 時期 同期開出次數"
            選擇時期 = "49"
        ElseIf optOneYear.Checked = True Then
            grpTwoInSameDraw.Text = optOneYear.Text & "年 同期開出次數"
            選擇時期 = "YEAR"
        ElseIf optLastSomething.Checked = True Then
            grpTwoInSameDraw.Text = optLastSomething.Text & " 同期開出次數"
            選擇時期 = "LASTSOMETHING"
        End If
        ' Both the counts and max must be reset here. Without this, counts from the previous
        ' selection would carry over and max could never fall.
        max = 0
        Array.Clear(twoInSameDrawArray, 0, twoInSameDrawArray.Length)
        Select Case 選擇時期
            Case "ALL"
                For year As Short = 1976 To RECENTYEAR
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If numberDraw > 0 Then
                        For i As Short = 1 To numberDraw
                            For n As Short = 1 To 6
                                ' Every draw row holds 7 numbers in columns 1 to 7. The n and j
                                ' loops visit each unordered column pair once: 6+5+4+3+2+1 = 21
                                ' pairs per draw.
                                For j As Short = n + 1 To 7
                                    ' The smaller number always goes in the first index, so a pair
                                    ' lands in one cell whatever order its columns are in. For
                                    ' example, 12 in column 2 and 5 in column 6 increment
                                    ' twoInSameDrawArray(5, 12), the same cell as 5 before 12.
                                    If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                        twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                        ' max is kept up to date on each increment, so after the
                                        ' loops it equals the largest cell without a second scan
                                        ' of the table.
                                        If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                            max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                        End If
                                    Else
                                        twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                        If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                            max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                        End If
                                    End If
                                Next
                            Next
                        Next
                    End If
                Next
            ' The fixed-period cases cover back-to-back ranges of years and draws. The first and
            ' last year of each range are cut by draw number, and the last draw of one period is
            ' followed by the first draw of the next one. For example, this case ends at draw 64
            ' of 1983, and the next case starts at draw 65 of 1983.
            Case "36"
                For year As Short = 1976 To 1983
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    ' Only the boundary year is cut short. Every earlier year is counted in full
                    ' up to the numberDraw that loadpass just returned.
                    If year = 1983 Then
                        draw_last = 64
                    Else
                        draw_last = numberDraw
                    End If
                    For i As Short = 1 To draw_last
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next
            ' Runs from draw 65 of 1983 through draw 78 of 1987. The first and last years are cut
            ' to those bounds, and the years in between are counted in full.
            Case "40"
                For year As Short = 1983 To 1987
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    ' draw_first and draw_last must be set on every pass through the year loop.
                    ' They are shared locals and would otherwise keep the previous year's bounds.
                    If year = 1983 Then
                        draw_first = 65
                    Else
                        draw_first = 1
                    End If
                    If year = 1987 Then
                        draw_last = 78
                    Else
                        draw_last = numberDraw
                    End If
                    For i As Short = draw_first To draw_last
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next
            ' Runs from draw 79 of 1987 through draw 7 of 1990, following on from the range of the
            ' previous case.
            Case "42"
                For year As Short = 1987 To 1990
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If year = 1987 Then
                        draw_first = 79
                    Else
                        draw_first = 1
                    End If
                    If year = 1990 Then
                        draw_last = 7
                    Else
                        draw_last = numberDraw
                    End If
                    For i As Short = draw_first To draw_last
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next
            ' Runs from draw 8 of 1990 through draw 45 of 1996.
            Case "45"
                For year As Short = 1990 To 1996
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If year = 1990 Then
                        draw_first = 8
                    Else
                        draw_first = 1
                    End If
                    If year = 1996 Then
                        draw_last = 45
                    Else
                        draw_last = numberDraw
                    End If
                    For i As Short = draw_first To draw_last
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next
            ' Runs from draw 46 of 1996 through draw 52 of 2002.
            Case "47"
                For year As Short = 1996 To 2002
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If year = 1996 Then
                        draw_first = 46
                    Else
                        draw_first = 1
                    End If
                    If year = 2002 Then
                        draw_last = 52
                    Else
                        draw_last = numberDraw
                    End If
                    For i As Short = draw_first To draw_last
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                Next
            ' Open-ended period: from draw 53 of 2002 through every draw of every year up to
            ' RECENTYEAR. Years that return no draws are skipped by the numberDraw check.
            Case "49"
                For year As Short = 2002 To RECENTYEAR
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If numberDraw > 0 Then
                        If year = 2002 Then
                            draw_first = 53
                        Else
                            draw_first = 1
                        End If
                        For i As Short = draw_first To numberDraw
                            For n As Short = 1 To 6
                                For j As Short = n + 1 To 7
                                    If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                        twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                        If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                            max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                        End If
                                    Else
                                        twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                        If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                            max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                        End If
                                    End If
                                Next
                            Next
                        Next
                    End If
                Next
            ' Counts every draw of the single year chosen in nudCountTotal.
            Case "YEAR"
                Frm1.loadpass(nudCountTotal.Value, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                If numberDraw > 0 Then
                    For i As Short = 1 To numberDraw
                        For n As Short = 1 To 6
                            For j As Short = n + 1 To 7
                                If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                    twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                    End If
                                Else
                                    twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                    If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                        max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                    End If
                                End If
                            Next
                        Next
                    Next
                End If
            ' Counts the most recent N draws, where N comes from nudLastSomething. It works
            ' backwards from the latest year to find the year and draw where the window starts,
            ' then counts forwards to RECENTYEAR.
            Case "LASTSOMETHING"
                Frm1.loadpass(2026, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                draw_temp = RECENTYEAR
                ' draw_first starts out holding how many draws are still needed, not a row index.
                draw_first = nudLastSomething.Value
                ' Each pass takes one year's worth of draws (the numberDraw loaded before the
                ' step) away from the remainder and loads the year before. The loop stops once the
                ' remainder fits inside the year now loaded. For example, N = 100 and 30 draws in
                ' the loaded year leave 70. If the previous year has 104 draws, the loop stops
                ' there.
                Do While draw_first > numberDraw
                    draw_temp = draw_temp - 1
                    draw_first = draw_first - numberDraw
                    Frm1.loadpass(draw_temp, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                Loop
                ' Turns the remaining count into the first row to read in draw_temp's year. With
                ' 104 draws and 70 still needed, the start is 104 - 70 + 1 = 35, and rows 35 to
                ' 104 supply exactly 70 draws.
                draw_first = numberDraw - draw_first + 1 'for loop start point
                ' Each year is loaded again here because ResultPassArray only holds one year at a
                ' time, and the backward search left it holding draw_temp's year. Only that first
                ' year is cut at draw_first. Later years are counted in full.
                For year As Short = draw_temp To RECENTYEAR
                    Frm1.loadpass(year, ResultPassArray, numberDraw, "SORT") 'The result change to passNumber size
                    If year = draw_temp Then
                        If numberDraw > 0 Then
                            For i As Short = draw_first To numberDraw
                                For n As Short = 1 To 6
                                    For j As Short = n + 1 To 7
                                        If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                            twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                            If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                                max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                            End If
                                        Else
                                            twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                            If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                                max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                            End If
                                        End If
                                    Next
                                Next
                            Next
                        End If
                    ElseIf year > draw_temp Then
                        If numberDraw > 0 Then
                            For i As Short = 1 To numberDraw
                                For n As Short = 1 To 6
                                    For j As Short = n + 1 To 7
                                        If ResultPassArray(i, n) > ResultPassArray(i, j) Then
                                            twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) + 1
                                            If twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n)) > max Then
                                                max = twoInSameDrawArray(ResultPassArray(i, j), ResultPassArray(i, n))
                                            End If
                                        Else
                                            twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) + 1
                                            If twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j)) > max Then
                                                max = twoInSameDrawArray(ResultPassArray(i, n), ResultPassArray(i, j))
                                            End If
                                        End If
                                    Next
                                Next
                            Next
                        End If
                    End If
                Next
        End Select
        ' Runs after all the modes, so the display is refreshed even when no mode matched and the
        ' table is all zero.
        showText()
    End Sub
    ''' <summary>
    ''' Sets the ranges and starting values of the two numeric inputs. Setting Value raises their
    ''' ValueChanged handlers, which copy the new values into the captions of the matching option
    ''' and button.
    ''' </summary>
    Public Sub initialNud()
        Dim Yr As Short 'Current call year
        Yr = Date.Today.Year
        ' The year is never allowed below 2007, so nudCountTotal's maximum is at least 2007 even
        ' when the system clock reads an earlier year.
        If Yr < 2007 Then
            Yr = 2007
        End If
        nudCountTotal.Maximum = Yr
        nudCountTotal.Value = Yr
        ' The largest window for the last-N option comes from Frm1.totalNumberOfDraws. The window
        ' starts at one draw.
        nudLastSomething.Maximum = Frm1.totalNumberOfDraws("1_36")
        nudLastSomething.Value = 1
    End Sub
    ''' <summary>
    ''' initialNud must run before optAllYear is checked. Checking it fires countTotal, and the
    ''' captions and input ranges should already be in place by then.
    ''' </summary>
    Private Sub frmTwoInSameDraw_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        initialNud()
        ' Centres this form over Frm1 first.
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2
        ' If the form would go past the left or right edge of the primary screen, it is centred on
        ' the screen horizontally instead. The next two lines do the same vertically.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
        ' Checking this option raises its CheckedChanged handler, which runs the first count over
        ' all years.
        optAllYear.Checked = True
        Me.Show()
    End Sub
    ''' <summary>
    ''' Lets the main form's button open this window again once it closes.
    ''' </summary>
    Private Sub frmTwoInSameDraw_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Frm1.btnTwoInSameDraw.Enabled = True
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the option that is unchecked and on the one that is checked.
    ''' The Checked test makes only the newly selected option run countTotal, so each switch
    ''' recounts once and not twice.
    ''' </summary>
    Private Sub optAllYear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAllYear.CheckedChanged
        If optAllYear.Checked Then countTotal()
    End Sub
    ''' <summary>
    ''' Handlers from here down to opt49 follow the same pattern: each one recounts only when its
    ''' own option becomes checked.
    ''' </summary>
    Private Sub opt36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt36.CheckedChanged
        If opt36.Checked Then countTotal()
    End Sub

    Private Sub opt40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt40.CheckedChanged
        If opt40.Checked Then countTotal()
    End Sub
    Private Sub opt42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt42.CheckedChanged
        If opt42.Checked Then countTotal()
    End Sub
    Private Sub opt45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt45.CheckedChanged
        If opt45.Checked Then countTotal()
    End Sub
    Private Sub opt47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt47.CheckedChanged
        If opt47.Checked Then countTotal()
    End Sub
    Private Sub opt49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt49.CheckedChanged
        If opt49.Checked Then countTotal()
    End Sub
    ''' <summary>
    ''' Runs on every change of btnOneYear, whether it becomes checked or unchecked. It selects the
    ''' one-year option so countTotal picks the "YEAR" mode, then recounts for the year currently in
    ''' nudCountTotal.
    ''' </summary>
    Private Sub btnOneYear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOneYear.CheckedChanged
        optOneYear.Checked = True
        countTotal()
    End Sub
    ''' <summary>
    ''' Same as the one-year button, but for the last-N-draws mode. It recounts using the current
    ''' value of nudLastSomething.
    ''' </summary>
    Private Sub btnLastSomething_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastSomething.CheckedChanged
        optLastSomething.Checked = True
        countTotal()
    End Sub
    ''' <summary>
    ''' Only copies the chosen year into the captions. It does not recount, so the table changes
    ''' only when one of the buttons or options is used.
    ''' </summary>
    Private Sub nudCountTotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCountTotal.ValueChanged
        btnOneYear.Text = nudCountTotal.Value
        optOneYear.Text = nudCountTotal.Value
    End Sub
    ''' <summary>
    ''' Builds the captions for the last-N option and button from the current value. Like the year
    ''' input, it does not recount on its own.
    ''' </summary>
    Private Sub nudLastSomething_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLastSomething.ValueChanged
        btnLastSomething.Text = "近" & nudLastSomething.Value & "期"
        optLastSomething.Text = "近" & nudLastSomething.Value & "期"
    End Sub
End Class
