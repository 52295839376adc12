' Checks every generated ticket in ResultGenArray against each past draw in a chosen span of years
' and draws, tallying prize tiers and prize money against the stake and updating labels, paging
' buttons and the status bar as it goes. comparePass keeps per-ticket results in winArray and
' winDetailArray for displayResultCheck to render afterwards, and polls cancelGeneration so the
' run can stop early. updateNextDrawNumber reads a fixed-layout record string to set the next-draw
' spinners. welcomeMessage builds a dated greeting, taking a user name from the registry. The
' cmdReset handlers start and stop the button animation timer.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' Compares tickets 1..TotalTickets with draws from year y1, draw d1 to year y2, draw d2. A d2
	''' of 0 means every draw of each year, from 1 up to the count loadpass reports. Each pass adds
	''' one ticket-draw's stake and any prize to the running totals, so the labels show live
	''' figures.
	''' </summary>
	Private Sub comparePass(ByVal y1 As Short, ByVal d1 As Short, ByVal y2 As Short, ByVal d2 As Short)
		Dim firstWin, secondWin, thirdWin, fourthWin, fifthWin, sixthWin, seventhWin As Long
		Dim countinput, sumOfPrincipal As Long
		Dim sumOfFirstPrize, sumOfSecondPrize, sumOfThirdPrize, sumOfFourthPrize, sumOfFifthPrize, sumOfSixthPrize, sumOfSeventhPrize As Long
		Dim numberOfPrizeDraw, countTotalNumberOfPrizeDraw As Long
		
		Dim y, c, d, z, j As Short
		Dim drawLoop As Short
		Dim ztLoop As Long
		
		y = y1
		drawLoop = d1
		
		d = 1
		countinput = 1
		sumOfPrincipal = 0
		
		firstWin = 0
		secondWin = 0
		thirdWin = 0
		fourthWin = 0
		fifthWin = 0
		sixthWin = 0
		seventhWin = 0
		
		sumOfFirstPrize = 0
		sumOfSecondPrize = 0
		sumOfThirdPrize = 0
		sumOfFourthPrize = 0
		sumOfFifthPrize = 0
		sumOfSixthPrize = 0
		sumOfSeventhPrize = 0
		
		chkColorWinTickets.Checked = False
		chkColorWinTickets.Enabled = False
		clearPrize()
		
		' Both arrays are rebuilt and cleared on every run. Column 0 of winArray counts all wins
		' for a ticket, and columns 1 to 7 count wins by tier. winDetailArray collects a text
		' entry for each winning draw.
		ReDim winArray(TotalTickets, 8)
		Array.Clear(winArray, 0, winArray.Length)
		
		ReDim winDetailArray(TotalTickets)
		Array.Clear(winDetailArray, 0, winDetailArray.Length)
		
		tabMark6.Enabled = False
		cancelGeneration = False
		cmdCancel.Enabled = True
		cmdPause.Enabled = True
		txtCheckPage.Text = ""
		
		' numberOfPrizeDraw counts distinct winning tickets rather than wins, because it only
		' rises the first time a ticket's column 0 reaches 1.
		numberOfPrizeDraw = 0
		totalWinCheckPage = 1
		totalLoseCheckPage = totalResultGenPage
		hideCheckPageButton()
		If optShowWinLose.Checked Or optLoseTickets.Checked Then
			totalResultCheckPage = totalResultGenPage
			If totalResultCheckPage > 1 Then
				showCheckPageButton(totalResultCheckPage)
			End If
		End If
		
		initStatusBar(True)
		' This total is the number of ticket-draw comparisons and serves as the maximum for the
		' progress bar.
		countTotalNumberOfPrizeDraw = countPeriodNumberOfDraw(y1, d1, y2, d2) * TotalTickets
		
		If d2 = 0 Then
			rtbText(rtbCheckResult, y1 & "年 全年結果對獎 計算中!", System.Drawing.Color.Black)
		Else
			rtbText(rtbCheckResult, y1 & "年" & VB.Format(d1, "000") & "期 至 " & y2 & "年" & VB.Format(d2, "000") & "期 結果對獎 計算中!", System.Drawing.Color.Black)
		End If
		
		Do While y <= y2 And Not cancelGeneration
			
			loadPassPrize(y, PassPrizeArray)
			
			loadpass(y, ResultPassArray, numberDraw, "SORT")
			
			' Chooses the first and last draw for this year. With y1=2005, d1=50, y2=2007, d2=20,
			' year 2005 runs 50..numberDraw, 2006 runs 1..numberDraw and 2007 runs 1..20.
			If d2 = 0 Then
				d = 1
				c = numberDraw
			Else
				If y1 = y2 Then
					d = d1
					c = d2
				ElseIf y = y2 Then
					d = 1
					c = d2
				ElseIf y = y1 Then
					d = d1
					c = numberDraw
				Else
					d = 1
					c = numberDraw
				End If
			End If
			
			Do While d <= c And Not cancelGeneration
				ztLoop = 1
				Do While ztLoop <= TotalTickets And Not cancelGeneration
					' Column 0 of the ticket row is reused as its score for the current draw, so
					' it must be reset before scoring.
					ResultGenArray(ztLoop, 0) = 0
					
					' Each ticket number that matches one of the six drawn numbers adds 10, and a
					' match with the seventh number adds 5. Four main matches plus the seventh
					' number give 45, which is the fourth-prize case below.
					For z = 1 To 6
						For j = 1 To 6
							If ResultGenArray(ztLoop, z) = ResultPassArray(d, j) Then
								ResultGenArray(ztLoop, 0) = ResultGenArray(ztLoop, 0) + 10
							End If
						Next 
						If ResultGenArray(ztLoop, z) = ResultPassArray(d, 7) Then
							ResultGenArray(ztLoop, 0) = ResultGenArray(ztLoop, 0) + 5
						End If
					Next 
					
					Select Case ResultGenArray(ztLoop, 0)
						Case 60 '頭獎
							firstWin = firstWin + 1
							winArray(ztLoop, 0) += 1
							If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
							winArray(ztLoop, 1) += 1
							lbl1st.Text = "頭獎: " & firstWin
							' From year 2000 draw 80 onward, the prize comes from this draw's row
							' in PassPrizeArray. Before that a fixed firstPrize value is used. The
							' second and third prize cases follow the same rule with their own
							' columns.
							If (y = 2000 And d >= 80) Or y >= 2001 Then
								sumOfFirstPrize = sumOfFirstPrize + PassPrizeArray(d, 1)
							Else
								sumOfFirstPrize = sumOfFirstPrize + firstPrize
							End If
							winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-頭獎]"
						Case 55 '二獎
							secondWin = secondWin + 1
							winArray(ztLoop, 0) += 1
							If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
							winArray(ztLoop, 2) += 1
							lbl2nd.Text = "二獎: " & secondWin
							If (y = 2000 And d >= 80) Or y >= 2001 Then
								sumOfSecondPrize = sumOfSecondPrize + PassPrizeArray(d, 3)
							Else
								sumOfSecondPrize = sumOfSecondPrize + secondPrize
							End If
							winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-二獎]"
						Case 50 '三獎
							thirdWin = thirdWin + 1
							winArray(ztLoop, 0) += 1
							If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
							winArray(ztLoop, 3) += 1
							lbl3rd.Text = "三獎: " & thirdWin
							If (y = 2000 And d >= 80) Or y >= 2001 Then
								sumOfThirdPrize = sumOfThirdPrize + PassPrizeArray(d, 5)
							Else
								sumOfThirdPrize = sumOfThirdPrize + thirdPrize
							End If
							winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-三獎]"
						Case 45 '四獎
							fourthWin = fourthWin + 1
							winArray(ztLoop, 0) += 1
							If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
							winArray(ztLoop, 4) += 1
							lbl4th.Text = "四獎: " & fourthWin
							' The fourth-prize amount is chosen by the first period boundary the
							' draw reaches, from newest to oldest. For example, 1995 draw 10 fails
							' the 2002 and 1996 tests but passes the 1991 draw 72 test, so it adds
							' 3000.
							If (y = 2002 And d >= 53) Or y >= 2003 Then
								sumOfFourthPrize = sumOfFourthPrize + PassPrizeArray(d, 7)
							ElseIf (y = 1996 And d >= 46) Or y >= 1997 Then
								sumOfFourthPrize = sumOfFourthPrize + 4500
							ElseIf (y = 1991 And d >= 72) Or y >= 1992 Then
								sumOfFourthPrize = sumOfFourthPrize + 3000
							ElseIf (y = 1990 And d >= 8) Or y >= 1991 Then
								sumOfFourthPrize = sumOfFourthPrize + 1500
							ElseIf (y = 1987 And d >= 79) Or y >= 1988 Then
								sumOfFourthPrize = sumOfFourthPrize + 300
							ElseIf (y = 1983 And d >= 65) Or y >= 1984 Then
								sumOfFourthPrize = sumOfFourthPrize + 300
							ElseIf y = 1983 And d = 64 Then
								sumOfFourthPrize = sumOfFourthPrize + 100
							ElseIf (y = 1976 And d >= 1) Or y >= 1977 Then
								sumOfFourthPrize = sumOfFourthPrize + 100
							End If
							winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-四獎]"
						Case 40 '五獎
							' A score of 40 counts as a win only from year 1983 draw 64 onward.
							' Earlier draws with this score leave every count unchanged.
							If (y = 1983 And d >= 64) Or y >= 1984 Then
								fifthWin = fifthWin + 1
								winArray(ztLoop, 0) += 1
								If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
								winArray(ztLoop, 5) += 1
								lbl5th.Text = "五獎: " & fifthWin
								If (y = 2002 And d >= 53) Or y >= 2003 Then
									sumOfFifthPrize = sumOfFifthPrize + PassPrizeArray(d, 9)
								ElseIf (y = 1996 And d >= 46) Or y >= 1997 Then
									sumOfFifthPrize = sumOfFifthPrize + 300
								ElseIf (y = 1991 And d >= 72) Or y >= 1992 Then
									sumOfFifthPrize = sumOfFifthPrize + 200
								ElseIf (y = 1990 And d >= 8) Or y >= 1991 Then
									sumOfFifthPrize = sumOfFifthPrize + 100
								ElseIf (y = 1987 And d >= 79) Or y >= 1988 Then
									sumOfFifthPrize = sumOfFifthPrize + 100
								ElseIf (y = 1983 And d >= 65) Or y >= 1984 Then
									sumOfFifthPrize = sumOfFifthPrize + 100
								ElseIf y = 1983 And d = 64 Then
									sumOfFifthPrize = sumOfFifthPrize + 50
								End If
								winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-五獎]"
							End If
						Case 35 '六獎
							' A score of 35 counts as a win only from year 1990 draw 8 onward.
							If (y = 1990 And d >= 8) Or y >= 1991 Then
								sixthWin = sixthWin + 1
								winArray(ztLoop, 0) += 1
								If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
								winArray(ztLoop, 6) += 1
								lbl6th.Text = "六獎: " & sixthWin
								If (y = 2002 And d >= 53) Or y >= 2003 Then
									sumOfSixthPrize = sumOfSixthPrize + PassPrizeArray(d, 11)
								ElseIf (y = 1996 And d >= 46) Or y >= 1997 Then
									sumOfSixthPrize = sumOfSixthPrize + 150
								ElseIf (y = 1991 And d >= 72) Or y >= 1992 Then
									sumOfSixthPrize = sumOfSixthPrize + 100
								ElseIf (y = 1990 And d >= 8) Or y >= 1991 Then
									sumOfSixthPrize = sumOfSixthPrize + 50
								End If
								winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-六獎]"
							End If
						Case 30 '七獎
							' A score of 30 counts as a win only from year 2002 draw 53 onward,
							' and its amount always comes from PassPrizeArray column 13.
							If (y = 2002 And d >= 53) Or y >= 2003 Then
								seventhWin = seventhWin + 1
								winArray(ztLoop, 0) += 1
								If winArray(ztLoop, 0) = 1 Then numberOfPrizeDraw = numberOfPrizeDraw + 1
								winArray(ztLoop, 7) += 1
								lbl7th.Text = "七獎: " & seventhWin
								If (y = 2002 And d >= 53) Or y >= 2003 Then
									sumOfSeventhPrize = sumOfSeventhPrize + PassPrizeArray(d, 13)
								End If
								winDetailArray(ztLoop) += " [" & y & "年" & VB.Format(d, "000") & "期-七獎]"
							End If
					End Select
					
					' The win page count is recomputed just as the winner count passes a multiple
					' of 1000. At 1001 winners, Floor(1001/1000) = 1, and the remainder adds one,
					' giving 2 pages of 1000.
					If numberOfPrizeDraw > 1000 And (numberOfPrizeDraw Mod 1000) = 1 Then
						totalWinCheckPage = Math.Floor(numberOfPrizeDraw / 1000)
						If numberOfPrizeDraw Mod 1000 > 0 Then totalWinCheckPage = totalWinCheckPage + 1
						If optWinTickets.Checked Then showCheckPageButton(totalWinCheckPage)
					End If
					
					' The lose page count is recomputed when the number of non-winning tickets is
					' a multiple of 1000 above 1000. For example, 3000 non-winners gives 3 pages.
					' At exactly 1000 there is one page, so the page buttons are hidden.
					If TotalTickets - numberOfPrizeDraw > 1000 And (TotalTickets - numberOfPrizeDraw) Mod 1000 = 0 Then
						totalLoseCheckPage = Math.Floor((TotalTickets - numberOfPrizeDraw) / 1000)
						If (TotalTickets - numberOfPrizeDraw) Mod 1000 > 0 Then totalLoseCheckPage = totalLoseCheckPage - 1
						If optLoseTickets.Checked Then
							If totalLoseCheckPage > 1 Then
								showCheckPageButton(totalLoseCheckPage)
							ElseIf totalLoseCheckPage = 1 Then 
								hideCheckPageButton()
							End If
						End If
					ElseIf (TotalTickets - numberOfPrizeDraw) = 1000 Then 
						totalLoseCheckPage = 1
						If optLoseTickets.Checked Then
							hideCheckPageButton()
						End If
					End If
					
					' Adds the stake for one ticket in this draw, by period. For example, 1991
					' draw 71 adds 4, 1995 draw 43 adds 5, and 2010 draw 130 adds 10.
					If y <= 1990 Then
						sumOfPrincipal = sumOfPrincipal + 2
					ElseIf y <= 1991 Then
						If d <= 70 Then
							sumOfPrincipal = sumOfPrincipal + 2
						Else
							sumOfPrincipal = sumOfPrincipal + 4
						End If
					ElseIf y <= 1994 Then 
						sumOfPrincipal = sumOfPrincipal + 4
					ElseIf y <= 1995 Then 
						If d <= 42 Then
							sumOfPrincipal = sumOfPrincipal + 4
						Else
							sumOfPrincipal = sumOfPrincipal + 5
						End If
					ElseIf y <= 2010 Then 
						If d <= 129 Then
							sumOfPrincipal = sumOfPrincipal + 5
						Else
							sumOfPrincipal = sumOfPrincipal + 10
						End If
					Else
						sumOfPrincipal = sumOfPrincipal + 10
					End If
					
					lblPrincipal.Text = "本金$ " & FormatNumber(sumOfPrincipal, 0)
					lblWin.Text = "獎金$ " & FormatNumber(sumOfFirstPrize + sumOfSecondPrize + sumOfThirdPrize + sumOfFourthPrize + sumOfFifthPrize + sumOfSixthPrize + sumOfSeventhPrize, 0)
					' The net figure is prizes minus stake. It shows as profit (GreenYellow) when
					' positive and as loss (Red) when negative, with the amount shown without a
					' sign.
					If (sumOfFirstPrize + sumOfSecondPrize + sumOfThirdPrize + sumOfFourthPrize + sumOfFifthPrize + sumOfSixthPrize + sumOfSeventhPrize) - sumOfPrincipal = 0 Then
						lblWinLose.Text = "利潤$ " & 0
						lblWinLose.ForeColor = System.Drawing.Color.White
					ElseIf ((sumOfFirstPrize + sumOfSecondPrize + sumOfThirdPrize + sumOfFourthPrize + sumOfFifthPrize + sumOfSixthPrize + sumOfSeventhPrize) - sumOfPrincipal) > 0 Then 
						lblWinLose.Text = "利潤$ " & FormatNumber((sumOfFirstPrize + sumOfSecondPrize + sumOfThirdPrize + sumOfFourthPrize + sumOfFifthPrize + sumOfSixthPrize + sumOfSeventhPrize) - sumOfPrincipal, 0)
						lblWinLose.ForeColor = System.Drawing.Color.GreenYellow
					Else
						lblWinLose.Text = "損失$ " & FormatNumber(sumOfPrincipal - (sumOfFirstPrize + sumOfSecondPrize + sumOfThirdPrize + sumOfFourthPrize + sumOfFifthPrize + sumOfSixthPrize + sumOfSeventhPrize), 0)
						lblWinLose.ForeColor = System.Drawing.Color.Red
					End If
					
					updateStatusBar("對獎中: ", countinput, countTotalNumberOfPrizeDraw, "次")
					countinput = countinput + 1
					
					ztLoop = ztLoop + 1
				Loop
				d = d + 1
			Loop 
			
			' The title is rebuilt after each year so that displayResultCheck can show partial
			' results during a multi-year range. The d2 = 0 case sets the title but does not
			' refresh the text box here.
			If d2 = 0 Then
				titleResultCheck = y1 & "年 全年結果對獎" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
			Else
				titleResultCheck = y1 & "年" & VB.Format(d1, "000") & "期 至 " & y2 & "年" & VB.Format(d2, "000") & "期 結果對獎 計算中!" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
				rtbCheckResult.Text = displayResultCheck(1, True)
			End If
			
			y = y + 1
		Loop 
		
		If d2 = 0 Then
			titleResultCheck = y1 & "年 全年結果對獎" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
		Else
			titleResultCheck = y1 & "年" & VB.Format(d1, "000") & "期 至 " & y2 & "年" & VB.Format(d2, "000") & "期 結果對獎" & vbNewLine & "對獎: " & TotalTickets & "注" & vbNewLine & vbNewLine
			rtbCheckResult.Text = displayResultCheck(1, True)
		End If
		
		' After a cancel the totals stop at the last ticket checked, and the title is marked as
		' cancelled.
		If cancelGeneration Then
			titleResultCheck = "對獎被取消了..." & vbNewLine & vbNewLine & titleResultCheck
		End If
		
		cmdCancel.Enabled = False
		cmdPause.Enabled = False
		resetStatusBar()
		' Restores the controls disabled at the start, and resets the result view to page 1 with
		' prize display on.
		txtCheckPage.Text = 1
		showingPrize = True
		resetCheckPageButton()
		tabMark6.Enabled = True
		
	End Sub
	
	''' <summary>
	''' Uses fixed character positions in s. Characters 0 to 3 give a year and 5 to 7 a three-digit
	''' draw number, whose last digit is character 7. Characters 36 to 39 give a second year.
	''' </summary>
	Private Sub updateNextDrawNumber(ByVal s As String)
		' update nudPassResult, nudPassDigit, nudPassYear, nudPassWeekdayYear
		
		If CShort(s.Substring(0, 4)) + 1 = CShort(s.Substring(36, 4)) Then
			nudPassResult.Value = 1
		Else
			nudPassResult.Value = CShort(s.Substring(5, 3)) + 1
		End If
		nudPassYear.Value = CShort(s.Substring(0, 4))
		
		' The digit spinner holds only the next draw's last digit, so 9 wraps to 0. For example,
		' draw 089 gives 0 and draw 087 gives 8.
		If CShort(s.Substring(0, 4)) + 1 = CShort(s.Substring(36, 4)) Then
			nudPassDigit.Value = 1
		ElseIf CShort(s.Substring(7, 1)) = 9 Then 
			nudPassDigit.Value = 0
		Else
			nudPassDigit.Value = CShort(s.Substring(7, 1)) + 1
		End If
		
		nudPassWeekdayYear.Value = CShort(s.Substring(0, 4))
		
	End Sub
	
	''' <summary>
	''' Appends a greeting to rtbResult with the user name, the time of day, today's date and
	''' weekday, and the current time.
	''' </summary>
	Private Sub welcomeMessage()
		Dim regStartTime As RegistryKey
		Dim game_start As String
		Dim s2, s3, weekday As String
		
		weekday = ""
		
		s2 = CStr(System.DateTime.Today.Year) & "年" & CStr(System.DateTime.Today.Month) & "月" & CStr(System.DateTime.Today.Day) & "日"
		s3 = CStr(System.DateTime.Now.Minute)
		
		' Pads single-digit minutes, so 9:05 shows as 05 rather than 5.
		If CDbl(s3) < 10 Then
			s3 = "0" & s3
		End If
		
		game_start = CStr(System.DateTime.Now.Hour) + "點" + s3 + "分!"
		
		Select Case System.DateTime.Today.DayOfWeek
			Case System.DayOfWeek.Monday
				weekday = "星期一"
			Case System.DayOfWeek.Tuesday
				weekday = "星期二"
			Case System.DayOfWeek.Wednesday
				weekday = "星期三"
			Case System.DayOfWeek.Thursday
				weekday = "星期四"
			Case System.DayOfWeek.Friday
				weekday = "星期五"
			Case System.DayOfWeek.Saturday
				weekday = "星期六"
			Case System.DayOfWeek.Sunday
				weekday = "星期日"
		End Select
		
		' Creates the SmartMark6 key under HKLM SOFTWARE if it is not there, then reopens it for
		' writing to read the stored user name.
		regStartTime = Microsoft.Win32.Registry.LocalMachine
		regStartTime = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
		regStartTime.CreateSubKey("SmartMark6").Close()
		regStartTime.Close()
		regStartTime = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
		
		' GetValue returns "None" when no username value exists, and that case selects the generic
		' greeting.
		If regStartTime.GetValue("username", "None") = "None" Then
			rtbResult.Text = rtbResult.Text & "六合朋友! "
		Else
			rtbResult.Text = rtbResult.Text & regStartTime.GetValue("username", "None") & "! "
		End If
		
		rtbResult.Text = rtbResult.Text & "您好! "
		' Hours 0 to 11 give the morning greeting and 12 to 18 the afternoon one. From 19 onward
		' the evening greeting is used.
		If System.DateTime.Now.Hour < 12 Then
			rtbResult.Text = rtbResult.Text & "早晨!" & vbNewLine
		ElseIf System.DateTime.Now.Hour < 19 Then 
			rtbResult.Text = rtbResult.Text & "午安!" & vbNewLine
		Else
			rtbResult.Text = rtbResult.Text & "晚安!" & vbNewLine
		End If
		rtbResult.Text = rtbResult.Text & "今日係 " & s2 & " (" & weekday & ")! 而家係 " & game_start & vbNewLine
		rtbResult.Text = rtbResult.Text & "請選擇號碼!"
		
		regStartTime.Close()
	End Sub
	
	''' <summary>
	''' Resets the animation counters and starts tmrButton. The value 7 matches the image index that
	''' MouseLeave restores.
	''' </summary>
	Private Sub cmdReset_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReset.MouseEnter
		
		animationButtonCount = 1
		animationButtonSelect = 7
		tmrButton.Enabled = True
		
	End Sub
	
	Private Sub cmdReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReset.MouseLeave
		
		' Stops the timer first, so no later tick can replace the image that is then reset to
		' index 7.
		tmrButton.Enabled = False
		cmdReset.Image = ImageListButton24.Images.Item(7)
		
	End Sub
End Class
