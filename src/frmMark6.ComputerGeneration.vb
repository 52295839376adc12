' Picks lottery numbers for the user and turns them into tickets, using the 49 numbers split into
' three colour groups. compGenerationNoRepeat sets random red, green and blue counts that add up
' to six times the requested ticket count, then checks that many distinct numbers through
' autoBallClick. It then calls genNoRepeatResult, which shuffles the checked numbers, cuts them
' into six-number tickets that share no number, can filter them, and builds the result title.
' compGeneration checks a random or chosen number of balls per colour, and can use the numbers
' drawn in the last few draws to exclude, require or limit the choice. Both depend on the shared
' BallsArray and lblTotalBalls staying in step with the ball checkboxes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Unchecks the checkbox for ball i; values outside 1 to 49 match no case and change nothing.
    ''' </summary>
    Private Sub autoBallUnClick(ByVal i As Short)
        Select Case i
            Case 1
                chkBall1.Checked = False
            Case 2
                chkBall2.Checked = False
            Case 3
                chkBall3.Checked = False
            Case 4
                chkBall4.Checked = False
            Case 5
                chkBall5.Checked = False
            Case 6
                chkBall6.Checked = False
            Case 7
                chkBall7.Checked = False
            Case 8
                chkBall8.Checked = False
            Case 9
                chkBall9.Checked = False
            Case 10
                chkBall10.Checked = False

            Case 11
                chkBall11.Checked = False
            Case 12
                chkBall12.Checked = False
            Case 13
                chkBall13.Checked = False
            Case 14
                chkBall14.Checked = False
            Case 15
                chkBall15.Checked = False
            Case 16
                chkBall16.Checked = False
            Case 17
                chkBall17.Checked = False
            Case 18
                chkBall18.Checked = False
            Case 19
                chkBall19.Checked = False
            Case 20
                chkBall20.Checked = False

            Case 21
                chkBall21.Checked = False
            Case 22
                chkBall22.Checked = False
            Case 23
                chkBall23.Checked = False
            Case 24
                chkBall24.Checked = False
            Case 25
                chkBall25.Checked = False
            Case 26
                chkBall26.Checked = False
            Case 27
                chkBall27.Checked = False
            Case 28
                chkBall28.Checked = False
            Case 29
                chkBall29.Checked = False
            Case 30
                chkBall30.Checked = False

            Case 31
                chkBall31.Checked = False
            Case 32
                chkBall32.Checked = False
            Case 33
                chkBall33.Checked = False
            Case 34
                chkBall34.Checked = False
            Case 35
                chkBall35.Checked = False
            Case 36
                chkBall36.Checked = False
            Case 37
                chkBall37.Checked = False
            Case 38
                chkBall38.Checked = False
            Case 39
                chkBall39.Checked = False
            Case 40
                chkBall40.Checked = False

            Case 41
                chkBall41.Checked = False
            Case 42
                chkBall42.Checked = False
            Case 43
                chkBall43.Checked = False
            Case 44
                chkBall44.Checked = False
            Case 45
                chkBall45.Checked = False
            Case 46
                chkBall46.Checked = False
            Case 47
                chkBall47.Checked = False
            Case 48
                chkBall48.Checked = False
            Case 49
                chkBall49.Checked = False
        End Select
    End Sub
	''' <summary>
	''' Maps a ball number to its colour group: 17 numbers are Red, 16 Green and 16 Blue, covering 1
	''' to 49 exactly once; 0 or anything above 49 returns "None". The quota logic elsewhere relies
	''' on these sizes, 17/16/16.
	''' </summary>
	Public Function checkBallColor(ByVal ballNumber As Byte) As String
		If ballNumber = 1 Or ballNumber = 2 Or ballNumber = 7 Or ballNumber = 8 Or ballNumber = 12 Or ballNumber = 13 Or ballNumber = 18 Or ballNumber = 19 Or ballNumber = 23 Or ballNumber = 24 Or ballNumber = 29 Or ballNumber = 30 Or ballNumber = 34 Or ballNumber = 35 Or ballNumber = 40 Or ballNumber = 45 Or ballNumber = 46 Then
			checkBallColor = "Red"
		ElseIf ballNumber = 5 Or ballNumber = 6 Or ballNumber = 11 Or ballNumber = 16 Or ballNumber = 17 Or ballNumber = 21 Or ballNumber = 22 Or ballNumber = 27 Or ballNumber = 28 Or ballNumber = 32 Or ballNumber = 33 Or ballNumber = 38 Or ballNumber = 39 Or ballNumber = 43 Or ballNumber = 44 Or ballNumber = 49 Then 
			checkBallColor = "Green"
		ElseIf ballNumber = 3 Or ballNumber = 4 Or ballNumber = 9 Or ballNumber = 10 Or ballNumber = 14 Or ballNumber = 15 Or ballNumber = 20 Or ballNumber = 25 Or ballNumber = 26 Or ballNumber = 31 Or ballNumber = 36 Or ballNumber = 37 Or ballNumber = 41 Or ballNumber = 42 Or ballNumber = 47 Or ballNumber = 48 Then 
			checkBallColor = "Blue"
		Else
			checkBallColor = "None"
		End If
	End Function
    ''' <summary>
    ''' Builds "tickets" six-number tickets from the checked balls so that no number appears in two
    ''' tickets, then fills ResultGenArray, TotalTickets and titleResultGen and hands off to
    ''' generationEnd. The caller is expected to have checked exactly 6 * tickets balls.
    ''' </summary>
    Private Sub genNoRepeatResult(ByVal tickets As Short)
        Dim i As Long
        Dim tempi As Long = 0
        Dim temptickets As Long = 0
        Dim temp As Long
        Dim L As Short
        Dim K As Short
        Dim J As Short
        Dim steps As Short = 1
        ' Holds the checked numbers at 1-based positions; index 0 is unused.
        Dim ballNumber(49) As Byte
        Dim temp2 As Short
        Dim str, genMode As String

        ' Filter mode loads the filter settings before any ticket is tested, and the mode string
        ' decides both the filtering and the wording of the status and title.
        If chkFilter.Checked Then
            genMode = "FILTER"
            readFilterRegistry()
        Else
            genMode = "SMART"
        End If

        ' Does nothing unless the tab is enabled and at least six balls are checked, so a ticket
        ' can always be filled.
        If tabMark6.Enabled And CByte(lblTotalBalls.Text) >= 6 Then
            str = "六合彩電腦飛"
            hidePageButton()
            hideCheckPageButton()
            ' cancelGeneration is cleared before the loop and tested on every pass, so a cancel
            ' set during the loop stops ticket building early.
            cancelGeneration = False
            cmdCancel.Enabled = False
            cmdPause.Enabled = False
            clearPrize()
            L = 1
            ' Copies each checked number in ascending order into Result, which is used for the
            ' title, and into ballNumber, which is shuffled; L ends one past the count.
            For tempi = 1 To 49
                If BallsArray(tempi) Then
                    Result(L) = tempi
                    ballNumber(L) = tempi
                    L += 1
                End If
            Next tempi
            ' Shuffles by 200 random swaps of two positions within 1..count; J may equal K, which
            ' leaves the order unchanged for that swap.
            For i = 1 To 200
                J = Int(Rnd() * CByte(lblTotalBalls.Text)) + 1
                K = Int(Rnd() * CByte(lblTotalBalls.Text)) + 1
                temp2 = ballNumber(J)
                ballNumber(J) = ballNumber(K)
                ballNumber(K) = temp2
            Next i
            If genMode = "FILTER" Then
                rtbText(rtbResult, "六合彩電腦飛過濾 計算中!", System.Drawing.Color.Black)
            ElseIf genMode = "SMART" Then
                rtbText(rtbResult, "六合彩電腦飛 計算中!", System.Drawing.Color.Black)
            End If
            tabMark6.Enabled = False
            initStatusBar(True)
            temp = tickets
            ' Rows 1..tickets are used, each with columns 1..6 holding one ticket.
            ReDim ResultGenArray(temp + 1, 7)
            tempi = 0
            temptickets = 0
            ' tempi is the 0-based ticket index; temptickets counts tickets that passed the
            ' filter.
            Do While tempi + 1 <= tickets And Not cancelGeneration
                ' Ticket tempi takes the shuffled slice 6*tempi+1 to 6*tempi+6. For example, with
                ' 12 balls and 2 tickets, ticket 1 gets positions 1–6 and ticket 2 gets 7–12, so
                ' the two cannot repeat a number.
                ResultGenArray(tempi + 1, 1) = ballNumber(6 * tempi + 1)
                ResultGenArray(tempi + 1, 2) = ballNumber(6 * tempi + 2)
                ResultGenArray(tempi + 1, 3) = ballNumber(6 * tempi + 3)
                ResultGenArray(tempi + 1, 4) = ballNumber(6 * tempi + 4)
                ResultGenArray(tempi + 1, 5) = ballNumber(6 * tempi + 5)
                ResultGenArray(tempi + 1, 6) = ballNumber(6 * tempi + 6)
                Call sortArray(ResultGenArray(tempi + 1, 1), ResultGenArray(tempi + 1, 2), ResultGenArray(tempi + 1, 3), ResultGenArray(tempi + 1, 4), _
                ResultGenArray(tempi + 1, 5), ResultGenArray(tempi + 1, 6))
                ' Passing tickets are packed to the front. If ticket 1 fails and ticket 2 passes,
                ' row 1 is overwritten with ticket 2 and temptickets becomes 1. Rows beyond
                ' temptickets keep stale data.
                If genMode = "FILTER" Then
                    If checkfilterAll(ResultGenArray(tempi + 1, 1), ResultGenArray(tempi + 1, 2), ResultGenArray(tempi + 1, 3), _
                      ResultGenArray(tempi + 1, 4), ResultGenArray(tempi + 1, 5), ResultGenArray(tempi + 1, 6)) Then
                        ResultGenArray(temptickets + 1, 1) = ResultGenArray(tempi + 1, 1)
                        ResultGenArray(temptickets + 1, 2) = ResultGenArray(tempi + 1, 2)
                        ResultGenArray(temptickets + 1, 3) = ResultGenArray(tempi + 1, 3)
                        ResultGenArray(temptickets + 1, 4) = ResultGenArray(tempi + 1, 4)
                        ResultGenArray(temptickets + 1, 5) = ResultGenArray(tempi + 1, 5)
                        ResultGenArray(temptickets + 1, 6) = ResultGenArray(tempi + 1, 6)
                        temptickets += 1
                    End If
                    updateStatusBar(str & "過濾 計算中: ", tempi, temp, "注")
                ElseIf genMode = "SMART" Then
                    updateStatusBar(str & " 計算中: ", tempi, temp, "注")
                End If
                tempi += 1
            Loop
            ' In filter mode only the passing tickets are counted and charged; in smart mode every
            ' requested ticket is counted.
            If genMode = "FILTER" Then
                TotalTickets = temptickets
                titleResultGen = str & vbNewLine & optCompGenNoRepeat.Text & " - "
                filterTitle()
                titleResultGen = titleResultGen & vbNewLine & vbNewLine
            ElseIf genMode = "SMART" Then
                TotalTickets = tickets
                titleResultGen = str & vbNewLine & optCompGenNoRepeat.Text & vbNewLine & vbNewLine
            End If
            ' Lists the checked numbers as two-digit values, comma separated, with no comma after
            ' the last one.
            titleResultGen = titleResultGen & "選取號碼: " & lblTotalBalls.Text & "個" & vbNewLine
            For i = 1 To CByte(lblTotalBalls.Text)
                titleResultGen = titleResultGen & VB.Format(Result(i), "00")
                If i < CByte(lblTotalBalls.Text) Then
                    titleResultGen = titleResultGen & ", "
                End If
            Next i
            ' The cost is TotalTickets times chargeForTicket, formatted with no decimals; for
            ' example, 3 tickets at 10 gives $30.
            titleResultGen = titleResultGen & vbNewLine & vbNewLine & "注數 : " & TotalTickets & "注 ($" & FormatNumber(TotalTickets * chargeForTicket, 0) & ")" & _
              vbNewLine & vbNewLine & "計算結果:" & vbNewLine
            changeAllButtonStyle(False)
            cmdPrintGen.Enabled = True
            cmdSave.Enabled = True
            cmdCancel.Enabled = False
            cmdPause.Enabled = False
            tabMark6.Enabled = True
            ' On cancel the title is prefixed with a notice and saving is disabled, while printing
            ' stays enabled.
            If cancelGeneration Then
                titleResultGen = "計算被取消了..." & vbNewLine & vbNewLine & titleResultGen
                optFull.Checked = False
                cmdSave.Enabled = False
            End If
            resetStatusBar()
            Call generationEnd(steps)
        End If
    End Sub
	''' <summary>
	''' Checks 6 × the spinner value distinct numbers with a random colour mix, then builds the same
	''' number of non-repeating tickets from them.
	''' </summary>
	Private Sub compGenerationNoRepeat()
        Dim tempRed As Short
        Dim rndNo As Short
        Dim tempGreenPage As Byte = 0
        Dim tempBluePage As Byte = 0
        Dim tempRedPage As Byte = 0
        Dim tempGreenNoLast As Short = 0
        Dim tempBlueNoLast As Short = 0
        Dim tempRedNoLast As Short = 0
        Dim compGenString As String
        Dim numberToSelect As Short
		
		ClearMainPage()
		Randomize
		compGenString = optCompGenNoRepeat.Text
		' For example, a spinner value of 2 gives 12 numbers and therefore 2 tickets.
		numberToSelect = nudCompGenNoRepeat.Value * 6
		' Redraws the red (0–17), green (0–16) and blue (0–16) counts until they add up exactly to
		' numberToSelect, for example 5 + 4 + 3 = 12. Each count stays within the size of its
		' colour group.
		Do While (tempRedPage + tempGreenPage + tempBluePage) <> numberToSelect
			tempRedPage = Int(Rnd() * 18)
			tempGreenPage = Int(Rnd() * 17)
			tempBluePage = Int(Rnd() * 17)
		Loop
		' tempRed counts every accepted ball, whatever its colour. Because the quotas add up to
		' numberToSelect, the loop ends exactly when all three quotas are full.
		Do While tempRed < numberToSelect Or tempRedNoLast < tempRedPage Or tempGreenNoLast < tempGreenPage Or tempBlueNoLast < tempBluePage
			rndNo = Int(Rnd() * 49) + 1
			' A random number is accepted only if it is not yet checked and its colour quota is
			' not yet full; any other draw is simply retried.
			If checkBallColor(rndNo) = "Red" And BallsArray(rndNo) = False And tempRedNoLast < tempRedPage Then
				tempRedNoLast = tempRedNoLast + 1
				tempRed = tempRed + 1
				BallsArray(rndNo) = True
				autoBallClick(rndNo)
			ElseIf checkBallColor(rndNo) = "Green" And BallsArray(rndNo) = False And tempGreenNoLast < tempGreenPage Then
				tempGreenNoLast = tempGreenNoLast + 1
				tempRed = tempRed + 1
				BallsArray(rndNo) = True
				autoBallClick(rndNo)
			ElseIf checkBallColor(rndNo) = "Blue" And BallsArray(rndNo) = False And tempBlueNoLast < tempBluePage Then
				tempBlueNoLast = tempBlueNoLast + 1
				tempRed = tempRed + 1
				BallsArray(rndNo) = True
				autoBallClick(rndNo)
			End If
		Loop
		lblTotalBalls.Text = numberToSelect
		' numberToSelect is always a multiple of 6, so the division gives a whole ticket count.
		genNoRepeatResult(numberToSelect / 6)
    End Sub

    ''' <summary>
    ''' Checks balls on the main page by total and per-colour quota. When last6Draw is False, the
    ''' numbers from recent draws are excluded (nudLast 0), all pre-checked (nudLast 1) or the only
    ''' ones allowed (nudLast 2).
    ''' </summary>
    Private Sub compGeneration(ByVal last6Draw As Boolean)
        Dim b(50) As Boolean
        Dim rndNo As Short
        Dim fCount As Short
        Dim tempRed, tempGreen, tempBlue, tempLimit As Byte
        Dim tempRedSmart, tempGreenSmart, tempBlueSmart, tempTotal, numberToSelect As Short
        Dim i As Short
        Dim r As Byte = 0
        Dim g As Byte = 0
        Dim b1 As Byte = 0

        tempBlue = 0
        tempGreen = 0
        tempRed = 0
        tempLimit = 0


        ' Marks in b every number from the last nudCompGenNoLast draws, seven numbers per draw,
        ' then counts how many marked numbers fall in each colour (r, g, b1).
        If last6Draw = False Then
            For fCount = 1 To System.Convert.ToInt16(nudCompGenNoLast.Value)
                For i = 1 To 7
                    b(lastDrawArray(fCount, i)) = True
                Next i
            Next fCount

            'Count the colours of the balls in the last draws
            For fCount = 1 To 49
                If b(fCount) Then
                    Select Case checkBallColor(fCount)
                        Case "Red"
                            r = r + 1

                        Case "Green"
                            g = g + 1

                        Case "Blue"
                            b1 = b1 + 1
                    End Select
                End If
            Next fCount
        End If

        ClearMainPage()
        Randomize()

        ' A total of 隨機 means the total is itself random, taken from 1 up to the last item of
        ' cboTotal and redrawn until it lies in the range allowed by the mode.
        If cboTotal.Text.Equals("隨機") Then

            ' With no recent-draw rule, only the lower bound, cboTotal.Items(1), applies.
            If last6Draw Then
                Do While numberToSelect < cboTotal.Items(1)
                    numberToSelect = Int(Rnd() * cboTotal.Items(cboTotal.Items.Count - 1)) + 1
                Loop
            ElseIf last6Draw = False Then
                ' Exclude mode: the upper limit is the unmarked numbers left in each random colour
                ' (17 − r, 16 − g, 16 − b1) plus the fixed counts chosen for the other colours.
                If nudLast.Value = 0 Then

                    If cboRed.Text.Equals("隨機") Then
                        tempLimit = tempLimit + (17 - r)
                    Else
                        tempLimit = tempLimit + CByte(cboRed.SelectedItem)
                    End If

                    If cboGreen.Text.Equals("隨機") Then
                        tempLimit = tempLimit + (16 - g)
                    Else
                        tempLimit = tempLimit + CByte(cboGreen.SelectedItem)
                    End If

                    If cboBlue.Text.Equals("隨機") Then
                        tempLimit = tempLimit + (16 - b1)
                    Else
                        tempLimit = tempLimit + CByte(cboBlue.SelectedItem)
                    End If


                    ' The total lies between Items(1) and tempLimit; if tempLimit is below
                    ' Items(1), no value satisfies both bounds.
                    Do While numberToSelect < cboTotal.Items(1) Or numberToSelect > tempLimit
                        numberToSelect = Int(Rnd() * cboTotal.Items(cboTotal.Items.Count - 1)) + 1
                    Loop
                ElseIf nudLast.Value = 1 Then
                    ' Require mode: every recent number of a random colour must be checked, so
                    ' that colour's share is the lower limit.
                    If cboRed.Text.Equals("隨機") Then
                        tempLimit = tempLimit + r
                    Else
                        tempLimit = tempLimit + CByte(cboRed.SelectedItem)
                    End If

                    If cboGreen.Text.Equals("隨機") Then
                        tempLimit = tempLimit + g
                    Else
                        tempLimit = tempLimit + CByte(cboGreen.SelectedItem)
                    End If

                    If cboBlue.Text.Equals("隨機") Then
                        tempLimit = tempLimit + b1
                    Else
                        tempLimit = tempLimit + CByte(cboBlue.SelectedItem)
                    End If

                    ' The total lies between tempLimit and 49, and is also capped by the last item
                    ' of cboTotal.
                    Do While numberToSelect < tempLimit Or numberToSelect > 49
                        numberToSelect = Int(Rnd() * cboTotal.Items(cboTotal.Items.Count - 1)) + 1
                    Loop
                ElseIf nudLast.Value = 2 Then
                    ' Only mode: no more than the recent numbers of a random colour can be used,
                    ' so tempLimit is an upper limit, with a floor of 6.
                    If cboRed.Text.Equals("隨機") Then
                        tempLimit = tempLimit + r
                    Else
                        tempLimit = tempLimit + CByte(cboRed.SelectedItem)
                    End If

                    If cboGreen.Text.Equals("隨機") Then
                        tempLimit = tempLimit + g
                    Else
                        tempLimit = tempLimit + CByte(cboGreen.SelectedItem)
                    End If

                    If cboBlue.Text.Equals("隨機") Then
                        tempLimit = tempLimit + b1
                    Else
                        tempLimit = tempLimit + CByte(cboBlue.SelectedItem)
                    End If

                    Do While numberToSelect < 6 Or numberToSelect > tempLimit
                        numberToSelect = Int(Rnd() * cboTotal.Items(cboTotal.Items.Count - 1)) + 1
                    Loop
                End If
            End If
        Else
            numberToSelect = cboTotal.SelectedItem
        End If

        ' Redraws the three quotas until they add up exactly to numberToSelect. Fixed combo values
        ' are reused on every pass, so only the random colours vary.
        Do While (tempBlue + tempGreen + tempRed) <> numberToSelect
            ' tempBlue holds the red quota and tempRed holds the blue quota; tempGreen is green.
            ' The selection loop below uses the same pairing.
            If cboRed.Text.Equals("隨機") Then
                If last6Draw = False Then
                    ' With r = 5 recent red numbers: exclude mode gives 0–12, require mode gives
                    ' 5–17 and only mode gives 0–5, which keeps the quota within what the rule
                    ' allows.
                    If nudLast.Value = 0 Then
                        tempBlue = Int(Rnd() * (17 - r + 1))
                    ElseIf nudLast.Value = 1 Then
                        tempBlue = Int(Rnd() * (17 - r + 1)) + r
                    ElseIf nudLast.Value = 2 Then
                        tempBlue = Int(Rnd() * (r + 1))
                    End If
                Else
                    tempBlue = Int(Rnd() * 18)
                End If
            Else
                tempBlue = cboRed.SelectedItem
            End If

            If cboGreen.Text.Equals("隨機") Then
                If last6Draw = False Then
                    If nudLast.Value = 0 Then
                        tempGreen = Int(Rnd() * (16 - g + 1))
                    ElseIf nudLast.Value = 1 Then
                        tempGreen = Int(Rnd() * (16 - g + 1)) + g
                    ElseIf nudLast.Value = 2 Then
                        tempGreen = Int(Rnd() * (g + 1))
                    End If
                Else
                    tempGreen = Int(Rnd() * 17)
                End If
            Else
                tempGreen = cboGreen.SelectedItem
            End If

            If cboBlue.Text.Equals("隨機") Then
                If last6Draw = False Then
                    If nudLast.Value = 0 Then
                        tempRed = Int(Rnd() * (16 - b1 + 1))
                    ElseIf nudLast.Value = 1 Then
                        tempRed = Int(Rnd() * (16 - b1 + 1)) + b1
                    ElseIf nudLast.Value = 2 Then
                        tempRed = Int(Rnd() * (b1 + 1))
                    End If
                Else
                    tempRed = Int(Rnd() * 17)
                End If
            Else
                tempRed = cboBlue.SelectedItem
            End If
        Loop

        ' In require mode every recent number is checked first, and the colour counters start at
        ' r, g and b1 so these balls count toward their quotas.
        If last6Draw = False Then
            If nudLast.Value = 1 Then
                tempRedSmart = r
                tempGreenSmart = g
                tempBlueSmart = b1

                For fCount = 1 To 49
                    If b(fCount) Then
                        tempTotal = tempTotal + 1
                        ' Balls before the last one are flagged in BallsArray. For the ball that
                        ' reaches numberToSelect, the flag is not set; instead the label is set to
                        ' numberToSelect − 1 before autoBallClick runs.
                        If tempTotal < numberToSelect Then
                            BallsArray(fCount) = True
                        Else
                            lblTotalBalls.Text = numberToSelect - 1
                        End If
                        autoBallClick(fCount)
                    End If
                Next fCount
            End If
        End If

        ' Continues until the total is reached and every colour quota is met, using the swapped
        ' quota variables noted above.
        Do While tempTotal < numberToSelect Or tempRedSmart < tempBlue Or tempGreenSmart < tempGreen Or tempBlueSmart < tempRed
            rndNo = Int(Rnd() * 49) + 1

            If last6Draw = False Then
                ' Exclude mode redraws until it gets an unmarked number; only mode redraws until
                ' it gets a marked one. Require mode draws from all 49 numbers.
                If nudLast.Value = 0 Then
                    Do While b(rndNo)
                        rndNo = Int(Rnd() * 49) + 1
                    Loop
                ElseIf nudLast.Value = 2 Then
                    Do While b(rndNo) = False
                        rndNo = Int(Rnd() * 49) + 1
                    Loop
                End If
            End If

            ' Accepts the number only if it is not yet checked and its colour quota is still open;
            ' the last ball is handled the same way as in the require-mode pre-check above.
            If checkBallColor(rndNo) = "Red" And BallsArray(rndNo) = False And tempRedSmart < tempBlue Then
                tempRedSmart = tempRedSmart + 1
                tempTotal = tempTotal + 1
                If tempTotal < numberToSelect Then
                    BallsArray(rndNo) = True
                Else
                    lblTotalBalls.Text = numberToSelect - 1
                End If
                autoBallClick(rndNo)
            ElseIf checkBallColor(rndNo) = "Green" And BallsArray(rndNo) = False And tempGreenSmart < tempGreen Then
                tempGreenSmart = tempGreenSmart + 1
                tempTotal = tempTotal + 1
                If tempTotal < numberToSelect Then
                    BallsArray(rndNo) = True
                Else
                    lblTotalBalls.Text = numberToSelect - 1
                End If
                autoBallClick(rndNo)
            ElseIf checkBallColor(rndNo) = "Blue" And BallsArray(rndNo) = False And tempBlueSmart < tempRed Then
                tempBlueSmart = tempBlueSmart + 1
                tempTotal = tempTotal + 1
                If tempTotal < numberToSelect Then
                    BallsArray(rndNo) = True
                Else
                    lblTotalBalls.Text = numberToSelect - 1
                End If
                autoBallClick(rndNo)
            End If
        Loop
    End Sub
	''' <summary>
	''' Makes the option act like a button: selecting it runs a generation without the recent-draw
	''' rule, then clears it so it can be selected again. Clearing it raises this event again, but
	''' Checked is then False, so nothing else happens.
	''' </summary>
	Private Sub optCompGenSmart_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCompGenSmart.CheckedChanged
		If optCompGenSmart.Checked Then
			Call compGeneration(True)
			optCompGenSmart.Checked = False
		End If
	End Sub
	''' <summary>
	''' Rewrites the option caption to match the current mode (exclude, require or only) and the
	''' number of recent draws, then calls criteriaNoLastButton.
	''' </summary>
	Private Sub nudCompGenNoLast_ValueChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles nudCompGenNoLast.ValueChanged
		If nudLast.Value = 0 Then
			optCompGenNoLast.Text = "絕無近" & nudCompGenNoLast.Value & "期"
		ElseIf nudLast.Value = 1 Then
			optCompGenNoLast.Text = "必有近" & nudCompGenNoLast.Value & "期"
		ElseIf nudLast.Value = 2 Then
			optCompGenNoLast.Text = "只有近" & nudCompGenNoLast.Value & "期"
		End If
		Call criteriaNoLastButton()
	End Sub
End Class
