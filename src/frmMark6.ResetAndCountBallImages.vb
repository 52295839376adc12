' Resets the draw-analysis form to its starting state and redraws the 49 ball image buttons from a
' shared selection array. The reset handler empties the shared result, win and pass arrays and
' sets many combo boxes, numeric boxes, options and check boxes back to fixed defaults. It then
' reloads past-draw data for the current year (raised to 2007 if earlier) and prints it into
' rtbPassResult. It clears FullResultArray near the end and then calls numberTotalButtonStatus,
' which reads that array through the numberTotalCount mapping, so the balls are drawn to match the
' cleared selection.
Option Strict Off
Option Explicit On
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Handles the Reset button by returning the form's shared arrays and controls to defaults and
	''' reloading past results. The order matters in a few places: the shared arrays are emptied
	''' before anything reloads them, the pass data is loaded before it is printed, and
	''' FullResultArray is cleared just before numberTotalButtonStatus so the ball images match the
	''' cleared selection.
	''' </summary>
	Private Sub cmdReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReset.Click
        ' Year used for loading and printing past results: the current calendar year, but raised
        ' to 2007 if the clock reads earlier, so a clock set to 2005 still loads 2007.
        Dim tmpYear As Short
        tmpYear = Year(Today)
        If tmpYear < 2007 Then
            tmpYear = 2007
        End If

        ' ReDim without Preserve replaces the array with a new 2 by 8 one (indexes 0 to 1 and 0 to
        ' 7), dropping its old size and contents; the following Clear sets each element to its
        ' default.
        ReDim ResultGenArray(1, 7)
        Array.Clear(ResultGenArray, 0, ResultGenArray.Length)
        ' winArray becomes 2 by 9 and winDetailArray two elements, so ticket and win data from
        ' earlier runs is gone, together with TotalTickets below.
        ReDim winArray(1, 8)
        Array.Clear(winArray, 0, winArray.Length)
        ReDim winDetailArray(1)
        Array.Clear(winDetailArray, 0, winDetailArray.Length)
        ' These arrays keep their current dimensions; Array.Clear over the full Length resets
        ' every element, including each cell of a multi-dimensional array, to its type's default.
        Array.Clear(ResultPassArray, 0, ResultPassArray.Length)
        Array.Clear(ResultPassDateArray, 0, ResultPassDateArray.Length)
        Array.Clear(Result1, 0, Result1.Length)
        Array.Clear(Result, 0, Result.Length)
        TotalTickets = 0

        ' The label text is converted with CByte, so it must read as a whole number from 0 to 255
        ' or the conversion throws and the rest of the reset does not run. A positive count clears
        ' the main page; zero only blanks rtbResult and shows the welcome message again.
        If CByte(lblTotalBalls.Text) > 0 Then
            ClearMainPage()
        Else
            rtbResult.Text = ""
            Call welcomeMessage()
        End If

        chkSmartColor.Checked = False
        chkFilter.Checked = False

        ' comboModify is called with a low and high bound per box (0 to 17 for red, 0 to 16 for
        ' green and blue, 6 to 49 for the total), and SelectedIndex 0 then picks the first entry
        ' of the list it leaves behind.
        comboModify(cboRed, 0, 17, True)
        cboRed.SelectedIndex = 0
        comboModify(cboGreen, 0, 16, True)
        cboGreen.SelectedIndex = 0
        comboModify(cboBlue, 0, 16, True)
        cboBlue.SelectedIndex = 0

        comboModify(cboTotal, 6, 49, True)
        cboTotal.SelectedIndex = 0

        ' The start year is chosen by matching the item text exactly, while the other three boxes
        ' go to their first entry by index.
        cboStartYear.SelectedItem = "1976年"
        cboStartDraw.SelectedIndex = 0
        cboEndYear.SelectedIndex = 0
        cboEndDraw.SelectedIndex = 0

        ' NumericUpDown throws ArgumentOutOfRangeException when Value falls outside Minimum to
        ' Maximum, so these literal defaults rely on the designer ranges including them.
        nudCompGenNoRepeat.Value = 1
        nudCompGenNoLast.Value = 1
        nudLast.Value = 0

        ' With a non-empty lastestRecords the next-draw fields are derived by updateNextDrawNumber
        ' from that string; only otherwise are the three pass-result boxes given fixed defaults
        ' here.
        If lastestRecords <> "" Then
            updateNextDrawNumber(lastestRecords)

        Else
            nudPassResult.Value = 1
            ' This uses the unclamped current year, unlike tmpYear, so the current year must lie
            ' within the control's range or the assignment throws.
            nudPassYear.Value = Year(Today)
            nudPassDigit.Value = 1
        End If
        ' The weekday year and weekday are set on both branches, after whichever branch above ran.
        nudPassWeekdayYear.Value = Year(Today)
        nudPassWeekday.Value = 3

        txtResult1.Text = ""
        txtResult2.Text = ""
        txtResult3.Text = ""
        txtResult4.Text = ""
        txtResult5.Text = ""
        txtResult6.Text = ""
        txtResult7.Text = ""

        nudManyCheck.Value = 1

        ' clearPrize and showingPrize = False go together here. chkColorWinTickets is both
        ' unchecked and disabled, so the user cannot turn it on again until other code enables it.
        clearPrize()
        cboCheckYear.SelectedIndex = 0
        cboCheckDraw.SelectedIndex = 0
        showingPrize = False
        chkColorWinTickets.Checked = False
        chkColorWinTickets.Enabled = False
        optShowWinLose.Checked = True
        chkPassColor.Checked = False

        ' Both loads use the clamped year and run after ResultPassDateArray and ResultPassArray
        ' were cleared above. loadpass also receives numberDraw and the literal mode "SORT".
        Call loadPassDate(tmpYear, ResultPassDateArray)
        Call loadpass(tmpYear, ResultPassArray, numberDraw, "SORT")

        ' Runs after the two loads, with the same clamped year, a second argument of 0 and
        ' rtbPassResult as the output box.
        printPassResult(tmpYear, 0, rtbPassResult)
        optSort.Checked = True
        optSortNumber.Checked = True
        optAllYear.Checked = True


        nudLastSomething.Value = 1
        ' Assigning the control's own Maximum cannot fall out of range, whatever range the
        ' designer set.
        nudCountTotal.Value = nudCountTotal.Maximum

        'clear result array
        Array.Clear(FullResultArray, 0, FullResultArray.Length)

        ' Must come after FullResultArray is cleared. With every element at its default (False or
        ' 0), each of the 49 tests in numberTotalButtonStatus takes its Else branch, so every ball
        ' shows its off image with no border.
        numberTotalButtonStatus()

        ' rtbTotal gets a fixed prompt and the analysis check boxes below are unchecked, leaving
        ' the total panel with no numbers and no analyses selected.
        rtbTotal.Text = "請選擇號碼!"
        chkAnalysis0.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis10.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis8.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis7.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis6.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis5.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis4.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis3.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis2.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkAnalysis1.CheckState = System.Windows.Forms.CheckState.Unchecked


    End Sub
	''' <summary>
	''' Redraws the 49 ball picture boxes from FullResultArray. Slot k (imgBall1 to imgBall49) shows
	''' number n = numberTotalCount(k, 0), and FullResultArray(n) chooses between the on and off
	''' image lists. The on state also gets a Fixed3D border and the off state none. Image lists
	''' count from 0, so image n - 1 is used. Example: if numberTotalCount(5, 0) is 12 and
	''' FullResultArray(12) is set, imgBall5 gets imageButtonOn.Images(11) with a 3D border.
	''' </summary>
	Private Sub numberTotalButtonStatus()
        ' Under Option Strict Off the element is converted to Boolean, so any nonzero value counts
        ' as on. n must lie within FullResultArray's bounds and n - 1 within both image lists, or
        ' an index exception stops the redraw partway with the earlier balls already updated.
        If FullResultArray(numberTotalCount(1, 0)) Then
            ' Both branches set the image and the border together, so a slot's picture and frame
            ' always show the same state.
            imgBall1.Image = imageButtonOn.Images(numberTotalCount(1, 0) - 1)
            imgBall1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall1.Image = imageButtonOff.Images(numberTotalCount(1, 0) - 1)
            imgBall1.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Each following block repeats the same test for the next row of numberTotalCount and the
        ' matching imgBall control. A change to the on or off look has to be made alike in all 49
        ' blocks.
        If FullResultArray(numberTotalCount(2, 0)) Then
            imgBall2.Image = imageButtonOn.Images(numberTotalCount(2, 0) - 1)
            imgBall2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall2.Image = imageButtonOff.Images(numberTotalCount(2, 0) - 1)
            imgBall2.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(3, 0)) Then
            imgBall3.Image = imageButtonOn.Images(numberTotalCount(3, 0) - 1)
            imgBall3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall3.Image = imageButtonOff.Images(numberTotalCount(3, 0) - 1)
            imgBall3.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(4, 0)) Then
            imgBall4.Image = imageButtonOn.Images(numberTotalCount(4, 0) - 1)
            imgBall4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall4.Image = imageButtonOff.Images(numberTotalCount(4, 0) - 1)
            imgBall4.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(5, 0)) Then
            imgBall5.Image = imageButtonOn.Images(numberTotalCount(5, 0) - 1)
            imgBall5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall5.Image = imageButtonOff.Images(numberTotalCount(5, 0) - 1)
            imgBall5.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(6, 0)) Then
            imgBall6.Image = imageButtonOn.Images(numberTotalCount(6, 0) - 1)
            imgBall6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall6.Image = imageButtonOff.Images(numberTotalCount(6, 0) - 1)
            imgBall6.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(7, 0)) Then
            imgBall7.Image = imageButtonOn.Images(numberTotalCount(7, 0) - 1)
            imgBall7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall7.Image = imageButtonOff.Images(numberTotalCount(7, 0) - 1)
            imgBall7.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(8, 0)) Then
            imgBall8.Image = imageButtonOn.Images(numberTotalCount(8, 0) - 1)
            imgBall8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall8.Image = imageButtonOff.Images(numberTotalCount(8, 0) - 1)
            imgBall8.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(9, 0)) Then
            imgBall9.Image = imageButtonOn.Images(numberTotalCount(9, 0) - 1)
            imgBall9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall9.Image = imageButtonOff.Images(numberTotalCount(9, 0) - 1)
            imgBall9.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If


        ' The row index, not the ball's number, selects the control. A different order in
        ' numberTotalCount's first column therefore places numbers in different slots without any
        ' change to these lines.
        If FullResultArray(numberTotalCount(10, 0)) Then
            imgBall10.Image = imageButtonOn.Images(numberTotalCount(10, 0) - 1)
            imgBall10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall10.Image = imageButtonOff.Images(numberTotalCount(10, 0) - 1)
            imgBall10.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(11, 0)) Then
            imgBall11.Image = imageButtonOn.Images(numberTotalCount(11, 0) - 1)
            imgBall11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall11.Image = imageButtonOff.Images(numberTotalCount(11, 0) - 1)
            imgBall11.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(12, 0)) Then
            imgBall12.Image = imageButtonOn.Images(numberTotalCount(12, 0) - 1)
            imgBall12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall12.Image = imageButtonOff.Images(numberTotalCount(12, 0) - 1)
            imgBall12.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(13, 0)) Then
            imgBall13.Image = imageButtonOn.Images(numberTotalCount(13, 0) - 1)
            imgBall13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall13.Image = imageButtonOff.Images(numberTotalCount(13, 0) - 1)
            imgBall13.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(14, 0)) Then
            imgBall14.Image = imageButtonOn.Images(numberTotalCount(14, 0) - 1)
            imgBall14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall14.Image = imageButtonOff.Images(numberTotalCount(14, 0) - 1)
            imgBall14.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(15, 0)) Then
            imgBall15.Image = imageButtonOn.Images(numberTotalCount(15, 0) - 1)
            imgBall15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall15.Image = imageButtonOff.Images(numberTotalCount(15, 0) - 1)
            imgBall15.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(16, 0)) Then
            imgBall16.Image = imageButtonOn.Images(numberTotalCount(16, 0) - 1)
            imgBall16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall16.Image = imageButtonOff.Images(numberTotalCount(16, 0) - 1)
            imgBall16.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(17, 0)) Then
            imgBall17.Image = imageButtonOn.Images(numberTotalCount(17, 0) - 1)
            imgBall17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall17.Image = imageButtonOff.Images(numberTotalCount(17, 0) - 1)
            imgBall17.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(18, 0)) Then
            imgBall18.Image = imageButtonOn.Images(numberTotalCount(18, 0) - 1)
            imgBall18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall18.Image = imageButtonOff.Images(numberTotalCount(18, 0) - 1)
            imgBall18.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(19, 0)) Then
            imgBall19.Image = imageButtonOn.Images(numberTotalCount(19, 0) - 1)
            imgBall19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall19.Image = imageButtonOff.Images(numberTotalCount(19, 0) - 1)
            imgBall19.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(20, 0)) Then
            imgBall20.Image = imageButtonOn.Images(numberTotalCount(20, 0) - 1)
            imgBall20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall20.Image = imageButtonOff.Images(numberTotalCount(20, 0) - 1)
            imgBall20.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(21, 0)) Then
            imgBall21.Image = imageButtonOn.Images(numberTotalCount(21, 0) - 1)
            imgBall21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall21.Image = imageButtonOff.Images(numberTotalCount(21, 0) - 1)
            imgBall21.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(22, 0)) Then
            imgBall22.Image = imageButtonOn.Images(numberTotalCount(22, 0) - 1)
            imgBall22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall22.Image = imageButtonOff.Images(numberTotalCount(22, 0) - 1)
            imgBall22.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(23, 0)) Then
            imgBall23.Image = imageButtonOn.Images(numberTotalCount(23, 0) - 1)
            imgBall23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall23.Image = imageButtonOff.Images(numberTotalCount(23, 0) - 1)
            imgBall23.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(24, 0)) Then
            imgBall24.Image = imageButtonOn.Images(numberTotalCount(24, 0) - 1)
            imgBall24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall24.Image = imageButtonOff.Images(numberTotalCount(24, 0) - 1)
            imgBall24.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(25, 0)) Then
            imgBall25.Image = imageButtonOn.Images(numberTotalCount(25, 0) - 1)
            imgBall25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall25.Image = imageButtonOff.Images(numberTotalCount(25, 0) - 1)
            imgBall25.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(26, 0)) Then
            imgBall26.Image = imageButtonOn.Images(numberTotalCount(26, 0) - 1)
            imgBall26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall26.Image = imageButtonOff.Images(numberTotalCount(26, 0) - 1)
            imgBall26.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(27, 0)) Then
            imgBall27.Image = imageButtonOn.Images(numberTotalCount(27, 0) - 1)
            imgBall27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall27.Image = imageButtonOff.Images(numberTotalCount(27, 0) - 1)
            imgBall27.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(28, 0)) Then
            imgBall28.Image = imageButtonOn.Images(numberTotalCount(28, 0) - 1)
            imgBall28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall28.Image = imageButtonOff.Images(numberTotalCount(28, 0) - 1)
            imgBall28.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(29, 0)) Then
            imgBall29.Image = imageButtonOn.Images(numberTotalCount(29, 0) - 1)
            imgBall29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall29.Image = imageButtonOff.Images(numberTotalCount(29, 0) - 1)
            imgBall29.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(30, 0)) Then
            imgBall30.Image = imageButtonOn.Images(numberTotalCount(30, 0) - 1)
            imgBall30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall30.Image = imageButtonOff.Images(numberTotalCount(30, 0) - 1)
            imgBall30.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(31, 0)) Then
            imgBall31.Image = imageButtonOn.Images(numberTotalCount(31, 0) - 1)
            imgBall31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall31.Image = imageButtonOff.Images(numberTotalCount(31, 0) - 1)
            imgBall31.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(32, 0)) Then
            imgBall32.Image = imageButtonOn.Images(numberTotalCount(32, 0) - 1)
            imgBall32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall32.Image = imageButtonOff.Images(numberTotalCount(32, 0) - 1)
            imgBall32.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(33, 0)) Then
            imgBall33.Image = imageButtonOn.Images(numberTotalCount(33, 0) - 1)
            imgBall33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall33.Image = imageButtonOff.Images(numberTotalCount(33, 0) - 1)
            imgBall33.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(34, 0)) Then
            imgBall34.Image = imageButtonOn.Images(numberTotalCount(34, 0) - 1)
            imgBall34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall34.Image = imageButtonOff.Images(numberTotalCount(34, 0) - 1)
            imgBall34.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(35, 0)) Then
            imgBall35.Image = imageButtonOn.Images(numberTotalCount(35, 0) - 1)
            imgBall35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall35.Image = imageButtonOff.Images(numberTotalCount(35, 0) - 1)
            imgBall35.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(36, 0)) Then
            imgBall36.Image = imageButtonOn.Images(numberTotalCount(36, 0) - 1)
            imgBall36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall36.Image = imageButtonOff.Images(numberTotalCount(36, 0) - 1)
            imgBall36.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(37, 0)) Then
            imgBall37.Image = imageButtonOn.Images(numberTotalCount(37, 0) - 1)
            imgBall37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall37.Image = imageButtonOff.Images(numberTotalCount(37, 0) - 1)
            imgBall37.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(38, 0)) Then
            imgBall38.Image = imageButtonOn.Images(numberTotalCount(38, 0) - 1)
            imgBall38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall38.Image = imageButtonOff.Images(numberTotalCount(38, 0) - 1)
            imgBall38.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(39, 0)) Then
            imgBall39.Image = imageButtonOn.Images(numberTotalCount(39, 0) - 1)
            imgBall39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall39.Image = imageButtonOff.Images(numberTotalCount(39, 0) - 1)
            imgBall39.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(40, 0)) Then
            imgBall40.Image = imageButtonOn.Images(numberTotalCount(40, 0) - 1)
            imgBall40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall40.Image = imageButtonOff.Images(numberTotalCount(40, 0) - 1)
            imgBall40.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(41, 0)) Then
            imgBall41.Image = imageButtonOn.Images(numberTotalCount(41, 0) - 1)
            imgBall41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall41.Image = imageButtonOff.Images(numberTotalCount(41, 0) - 1)
            imgBall41.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(42, 0)) Then
            imgBall42.Image = imageButtonOn.Images(numberTotalCount(42, 0) - 1)
            imgBall42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall42.Image = imageButtonOff.Images(numberTotalCount(42, 0) - 1)
            imgBall42.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If


        ' Each block reads numberTotalCount(k, 0) again for the test and for the image index, so
        ' the mapping must not change while this method runs.
        If FullResultArray(numberTotalCount(43, 0)) Then
            imgBall43.Image = imageButtonOn.Images(numberTotalCount(43, 0) - 1)
            imgBall43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall43.Image = imageButtonOff.Images(numberTotalCount(43, 0) - 1)
            imgBall43.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(44, 0)) Then
            imgBall44.Image = imageButtonOn.Images(numberTotalCount(44, 0) - 1)
            imgBall44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall44.Image = imageButtonOff.Images(numberTotalCount(44, 0) - 1)
            imgBall44.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(45, 0)) Then
            imgBall45.Image = imageButtonOn.Images(numberTotalCount(45, 0) - 1)
            imgBall45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall45.Image = imageButtonOff.Images(numberTotalCount(45, 0) - 1)
            imgBall45.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(46, 0)) Then
            imgBall46.Image = imageButtonOn.Images(numberTotalCount(46, 0) - 1)
            imgBall46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall46.Image = imageButtonOff.Images(numberTotalCount(46, 0) - 1)
            imgBall46.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(47, 0)) Then
            imgBall47.Image = imageButtonOn.Images(numberTotalCount(47, 0) - 1)
            imgBall47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall47.Image = imageButtonOff.Images(numberTotalCount(47, 0) - 1)
            imgBall47.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        If FullResultArray(numberTotalCount(48, 0)) Then
            imgBall48.Image = imageButtonOn.Images(numberTotalCount(48, 0) - 1)
            imgBall48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall48.Image = imageButtonOff.Images(numberTotalCount(48, 0) - 1)
            imgBall48.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' The last block handles row 49, so numberTotalCount needs at least rows 1 to 49. Nothing
        ' here reads row 0 or any column but 0.
        If FullResultArray(numberTotalCount(49, 0)) Then
            imgBall49.Image = imageButtonOn.Images(numberTotalCount(49, 0) - 1)
            imgBall49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgBall49.Image = imageButtonOff.Images(numberTotalCount(49, 0) - 1)
            imgBall49.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If


    End Sub
	
End Class
