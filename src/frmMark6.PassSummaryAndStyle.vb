' Fills the past-results rich text boxes and keeps the number and style option buttons in step
' with what the user picks. Year views reload the date and result arrays through loadPassDate and
' then loadpass before any printer runs, so those shared arrays hold one year at a time. The
' all-years views repeat that pair for each year from 1976 to RECENTYEAR. The selection handlers
' keep FullResultArray or BallsArray matched to each picture or check box and to the lblTotalBalls
' count, then pick default options from that count.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form

#Region "Mark Six Common Array And Parameters"
#End Region
#Region "Private Functions and Subroutines for Passed Result"
	''' <summary>
	''' Shows one year's past results in rtbPassResult in the mode picked by optSort, optOrder,
	''' optPrize or optOther. Older years offer fewer modes, and an unsupported mode writes just the
	''' year and falls back to optSort.
	''' </summary>
	Private Sub printPassResultButtons(ByVal y As Short)
		' The chain reads as (first four characters = year) = False, so nothing is reloaded while
		' the box already starts with this year's text.
		If CStr(rtbPassResult.Text.Substring(0, 4)) = CStr(y) = False Then
			' Years are tested from the newest band down. 2000 and later allow every mode, 1991 to
			' 1999 drop the prize mode, 1976 to 1990 keep only sort and other, and earlier years
			' leave the box untouched.
			If y >= 2000 Then 'Detail result
				If optSort.Checked Then
					Call loadPassDate(y, ResultPassDateArray) 'Load passed result Date
					Call loadpass(y, ResultPassArray, numberDraw, "SORT") 'Load passed result
					Call printPassResult(y, 0, rtbPassResult) 'Print passed result
					chkPassColor.Enabled = True
				ElseIf optOrder.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "NONSORT")
					Call printPassResult(y, 0, rtbPassResult)
					chkPassColor.Enabled = True
				ElseIf optPrize.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					' Prize figures are loaded before the sorted results, so both arrays are
					' filled when printPassPrize runs.
					Call loadPassPrize(y, PassPrizeArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					rtbPassResult.Text = printPassPrize(y)
					rtbPassResult.Focus()
					chkPassColor.Enabled = False 'Disable Color option at Prize Type
				ElseIf optOther.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					rtbPassResult.Text = printPassOther(y)
					rtbPassResult.Focus()
					If chkPassColor.Checked Then
						Call otherResultColor(rtbPassResult)
					End If
					chkPassColor.Enabled = True 'Enable Color option at Other type
				End If
			ElseIf y >= 1991 Then 'start from 1991-1-4
				If optSort.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					Call printPassResult(y, 0, rtbPassResult)
					chkPassColor.Enabled = True
				ElseIf optOrder.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "NONSORT")
					Call printPassResult(y, 0, rtbPassResult)
					chkPassColor.Enabled = True
				ElseIf optPrize.Checked Then
					' Writing the bare year also makes the next call with this year skip the
					' reload, because the text's first four characters then match.
					rtbPassResult.Text = CStr(y) 'No Prize type now
					optSort.Checked = True
				ElseIf optOther.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					rtbPassResult.Text = printPassOther(y)
					rtbPassResult.Focus()
					If chkPassColor.Checked Then
						Call otherResultColor(rtbPassResult)
					End If
					chkPassColor.Enabled = True
				End If
			ElseIf y >= 1976 Then 'start from 1976-10-10
				If optSort.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					Call printPassResult(y, 0, rtbPassResult)
					chkPassColor.Enabled = True
				ElseIf optOrder.Checked Then
					rtbPassResult.Text = CStr(y) 'No Order type now
					optSort.Checked = True
				ElseIf optPrize.Checked Then
					rtbPassResult.Text = CStr(y) 'No Prize type now
					optSort.Checked = True
				ElseIf optOther.Checked Then
					Call loadPassDate(y, ResultPassDateArray)
					Call loadpass(y, ResultPassArray, numberDraw, "SORT")
					rtbPassResult.Text = printPassOther(y)
					rtbPassResult.Focus()
					If chkPassColor.Checked Then
						Call otherResultColor(rtbPassResult)
					End If
					chkPassColor.Enabled = True
				End If
			End If
		End If 'end If rtbPassResult.Text.Substring(0, 4) = y.Text
	End Sub
	''' <summary>
	''' Toggles number numberTotalCount(n, 0) in FullResultArray and on picture box IB. It then
	''' prints every year's results to rtbTotal, passing that number to printPassResult.
	''' </summary>
	Private Sub printPassTotal(ByVal n As Short, ByRef IB As PictureBox)
		Dim i, Total As Short
		Total = 0
		' Counts the numbers already chosen, using slots 1 to 49, one per ball.
		For i = 1 To 49
			If FullResultArray(i) Then
				Total = Total + 1
			End If
		Next i
		' A toggle is allowed while fewer than 7 are chosen, or at exactly 7 when the clicked
		' number is already chosen so it can be removed. For example, with 7 chosen, clicking an
		' eighth unchosen number goes to the warning instead.
		If Total < 7 Or (Total = 7 And FullResultArray(numberTotalCount(n, 0))) Then
			If Not FullResultArray(numberTotalCount(n, 0)) Then
				FullResultArray(numberTotalCount(n, 0)) = True
				' Image lists are zero-based, so ball number k uses image k - 1.
				IB.Image = imageButtonOn.Images.Item(numberTotalCount(n, 0) - 1)
				IB.BorderStyle = BorderStyle.Fixed3D
			Else
				If FullResultArray(numberTotalCount(n, 0)) = True Then
					FullResultArray(numberTotalCount(n, 0)) = False
					IB.Image = imageButtonOff.Images.Item(numberTotalCount(n, 0) - 1)
					IB.BorderStyle = BorderStyle.None
				End If
			End If
			Dim fromYear As Short = 1976
			Do While fromYear <= RECENTYEAR
				Call loadPassDate(fromYear, ResultPassDateArray) 'load date
				Call loadpass(fromYear, ResultPassArray, numberDraw, "SORT")
				' Years with no draws loaded are skipped, so nothing is printed for them.
				If numberDraw > 0 Then 'print passed result
					Call printPassResult(fromYear, numberTotalCount(n, 0), rtbTotal)
				End If
				fromYear = fromYear + 1
			Loop
		Else
			' Warns that more than 7 numbers cannot be chosen; the array, IB and rtbTotal stay as
			' they were.
			MsgBox("你不能選超過7個號碼!", MsgBoxStyle.Exclamation, "提示")
		End If
	End Sub
	''' <summary>
	''' Prints every year from 1976 to RECENTYEAR into rtbPassResult, loading each year with sort
	''' mode s and passing n on to printPassResult.
	''' </summary>
	Private Sub printPassSameDraw(ByVal n As Short, ByVal s As String)
		Dim fromYear As Short
		Dim styleOn As Short = 0
		' Image index 12 goes into img12Animals for this view, and the two single-year views below
		' set the same index.
		img12Animals.Image = ImageList12Animals.Images(12)
		grpPassResult.Text = btnSameDrawNumber.Text & " (" & "顯示攪珠結果, 日期, 總和, 大小, 雙單, 生肖和攪出次序" & ")"
		fromYear = 1976
		Do While fromYear <= RECENTYEAR
			Call loadPassDate(fromYear, ResultPassDateArray) 'load date
			Call loadpass(fromYear, ResultPassArray, numberDraw, s)
			If numberDraw > 0 Then 'print passed result
				Call printPassResult(fromYear, n, rtbPassResult)
			End If
			fromYear = fromYear + 1
		Loop
	End Sub
	''' <summary>
	''' Works like the all-years view, but only for the single year in nudPassYear.
	''' </summary>
	Private Sub printPassSameLastDigit(ByVal n As Short, ByVal s As String)
		img12Animals.Image = ImageList12Animals.Images(12)
		grpPassResult.Text = btnSameLastDigit.Text & " (" & "顯示攪珠結果, 日期, 總和, 大小, 雙單, 生肖和攪出次序" & ")"
		Call loadPassDate(CShort(nudPassYear.Value), ResultPassDateArray)
		Call loadpass(CShort(nudPassYear.Value), ResultPassArray, numberDraw, s)
		' The year is passed straight from the numeric box's Decimal value, which Option Strict
		' Off narrows to Short implicitly.
		Call printPassResult(nudPassYear.Value, n, rtbPassResult)
	End Sub
	''' <summary>
	''' Does the same single-year print, but takes the year from nudPassWeekdayYear.
	''' </summary>
	Private Sub printPassSameWeekday(ByVal n As Short, ByVal s As String)
		img12Animals.Image = ImageList12Animals.Images(12)
		grpPassResult.Text = btnSameWeekday.Text & " (" & "顯示攪珠結果, 日期, 總和, 大小, 雙單, 生肖和攪出次序" & ")"
		Call loadPassDate(CShort(nudPassWeekdayYear.Value), ResultPassDateArray)
		Call loadpass(CShort(nudPassWeekdayYear.Value), ResultPassArray, numberDraw, s)
		Call printPassResult(nudPassWeekdayYear.Value, n, rtbPassResult)
	End Sub
	'************************************************************************************
	'************************************************************************************
	'************************************************************************************
	Private Sub changeStyle(ByRef s1 As String, ByRef s2 As String, ByRef s3 As String, ByRef s4 As String, ByRef s5 As String, ByRef s6 As String, ByRef s7 As String, ByRef s8 As String, ByRef s9 As String, ByVal style1On As Boolean)
		'************************************************************************************
		optStyle1.Text = s1
		' Only optStyle1 can be left checked, and only when its new caption is not empty and
		' style1On is True. Every other style option is always cleared.
		If s1 = "" Or style1On = False Then
			optStyle1.Checked = False
		Else
			optStyle1.Checked = True
		End If
		' An empty caption disables its option, so unused style slots cannot be picked; the same
		' rule repeats for options 2 to 9.
		If optStyle1.Text = "" Then
			optStyle1.Enabled = False
		Else
			optStyle1.Enabled = True
		End If
		'************************************************************************************
		optStyle2.Text = s2
		optStyle2.Checked = False
		If optStyle2.Text = "" Then
			optStyle2.Enabled = False
		Else
			optStyle2.Enabled = True
		End If
		'************************************************************************************
		optStyle3.Text = s3
		optStyle3.Checked = False
		If optStyle3.Text = "" Then
			optStyle3.Enabled = False
		Else
			optStyle3.Enabled = True
		End If
		'************************************************************************************
		optStyle4.Text = s4
		optStyle4.Checked = False
		If optStyle4.Text = "" Then
			optStyle4.Enabled = False
		Else
			optStyle4.Enabled = True
		End If
		'************************************************************************************
		optStyle5.Text = s5
		optStyle5.Checked = False
		If optStyle5.Text = "" Then
			optStyle5.Enabled = False
		Else
			optStyle5.Enabled = True
		End If
		'************************************************************************************
		optStyle6.Text = s6
		optStyle6.Checked = False
		If optStyle6.Text = "" Then
			optStyle6.Enabled = False
		Else
			optStyle6.Enabled = True
		End If
		'************************************************************************************
		optStyle7.Text = s7
		optStyle7.Checked = False
		If optStyle7.Text = "" Then
			optStyle7.Enabled = False
		Else
			optStyle7.Enabled = True
		End If
		'************************************************************************************
		optStyle8.Text = s8
		optStyle8.Checked = False
		If optStyle8.Text = "" Then
			optStyle8.Enabled = False
		Else
			optStyle8.Enabled = True
		End If
		'************************************************************************************
		optStyle9.Text = s9
		optStyle9.Checked = False
		If optStyle9.Text = "" Then
			optStyle9.Enabled = False
		Else
			optStyle9.Enabled = True
		End If
	End Sub
	Private Sub BallClick(ByRef n As Short, ByRef C As CheckBox)
		' The count before this click is kept so the 7-ball case can tell whether the user came
		' down from more or up from fewer. The label must hold a number, or CShort fails.
		Dim PreTotalN As Short = CShort(lblTotalBalls.Text)
		If C.Checked Then
			C.Image = imageButtonOn.Images.Item(n - 1)
		Else
			C.Image = imageButtonOff.Images.Item(n - 1)
		End If
		' The array and count change only when the box state disagrees with BallsArray, so a
		' repeated event for the same state does not count a ball twice.
		If Not BallsArray(n) And C.CheckState = CheckState.Checked Then
			BallsArray(n) = True
			lblTotalBalls.Text = CStr(CShort(lblTotalBalls.Text) + 1)
		ElseIf BallsArray(n) And C.CheckState = CheckState.Unchecked Then
			BallsArray(n) = False
			lblTotalBalls.Text = CStr(CShort(lblTotalBalls.Text) - 1)
		End If
		Call changeAllButtonStyle(False)
		'END OF ADJUSTING INDIVIDUAL BUTTON!!!!
		If tabMark6.Enabled Then
			' Exactly six balls select the full option.
			If CShort(lblTotalBalls.Text) = 6 Then
				optFull.Checked = True
			ElseIf CShort(lblTotalBalls.Text) = 7 Then
				' Coming down to 7 from a larger pick follows the same rule as above 7. Reaching 7
				' from fewer just checks optStyle1, and a previous count of 7 changes nothing.
				If PreTotalN > 7 Then 'previous selected balls > 7
					If optStyle1.Checked And optInSequence.Checked Then
					ElseIf optStyle1.Checked Then
						optInSequence.Checked = True
					ElseIf optInSequence.Checked Then
						optStyle1.Checked = True
					Else
						optStyle1.Checked = True
					End If
				ElseIf PreTotalN < 7 Then
					optStyle1.Checked = True
				End If
			ElseIf CShort(lblTotalBalls.Text) > 7 Then
				' With more than 7 balls, if neither optStyle1 nor optInSequence is checked, only
				' optStyle1 is set. If one is checked, the other is set too, and if both are
				' checked they stay as they are.
				If optStyle1.Checked And optInSequence.Checked Then
				ElseIf optStyle1.Checked Then
					optInSequence.Checked = True
				ElseIf optInSequence.Checked Then
					optStyle1.Checked = True
				Else
					optStyle1.Checked = True
				End If
			Else 'lblTotalBalls.Text < 7
				' Fewer than 6 balls clear optInSequence, and the analysis is still reprinted
				' below.
				optInSequence.Checked = False
			End If
			' Both analysis printers run after every click while tabMark6 is enabled, after the
			' count and options above have been updated.
			Call printAnalysisResult()
			Call printAnalysisSpecialResult()
		End If
	End Sub
#End Region
End Class
