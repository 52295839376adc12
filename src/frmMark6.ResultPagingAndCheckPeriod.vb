' Handles the special analysis image clicks, paging through generated tickets and prize-check
' results, and choosing a year-and-draw range to compare. The page buttons move
' currentResultGenPage or currentResultCheckPage, wrapping around at either end, and write the new
' page into a text box. displayResultGen and displayResultCheck turn a page number into text lines
' built from ResultGenArray. The check version also reads winArray and winDetailArray, and filters
' by the win/lose option buttons, which share resetCheckPageButton to decide which page total
' applies. The four year and draw combo boxes rebuild their lists on entry so the start never
' passes the end. The period-check button is enabled only when both draws are chosen.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler from here through number 49 passes its own image control and its number, with
    ''' the "S" code, to analysisButtonClick, so all special-image behaviour lives in that one
    ''' routine.
    ''' </summary>
    Private Sub imgAnalysisSpecial18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial18.Click
        analysisButtonClick(imgAnalysisSpecial18, 18, "S")
    End Sub

    Private Sub imgAnalysisSpecial19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial19.Click
        analysisButtonClick(imgAnalysisSpecial19, 19, "S")
    End Sub

    Private Sub imgAnalysisSpecial20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial20.Click
        analysisButtonClick(imgAnalysisSpecial20, 20, "S")
    End Sub

    Private Sub imgAnalysisSpecial21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial21.Click
        analysisButtonClick(imgAnalysisSpecial21, 21, "S")
    End Sub

    Private Sub imgAnalysisSpecial22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial22.Click
        analysisButtonClick(imgAnalysisSpecial22, 22, "S")
    End Sub

    Private Sub imgAnalysisSpecial23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial23.Click
        analysisButtonClick(imgAnalysisSpecial23, 23, "S")
    End Sub

    Private Sub imgAnalysisSpecial24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial24.Click
        analysisButtonClick(imgAnalysisSpecial24, 24, "S")
    End Sub

    Private Sub imgAnalysisSpecial25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial25.Click
        analysisButtonClick(imgAnalysisSpecial25, 25, "S")
    End Sub

    Private Sub imgAnalysisSpecial26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial26.Click
        analysisButtonClick(imgAnalysisSpecial26, 26, "S")
    End Sub

    Private Sub imgAnalysisSpecial27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial27.Click
        analysisButtonClick(imgAnalysisSpecial27, 27, "S")
    End Sub

    Private Sub imgAnalysisSpecial28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial28.Click
        analysisButtonClick(imgAnalysisSpecial28, 28, "S")
    End Sub

    Private Sub imgAnalysisSpecial29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial29.Click
        analysisButtonClick(imgAnalysisSpecial29, 29, "S")
    End Sub

    Private Sub imgAnalysisSpecial30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial30.Click
        analysisButtonClick(imgAnalysisSpecial30, 30, "S")
    End Sub

    Private Sub imgAnalysisSpecial31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial31.Click
        analysisButtonClick(imgAnalysisSpecial31, 31, "S")
    End Sub

    Private Sub imgAnalysisSpecial32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial32.Click
        analysisButtonClick(imgAnalysisSpecial32, 32, "S")
    End Sub

    Private Sub imgAnalysisSpecial33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial33.Click
        analysisButtonClick(imgAnalysisSpecial33, 33, "S")
    End Sub

    Private Sub imgAnalysisSpecial34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial34.Click
        analysisButtonClick(imgAnalysisSpecial34, 34, "S")
    End Sub

    Private Sub imgAnalysisSpecial35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial35.Click
        analysisButtonClick(imgAnalysisSpecial35, 35, "S")
    End Sub

    Private Sub imgAnalysisSpecial36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial36.Click
        analysisButtonClick(imgAnalysisSpecial36, 36, "S")
    End Sub

    Private Sub imgAnalysisSpecial37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial37.Click
        analysisButtonClick(imgAnalysisSpecial37, 37, "S")
    End Sub

    Private Sub imgAnalysisSpecial38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial38.Click
        analysisButtonClick(imgAnalysisSpecial38, 38, "S")
    End Sub

    Private Sub imgAnalysisSpecial39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial39.Click
        analysisButtonClick(imgAnalysisSpecial39, 39, "S")
    End Sub

    Private Sub imgAnalysisSpecial40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial40.Click
        analysisButtonClick(imgAnalysisSpecial40, 40, "S")
    End Sub

    Private Sub imgAnalysisSpecial41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial41.Click
        analysisButtonClick(imgAnalysisSpecial41, 41, "S")
    End Sub

    Private Sub imgAnalysisSpecial42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial42.Click
        analysisButtonClick(imgAnalysisSpecial42, 42, "S")
    End Sub

    Private Sub imgAnalysisSpecial43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial43.Click
        analysisButtonClick(imgAnalysisSpecial43, 43, "S")
    End Sub

    Private Sub imgAnalysisSpecial44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial44.Click
        analysisButtonClick(imgAnalysisSpecial44, 44, "S")
    End Sub

    Private Sub imgAnalysisSpecial45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial45.Click
        analysisButtonClick(imgAnalysisSpecial45, 45, "S")
    End Sub

    Private Sub imgAnalysisSpecial46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial46.Click
        analysisButtonClick(imgAnalysisSpecial46, 46, "S")
    End Sub

    Private Sub imgAnalysisSpecial47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial47.Click
        analysisButtonClick(imgAnalysisSpecial47, 47, "S")
    End Sub

    Private Sub imgAnalysisSpecial48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial48.Click
        analysisButtonClick(imgAnalysisSpecial48, 48, "S")
    End Sub

    Private Sub imgAnalysisSpecial49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial49.Click
        analysisButtonClick(imgAnalysisSpecial49, 49, "S")
    End Sub

    ''' <summary>
    ''' Wraps forward: on the last page (currentResultGenPage = totalResultGenPage) the next page is
    ''' 1, so with 5 pages the order is 4, 5, 1.
    ''' </summary>
    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        If currentResultGenPage = totalResultGenPage Then
            currentResultGenPage = 1
        Else
            currentResultGenPage = currentResultGenPage + 1
        End If
        txtPage.Text = currentResultGenPage
    End Sub

    ''' <summary>
    ''' Wraps backward: from page 1 the previous page is totalResultGenPage, so with 5 pages the
    ''' order is 2, 1, 5.
    ''' </summary>
    Private Sub btnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviousPage.Click
        If currentResultGenPage = 1 Then
            currentResultGenPage = totalResultGenPage
        Else
            currentResultGenPage = currentResultGenPage - 1
        End If
        txtPage.Text = currentResultGenPage
    End Sub

    ''' <summary>
    ''' Jumps straight to the first page, keeping the text box and the page counter in step.
    ''' </summary>
    Private Sub btnPageMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageMin.Click
        txtPage.Text = 1
        currentResultGenPage = 1
    End Sub

    ''' <summary>
    ''' Jumps straight to the last page, using the same total that the next and previous buttons
    ''' wrap on.
    ''' </summary>
    Private Sub btnPageMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageMax.Click
        txtPage.Text = totalResultGenPage
        currentResultGenPage = totalResultGenPage
    End Sub

    ''' <summary>
    ''' Builds one text line per generated ticket on the requested page, optionally adding sum and
    ''' shape statistics depending on the two check boxes, and optionally prefixing titleResultGen.
    ''' </summary>
    Private Function displayResultGen(ByVal pageNumber As Short, ByVal showTitle As Boolean) As String
        displayResultGen = ""
        Dim i, k, totalWinLine, startResultPage, endResultPage As Long
        Dim j, sumNumber As Short

        ' The first ticket on page p is (p-1)*TICKETSPERPAGE+1, and the range covers 1000 tickets
        ' from there, clipped to TotalTickets. With 1000 per page, page 3 of 2500 tickets covers
        ' 2001 to 2500.
        startResultPage = (pageNumber - 1) * TICKETSPERPAGE + 1
        endResultPage = startResultPage + 1000 - 1
        If endResultPage > TotalTickets Then
            endResultPage = TotalTickets
        End If

        For i = startResultPage To endResultPage
            ' Each line is the ticket index, ")  ", then the six numbers zero-padded to two
            ' digits, so 7 prints as 07.
            displayResultGen = displayResultGen & i & ")  " & Format(ResultGenArray(i, 1), "00") & ", " & Format(ResultGenArray(i, 2), "00") & ", " & Format(ResultGenArray(i, 3), "00") & ", " & Format(ResultGenArray(i, 4), "00") & ", " & Format(ResultGenArray(i, 5), "00") & ", " & Format(ResultGenArray(i, 6), "00")

            If chkShowSum.Checked Then
                ' The sum of the six numbers, e.g. 1+2+3+4+5+6 = 21, is printed three digits wide
                ' as 021.
                sumNumber = ResultGenArray(i, 1) + ResultGenArray(i, 2) + ResultGenArray(i, 3)
                sumNumber = sumNumber + ResultGenArray(i, 4) + ResultGenArray(i, 5) + ResultGenArray(i, 6)
                displayResultGen = displayResultGen & " [總和=" & Format(sumNumber, "000")

                ' Sums below 151 are tagged 小 (small) and 151 or more 大 (big); the sum of 21 above
                ' is small.
                If sumNumber < 151 Then
                    displayResultGen = displayResultGen & ",小"
                Else
                    displayResultGen = displayResultGen & ",大"
                End If

                ' Parity of the sum picks 單 (odd) or 雙 (even), and this closing piece also ends
                ' the bracket opened for the sum; 21 gives 單.
                If sumNumber Mod 2 = 1 Then
                    displayResultGen = displayResultGen & ",單]"
                Else
                    displayResultGen = displayResultGen & ",雙]"
                End If

            End If
            If chkShowOther.Checked Then
                ' Only runs when chkShowOther is ticked; sumNumber is reused for each of the four
                ' statistics that follow, so each value is written out before the next overwrites
                ' it.
                sumNumber = countSideNumber(2026, 1, ResultGenArray(i, 1), ResultGenArray(i, 2), ResultGenArray(i, 3), ResultGenArray(i, 4), ResultGenArray(i, 5), ResultGenArray(i, 6), 0, 6)

                displayResultGen = displayResultGen & " [邊緣號碼=" & sumNumber & "]"

                ' Difference between the sixth and first numbers; for 01..06 this is 5, printed as
                ' 005.
                sumNumber = ResultGenArray(i, 6) - ResultGenArray(i, 1)
                displayResultGen = displayResultGen & " [頭尾號碼相距=" & Format(sumNumber, "000") & "]"

                ' Last three numbers' total minus the first three's total; for 01..06 that is 15 -
                ' 6 = 9.
                sumNumber = ResultGenArray(i, 4) + ResultGenArray(i, 5) + ResultGenArray(i, 6) - (ResultGenArray(i, 1) + ResultGenArray(i, 2) + ResultGenArray(i, 3))
                displayResultGen = displayResultGen & " [頭尾段總和相距=" & Format(sumNumber, "000") & "]"

                ' Adds the gaps inside the three pairs (1-2, 3-4, 5-6); for 01..06 each gap is 1,
                ' giving 3.
                sumNumber = (ResultGenArray(i, 2) - ResultGenArray(i, 1)) + (ResultGenArray(i, 4) - ResultGenArray(i, 3)) + (ResultGenArray(i, 6) - ResultGenArray(i, 5))
                displayResultGen = displayResultGen & " [三段相距總和=" & Format(sumNumber, "000") & "]"

            End If

            displayResultGen = displayResultGen & vbCrLf

        Next

        ' The title is placed in front only when requested, so a caller can append further pages
        ' without repeating it.
        If showTitle Then
            displayResultGen = titleResultGen & displayResultGen
        Else
            displayResultGen = displayResultGen
        End If

    End Function

    ''' <summary>
    ''' Same wrap-around rule as the generated-ticket pager, applied to currentResultCheckPage and
    ''' totalResultCheckPage.
    ''' </summary>
    Private Sub btnNextCheckPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextCheckPage.Click
        If currentResultCheckPage = totalResultCheckPage Then
            currentResultCheckPage = 1
        Else
            currentResultCheckPage = currentResultCheckPage + 1
        End If
        txtCheckPage.Text = currentResultCheckPage
    End Sub

    ''' <summary>
    ''' Wraps from page 1 back to totalResultCheckPage.
    ''' </summary>
    Private Sub btnPreviousCheckPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreviousCheckPage.Click
        If currentResultCheckPage = 1 Then
            currentResultCheckPage = totalResultCheckPage
        Else
            currentResultCheckPage = currentResultCheckPage - 1
        End If
        txtCheckPage.Text = currentResultCheckPage
    End Sub

    ''' <summary>
    ''' Only the text box is set here; currentResultCheckPage is left unchanged.
    ''' </summary>
    Private Sub btnCheckPageMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPageMin.Click
        txtCheckPage.Text = 1
    End Sub

    ''' <summary>
    ''' Only the text box is set to the last check page; currentResultCheckPage is left unchanged.
    ''' </summary>
    Private Sub btnCheckPageMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPageMax.Click
        txtCheckPage.Text = totalResultCheckPage
    End Sub

    ''' <summary>
    ''' Chooses the page total for the active filter: all tickets share the generated-ticket page
    ''' count, while winning-only and losing-only use their own totals. If no option is checked, the
    ''' previous total stays.
    ''' </summary>
    Private Sub resetCheckPageButton()
        If optShowWinLose.Checked Then
            totalResultCheckPage = totalResultGenPage
        ElseIf optWinTickets.Checked Then
            totalResultCheckPage = totalWinCheckPage
        ElseIf optLoseTickets.Checked Then
            totalResultCheckPage = totalLoseCheckPage
        End If

        ' The page buttons are shown only when there is more than one page; with a single page
        ' they stay as the caller left them, which is hidden in the option handlers.
        If totalResultCheckPage > 1 Then
            showCheckPageButton(totalResultCheckPage)
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the option that loses its tick and for the one that gains it,
    ''' so acting only when Checked is true runs this once per switch; showingPrize keeps it inert
    ''' until a prize check is being shown.
    ''' </summary>
    Private Sub optWinTickets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWinTickets.CheckedChanged
        If optWinTickets.Checked AndAlso showingPrize Then
            hideCheckPageButton()
            ' When the page box already shows 1, page 1 is redrawn here in black and the cancel
            ' message is marked red. Otherwise the counter is reset to 1 and only the box is
            ' updated.
            If txtCheckPage.Text = "1" Then
                rtbText(rtbCheckResult, displayResultCheck(currentResultCheckPage, True), Color.Black)
                colorText(rtbCheckResult, "對獎被取消了...", Color.Red)
                txtCheckPage.Focus()
            Else
                currentResultCheckPage = 1
                txtCheckPage.Text = currentResultCheckPage
            End If
            ' Called after the page is reset so the button set reflects the newly selected
            ' filter's page total.
            resetCheckPageButton()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as the winning-ticket option, for the losing-ticket filter.
    ''' </summary>
    Private Sub optLoseTickets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLoseTickets.CheckedChanged
        If optLoseTickets.Checked AndAlso showingPrize Then
            hideCheckPageButton()
            If txtCheckPage.Text = "1" Then
                rtbText(rtbCheckResult, displayResultCheck(currentResultCheckPage, True), Color.Black)
                colorText(rtbCheckResult, "對獎被取消了...", Color.Red)
                txtCheckPage.Focus()
            Else
                currentResultCheckPage = 1
                txtCheckPage.Text = currentResultCheckPage
            End If
            resetCheckPageButton()

        End If
    End Sub

    ''' <summary>
    ''' Same sequence again for the show-all filter, whose page total equals the generated-ticket
    ''' page total.
    ''' </summary>
    Private Sub optShowWinLose_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optShowWinLose.CheckedChanged
        If optShowWinLose.Checked AndAlso showingPrize Then
            hideCheckPageButton()
            If txtCheckPage.Text = "1" Then
                rtbText(rtbCheckResult, displayResultCheck(currentResultCheckPage, True), Color.Black)
                colorText(rtbCheckResult, "對獎被取消了...", Color.Red)
                txtCheckPage.Focus()
            Else
                currentResultCheckPage = 1
                txtCheckPage.Text = currentResultCheckPage
            End If
            resetCheckPageButton()
        End If
    End Sub

    ''' <summary>
    ''' Ticking reapplies win colouring through checkResultColor. Unticking repaints the current
    ''' text black and re-marks the cancel message in red, so that message stays highlighted either
    ''' way.
    ''' </summary>
    Private Sub chkColorWinTickets_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkColorWinTickets.CheckedChanged
        If chkColorWinTickets.Checked Then
            checkResultColor(rtbCheckResult)
        Else
            rtbText(rtbCheckResult, rtbCheckResult.Text, Color.Black)
            colorText(rtbCheckResult, "對獎被取消了...", Color.Red)
            txtCheckPage.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns one page of prize-check lines. Under the win-only or lose-only filter, pages count
    ''' only matching tickets, so the ticket index range for a page must be found by scanning
    ''' winArray first.
    ''' </summary>
    Private Function displayResultCheck(ByVal pageNumber As Short, ByVal showtitle As Boolean) As String
        displayResultCheck = ""
        Dim i, startResultPage, endResultPage As Long
        Dim winArrayCounter As Long
        Dim j As Short

        'Find start and end ticket number 
        startResultPage = 1
        i = 1
        winArrayCounter = 0

        ' With all tickets shown, the page range is positional, exactly as in displayResultGen.
        If optShowWinLose.Checked Then
            startResultPage = (pageNumber - 1) * TICKETSPERPAGE + 1
            endResultPage = startResultPage + 1000 - 1
            If endResultPage > TotalTickets Then
                endResultPage = TotalTickets
            End If
        ElseIf optWinTickets.Checked Then
            ' Counts winning tickets (winArray(i, 0) > 0) in order and stops once
            ' pageNumber*TICKETSPERPAGE have been seen. The start is the index of the
            ' ((pageNumber-1)*TICKETSPERPAGE+1)th match and the end is the last match reached.
            ' With 1000 per page, page 2 runs from the 1001st winner to the 2000th, or to the last
            ' winner.
            While i <= TotalTickets And winArrayCounter < pageNumber * TICKETSPERPAGE
                If winArray(i, 0) > 0 Then
                    winArrayCounter = winArrayCounter + 1
                    If winArrayCounter = (pageNumber - 1) * TICKETSPERPAGE + 1 Then
                        startResultPage = i
                    End If
                    endResultPage = i
                End If
                i = i + 1
            End While
        ElseIf optLoseTickets.Checked Then
            ' Same scan for losing tickets, those whose win count in winArray(i, 0) is zero.
            While i <= TotalTickets And winArrayCounter < pageNumber * TICKETSPERPAGE
                If winArray(i, 0) = 0 Then
                    winArrayCounter = winArrayCounter + 1
                    If winArrayCounter = (pageNumber - 1) * TICKETSPERPAGE + 1 Then
                        startResultPage = i
                    End If
                    endResultPage = i
                End If
                i = i + 1
            End While
        End If

        ' When no ticket matches, endResultPage keeps its default of 0 and startResultPage is 1,
        ' so this loop does nothing and only the title, if requested, is returned.
        For i = startResultPage To endResultPage
            ' The range between start and end can include tickets of the other kind, so each one
            ' is tested again against the active filter before it is written.
            If optShowWinLose.Checked Or (optWinTickets.Checked And winArray(i, 0) > 0) Or (optLoseTickets.Checked And winArray(i, 0) = 0) Then
                displayResultCheck = displayResultCheck & i & ")  "
                For j = 1 To 6
                    displayResultCheck = displayResultCheck & Format(ResultGenArray(i, j), "00")
                    If j < 6 Then
                        displayResultCheck = displayResultCheck & ", "
                    End If
                Next
                ' Column 0 of winArray is the ticket's total win count, and columns 1 to 7 are
                ' counts per prize tier, labelled 頭 and 二 through 七. Only tiers with a non-zero
                ' count appear, so a ticket with 2 first-tier and 1 third-tier wins reads
                ' [中3次][頭2三1].
                If winArray(i, 0) > 0 Then
                    displayResultCheck = displayResultCheck & "[中" & winArray(i, 0) & "次]["
                    If winArray(i, 1) > 0 Then
                        displayResultCheck = displayResultCheck & "頭" & winArray(i, 1)
                    End If

                    If winArray(i, 2) > 0 Then
                        displayResultCheck = displayResultCheck & "二" & winArray(i, 2)
                    End If

                    If winArray(i, 3) > 0 Then
                        displayResultCheck = displayResultCheck & "三" & winArray(i, 3)
                    End If

                    If winArray(i, 4) > 0 Then
                        displayResultCheck = displayResultCheck & "四" & winArray(i, 4)
                    End If

                    If winArray(i, 5) > 0 Then
                        displayResultCheck = displayResultCheck & "五" & winArray(i, 5)
                    End If

                    If winArray(i, 6) > 0 Then
                        displayResultCheck = displayResultCheck & "六" & winArray(i, 6)
                    End If

                    If winArray(i, 7) > 0 Then
                        displayResultCheck = displayResultCheck & "七" & winArray(i, 7)
                    End If

                    displayResultCheck = displayResultCheck & "]"
                    ' The ticket's entry in winDetailArray follows directly after the tier
                    ' bracket, with no separator added.
                    displayResultCheck = displayResultCheck & winDetailArray(i)
                Else
                    ' Tickets with no wins get the 唔中 tag instead of tier counts.
                    displayResultCheck = displayResultCheck & "[唔中]"
                End If

                displayResultCheck = displayResultCheck & vbCrLf

            End If
        Next

        If showtitle Then
            displayResultCheck = titleResultCheck & displayResultCheck
        Else
            displayResultCheck = displayResultCheck
        End If

    End Function

    Private Sub chkShowUpdateStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowUpdateStatus.CheckedChanged
        If chkShowUpdateStatus.Checked Then
            chkShowUpdateStatus.Text = "On"
        Else
            chkShowUpdateStatus.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Compares the primary screen's full bounds with the required size. If either width or height
    ''' is smaller, it shows a warning naming formName and both sizes and returns False; otherwise
    ''' it returns True.
    ''' </summary>
    Function checkResolution(ByVal x As Short, ByVal y As Short, ByVal formName As String) As Boolean
        Dim screenX As Short = Screen.PrimaryScreen.Bounds.Width
        Dim screenY As Short = Screen.PrimaryScreen.Bounds.Height

        If screenX < x Or screenY < y Then
            MsgBox("您的顯示器解像度是 " & screenX & " x " & screenY & "!" & vbCrLf & formName & " 需要的解像度是 " & x & " x " & y & "!", MsgBoxStyle.Exclamation, "注意")
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub cmdCheckPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckPeriod.Click
        ' The combo texts look like "2020年" and "012期", so the first four characters give the year
        ' and the first three give the draw number, here 2020 and 12. The check button is only
        ' enabled once neither draw box shows the placeholder, which keeps these conversions on
        ' numeric text.
        comparePass(CShort(cboStartYear.Text.Substring(0, 4)), CShort(cboStartDraw.Text.Substring(0, 3)), CShort(cboEndYear.Text.Substring(0, 4)), CShort(cboEndDraw.Text.Substring(0, 3)))
    End Sub


    Private Sub cboStartYear_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartYear.Enter
        Dim selYear As String = cboStartYear.Text
        cboStartYear.Items.Clear()
        ' Rebuilds the start-year list from 1976 up to the chosen end year. Each year is inserted
        ' at the top, so the newest appears first, and the earlier text is then reselected when it
        ' is still in the list.
        For year As Short = 1976 To CShort(cboEndYear.Text.Substring(0, 4))
            cboStartYear.Items.Insert(0, year & "年")
        Next
        cboStartYear.SelectedItem = selYear
    End Sub

    Private Sub cboStartYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartYear.SelectedIndexChanged
        ' Changing the year sets the start draw back to the placeholder; when that changes its
        ' index, the draw box's SelectedIndexChanged handler disables the check button.
        cboStartDraw.SelectedItem = "未選期數"
    End Sub

    Private Sub cboStartDraw_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartDraw.Enter
        Dim startDraw As String = cboStartDraw.Text
        ' loadpass is called for the start year to refresh numberDraw, the number of draws that
        ' year, before the list is built from it.
        loadpass(CShort(cboStartYear.Text.Substring(0, 4)), ResultPassArray, numberDraw, "SORT")
        cboStartDraw.Items.Clear()
        cboStartDraw.Items.Insert(0, "未選期數")
        ' When both years are the same and an end draw is chosen, start draws are capped at that
        ' end draw. For end draw 050 the list reads the placeholder, then 050 down to 001, because
        ' each draw is inserted at index 1 just below the placeholder.
        If cboStartYear.Text = cboEndYear.Text And cboEndDraw.Text <> "未選期數" Then
            For draw As Short = 1 To CShort(cboEndDraw.Text.Substring(0, 3))
                cboStartDraw.Items.Insert(1, Format(draw, "000") & "期")
            Next
        Else
            For draw As Short = 1 To numberDraw
                cboStartDraw.Items.Insert(1, Format(draw, "000") & "期")
            Next
        End If
        cboStartDraw.SelectedItem = startDraw
    End Sub

    Private Sub cboStartDraw_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStartDraw.SelectedIndexChanged
        ' The check button needs real draws in both boxes; the placeholder in either disables it.
        If cboStartDraw.Text <> "未選期數" And cboEndDraw.Text <> "未選期數" Then
            cmdCheckPeriod.Enabled = True
        Else
            cmdCheckPeriod.Enabled = False
        End If
    End Sub

    Private Sub cboEndYear_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEndYear.Enter
        Dim selYear As String = cboEndYear.Text
        cboEndYear.Items.Clear()
        ' End years run from the chosen start year up to the current calendar year, newest first,
        ' so the end can never precede the start.
        For year As Short = CShort(cboStartYear.Text.Substring(0, 4)) To Date.Today.Year
            cboEndYear.Items.Insert(0, year & "年")
        Next
        cboEndYear.SelectedItem = selYear
    End Sub

    Private Sub cboEndYear_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEndYear.SelectedIndexChanged
        ' Resetting the end draw to the placeholder forces a new draw choice for the new year.
        cboEndDraw.SelectedItem = "未選期數"
    End Sub

    Private Sub cboEndDraw_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEndDraw.Enter
        Dim endDraw As String = cboEndDraw.Text
        loadpass(CShort(cboEndYear.Text.Substring(0, 4)), ResultPassArray, numberDraw, "SORT")
        cboEndDraw.Items.Clear()
        cboEndDraw.Items.Insert(0, "未選期數")
        If cboStartYear.Text = cboEndYear.Text And cboStartDraw.Text <> "未選期數" Then
            ' In the same year with a start draw chosen, end draws begin at that start draw. Start
            ' 010 with 80 draws gives the placeholder then 080 down to 010.
            For draw As Short = CShort(cboStartDraw.Text.Substring(0, 3)) To numberDraw
                cboEndDraw.Items.Insert(1, Format(draw, "000") & "期")
            Next
        Else
            For draw As Short = 1 To numberDraw
                cboEndDraw.Items.Insert(1, Format(draw, "000") & "期")
            Next
        End If
        cboEndDraw.SelectedItem = endDraw
    End Sub

    Private Sub cboEndDraw_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEndDraw.SelectedIndexChanged
        ' Same enabling rule as the start-draw box, so whichever box changes last settles the
        ' button state.
        If cboStartDraw.Text <> "未選期數" And cboEndDraw.Text <> "未選期數" Then
            cmdCheckPeriod.Enabled = True
        Else
            cmdCheckPeriod.Enabled = False
        End If
    End Sub


End Class
