' Keeps the form's option controls and style strings in step with the count shown in
' lblTotalBalls, and routes each ball checkbox's change to one shared handler.
' changeAllButtonStyle reads that count and enables or disables optFull, optBanker, optRandom and
' optInSequence. It then hands changeStyle a fixed list of up to nine "x/y" strings chosen for
' that count, padded with empty strings, plus the style1On flag. Each chkBall handler passes its
' ball number and its own checkbox to BallClick, so changes made by the user and changes made from
' code take the same path. lblTotalBalls must already hold the current count before
' changeAllButtonStyle runs, because that text is its only input besides the flag.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The count is parsed again from lblTotalBalls.Text in every test, so text that CByte cannot
	''' turn into a Byte throws at the first test. That covers blank, non-numeric, negative or
	''' above-255 text. style1On is never read here, only passed unchanged to every changeStyle
	''' call. Counts 0 to 6 take the first branch, and every larger count takes the second.
	''' </summary>
	Private Sub changeAllButtonStyle(ByVal style1On As Boolean)
		If CByte(lblTotalBalls.Text) >= 0 And CByte(lblTotalBalls.Text) <= 6 Then
			' With six or fewer balls no style strings apply, so all nine slots go to changeStyle
			' empty.
			changeStyle("", "", "", "", "", "", "", "", "", style1On)
			' Exactly six enables optFull. Counts 0 to 5 disable it and also clear its check, so a
			' check left from an earlier, larger count does not stay on a disabled control.
			If CByte(lblTotalBalls.Text) = 6 Then
				optFull.Enabled = True
			Else
				optFull.Enabled = False
				optFull.Checked = False
			End If
			' Banker, random and in-sequence are all disabled at six or fewer, so optFull is the
			' only one of these four options that can be active here.
			optBanker.Enabled = False
			optRandom.Enabled = False
			optInSequence.Enabled = False
		Else
			
			' At seven or more, optFull and optBanker are enabled, but optRandom and optInSequence
			' are left in whatever state they already had, since nothing in this branch sets them.
			optFull.Enabled = True
			optBanker.Enabled = True
			
			' Each count from 7 to 49 has its own hard-coded list, filled into changeStyle's slots
			' in order with the rest left empty. For example, 8 balls passes "3/3", "5/6", "4/4",
			' "5/5" and then five empty strings. A count of 50 to 255 matches no branch, so
			' changeStyle is not called and the previous styles stay as they were, while optFull
			' and optBanker are still enabled.
			If CByte(lblTotalBalls.Text) = 7 Then
				changeStyle("3/3", "4/4", "5/5", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 8 Then 
				changeStyle("3/3", "5/6", "4/4", "5/5", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 9 Then 
				changeStyle("3/4", "4/5", "3/3", "5/6", "4/4", "5/5", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 10 Then 
				changeStyle("4/6", "3/4", "4/5", "3/3", "5/6", "4/4", "5/5", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 11 Then 
				changeStyle("3/4", "4/6", "4/5", "3/3", "5/6", "4/4", "5/5", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 12 Then 
				changeStyle("3/5", "3/4", "4/6", "4/5", "3/3", "5/6", "4/4", "5/5", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 13 Then 
				' Counts 13 and 14 use the same nine strings, but "5/6" and "4/4" swap places
				' between them. Because each count carries its own list, edit every affected count
				' separately.
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/5", "5/6", "4/4", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 14 Then 
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 15 Then 
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 16 Then 
				' Counts 14, 15, 17 and 18 pass identical lists. Count 16 drops "4/5" from that
				' list and leaves its last slot empty.
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/4", "5/6", "5/5", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 17 Then 
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 18 Then 
				changeStyle("3/6", "3/5", "3/4", "4/6", "3/3", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 19 Then 
				' Count 19 passes only six strings, fewer than its neighbours: 18 passes nine and
				' 20 passes eight.
				changeStyle("3/6", "4/6", "4/5", "4/4", "5/6", "5/5", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 20 Then 
				changeStyle("3/6", "3/5", "4/6", "3/3", "4/5", "4/4", "5/6", "5/5", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 21 Then 
				changeStyle("3/6", "3/5", "3/3", "4/6", "4/5", "4/4", "5/6", "5/5", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 22 Then 
				' Counts 22 through 25 pass the same nine strings. Counts 26 through 30 keep the
				' first seven of them and empty the last two slots.
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 23 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 24 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 25 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "5/6", "5/5", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 26 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 27 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 28 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 29 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 30 Then 
				changeStyle("3/6", "3/5", "3/4", "3/3", "4/6", "4/5", "4/4", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 31 Then 
				' From 31 upward the lists mostly shrink. There are five strings at 31 and 32,
				' four at 33 to 35, three at 36 and two at 37 to 39.
				changeStyle("3/6", "3/5", "3/3", "4/6", "4/5", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 32 Then 
				changeStyle("3/6", "3/5", "3/3", "4/6", "4/5", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 33 Then 
				changeStyle("3/5", "3/3", "4/6", "4/5", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 34 Then 
				changeStyle("3/5", "3/3", "4/6", "4/5", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 35 Then 
				changeStyle("3/6", "3/5", "3/3", "4/6", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 36 Then 
				changeStyle("3/6", "3/5", "4/6", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 37 Then 
				changeStyle("3/5", "4/6", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 38 Then 
				changeStyle("3/5", "4/6", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 39 Then 
				changeStyle("3/5", "4/6", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 40 Then 
				' Count 40 goes back up to three strings, giving the same list as count 36.
				changeStyle("3/6", "3/5", "4/6", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 41 Then 
				changeStyle("3/6", "4/6", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 42 Then 
				changeStyle("3/6", "4/6", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 43 Then 
				' Counts 43 to 48 pass "3/6" alone. Count 49 adds "4/6" back, which matches the
				' list for 41 and 42.
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 44 Then 
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 45 Then 
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 46 Then 
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 47 Then 
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 48 Then 
				changeStyle("3/6", "", "", "", "", "", "", "", "", style1On)
			ElseIf CByte(lblTotalBalls.Text) = 49 Then 
				changeStyle("3/6", "4/6", "", "", "", "", "", "", "", style1On)
			End If
		End If
	End Sub
	
	''' <summary>
	''' CheckedChanged fires when Checked is set from code as well as when the user clicks, so
	''' changing a box from code also goes through BallClick. The number passed must match the ball
	''' this checkbox stands for, because BallClick receives the number and the control separately.
	''' The handlers below follow the same pattern for each ball.
	''' </summary>
	Private Sub chkBall1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall1.CheckedChanged
		' The handler name says CheckStateChanged, but the Handles clause wires it to
		' CheckedChanged. Only the Handles clause decides which event runs it.
		BallClick(1, chkBall1)
	End Sub
	
	Private Sub chkBall2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall2.CheckedChanged
		BallClick(2, chkBall2)
	End Sub
	
	Private Sub chkBall3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall3.CheckedChanged
		BallClick(3, chkBall3)
	End Sub
	
	Private Sub chkBall4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall4.CheckedChanged
		BallClick(4, chkBall4)
	End Sub
	
	Private Sub chkBall5_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall5.CheckedChanged
		BallClick(5, chkBall5)
	End Sub
	
	Private Sub chkBall6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall6.CheckedChanged
		BallClick(6, chkBall6)
	End Sub
	
	Private Sub chkBall7_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall7.CheckedChanged
		' Like the others, this handler ignores eventSender and eventArgs. Only the literal number
		' and the field name decide what BallClick receives.
		BallClick(7, chkBall7)
	End Sub
	
	Private Sub chkBall8_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall8.CheckedChanged
		BallClick(8, chkBall8)
	End Sub
	
	Private Sub chkBall9_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall9.CheckedChanged
		BallClick(9, chkBall9)
	End Sub
	
	Private Sub chkBall10_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall10.CheckedChanged
		BallClick(10, chkBall10)
	End Sub
	
	Private Sub chkBall11_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall11.CheckedChanged
		BallClick(11, chkBall11)
	End Sub
	
	Private Sub chkBall12_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall12.CheckedChanged
		BallClick(12, chkBall12)
	End Sub
	
	Private Sub chkBall13_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall13.CheckedChanged
		BallClick(13, chkBall13)
	End Sub
	
	Private Sub chkBall14_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall14.CheckedChanged
		' Ball 14's checkbox takes the same single-call route as ball 1. Nothing in the handler
		' itself checks the count or any option before forwarding.
		BallClick(14, chkBall14)
	End Sub
	
	Private Sub chkBall15_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall15.CheckedChanged
		BallClick(15, chkBall15)
	End Sub
	
	Private Sub chkBall16_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall16.CheckedChanged
		BallClick(16, chkBall16)
	End Sub
	
	Private Sub chkBall17_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall17.CheckedChanged
		BallClick(17, chkBall17)
	End Sub
	
	Private Sub chkBall18_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall18.CheckedChanged
		BallClick(18, chkBall18)
	End Sub
	
	Private Sub chkBall19_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall19.CheckedChanged
		BallClick(19, chkBall19)
	End Sub
	
	Private Sub chkBall20_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall20.CheckedChanged
		BallClick(20, chkBall20)
	End Sub
	
	Private Sub chkBall21_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall21.CheckedChanged
		BallClick(21, chkBall21)
	End Sub
	
	Private Sub chkBall22_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall22.CheckedChanged
		' When a box is ticked or cleared from code, BallClick runs for it before the statement
		' that changed Checked returns. Any loop that sets several boxes therefore triggers one
		' call per box changed.
		BallClick(22, chkBall22)
	End Sub
	
	Private Sub chkBall23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall23.CheckedChanged
		BallClick(23, chkBall23)
	End Sub
	
	Private Sub chkBall24_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall24.CheckedChanged
		BallClick(24, chkBall24)
	End Sub
	
	Private Sub chkBall25_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall25.CheckedChanged
		BallClick(25, chkBall25)
	End Sub
	
	Private Sub chkBall26_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall26.CheckedChanged
		BallClick(26, chkBall26)
	End Sub
	
	Private Sub chkBall27_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall27.CheckedChanged
		BallClick(27, chkBall27)
	End Sub
	
	Private Sub chkBall28_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall28.CheckedChanged
		BallClick(28, chkBall28)
	End Sub
	
	Private Sub chkBall29_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall29.CheckedChanged
		BallClick(29, chkBall29)
	End Sub
	
	Private Sub chkBall30_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall30.CheckedChanged
		' If a new ball checkbox is added, it needs its own handler like this one, with a Handles
		' clause for its CheckedChanged event and its matching number. Without that handler its
		' changes never reach BallClick.
		BallClick(30, chkBall30)
	End Sub
	
	Private Sub chkBall31_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall31.CheckedChanged
		BallClick(31, chkBall31)
	End Sub
	
	Private Sub chkBall32_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall32.CheckedChanged
		BallClick(32, chkBall32)
	End Sub
	
	Private Sub chkBall33_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall33.CheckedChanged
		BallClick(33, chkBall33)
	End Sub
	
	Private Sub chkBall34_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall34.CheckedChanged
		BallClick(34, chkBall34)
	End Sub
	
	Private Sub chkBall35_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall35.CheckedChanged
		BallClick(35, chkBall35)
	End Sub
	
	Private Sub chkBall36_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall36.CheckedChanged
		BallClick(36, chkBall36)
	End Sub
	
	Private Sub chkBall37_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall37.CheckedChanged
		' Ball 37 forwards exactly as ball 1 does. If the Handles target is swapped without
		' updating the argument, one box's events would reach BallClick carrying another box's
		' control.
		BallClick(37, chkBall37)
	End Sub
End Class
