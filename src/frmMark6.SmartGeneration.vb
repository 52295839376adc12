Option Strict Off
Option Explicit On
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the smart (reduced) ticket set for the picked balls into ResultGenArray and sets
	''' TotalTickets. Filter mode then keeps only the tickets that pass the saved filters. Nothing
	''' happens unless the tab is enabled, more than 6 balls are picked and one style option is
	''' checked.
	''' </summary>
	Private Sub genSmartResult()
		' i walks the ball numbers 1 to 49 when the picks are packed into Result, and its value is
		' what gets stored, not a position.
		Dim i As Long, ResultType As Long, RetType As Long
        Dim CombObj1 As Combination01
        Dim CombObj2 As Combination02
        Dim CombObj3 As Combination03
		' In a Dim list like this every name takes the trailing As Long, so ticketCount, ticketNo
		' and smartTicketCount are all Long. ticketCount is the row being read, ticketNo is the
		' next row to write in filter mode, and smartTicketCount is the expected size of the
		' chosen style.
		Dim ballCount, pageCount, TempArray(6), ticketCount, ticketNo, smartTicketCount As Long
        Dim totalGenTicket As Long
		' A Short is wide enough for the page count. The largest set, 151846 tickets, crosses the
		' thousand boundaries at 1001, 2001 and so on up to 151001. That is 151 extra pages, so
		' pageButtonCount ends at 152.
		Dim pageButtonCount As Short
		' Under the same Dim rule all four are Short. j is the next free slot in Result, tempVal
		' and temp are the two swap positions, and id holds one value while the two slots are
		' exchanged.
		Dim j, tempVal, temp, id As Short
		' All three are String. smartMode holds either "FILTER" or "SMART", and every later branch
		' on the mode compares against these exact strings.
		Dim temp0, auditTitle, smartMode As String
		
		temp0 = ""
		' The first page exists before any ticket is made; the loops below add one page button for
		' each further thousand tickets.
		pageButtonCount = 1
		ResultType = 0
		' Reset on each call because the title choice after the loop compares TotalTickets with
		' it. A stale value from the previous run would pick the wrong title.
		smartTicketCount = 0
		
        ' The saved filters are read before any ticket is generated, so checkfilterAll in the loop
        ' below tests against them.
        If chkFilter.Checked Then
            ' In filter mode the ticket loop moves kept rows down and drops the rest, and
            ' TotalTickets is then taken from ticketNo.
            smartMode = "FILTER"
            readFilterRegistry()
        Else
            ' In smart mode every generated row is kept, so the final TotalTickets is the counted
            ' row total unless the run is cancelled.
            smartMode = "SMART"
        End If

        ' All three helpers are created up front because all three are closed at the end,
        ' whichever one the chosen ball count uses.
        CombObj1 = New Combination01
        ' Each helper gets this form through Instance(Me) before any of its showText methods can
        ' be called from the Select Case below.
        CombObj1.Instance(Me)
        CombObj2 = New Combination02
        CombObj2.Instance(Me)
        CombObj3 = New Combination03
        CombObj3.Instance(Me)

        ' And does not short-circuit in Visual Basic, so lblTotalBalls.Text goes through CByte
        ' even when the tab is disabled. tabMark6 is disabled during the run and re-enabled only
        ' at the end, so this test also keeps the method from running twice at once.
        If tabMark6.Enabled And CByte(lblTotalBalls.Text) > 6 And (optStyle1.Checked Or optStyle2.Checked Or optStyle3.Checked Or optStyle4.Checked Or optStyle5.Checked Or optStyle6.Checked Or optStyle7.Checked Or optStyle8.Checked Or optStyle9.Checked) Then
            ' Both calls come before the first showPageButton of this run. pageButtonCount was set
            ' back to 1 above, so page numbering starts again from the first page.
            hidePageButton()
            hideCheckPageButton()
            ' The shuffle option is enabled here, before its Checked state is read further down to
            ' decide on the swaps and on sorting each row.
            optRandom.Enabled = True

            ' cancelGeneration is reset here; the ticket loop stops as soon as it becomes True.
            cancelGeneration = False
            ' Cancel and Pause are disabled here and set disabled again after the loop, so nothing
            ' in this method turns them on while tickets are being processed.
            cmdCancel.Enabled = False
            cmdPause.Enabled = False
            clearPrize()

            ' Disabling the tab keeps the ball picks and style options from changing while
            ' DoEvents lets other input through.
            tabMark6.Enabled = False

            If smartMode = "FILTER" Then
                ' Only the text differs between the two modes. Both messages go to rtbResult in
                ' black before the long work starts.
                rtbText(rtbResult, "六合彩聰明組合過濾 計算中!", Color.Black)
            ElseIf smartMode = "SMART" Then
                rtbText(rtbResult, "六合彩聰明組合 計算中!", Color.Black)
            End If

            ' This text stays on the label until the status bar takes over through initStatusBar
            ' after the rows are counted.
            lblProgress.Text = "準備中! 請等待!"
            ' DoEvents lets the label and rich text box repaint before the long generation starts.
            Application.DoEvents()

            ' Packs the picked balls into Result(1..n) in ascending order. For example, picks 3,
            ' 17 and 40 give Result(1)=3, Result(2)=17 and Result(3)=40. This assumes
            ' lblTotalBalls.Text equals the number of True entries in BallsArray, since the swaps
            ' below index Result up to that count.
            temp0 = ""
            ' After the loop, j - 1 equals the number of True entries found in BallsArray. For
            ' example, 10 picks leave j at 11.
            j = 1
            ' BallsArray is read at indexes 1 to 49 only, and visiting i upward is what makes
            ' Result ascending.
            For i = 1 To 49
                If BallsArray(i) Then
                    Result(j) = i
                    j = j + 1
                End If
            Next i


            ' Makes 200 random swaps among Result(1..n); the set of picked balls stays the same
            ' and only their order changes. Each index is Int(Rnd() * n) + 1, which always falls
            ' in 1..n. With n = 12 and Rnd() = 0.999, Int(11.988) + 1 = 12. A swap where both
            ' indexes match leaves Result unchanged.
            If optRandom.Checked Then
                ' With no argument, Randomize seeds from the system timer, so two runs with the
                ' same picks normally give different orders.
                Randomize() 'Initialize the random-number generator
                ' Here pageCount only counts swaps; it plays no part in paging.
                For pageCount = 1 To 200
                    ' The label is converted again on each draw, so it must still hold the same
                    ' count that passed the guard. tempVal and temp are Short, which easily holds
                    ' 1 to 49.
                    tempVal = Int(Rnd() * CByte(lblTotalBalls.Text)) + 1
                    temp = Int(Rnd() * CByte(lblTotalBalls.Text)) + 1
                    ' id keeps the first value so the next two assignments can exchange the slots
                    ' without losing it.
                    id = Result(tempVal)
                    Result(tempVal) = Result(temp)
                    Result(temp) = id
                Next pageCount
            End If


            ' Clearing columns 0 and 1 of every row lets the counting loop after the Select Case
            ' stop at the first row the helpers did not fill. Without this, rows left over from a
            ' larger earlier run would be counted as new tickets.
            For ticketCount = 1 To UBound(ResultGenArray, 1)
                ResultGenArray(ticketCount, 0) = 0
                ResultGenArray(ticketCount, 1) = 0
            Next ticketCount

            'smartTicketCount has to find in there
            Select Case CByte(lblTotalBalls.Text)
                ' Each ball count maps style N (optStyleN) to a fixed ticket count. That count is
                ' stored in smartTicketCount and passed to the matching showText method. If the
                ' checked style has no branch for this ball count, no method is called and
                ' smartTicketCount stays 0. The helper methods must fill ResultGenArray from row 1
                ' with no gap, because only the rows before the first 0 in column 1 are counted.
                Case 7
                    ' Ball counts 7 to 22 use CombObj1.
                    If optStyle1.Checked Then
                        ' For 7 balls only styles 1 to 3 have branches. In each branch of this
                        ' Select Case the number passed to the showText method equals
                        ' smartTicketCount, including every part of a split set. If more than one
                        ' style were checked, the first in the ElseIf order would win.
                        smartTicketCount = 4
                        CombObj1.showText7_1(4)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText7_2(5)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 6
                        CombObj1.showText7_3(6)
                    End If
                ' For 8 balls only styles 1 to 4 are tested. If style 5 or higher is checked,
                ' nothing is generated, row 1 stays 0, and TotalTickets comes out as 0.
                Case 8
                    If optStyle1.Checked Then
                        smartTicketCount = 4
                        ' Styles 1 and 2 for 8 balls both give 4 tickets, so the final ticket
                        ' count alone does not show which of them ran.
                        CombObj1.showText8_1(4)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 4
                        CombObj1.showText8_2(4)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText8_3(7)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 12
                        CombObj1.showText8_4(12)
                    End If
                ' For 9 balls styles 1 to 6 have branches, with sizes rising from 3 to 30. Style
                ' 7, 8 or 9 leaves the set empty.
                Case 9
                    If optStyle1.Checked Then
                        smartTicketCount = 3
                        CombObj1.showText9_1(3)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 3
                        CombObj1.showText9_2(3)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText9_3(7)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText9_4(7)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 12
                        CombObj1.showText9_5(12)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 30
                        CombObj1.showText9_6(30)
                    End If
                ' For 10 balls styles 1 to 7 are tested, and the set sizes run from 3 to 50
                ' tickets.
                Case 10
                    If optStyle1.Checked Then
                        smartTicketCount = 3
                        CombObj1.showText10_1(3)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 4
                        CombObj1.showText10_2(4)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText10_3(7)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 10
                        CombObj1.showText10_4(10)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 14
                        CombObj1.showText10_5(14)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 20
                        CombObj1.showText10_6(20)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 50
                        CombObj1.showText10_7(50)
                    End If
                ' For 11 balls styles 1 to 7 are tested. Style 7 is the largest here at 100
                ' tickets, and styles 1 and 2 both give 5.
                Case 11
                    If optStyle1.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText11_1(5)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText11_2(5)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 10
                        CombObj1.showText11_3(10)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 11
                        CombObj1.showText11_4(11)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 22
                        CombObj1.showText11_5(22)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 32
                        CombObj1.showText11_6(32)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 100
                        CombObj1.showText11_7(100)
                    End If
                ' For 12 balls styles 1 to 8 are tested, from 2 tickets up to 132. Style 9 gives
                ' an empty set.
                Case 12
                    If optStyle1.Checked Then
                        smartTicketCount = 2
                        CombObj1.showText12_1(2)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 6
                        CombObj1.showText12_2(6)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 6
                        CombObj1.showText12_3(6)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 14
                        CombObj1.showText12_4(14)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 15
                        CombObj1.showText12_5(15)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 38
                        CombObj1.showText12_6(38)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 41
                        CombObj1.showText12_7(41)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 132
                        CombObj1.showText12_8(132)
                    End If
                ' From 13 balls all nine styles have branches, and style 9 gives 245 tickets from
                ' a single call.
                Case 13
                    If optStyle1.Checked Then
                        smartTicketCount = 2
                        CombObj1.showText13_1(2)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText13_2(5)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 9
                        CombObj1.showText13_3(9)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 10
                        CombObj1.showText13_4(10)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 21
                        CombObj1.showText13_5(21)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 21
                        CombObj1.showText13_6(21)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 61
                        CombObj1.showText13_7(61)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 66
                        CombObj1.showText13_8(66)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 245
                        CombObj1.showText13_9(245)
                    End If
                ' For 14 balls all nine styles are tested. Style 9 gives 371 tickets, still from
                ' one call.
                Case 14
                    If optStyle1.Checked Then
                        smartTicketCount = 4
                        CombObj1.showText14_1(4)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText14_2(5)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 11
                        CombObj1.showText14_3(11)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 14
                        CombObj1.showText14_4(14)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 25
                        CombObj1.showText14_5(25)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 31
                        CombObj1.showText14_6(31)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 80
                        CombObj1.showText14_7(80)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 98
                        CombObj1.showText14_8(98)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 371
                        CombObj1.showText14_9(371)
                    End If
                ' For 15 balls all nine styles are tested. Style 9, at 580 tickets, is the largest
                ' set made by a single CombObj1 call.
                Case 15
                    If optStyle1.Checked Then
                        smartTicketCount = 4
                        CombObj1.showText15_1(4)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText15_2(7)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 14
                        CombObj1.showText15_3(14)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 19
                        CombObj1.showText15_4(19)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 31
                        CombObj1.showText15_5(31)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 41
                        CombObj1.showText15_6(41)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 118
                        CombObj1.showText15_7(118)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 151
                        CombObj1.showText15_8(151)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 580
                        CombObj1.showText15_9(580)
                    End If
                ' For 16 balls only styles 1 to 8 are tested. Style 8 gives 808 tickets in one
                ' call, and style 9 gives an empty set.
                Case 16
                    If optStyle1.Checked Then
                        smartTicketCount = 5
                        CombObj1.showText16_1(5)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 8
                        CombObj1.showText16_2(8)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 16
                        CombObj1.showText16_3(16)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 26
                        CombObj1.showText16_4(26)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 38
                        CombObj1.showText16_5(38)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 152
                        CombObj1.showText16_6(152)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 232
                        CombObj1.showText16_7(232)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 808
                        CombObj1.showText16_8(808)

                    End If
                ' For 17 balls all nine styles are tested. Style 9 is the first set in CombObj1
                ' that is built from two part calls.
                Case 17
                    If optStyle1.Checked Then
                        smartTicketCount = 6
                        CombObj1.showText17_1(6)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 11
                        CombObj1.showText17_2(11)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 20
                        CombObj1.showText17_3(20)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 34
                        CombObj1.showText17_4(34)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 44
                        CombObj1.showText17_5(44)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 71
                        CombObj1.showText17_6(71)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 188
                        CombObj1.showText17_7(188)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 338
                        CombObj1.showText17_8(338)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 1213
                        ' The larger sets are built by several part calls that share one total
                        ' count. The parts run in ascending order, and together they must leave
                        ' the rows contiguous for the count loop.
                        CombObj1.showText17_9_1(1213)
                        CombObj1.showText17_9_2(1213)

                    End If
                ' For 18 balls all nine styles are tested. Style 9 is built from two parts that
                ' share the total of 1547.
                Case 18
                    If optStyle1.Checked Then
                        smartTicketCount = 7
                        CombObj1.showText18_1(7)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 12
                        CombObj1.showText18_2(12)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 25
                        CombObj1.showText18_3(25)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 42
                        CombObj1.showText18_4(42)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 48
                        CombObj1.showText18_5(48)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 81
                        CombObj1.showText18_6(81)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 236
                        CombObj1.showText18_7(236)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 485
                        CombObj1.showText18_8(485)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 1547
                        CombObj1.showText18_9_1(1547)
                        CombObj1.showText18_9_2(1547)

                    End If
                ' For 19 balls only styles 1 to 6 are tested, although 18 and 20 balls offer more.
                ' Style 6 is built from three parts totalling 2175.
                Case 19
                    If optStyle1.Checked Then
                        smartTicketCount = 9
                        CombObj1.showText19_1(9)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 54
                        CombObj1.showText19_2(54)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 121
                        CombObj1.showText19_3(121)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 330
                        CombObj1.showText19_4(330)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 689
                        CombObj1.showText19_5(689)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 2175
                        CombObj1.showText19_6_1(2175)
                        CombObj1.showText19_6_2(2175)
                        CombObj1.showText19_6_3(2175)

                    End If
                ' For 20 balls styles 1 to 8 are tested. Style 8 is built from three parts
                ' totalling 2900.
                Case 20
                    If optStyle1.Checked Then
                        smartTicketCount = 10
                        CombObj1.showText20_1(10)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 18
                        CombObj1.showText20_2(18)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 66
                        CombObj1.showText20_3(66)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 72
                        CombObj1.showText20_4(72)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 148
                        CombObj1.showText20_5(148)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 400
                        CombObj1.showText20_6(400)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 961
                        CombObj1.showText20_7(961)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 2900
                        CombObj1.showText20_8_1(2900)
                        CombObj1.showText20_8_2(2900)
                        CombObj1.showText20_8_3(2900)

                    End If
                ' For 21 balls styles 1 to 8 are tested. Style 7 is built from two parts and style
                ' 8 from four, totalling 1200 and 3979.
                Case 21
                    If optStyle1.Checked Then
                        smartTicketCount = 13
                        CombObj1.showText21_1(13)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 21
                        CombObj1.showText21_2(21)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 77
                        CombObj1.showText21_3(77)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 80
                        CombObj1.showText21_4(80)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 171
                        CombObj1.showText21_5(171)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 496
                        CombObj1.showText21_6(496)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 1200
                        CombObj1.showText21_7_1(1200)
                        CombObj1.showText21_7_2(1200)

                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 3979
                        CombObj1.showText21_8_1(3979)
                        CombObj1.showText21_8_2(3979)
                        CombObj1.showText21_8_3(3979)
                        CombObj1.showText21_8_4(3979)

                    End If
                ' For 22 balls all nine styles are tested. Style 8 uses two parts and style 9 uses
                ' five; the five parts of 4687 are the most parts of any CombObj1 set.
                Case 22
                    If optStyle1.Checked Then
                        smartTicketCount = 15
                        CombObj1.showText22_1(15)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 22
                        CombObj1.showText22_2(22)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 50
                        CombObj1.showText22_3(50)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 77
                        CombObj1.showText22_4(77)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 111
                        CombObj1.showText22_5(111)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 189
                        CombObj1.showText22_6(189)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 580
                        CombObj1.showText22_7(580)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 1753
                        CombObj1.showText22_8_1(1753)
                        CombObj1.showText22_8_2(1753)

                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 4687
                        CombObj1.showText22_9_1(4687)
                        CombObj1.showText22_9_2(4687)
                        CombObj1.showText22_9_3(4687)
                        CombObj1.showText22_9_4(4687)
                        CombObj1.showText22_9_5(4687)

                    End If
                ' Ball counts 23 to 27 use CombObj2.
                Case 23
                    ' For 23 balls all nine styles are tested. Style 9 is built from two parts
                    ' that share the total of 6162.
                    If optStyle1.Checked Then
                        smartTicketCount = 17
                        CombObj2.showText23_1(17)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 26
                        CombObj2.showText23_2(26)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 56
                        CombObj2.showText23_3(56)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 104
                        CombObj2.showText23_4(104)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 131
                        CombObj2.showText23_5(131)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 281
                        CombObj2.showText23_6(281)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 720
                        CombObj2.showText23_7(720)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 2259
                        CombObj2.showText23_8(2259)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 6162
                        CombObj2.showText23_9_1(6162)
                        CombObj2.showText23_9_2(6162)


                    End If
                ' For 24 balls all nine styles are tested. Style 8 is a single call of 2917, while
                ' style 9 is built from three parts of 7084.
                Case 24
                    If optStyle1.Checked Then
                        smartTicketCount = 20
                        CombObj2.showText24_1(20)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 30
                        CombObj2.showText24_2(30)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 62
                        CombObj2.showText24_3(62)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 116
                        CombObj2.showText24_4(116)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 160
                        CombObj2.showText24_5(160)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 308
                        CombObj2.showText24_6(308)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 784
                        CombObj2.showText24_7(784)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 2917
                        CombObj2.showText24_8(2917)
                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 7084
                        CombObj2.showText24_9_1(7084)
                        CombObj2.showText24_9_2(7084)
                        CombObj2.showText24_9_3(7084)

                    End If
                ' For 25 balls all nine styles are tested. Styles 8 and 9 are split into two and
                ' three parts; 9321 is the largest CombObj2 set.
                Case 25
                    If optStyle1.Checked Then
                        smartTicketCount = 22
                        CombObj2.showText25_1(22)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 36
                        CombObj2.showText25_2(36)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 70
                        CombObj2.showText25_3(70)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 130
                        CombObj2.showText25_4(130)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 206
                        CombObj2.showText25_5(206)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 443
                        CombObj2.showText25_6(443)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 992
                        CombObj2.showText25_7(992)
                    ElseIf optStyle8.Checked Then
                        smartTicketCount = 3759
                        CombObj2.showText25_8_1(3759)
                        CombObj2.showText25_8_2(3759)

                    ElseIf optStyle9.Checked Then
                        smartTicketCount = 9321
                        CombObj2.showText25_9_1(9321)
                        CombObj2.showText25_9_2(9321)
                        CombObj2.showText25_9_3(9321)

                    End If
                ' For 26 balls only styles 1 to 7 are tested. Style 7 gives 1163 tickets in one
                ' call, and style 8 or 9 gives an empty set.
                Case 26
                    If optStyle1.Checked Then
                        smartTicketCount = 25
                        CombObj2.showText26_1(25)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 40
                        CombObj2.showText26_2(40)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 76
                        CombObj2.showText26_3(76)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 130
                        CombObj2.showText26_4(130)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 267
                        CombObj2.showText26_5(267)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 477
                        CombObj2.showText26_6(477)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 1163
                        CombObj2.showText26_7(1163)
                    End If
                ' For 27 balls, as for 26, styles 1 to 7 are tested, from 27 to 1170 tickets.
                Case 27
                    If optStyle1.Checked Then
                        smartTicketCount = 27
                        CombObj2.showText27_1(27)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 46
                        CombObj2.showText27_2(46)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 87
                        CombObj2.showText27_3(87)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 167
                        CombObj2.showText27_4(167)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 303
                        CombObj2.showText27_5(303)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 556
                        CombObj2.showText27_6(556)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 1170
                        CombObj2.showText27_7(1170)
                    End If
                ' Ball counts 28 to 49 use CombObj3, apart from the larger 49-ball styles below.
                Case 28
                    ' For 28 balls styles 1 to 7 are tested. None of the CombObj3 sets in this
                    ' Select Case is split into parts.
                    If optStyle1.Checked Then
                        smartTicketCount = 31
                        CombObj3.showText28_1(31)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 50
                        CombObj3.showText28_2(50)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 98
                        CombObj3.showText28_3(98)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 189
                        CombObj3.showText28_4(189)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 356
                        CombObj3.showText28_5(356)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 707
                        CombObj3.showText28_6(707)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 1489
                        CombObj3.showText28_7(1489)
                    End If
                ' For 29 balls styles 1 to 7 are tested, giving between 35 and 1803 tickets.
                Case 29
                    If optStyle1.Checked Then
                        smartTicketCount = 35
                        CombObj3.showText29_1(35)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 56
                        CombObj3.showText29_2(56)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 109
                        CombObj3.showText29_3(109)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 226
                        CombObj3.showText29_4(226)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 440
                        CombObj3.showText29_5(440)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 857
                        CombObj3.showText29_6(857)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 1803
                        CombObj3.showText29_7(1803)
                    End If
                ' For 30 balls styles 1 to 7 are tested. Style 7 gives 2221 tickets, the largest
                ' single-call set for 28 to 30 balls.
                Case 30
                    If optStyle1.Checked Then
                        smartTicketCount = 40
                        CombObj3.showText30_1(40)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 62
                        CombObj3.showText30_2(62)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 124
                        CombObj3.showText30_3(124)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 237
                        CombObj3.showText30_4(237)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 500
                        CombObj3.showText30_5(500)
                    ElseIf optStyle6.Checked Then
                        smartTicketCount = 1003
                        CombObj3.showText30_6(1003)
                    ElseIf optStyle7.Checked Then
                        smartTicketCount = 2221
                        CombObj3.showText30_7(2221)
                    End If
                ' From 31 balls fewer styles are offered. Here only styles 1 to 5 are tested, and
                ' styles 6 to 9 give an empty set.
                Case 31
                    If optStyle1.Checked Then
                        smartTicketCount = 45
                        CombObj3.showText31_1(45)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 69
                        CombObj3.showText31_2(69)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 275
                        CombObj3.showText31_3(275)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 600
                        CombObj3.showText31_4(600)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 1152
                        CombObj3.showText31_5(1152)
                    End If
                ' For 32 balls styles 1 to 5 are tested, giving between 50 and 1335 tickets.
                Case 32
                    If optStyle1.Checked Then
                        smartTicketCount = 50
                        CombObj3.showText32_1(50)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 73
                        CombObj3.showText32_2(73)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 302
                        CombObj3.showText32_3(302)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 666
                        CombObj3.showText32_4(666)
                    ElseIf optStyle5.Checked Then
                        smartTicketCount = 1335
                        CombObj3.showText32_5(1335)
                    End If
                ' For 33 balls only styles 1 to 4 are tested, giving between 79 and 1446 tickets.
                Case 33
                    If optStyle1.Checked Then
                        smartTicketCount = 79
                        CombObj3.showText33_1(79)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 363
                        CombObj3.showText33_2(363)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 786
                        CombObj3.showText33_3(786)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 1446
                        CombObj3.showText33_4(1446)
                    End If
                ' For 34 balls styles 1 to 4 are tested, giving between 86 and 1644 tickets.
                Case 34
                    If optStyle1.Checked Then
                        smartTicketCount = 86
                        CombObj3.showText34_1(86)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 400
                        CombObj3.showText34_2(400)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 863
                        CombObj3.showText34_3(863)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 1644
                        CombObj3.showText34_4(1644)
                    End If
                ' For 35 balls styles 1 to 4 are tested. Style 1 gives 68 tickets, fewer than
                ' style 1 for 33 or 34 balls.
                Case 35
                    If optStyle1.Checked Then
                        smartTicketCount = 68
                        CombObj3.showText35_1(68)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 92
                        CombObj3.showText35_2(92)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 454
                        CombObj3.showText35_3(454)
                    ElseIf optStyle4.Checked Then
                        smartTicketCount = 999
                        CombObj3.showText35_4(999)
                    End If
                ' For 36 balls only styles 1 to 3 are tested. Style 3 jumps to 1080 tickets from
                ' 96 for style 2.
                Case 36
                    If optStyle1.Checked Then
                        smartTicketCount = 73
                        CombObj3.showText36_1(73)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 96
                        CombObj3.showText36_2(96)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 1080
                        CombObj3.showText36_3(1080)
                    End If
                ' For 37 balls only styles 1 and 2 are tested, giving 108 or 1260 tickets.
                Case 37
                    If optStyle1.Checked Then
                        smartTicketCount = 108
                        CombObj3.showText37_1(108)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 1260
                        CombObj3.showText37_2(1260)
                    End If
                ' For 38 balls only styles 1 and 2 are tested, giving 115 or 1396 tickets.
                Case 38
                    If optStyle1.Checked Then
                        smartTicketCount = 115
                        CombObj3.showText38_1(115)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 1396
                        CombObj3.showText38_2(1396)
                    End If
                ' For 39 balls only styles 1 and 2 are tested, giving 121 or 1615 tickets.
                Case 39
                    If optStyle1.Checked Then
                        smartTicketCount = 121
                        CombObj3.showText39_1(121)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 1615
                        CombObj3.showText39_2(1615)
                    End If
                ' For 40 balls styles 1 to 3 are tested. This is one more style than the counts on
                ' either side offer.
                Case 40
                    If optStyle1.Checked Then
                        smartTicketCount = 98
                        CombObj3.showText40_1(98)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 125
                        CombObj3.showText40_2(125)
                    ElseIf optStyle3.Checked Then
                        smartTicketCount = 1744
                        CombObj3.showText40_3(1744)
                    End If
                ' For 41 balls only styles 1 and 2 are tested, giving 104 or 1999 tickets.
                Case 41
                    If optStyle1.Checked Then
                        smartTicketCount = 104
                        CombObj3.showText41_1(104)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 1999
                        CombObj3.showText41_2(1999)
                    End If
                ' For 42 balls only styles 1 and 2 are tested, giving 110 or 2116 tickets.
                Case 42
                    If optStyle1.Checked Then
                        smartTicketCount = 110
                        CombObj3.showText42_1(110)
                    ElseIf optStyle2.Checked Then
                        smartTicketCount = 2116
                        CombObj3.showText42_2(2116)
                    End If
                Case 43
                    ' Ball counts 43 to 48 have a single set, and no style option is tested. Any
                    ' checked style gives the same tickets, although the guard above still needs
                    ' one to be checked.
                    smartTicketCount = 118
                    CombObj3.showText43(118)
                ' For 44 to 48 balls the form is the same as for 43, one set each, and the sizes
                ' rise from 124 to 162 tickets.
                Case 44
                    smartTicketCount = 124
                    CombObj3.showText44(124)
                Case 45
                    smartTicketCount = 133
                    CombObj3.showText45(133)
                Case 46
                    smartTicketCount = 139
                    CombObj3.showText46(139)
                Case 47
                    smartTicketCount = 147
                    CombObj3.showText47(147)
                Case 48
                    smartTicketCount = 162
                    CombObj3.showText48(162)
                ' For 49 balls styles 1 to 3 are tested. Style 1 is a CombObj3 set of 164 tickets,
                ' and the other two use the extra helper types.
                Case 49
                    If optStyle1.Checked Then
                        smartTicketCount = 164
                        CombObj3.showText49_1(164)
                    ElseIf optStyle2.Checked Then
                        ' Combination04 is created only for this style, and it is closed as soon
                        ' as its parts are done.
                        Dim CombObj4 As Combination04
                        ' This CombObj4 is declared inside the ElseIf block. It is a separate
                        ' variable from the CombObj4 in the style 3 branch, so the two
                        ' declarations do not clash.
                        CombObj4 = New Combination04
                        CombObj4.Instance(Me)
                        smartTicketCount = 3989
                        ' The two parts share the total of 3989 and run in ascending order, as the
                        ' split sets do elsewhere in this Select Case.
                        CombObj4.showText49_2_1(3989)
                        CombObj4.showText49_2_2(3989)
                        ' Closed inside the branch because the closing calls at the end of the
                        ' method cover only the first three helpers.
                        CombObj4.Close()

                    ElseIf optStyle3.Checked Then
                        ' This style is split into 51 parts across Combination04 to Combination11.
                        ' Each object is created, used for its parts and closed before the next
                        ' one is created, so only one of them is open at any time alongside the
                        ' first three.
                        Dim CombObj4 As Combination04
                        CombObj4 = New Combination04
                        CombObj4.Instance(Me)
                        ' Every one of the 51 part calls receives the full 151846, not a share of
                        ' it. The counting loop then reads one row past the last ticket, so
                        ' ResultGenArray needs at least 151847 rows for this style.
                        smartTicketCount = 151846
                        ' Combination04 builds parts 1 to 6. Combination05 to Combination10 then
                        ' take seven consecutive parts each, and Combination11 takes the last
                        ' three, giving 51 parts in all.
                        CombObj4.showText49_3_1(151846)
                        CombObj4.showText49_3_2(151846)
                        CombObj4.showText49_3_3(151846)
                        CombObj4.showText49_3_4(151846)
                        CombObj4.showText49_3_5(151846)
                        CombObj4.showText49_3_6(151846)
                        CombObj4.Close()
                        Dim CombObj5 As Combination05
                        ' Parts 7 to 13 continue the same set, so the rows they fill must follow
                        ' on from those left by Combination04.
                        CombObj5 = New Combination05
                        CombObj5.Instance(Me)
                        CombObj5.showText49_3_7(151846)
                        CombObj5.showText49_3_8(151846)
                        CombObj5.showText49_3_9(151846)
                        CombObj5.showText49_3_10(151846)
                        CombObj5.showText49_3_11(151846)
                        CombObj5.showText49_3_12(151846)
                        CombObj5.showText49_3_13(151846)
                        CombObj5.Close()
                        Dim CombObj6 As Combination06
                        ' Parts 14 to 20 come from Combination06, which is opened only after
                        ' Combination05 has been closed.
                        CombObj6 = New Combination06
                        CombObj6.Instance(Me)
                        CombObj6.showText49_3_14(151846)
                        CombObj6.showText49_3_15(151846)
                        CombObj6.showText49_3_16(151846)
                        CombObj6.showText49_3_17(151846)
                        CombObj6.showText49_3_18(151846)
                        CombObj6.showText49_3_19(151846)
                        CombObj6.showText49_3_20(151846)
                        CombObj6.Close()
                        Dim CombObj7 As Combination07
                        ' Parts 21 to 27 come from Combination07.
                        CombObj7 = New Combination07
                        CombObj7.Instance(Me)
                        CombObj7.showText49_3_21(151846)
                        CombObj7.showText49_3_22(151846)
                        CombObj7.showText49_3_23(151846)
                        CombObj7.showText49_3_24(151846)
                        CombObj7.showText49_3_25(151846)
                        CombObj7.showText49_3_26(151846)
                        CombObj7.showText49_3_27(151846)
                        CombObj7.Close()
                        Dim CombObj8 As Combination08
                        ' Parts 28 to 34 come from Combination08.
                        CombObj8 = New Combination08
                        CombObj8.Instance(Me)
                        CombObj8.showText49_3_28(151846)
                        CombObj8.showText49_3_29(151846)
                        CombObj8.showText49_3_30(151846)
                        CombObj8.showText49_3_31(151846)
                        CombObj8.showText49_3_32(151846)
                        CombObj8.showText49_3_33(151846)
                        CombObj8.showText49_3_34(151846)
                        CombObj8.Close()
                        Dim CombObj9 As Combination09
                        ' Parts 35 to 41 come from Combination09.
                        CombObj9 = New Combination09
                        CombObj9.Instance(Me)
                        CombObj9.showText49_3_35(151846)
                        CombObj9.showText49_3_36(151846)
                        CombObj9.showText49_3_37(151846)
                        CombObj9.showText49_3_38(151846)
                        CombObj9.showText49_3_39(151846)
                        CombObj9.showText49_3_40(151846)
                        CombObj9.showText49_3_41(151846)
                        CombObj9.Close()
                        Dim CombObj10 As Combination10
                        ' Parts 42 to 48 come from Combination10.
                        CombObj10 = New Combination10
                        CombObj10.Instance(Me)
                        CombObj10.showText49_3_42(151846)
                        CombObj10.showText49_3_43(151846)
                        CombObj10.showText49_3_44(151846)
                        CombObj10.showText49_3_45(151846)
                        CombObj10.showText49_3_46(151846)
                        CombObj10.showText49_3_47(151846)
                        CombObj10.showText49_3_48(151846)
                        CombObj10.Close()

                        Dim CombObj11 As Combination11
                        CombObj11 = New Combination11
                        CombObj11.Instance(Me)
                        ' Parts 49 to 51 end the set, and the rows after them must still be 0 from
                        ' the clearing loop so the count stops at 151846.
                        CombObj11.showText49_3_49(151846)
                        CombObj11.showText49_3_50(151846)
                        CombObj11.showText49_3_51(151846)

                        ' After this Close, only the three helpers created at the start are still
                        ' open.
                        CombObj11.Close()

                    End If
            End Select

            ' Counts the generated rows up to the first row whose column 1 is 0. This works
            ' because no ticket holds 0, since balls run from 1 to 49. For example, if rows 1 to
            ' 30 are filled and row 31 is clear, TotalTickets becomes 30.
            ticketCount = 1
            ' The count starts from 0 and uses only the sentinel row, not smartTicketCount. A
            ' helper that fills fewer rows than expected therefore gives a smaller TotalTickets.
            TotalTickets = 0
            ' The loop has no upper bound of its own, so it depends on a cleared row after the
            ' last ticket existing inside the array.
            While ResultGenArray(ticketCount, 1) <> 0
                TotalTickets = TotalTickets + 1
                ticketCount = ticketCount + 1
            End While

            ' Called only once TotalTickets is known, and before the first updateStatusBar call in
            ' the loop.
            initStatusBar(True)
            ' Holds the unfiltered total for the progress bar, because TotalTickets is rewritten
            ' after a filter run or a cancel.
            totalGenTicket = TotalTickets
            ' Both indexes start at row 1. In smart mode only ticketCount moves, while in filter
            ' mode ticketNo trails it by the number of rejected tickets.
            ticketCount = 1
            ticketNo = 1

            ' The loop checks cancelGeneration once per ticket, so a cancel takes effect at the
            ' start of the next ticket.
            While ticketCount <= TotalTickets And Not cancelGeneration

                ' Rows are sorted only after a shuffle. Without a shuffle Result stays ascending,
                ' and rows are used as the helpers left them.
                If optRandom.Checked Then
                    ' Only columns 1 to 6 of the row are passed, so column 0 is never part of the
                    ' sort.
                    sortArray(ResultGenArray(ticketCount, 1), ResultGenArray(ticketCount, 2), ResultGenArray(ticketCount, 3), ResultGenArray(ticketCount, 4), ResultGenArray(ticketCount, 5), ResultGenArray(ticketCount, 6))
                End If

                If smartMode = "FILTER" Then
                    ' Tickets that pass the filters are moved down in place to row ticketNo.
                    ' ticketNo never exceeds ticketCount, so a move never overwrites a row not yet
                    ' read. Rows after the last kept ticket still hold old data, and only
                    ' TotalTickets marks where the kept tickets end.
                    If checkfilterAll(ResultGenArray(ticketCount, 1), ResultGenArray(ticketCount, 2), ResultGenArray(ticketCount, 3), ResultGenArray(ticketCount, 4), ResultGenArray(ticketCount, 5), ResultGenArray(ticketCount, 6)) = True Then
                        ' Only columns 1 to 6 are moved, and column 0 of row ticketNo is left as
                        ' it was. Until the first rejection ticketNo equals ticketCount, so these
                        ' copies rewrite a row onto itself.
                        ResultGenArray(ticketNo, 1) = ResultGenArray(ticketCount, 1)
                        ResultGenArray(ticketNo, 2) = ResultGenArray(ticketCount, 2)
                        ResultGenArray(ticketNo, 3) = ResultGenArray(ticketCount, 3)
                        ResultGenArray(ticketNo, 4) = ResultGenArray(ticketCount, 4)
                        ResultGenArray(ticketNo, 5) = ResultGenArray(ticketCount, 5)
                        ResultGenArray(ticketNo, 6) = ResultGenArray(ticketCount, 6)

                        ' ticketNo is the row just written, so pages break at 1001, 2001 and so
                        ' on. For example, ticketNo = 1001 raises pageButtonCount to 2, and page 2
                        ' starts at that row. In filter mode the pages follow the kept tickets,
                        ' not the generated ones.
                        If ticketNo > 1000 And ticketNo Mod 1000 = 1 Then
                            pageButtonCount = pageButtonCount + 1

                            showPageButton(pageButtonCount)
                        End If
                        ' ticketNo grows only for kept tickets. If 30 are generated and 12 pass,
                        ' ticketNo ends at 13 and TotalTickets becomes 12.
                        ticketNo = ticketNo + 1

                    End If
                    ' Progress is measured over all generated tickets, whether or not they are
                    ' kept.
                    updateStatusBar("聰明組合過濾 計算中: ", ticketCount, totalGenTicket, "注")
                ElseIf smartMode = "SMART" Then
                    ' In smart mode the status bar is updated before the page check, while in
                    ' filter mode it is updated after the filter step. Both use the unfiltered
                    ' total.
                    updateStatusBar("聰明組合 計算中: ", ticketCount, totalGenTicket, "注")
                    ' In smart mode no rows are dropped, so the pages follow ticketCount directly.
                    If ticketCount > 1000 And ticketCount Mod 1000 = 1 Then

                        ' For example, 2500 tickets cross 1001 and 2001, so pageButtonCount ends
                        ' at 3.
                        pageButtonCount = pageButtonCount + 1

                        showPageButton(pageButtonCount)
                    End If
                End If
                ' When a cancel is seen, ticketCount has already passed the last ticket fully
                ' handled, which is why ticketCount - 1 is used below.
                ticketCount = ticketCount + 1
            End While

            ' Printing and saving are enabled even after a cancel. Saving is switched off again
            ' below when the run was cancelled.
            cmdPrintGen.Enabled = True
            ' Saving is enabled here for every run and is turned off again further down only when
            ' cancelGeneration is True.
            cmdSave.Enabled = True
            cmdCancel.Enabled = False
            cmdPause.Enabled = False

            If cancelGeneration Then
                If smartMode = "FILTER" Then
                    ' After a cancel in filter mode, only the kept tickets written so far count.
                    ' Rows past ticketNo - 1 still hold generated data that is no longer part of
                    ' the result.
                    TotalTickets = ticketNo - 1
                ElseIf smartMode = "SMART" Then
                    ' If the loop stops with ticketCount at 501, tickets 1 to 500 were processed,
                    ' so TotalTickets becomes 500 even though more rows were generated.
                    TotalTickets = ticketCount - 1
                End If
            Else
                If smartMode = "FILTER" Then
                    ' The filter total is set the same way whether or not the run was cancelled.
                    ' Without a cancel in smart mode, the counted total stands.
                    TotalTickets = ticketNo - 1
                End If
            End If

            ' A set smaller than the style's expected count takes the FILTER title. This includes
            ' a smart run that was cancelled early. When no style branch matched, both values are
            ' 0, so the SMART title is used.
            If TotalTickets < smartTicketCount Then
                ' For example, a filter run that keeps 12 of a 30-ticket style gets this title. A
                ' filter run that rejects nothing keeps the full count and so takes the SMART
                ' title.
                genSmartTitle("FILTER")
            Else
                ' Reached when the set is at least its expected size, including the case where
                ' both values are 0.
                genSmartTitle("SMART")

            End If
            ' After a cancel, the title says so, the style choice is cleared and saving is turned
            ' off. Printing stays enabled.
            If cancelGeneration Then
                ' The cancel note is added in front of the title that genSmartTitle has just
                ' produced, separated by two blank lines.
                titleResultGen = "計算被取消了..." & vbNewLine & vbNewLine & titleResultGen
                ' With no style checked, the guard at the top fails until the user picks a style
                ' again, so a cancelled run cannot be repeated by accident with the same settings.
                optStyle1.Checked = False
                optStyle2.Checked = False
                optStyle3.Checked = False
                optStyle4.Checked = False
                optStyle5.Checked = False
                optStyle6.Checked = False
                optStyle7.Checked = False
                optStyle8.Checked = False
                optStyle9.Checked = False
                cmdSave.Enabled = False
            End If

            ' Re-enabling the tab lets the user change picks again, and it also lets the guard at
            ' the top pass on the next call.
            tabMark6.Enabled = True
            ' Called after all status bar updates of this run, so the bar is reset only once the
            ' loop and the totals are finished.
            resetStatusBar()

            ' All three helpers are closed here even when the ball count used only one of them.
            ' This is why all three were created at the start.
            CombObj1.Close()
            ' The helpers are closed after the totals and titles are set, and before generationEnd
            ' receives the page count.
            CombObj2.Close()
            CombObj3.Close()

            ' pageButtonCount passes on the number of thousand-ticket pages this run produced.
            generationEnd(pageButtonCount)

        End If
	End Sub
End Class
