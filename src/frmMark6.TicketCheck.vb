' Checks simulated lottery tickets against one or more draws and keeps running prize, cost and
' profit totals. It also handles the number-grid clicks, the homepage link, and the cancel and
' pause buttons. checkPrize reads each draw from the seven result text boxes and scores every row
' of ResultGenArray against it. It records each ticket's wins in winArray and refreshes the
' labels, page buttons and status bar after every ticket. cmdCancel and cmdPause share the
' cancelGeneration flag with checkPrize, which checks it in both of its loops so a run can stop
' early. Both buttons are enabled only for the duration of a checkPrize run.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region "Checking"
    ''' <summary>
    ''' Scores every ticket in ResultGenArray against numberTime draws. With type "MANY", compGen
    ''' supplies each new draw; with "ONE", sortText prepares the entered draw. Any other type value
    ''' skips both calls but still scores against whatever the result boxes hold. Prize counts W1stT
    ''' to W7thT add up across all draws, so the totals cover the whole run rather than the last
    ''' draw alone.
    ''' </summary>
    Private Sub checkPrize(ByVal numberTime As Integer, ByVal type As String)
        Dim n As Long
        Dim m As Long
        Dim i As Short
        Dim j As Short
        Dim W1stT As Long
        Dim W2ndT As Long
        Dim W3rdT As Long
        Dim W4thT As Long
        Dim W5thT As Long
        Dim W6thT As Long
        Dim W7thT As Long
        Dim total_win As Long

        total_win = 1
        ' winArray row m keeps, in column 0, how many times ticket m has won in this run, and in
        ' columns 1 to 7 how many times it won each prize. ReDim without Preserve drops the
        ' previous run's tallies.
        ReDim winArray(TotalTickets, 8)
        Array.Clear(winArray, 0, winArray.Length)
        ReDim winDetailArray(TotalTickets)
        Array.Clear(winDetailArray, 0, winDetailArray.Length)
        ' The tab control is locked for the whole run and unlocked only after the loops finish.
        ' Cancel and pause are enabled because they are the only way to interrupt the run.
        tabMark6.Enabled = False
        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True
        txtCheckPage.Text = ""
        ' From here total_win counts distinct tickets that have won at least once. The lose count
        ' used for paging is TotalTickets minus this value.
        total_win = 0
        ' Paging starts with one page of winners and as many loser pages as the generation view
        ' had. The page buttons are shown only when the chosen view has more than one page.
        totalWinCheckPage = 1
        totalLoseCheckPage = totalResultGenPage
        Call hideCheckPageButton()
        If optShowWinLose.Checked = True Or optLoseTickets.Checked = True Then
            totalResultCheckPage = totalResultGenPage
            If totalResultCheckPage > 1 Then
                Call showCheckPageButton(totalResultCheckPage)
            End If
        End If
        Call initStatusBar(True)

        Dim Max As Long
        ' Max is the total number of ticket checks across all draws and serves as the denominator
        ' for the status bar progress.
        Max = numberTime * TotalTickets
        If type = "MANY" Then
            rtbText(rtbCheckResult, "勁多模擬對獎 計算中!", System.Drawing.Color.Black)
            ' In "MANY" mode the colour-winners option is cleared and locked, because results span
            ' many draws. "ONE" mode re-enables it.
            chkColorWinTickets.Checked = False
            chkColorWinTickets.Enabled = False
        ElseIf type = "ONE" Then
            rtbText(rtbCheckResult, "單一期模擬對獎 計算中!", System.Drawing.Color.Black)
            chkColorWinTickets.Enabled = True
        End If
        ' Each pass of n is one draw. The draw must be in txtResult1 to txtResult7 before Result1
        ' is read, which is why compGen or sortText runs first.
        For n = 1 To numberTime
            ' cancelGeneration is set by cmdCancel_Click or by answering No in cmdPause_Click.
            ' Both loops test it so a run stops after the current ticket.
            If cancelGeneration = True Then
                Exit For
            End If
            If type = "MANY" Then
                compGen()
            ElseIf type = "ONE" Then
                sortText()
            End If
            ' Result1(1) to Result1(6) hold the six main numbers and Result1(7) the extra number.
            ' They are compared by value with each ticket's numbers below.
            Result1(1) = txtResult1.Text
            Result1(2) = txtResult2.Text
            Result1(3) = txtResult3.Text
            Result1(4) = txtResult4.Text
            Result1(5) = txtResult5.Text
            Result1(6) = txtResult6.Text
            Result1(7) = txtResult7.Text
            ' The title is rebuilt for each draw. It gains the cancellation notice and the draw
            ' header only after the ticket loop ends.
            titleResultCheck = ""
            For m = 1 To TotalTickets
                If cancelGeneration = True Then
                    Exit For
                End If
                ' Column 0 of ResultGenArray is reused as the score slot, while columns 1 to 6
                ' hold the ticket's numbers. It must be zeroed here or scores from the previous
                ' draw would add up.
                ResultGenArray(m, 0) = 0
                ' Each ticket number adds 10 for every main number it equals and 5 if it equals
                ' the extra number. For example, four main matches plus the extra number give
                ' 4×10+5 = 45.
                For i = 1 To 6
                    For j = 1 To 6
                        If ResultGenArray(m, i) = Result1(j) Then
                            ResultGenArray(m, 0) = ResultGenArray(m, 0) + 10
                        End If
                    Next j
                    If ResultGenArray(m, i) = Result1(7) Then
                        ResultGenArray(m, 0) = ResultGenArray(m, 0) + 5
                    End If
                Next i
                ' Scores map to prizes as follows: 60 is six main numbers, 55 is five plus extra,
                ' 50 is five, 45 is four plus extra, 40 is four, 35 is three plus extra and 30 is
                ' three. Any other score, such as 25 or 20, wins nothing and leaves winArray
                ' untouched.
                Select Case ResultGenArray(m, 0)
                    Case 60
                        W1stT = W1stT + 1
                        ' winArray(m, 0) counts across draws, so total_win rises only on a
                        ' ticket's first win. A ticket that wins in draws 2 and 5 is counted once.
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 1) = winArray(m, 1) + 1
                    Case 55
                        W2ndT = W2ndT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 2) = winArray(m, 2) + 1
                    Case 50
                        W3rdT = W3rdT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 3) = winArray(m, 3) + 1
                    Case 45
                        W4thT = W4thT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 4) = winArray(m, 4) + 1
                    Case 40
                        W5thT = W5thT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 5) = winArray(m, 5) + 1
                    Case 35
                        W6thT = W6thT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 6) = winArray(m, 6) + 1
                    Case 30
                        W7thT = W7thT + 1
                        winArray(m, 0) = winArray(m, 0) + 1
                        If winArray(m, 0) = 1 Then
                            total_win = total_win + 1
                        End If
                        winArray(m, 7) = winArray(m, 7) + 1
                End Select
                ' The win page count is recomputed only when total_win moves into a new block of
                ' 1000. For example, total_win = 1001 gives Floor(1001/1000) = 1, and the
                ' remainder of 1 raises that to 2 pages.
                If total_win > 1000 And total_win Mod 1000 = 1 Then
                    totalWinCheckPage = Math.Floor(total_win / 1000)
                    If total_win Mod 1000 > 0 Then
                        totalWinCheckPage = totalWinCheckPage + 1
                    End If
                    If optWinTickets.Checked = True Then
                        Call showCheckPageButton(totalWinCheckPage)
                    End If
                End If
                ' Loser pages are recomputed whenever the number of never-winning tickets is above
                ' 1000 and an exact multiple of it. For example, 5000 tickets with 2000 winners
                ' leaves 3000 losers, which gives 3 pages.
                If ((TotalTickets - total_win) > 1000) And ((TotalTickets - total_win) Mod 1000 = 0) Then
                    totalLoseCheckPage = Math.Floor((TotalTickets - total_win) / 1000)
                    If ((TotalTickets - total_win) Mod 1000) > 0 Then
                        totalLoseCheckPage = totalLoseCheckPage - 1
                    End If
                    ' The page buttons are touched only while the losers view is selected. A
                    ' single page hides the buttons, and more than one shows them.
                    If optLoseTickets.Checked = True Then
                        If totalLoseCheckPage > 1 Then
                            Call showCheckPageButton(totalLoseCheckPage)
                        ElseIf totalLoseCheckPage = 1 Then
                            Call hideCheckPageButton()
                        End If
                    End If
                ElseIf ((TotalTickets - total_win) = 1000) Then
                    totalLoseCheckPage = 1
                    If optLoseTickets.Checked = True Then
                        Call hideCheckPageButton()
                    End If
                End If
                ' The labels are refreshed after every ticket so the running counts show while
                ' checking. A prize's count stays at zero until a ticket scores it.
                lbl1st.Text = "頭獎: " & W1stT
                lbl2nd.Text = "二獎: " & W2ndT
                lbl3rd.Text = "三獎: " & W3rdT
                lbl4th.Text = "四獎: " & W4thT
                lbl5th.Text = "五獎: " & W5thT
                lbl6th.Text = "六獎: " & W6thT
                lbl7th.Text = "七獎: " & W7thT
                ' Winnings are the sum of each prize count times its prize amount, formatted with
                ' no decimals.
                lblWin.Text = "獎金$ " & FormatNumber(W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize, 0)
                Dim win_lose As Long
                If type = "MANY" Then
                    ' The cost counts every ticket checked so far across draws. For example, 100
                    ' tickets at draw n = 3 and ticket m = 40 gives (2×100+40) = 240 tickets times
                    ' chargeForTicket.
                    lblPrincipal.Text = "本金$ " & FormatNumber(((n - 1) * TotalTickets + m) * chargeForTicket, 0)
                    win_lose = W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize - ((n - 1) * TotalTickets + m) * chargeForTicket
                    ' A result of zero is shown in white under the profit label and a positive one
                    ' in GreenYellow. A negative one is shown as a positive amount in red under
                    ' the loss label.
                    If win_lose = 0 Then
                        lblWinLose.Text = "利潤$ " & FormatNumber(win_lose, 0)
                        lblWinLose.ForeColor = System.Drawing.Color.White
                    ElseIf win_lose > 0 Then
                        lblWinLose.Text = "利潤$ " & FormatNumber(win_lose, 0)
                        lblWinLose.ForeColor = System.Drawing.Color.GreenYellow
                    Else
                        lblWinLose.Text = "損失$ " & FormatNumber(-(win_lose), 0)
                        lblWinLose.ForeColor = System.Drawing.Color.Red
                    End If
                    ' Progress for "MANY" uses the same cumulative ticket count as the cost,
                    ' measured against Max.
                    updateStatusBar("對獎中: ", (n - 1) * TotalTickets + m, Max, "注")
                ElseIf type = "ONE" Then
                    ' "ONE" mode counts only the tickets checked in the current draw, so cost and
                    ' progress use m alone.
                    lblPrincipal.Text = "本金$ " & FormatNumber(m * chargeForTicket, 0)
                    win_lose = W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize - m * chargeForTicket
                    If win_lose = 0 Then
                        lblWinLose.Text = "利潤$ " & FormatNumber(W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize - m * chargeForTicket, 0)
                        lblWinLose.ForeColor = System.Drawing.Color.White
                    ElseIf win_lose > 0 Then
                        lblWinLose.Text = "利潤$ " & FormatNumber(W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize - m * chargeForTicket, 0)
                        lblWinLose.ForeColor = System.Drawing.Color.GreenYellow
                    Else
                        ' A loss is displayed as cost minus winnings, so the shown figure is
                        ' positive.
                        lblWinLose.Text = "損失$ " & FormatNumber(m * chargeForTicket - (W1stT * firstPrize + W2ndT * secondPrize + W3rdT * thirdPrize + W4thT * forthPrize + W5thT * fifthPrize + W6thT * sixthPrize + W7thT * seventhPrize), 0)
                        lblWinLose.ForeColor = System.Drawing.Color.Red
                    End If
                    updateStatusBar("對獎中: ", m, Max, "次")
                End If
            Next

            ' After a cancel, the notice leads the title so the partial results are marked as
            ' incomplete.
            If cancelGeneration = True Then
                titleResultCheck = "對獎被取消了..." & vbNewLine & vbNewLine
            End If

            ' During a "MANY" run, every draw except the last is rendered at once through
            ' displayResultCheck into rtbCheckResult. The last draw only builds its title, leaving
            ' display to the code after the run.
            If type = "MANY" Then
                If n < numberTime Then
                    titleResultCheck = titleResultCheck & "勁多模擬對獎 [第 " & n & "/" & numberTime & " 次]" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
                    rtbCheckResult.Text = displayResultCheck(1, True)
                Else
                    titleResultCheck = titleResultCheck & "勁多模擬對獎 [" & numberTime & "次]" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
                End If
            ElseIf type = "ONE" Then
                titleResultCheck = titleResultCheck & "單一期模擬對獎" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
            End If
        Next
        ' Once all draws are done or cancelled, the run controls are disabled and the view resets
        ' to check page 1. showingPrize is set and the tab control is unlocked.
        cmdCancel.Enabled = False
        cmdPause.Enabled = False
        Call resetStatusBar()
        txtCheckPage.Text = 1
        showingPrize = True
        Call resetCheckPageButton()
        tabMark6.Enabled = True
    End Sub
#End Region
#Region "Number Grid"
#Region "Gen Grid Click"
    ''' <summary>
    ''' Each of the 49 ball images passes its own number, matching its name suffix, and the control
    ''' itself to printPassTotal.
    ''' </summary>
    Private Sub imgBall1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall1.Click
        printPassTotal(1, imgBall1)
    End Sub
    Private Sub imgBall2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall2.Click
        printPassTotal(2, imgBall2)
    End Sub
    Private Sub imgBall3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall3.Click
        printPassTotal(3, imgBall3)
    End Sub
    Private Sub imgBall4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall4.Click
        printPassTotal(4, imgBall4)
    End Sub
    Private Sub imgBall5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall5.Click
        printPassTotal(5, imgBall5)
    End Sub
    Private Sub imgBall6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall6.Click
        printPassTotal(6, imgBall6)
    End Sub
    Private Sub imgBall7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall7.Click
        printPassTotal(7, imgBall7)
    End Sub
    Private Sub imgBall8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall8.Click
        printPassTotal(8, imgBall8)
    End Sub
    Private Sub imgBall9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall9.Click
        printPassTotal(9, imgBall9)
    End Sub
    Private Sub imgBall10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall10.Click
        printPassTotal(10, imgBall10)
    End Sub
    Private Sub imgBall11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall11.Click
        printPassTotal(11, imgBall11)
    End Sub
    Private Sub imgBall12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall12.Click
        printPassTotal(12, imgBall12)
    End Sub
    Private Sub imgBall13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall13.Click
        printPassTotal(13, imgBall13)
    End Sub
    Private Sub imgBall14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall14.Click
        printPassTotal(14, imgBall14)
    End Sub
    Private Sub imgBall15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall15.Click
        printPassTotal(15, imgBall15)
    End Sub
    Private Sub imgBall16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall16.Click
        printPassTotal(16, imgBall16)
    End Sub
    Private Sub imgBall17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall17.Click
        printPassTotal(17, imgBall17)
    End Sub
    Private Sub imgBall18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall18.Click
        printPassTotal(18, imgBall18)
    End Sub
    Private Sub imgBall19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall19.Click
        printPassTotal(19, imgBall19)
    End Sub
    Private Sub imgBall20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall20.Click
        printPassTotal(20, imgBall20)
    End Sub
    Private Sub imgBall21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall21.Click
        printPassTotal(21, imgBall21)
    End Sub
    Private Sub imgBall22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall22.Click
        printPassTotal(22, imgBall22)
    End Sub
    Private Sub imgBall23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall23.Click
        printPassTotal(23, imgBall23)
    End Sub
    Private Sub imgBall24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall24.Click
        printPassTotal(24, imgBall24)
    End Sub
    Private Sub imgBall25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall25.Click
        printPassTotal(25, imgBall25)
    End Sub
    Private Sub imgBall26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall26.Click
        printPassTotal(26, imgBall26)
    End Sub
    Private Sub imgBall27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall27.Click
        printPassTotal(27, imgBall27)
    End Sub
    Private Sub imgBall28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall28.Click
        printPassTotal(28, imgBall28)
    End Sub
    Private Sub imgBall29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall29.Click
        printPassTotal(29, imgBall29)
    End Sub
    Private Sub imgBall30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall30.Click
        printPassTotal(30, imgBall30)
    End Sub
    Private Sub imgBall31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall31.Click
        printPassTotal(31, imgBall31)
    End Sub
    Private Sub imgBall32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall32.Click
        printPassTotal(32, imgBall32)
    End Sub
    Private Sub imgBall33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall33.Click
        printPassTotal(33, imgBall33)
    End Sub
    Private Sub imgBall34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall34.Click
        printPassTotal(34, imgBall34)
    End Sub
    Private Sub imgBall35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall35.Click
        printPassTotal(35, imgBall35)
    End Sub
    Private Sub imgBall36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall36.Click
        printPassTotal(36, imgBall36)
    End Sub
    Private Sub imgBall37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall37.Click
        printPassTotal(37, imgBall37)
    End Sub
    Private Sub imgBall38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall38.Click
        printPassTotal(38, imgBall38)
    End Sub
    Private Sub imgBall39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall39.Click
        printPassTotal(39, imgBall39)
    End Sub
    Private Sub imgBall40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall40.Click
        printPassTotal(40, imgBall40)
    End Sub
    Private Sub imgBall41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall41.Click
        printPassTotal(41, imgBall41)
    End Sub
    Private Sub imgBall42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall42.Click
        printPassTotal(42, imgBall42)
    End Sub
    Private Sub imgBall43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall43.Click
        printPassTotal(43, imgBall43)
    End Sub
    Private Sub imgBall44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall44.Click
        printPassTotal(44, imgBall44)
    End Sub
    Private Sub imgBall45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall45.Click
        printPassTotal(45, imgBall45)
    End Sub
    Private Sub imgBall46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall46.Click
        printPassTotal(46, imgBall46)
    End Sub
    Private Sub imgBall47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall47.Click
        printPassTotal(47, imgBall47)
    End Sub
    Private Sub imgBall48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall48.Click
        printPassTotal(48, imgBall48)
    End Sub
    Private Sub imgBall49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgBall49.Click
        printPassTotal(49, imgBall49)
    End Sub

#End Region
#End Region

    ''' <summary>
    ''' Opens the homepage address through the shell, which uses the system's default handler for
    ''' web links.
    ''' </summary>
    Private Sub lnkHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHomepage.LinkClicked
        Process.Start("http://www.lotteryhome.example")
    End Sub


    ''' <summary>
    ''' Sets animationButtonCount to 1 and animationButtonSelect to 11 before enabling tmrButton.
    ''' Index 11 matches the image restored on mouse leave.
    ''' </summary>
    Private Sub cmdCancel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 11
        tmrButton.Enabled = True
    End Sub
    Private Sub cmdCancel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseLeave
        ' The timer is stopped first, then the button goes back to image 11 of ImageListButton24.
        tmrButton.Enabled = False
        cmdCancel.Image = ImageListButton24.Images.Item(11) ' Original
    End Sub

    ''' <summary>
    ''' Only sets the flag. checkPrize finishes the current ticket, exits the ticket loop, adds the
    ''' cancellation notice and then stops the draw loop.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cancelGeneration = True
    End Sub

    ''' <summary>
    ''' Same hover setup as cmdCancel, but it selects image 3, the one restored when the mouse
    ''' leaves.
    ''' </summary>
    Private Sub cmdPause_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPause.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 3
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdPause_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPause.MouseLeave
        tmrButton.Enabled = False
        cmdPause.Image = ImageListButton24.Images.Item(3) ' Original
    End Sub

    ''' <summary>
    ''' The modal box holds up the run until the user answers. No sets cancelGeneration as Cancel
    ''' does, and Yes returns so checking continues where it was.
    ''' </summary>
    Private Sub cmdPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        If MsgBox("計算暫停! 你要繼續嗎?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "計算暫停") = MsgBoxResult.No Then
            cancelGeneration = True
        End If
    End Sub
End Class
