' Builds a fixed set of 17 six-number tickets over balls 1 to 49, stores them in ResultGenArray
' and writes a summary title for display. Step 1 draws 48 distinct balls and shuffles them into
' tickets 1 to 8, which leaves one ball out. Step 2 builds ticket 9 around that left-out ball.
' Step 3 shuffles 42 balls that avoid ticket 9's other five numbers into tickets 10 to 16. Step 4
' builds ticket 17 from step 3's two unused balls plus four random ones, so tickets 1 to 9 and
' tickets 9 to 17 each cover all 49 numbers. The shared BallsArray flags are cleared between
' steps, and the final loop copies each ticket out, optionally keeping only those that pass the
' filter.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' Locals start at zero, and totalSteps relies on this as it grows to 8, 9, 16 and then 17.
	''' </summary>
	Private Sub compProfessor17()
		Dim compMode As String
		Dim addUpTo As Short
		
		Dim ctr, ctrNumber As Int64
		Dim ctrBall As Int64
		Dim ticketCount As Int64
		
		Dim BallArrayFirst() As Byte
		Dim BallArraySingleDouble() As Byte
		Dim BallArraySingleRep() As Byte
		Dim BallArrayRep() As Byte
		Dim ctrArray As Short
		Dim ctrIndex As Short
		
		Dim randBall As Short
		Dim randNum1 As Short
		Dim randNum2 As Short
		Dim tempRepeat As Short
		
		
		Dim SngTick49 As Short
		Dim repeatTick As Byte
		Dim repBallCtr As Byte
		Dim stepTick As Byte
		
		Dim totalSteps As Short
		Dim addTickCount As Short
		
		'Step 01: Tickets 1-8
		'Step 02: Ticket 9 with the ball not selected in Step 01
		'Step 03: Tickets 10-16
		'Step 04: Ticket 17
		
		repBallCtr = 0
		repeatTick = 0
		stepTick = 0
		ctrBall = 0
		ctr = 0
		addTickCount = 1
		
		' All four arrays are used from index 1, so index 0 stays zero.
		ReDim BallArrayFirst(49)
		ReDim BallArraySingleDouble(49)
		ReDim BallArraySingleRep(49)
		ReDim BallArrayRep(49)
		
		Randomize()
		
		ClearMainPage()
		
		
		Dim filterTerm As String
		' Filter mode loads its settings through readFilterRegistry before any tickets exist,
		' while SMART mode keeps every ticket.
		If chkFilter.Checked Then
			filterTerm = "FILTER"
			readFilterRegistry()
		Else
			filterTerm = "SMART"
		End If
		
		addUpTo = 49
		lblTotalBalls.Text = addUpTo
		
		' lblTotalBalls was just set to 49, so in practice only tabMark6.Enabled gates the run;
		' the tab is turned off below and back on at the end, which blocks a second start
		' mid-generation.
		If tabMark6.Enabled And CByte(lblTotalBalls.Text) >= 6 Then
			
			compMode = "六合彩電腦飛"
			hidePageButton()
			hideCheckPageButton()
			cancelGeneration = False
			cmdCancel.Enabled = False
			cmdPause.Enabled = False
			
			clearPrize()
			
			tabMark6.Enabled = False
			
			If filterTerm = "FILTER" Then
				'Display Starting of Generation
				rtbText(rtbResult, "六合彩電腦飛過濾 計算中!", System.Drawing.Color.Black)
			ElseIf filterTerm = "SMART" Then
				'Display Starting of Generation
				rtbText(rtbResult, "六合彩電腦飛 計算中!", System.Drawing.Color.Black)
			End If
			
			' From here on, addUpTo is the number of balls the current step must draw, not the
			' size of the pool.
			addUpTo = 48
			
			'Select 48 balls
			ctrArray = 0
			' A repeated ball is simply drawn again, so the loop ends with exactly 48 distinct
			' balls flagged, each also passed to autoBallClick.
			While ctrArray < addUpTo
				'Generate one more Random Numbers
				randBall = Int(Rnd() * 49) + 1
				
				If Not BallsArray(randBall) Then
					BallsArray(randBall) = True
					ctrArray = ctrArray + 1
					'Automatically Click the reproduced button
					autoBallClick(randBall)
				End If
			End While
			
			'Locate the Only Ball not selected
			For ctrBall = 1 To 49
				' With 48 of the 49 balls flagged, exactly one ball fails this test, so SngTick49
				' ends up holding that single unselected ball.
				If Not BallsArray(ctrBall) Then
					SngTick49 = ctrBall
				End If
			Next 
			
			totalSteps = totalSteps + 8
			
			'Randomly Pick Arrangement
			ctrIndex = 1
			' Collects the 48 flagged balls in ascending order into indices 1 to 48.
			For ctrBall = 1 To 49
				If BallsArray(ctrBall) Then
					BallArrayFirst(ctrIndex) = ctrBall
					ctrIndex = ctrIndex + 1
				End If
			Next 
			
			' Applies 200 random swaps; Int(Rnd() * 48 + 1) always yields 1 to 48, and a swap of
			' an index with itself changes nothing.
			For ctrNumber = 1 To 200
				randNum1 = Int(Rnd() * addUpTo + 1)
				randNum2 = Int(Rnd() * addUpTo + 1)
				
				tempRepeat = BallArrayFirst(randNum1)
				BallArrayFirst(randNum1) = BallArrayFirst(randNum2)
				BallArrayFirst(randNum2) = tempRepeat
			Next ctrNumber
			
			' Checks indices 1 to 48 (8 tickets × 6) for the left-out ball or a zero; a failure
			' only shows a message, and generation continues.
			For ctrBall = 1 To totalSteps * 6
				If BallArrayFirst(ctrBall) = SngTick49 Then
					MsgBox("Step 01 Error - 49th Number in Ticket 1 - 8 !")
				End If
			Next 
			
			For ctrBall = 1 To totalSteps * 6
				If BallArrayFirst(ctrBall) = 0 Then
					MsgBox("Step 01 Error - Number Zero !")
				End If
			Next 
			
			
			
			'Step 02
			'Ticket 9 starts with the ball not selected in Step 01
			
			totalSteps = totalSteps + 1
			
			addUpTo = 6
			
			' Clearing the flags lets step 2 draw again from all 49 balls.
			For ctrBall = 1 To 49
				BallsArray(ctrBall) = False
			Next 
			
			autoBallClick(SngTick49)
			
			' The count starts at 1 because the left-out ball already counts as ticket 9's first
			' number, so five more distinct balls are drawn.
			ctrArray = 1
			While ctrArray < addUpTo
				'Generate one more Random Numbers
				randBall = Int(Rnd() * 49) + 1
				
				If Not BallsArray(randBall) Then
					BallsArray(randBall) = True
					ctrArray = ctrArray + 1
				End If
			End While
			
			' Pins the left-out ball at index 1, and the collection below skips it so it is not
			' stored twice.
			BallArraySingleDouble(1) = SngTick49
			
			ctrIndex = 2
			For ctrBall = 1 To 49
				If BallsArray(ctrBall) And (ctrBall <> BallArraySingleDouble(1)) Then
					BallArraySingleDouble(ctrIndex) = ctrBall
					ctrIndex = ctrIndex + 1
				End If
			Next 
			
			For ctrBall = 1 To 6
				If BallArraySingleDouble(ctrBall) = 0 Then
					MsgBox("Step 02 Error - Number Zero !")
				End If
			Next 
			
			If (BallArraySingleDouble(1) <> SngTick49) And (BallArraySingleDouble(2) <> SngTick49) And (BallArraySingleDouble(3) <> SngTick49) And (BallArraySingleDouble(4) <> SngTick49) And (BallArraySingleDouble(5) <> SngTick49) And (BallArraySingleDouble(6) <> SngTick49) Then
				MsgBox("Step 02 Error - Cannot find Step 2 First Number !")
			End If
			
			
			
			
			'Step 03
			
			'Obtain 42 Balls
			addUpTo = 42
			
			For ctrBall = 1 To 49
				BallsArray(ctrBall) = False
			Next 
			
			ctrArray = 0
			While ctrArray < addUpTo
				'Generate one more Random Numbers
				randBall = Int(Rnd() * 49) + 1
				
				' Excluding ticket 9's balls 2 to 6 leaves 44 eligible balls, including the
				' left-out one, and 42 of them are drawn.
				If Not BallsArray(randBall) And (randBall <> BallArraySingleDouble(2)) And (randBall <> BallArraySingleDouble(3)) And (randBall <> BallArraySingleDouble(4)) And (randBall <> BallArraySingleDouble(5)) And (randBall <> BallArraySingleDouble(6)) Then
					BallsArray(randBall) = True
					ctrArray = ctrArray + 1
				End If
			End While
			
			ctrIndex = 1
			For ctrBall = 1 To 49
				' The two eligible balls that were not drawn land in BallArrayRep(1) and
				' BallArrayRep(2); ticket 17 reuses them, so tickets 9 to 17 cover 5 + 42 + 2 = 49
				' numbers.
				If Not BallsArray(ctrBall) And (ctrBall <> BallArraySingleDouble(2)) And (ctrBall <> BallArraySingleDouble(3)) And (ctrBall <> BallArraySingleDouble(4)) And (ctrBall <> BallArraySingleDouble(5)) And (ctrBall <> BallArraySingleDouble(6)) Then
					BallArrayRep(ctrIndex) = ctrBall
					ctrIndex = ctrIndex + 1
				End If
			Next 
			
			totalSteps = totalSteps + 7
			
			'Randomly Arrange
			ctrIndex = 1
			For ctrBall = 1 To 49
				If BallsArray(ctrBall) Then
					BallArraySingleRep(ctrIndex) = ctrBall
					ctrIndex = ctrIndex + 1
				End If
			Next 
			
			' Uses the same shuffle as step 1, here over indices 1 to 42.
			For ctrNumber = 1 To 200
				randNum1 = Int(Rnd() * addUpTo + 1)
				randNum2 = Int(Rnd() * addUpTo + 1)
				
				tempRepeat = BallArraySingleRep(randNum1)
				BallArraySingleRep(randNum1) = BallArraySingleRep(randNum2)
				BallArraySingleRep(randNum2) = tempRepeat
			Next ctrNumber
			
			
			For ctrBall = 1 To 42
				
				If BallArraySingleRep(ctrBall) = 0 Then
					MsgBox("Step 03 Error - Number Zero !")
				End If
				
				If BallArraySingleRep(ctrBall) = BallArraySingleDouble(2) And BallArraySingleRep(ctrBall) = BallArraySingleDouble(3) And BallArraySingleRep(ctrBall) = BallArraySingleDouble(4) And BallArraySingleRep(ctrBall) = BallArraySingleDouble(5) And BallArraySingleRep(ctrBall) = BallArraySingleDouble(6) Then
					MsgBox("Step 03 Error - Numbers in Ticket 9 (2nd to 6th Ball) !")
				End If
			Next 
			
			
			
			
			
			'Program Coding
			'Step 04
			
			totalSteps = totalSteps + 1
			
			'Add 6 Random Balls
			addUpTo = 6
			
			For ctrBall = 1 To 49
				BallsArray(ctrBall) = False
			Next 
			
			'Add the 1st Two Balls left over from Step 3
			BallsArray(BallArrayRep(1)) = True
			BallsArray(BallArrayRep(2)) = True
			
			ctrArray = 2
			While ctrArray < addUpTo
				'Generate one more Random Numbers
				randBall = Int(Rnd() * 49) + 1
				
				If Not BallsArray(randBall) Then
					BallsArray(randBall) = True
					ctrArray = ctrArray + 1
				End If
			End While
			
			' Filling from index 3 keeps the two leftover balls in positions 1 and 2.
			ctrIndex = 3
			For ctrBall = 1 To 49
				If BallsArray(ctrBall) And (ctrBall <> BallArrayRep(1)) And (ctrBall <> BallArrayRep(2)) Then
					BallArrayRep(ctrIndex) = ctrBall
					ctrIndex = ctrIndex + 1
				End If
			Next 
			
			For ctrBall = 1 To 6
				If BallArrayRep(ctrBall) = 0 Then
					MsgBox("Step 04 Error - Number Zero !")
				End If
			Next 
			
			'Program Coding
			'Step 05
			
			lblTotalBalls.Text = 49
			
			' Every ball is flagged and clicked so the page shows all 49 as selected before the
			' optional nextDrawAnalysis.
			For ctrBall = 1 To 49
				BallsArray(ctrBall) = True
				autoBallClick(ctrBall)
			Next 
			If chkAnalysis1.CheckState = System.Windows.Forms.CheckState.Checked Then nextDrawAnalysis()
			
			
			initStatusBar(True)
			
			' totalSteps is 17 here, so ResultGenArray gets rows 0 to 18, and rows 1 to 17 hold
			' the tickets.
			ticketCount = totalSteps
			
			ReDim ResultGenArray(ticketCount + 1, 7)
			
			' Result lists 1 to 49 for the number list in the title.
			For ctrBall = 1 To 49
				Result(ctrBall) = ctrBall
			Next 
			
			'Generate Smart Combination for the Professor
			ctrBall = 0
			ctr = 0
			' Row ctrBall + 1 holds ticket ctrBall + 1. For ctrBall below 8, ticket k reads
			' BallArrayFirst 6k + 1 to 6k + 6; for example, ctrBall 3 reads 19 to 24. Step 3
			' tickets subtract 9 first, so ctrBall 15 reads BallArraySingleRep 37 to 42. Setting
			' cancelGeneration ends the loop early.
			While ctrBall + 1 <= totalSteps And Not cancelGeneration
				If ctrBall < 8 Then
					ResultGenArray(ctrBall + 1, 1) = BallArrayFirst(6 * ctrBall + 1)
					ResultGenArray(ctrBall + 1, 2) = BallArrayFirst(6 * ctrBall + 2)
					ResultGenArray(ctrBall + 1, 3) = BallArrayFirst(6 * ctrBall + 3)
					ResultGenArray(ctrBall + 1, 4) = BallArrayFirst(6 * ctrBall + 4)
					ResultGenArray(ctrBall + 1, 5) = BallArrayFirst(6 * ctrBall + 5)
					ResultGenArray(ctrBall + 1, 6) = BallArrayFirst(6 * ctrBall + 6)
				ElseIf ctrBall < 9 Then
					ResultGenArray(ctrBall + 1, 1) = BallArraySingleDouble(1)
					ResultGenArray(ctrBall + 1, 2) = BallArraySingleDouble(2)
					ResultGenArray(ctrBall + 1, 3) = BallArraySingleDouble(3)
					ResultGenArray(ctrBall + 1, 4) = BallArraySingleDouble(4)
					ResultGenArray(ctrBall + 1, 5) = BallArraySingleDouble(5)
					ResultGenArray(ctrBall + 1, 6) = BallArraySingleDouble(6)
				ElseIf ctrBall < 16 Then
					ResultGenArray(ctrBall + 1, 1) = BallArraySingleRep(6 * (ctrBall - 9) + 1)
					ResultGenArray(ctrBall + 1, 2) = BallArraySingleRep(6 * (ctrBall - 9) + 2)
					ResultGenArray(ctrBall + 1, 3) = BallArraySingleRep(6 * (ctrBall - 9) + 3)
					ResultGenArray(ctrBall + 1, 4) = BallArraySingleRep(6 * (ctrBall - 9) + 4)
					ResultGenArray(ctrBall + 1, 5) = BallArraySingleRep(6 * (ctrBall - 9) + 5)
					ResultGenArray(ctrBall + 1, 6) = BallArraySingleRep(6 * (ctrBall - 9) + 6)
				ElseIf ctrBall < 17 Then
					ResultGenArray(ctrBall + 1, 1) = BallArrayRep(1)
					ResultGenArray(ctrBall + 1, 2) = BallArrayRep(2)
					ResultGenArray(ctrBall + 1, 3) = BallArrayRep(3)
					ResultGenArray(ctrBall + 1, 4) = BallArrayRep(4)
					ResultGenArray(ctrBall + 1, 5) = BallArrayRep(5)
					ResultGenArray(ctrBall + 1, 6) = BallArrayRep(6)
				End If
				
				sortArray(ResultGenArray(ctrBall + 1, 1), ResultGenArray(ctrBall + 1, 2), ResultGenArray(ctrBall + 1, 3), ResultGenArray(ctrBall + 1, 4), ResultGenArray(ctrBall + 1, 5), ResultGenArray(ctrBall + 1, 6))
				
				If filterTerm = "FILTER" Then
					If checkfilterAll(ResultGenArray(ctrBall + 1, 1), ResultGenArray(ctrBall + 1, 2), ResultGenArray(ctrBall + 1, 3), ResultGenArray(ctrBall + 1, 4), ResultGenArray(ctrBall + 1, 5), ResultGenArray(ctrBall + 1, 6)) Then
						' Kept tickets are packed into rows 1 to ctr in place; because ctr never
						' exceeds ctrBall, a copy only overwrites rows that were already read.
						ResultGenArray(ctr + 1, 1) = ResultGenArray(ctrBall + 1, 1)
						ResultGenArray(ctr + 1, 2) = ResultGenArray(ctrBall + 1, 2)
						ResultGenArray(ctr + 1, 3) = ResultGenArray(ctrBall + 1, 3)
						ResultGenArray(ctr + 1, 4) = ResultGenArray(ctrBall + 1, 4)
						ResultGenArray(ctr + 1, 5) = ResultGenArray(ctrBall + 1, 5)
						ResultGenArray(ctr + 1, 6) = ResultGenArray(ctrBall + 1, 6)
						ctr = ctr + 1
					End If
					updateStatusBar(compMode & "過濾 計算中: ", ctrBall + 1, ticketCount, "注")
					
				ElseIf filterTerm = "SMART" Then
					updateStatusBar(compMode & " 計算中: ", ctrBall + 1, ticketCount, "注")
				End If
				
				ctrBall = ctrBall + 1
			End While
			
			
			
			
			If filterTerm = "FILTER" Then
				' In filter mode TotalTickets counts only the kept tickets; otherwise it is all
				' 17, and it also drives the price.
				TotalTickets = ctr
				titleResultGen = compMode & vbCrLf & optProfessor17.Text & " - "
				filterTitle()
				titleResultGen = titleResultGen & vbCrLf & vbCrLf
			ElseIf filterTerm = "SMART" Then
				TotalTickets = totalSteps
				titleResultGen = compMode & vbCrLf & optProfessor17.Text & vbCrLf & vbCrLf
			End If
			
			titleResultGen = titleResultGen & "選取號碼: " & lblTotalBalls.Text & "個" & vbCrLf
			
			For ctrNumber = 1 To CByte(lblTotalBalls.Text)
				titleResultGen = titleResultGen & Format(Result(ctrNumber), "00")
				If ctrNumber < CByte(lblTotalBalls.Text) Then
					titleResultGen = titleResultGen & ", "
				End If
			Next 
			
			' The price is TotalTickets times chargeForTicket, formatted with no decimal places.
			titleResultGen = titleResultGen & vbCrLf & vbCrLf & "注數 : " & CStr(TotalTickets) & "注 ($" & FormatNumber(TotalTickets * chargeForTicket, 0) & ")" & vbCrLf & vbCrLf & "計算結果:" & vbCrLf
			
			changeAllButtonStyle(False)
			
			cmdPrintGen.Enabled = True
			cmdSave.Enabled = True
			cmdCancel.Enabled = False
			cmdPause.Enabled = False
			tabMark6.Enabled = True
			
			' A cancelled run keeps its partial rows but gets a cancellation banner at the top,
			' and saving is disabled.
			If cancelGeneration Then
				titleResultGen = "計算被取消了..." & vbCrLf & vbCrLf & titleResultGen
				
				optFull.Checked = False
				cmdSave.Enabled = False
			End If
			
			resetStatusBar()
			
			generationEnd(addTickCount)
		End If
		
	End Sub
End Class
