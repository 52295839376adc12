Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the 49 special-ball slots from probabilitySpecialArray. Row i of that array drives
    ''' slot i (imgAnalysisSpecial i and lblAnalysisSpecial i), so the on-screen order is exactly
    ''' the row order of the array. Whatever ranking the rows carry is the ranking shown; nothing
    ''' here sorts them. Column 0 of a row holds the ball number and column 1 holds its probability
    ''' as a fraction. Row 0 is never read, so rows 1 through 49 must all be filled before this
    ''' runs.
    ''' </summary>
    Private Sub printAnalysisSpecialResult()

        ' When the box is clear nothing below runs, so every slot keeps the picture, border and
        ' text it had after the last call. No slot is blanked here.
        If chkAnalysis1.Checked = True Then
            ' The selection test indexes BallsArray by the ball number taken from the row, not by
            ' the slot number. For example, if row 1 holds ball 17, slot 1 looks at
            ' BallsArray(17), so BallsArray must be large enough to hold the highest ball number.
            ' Nothing here checks that the rows hold distinct ball numbers. A ball number that
            ' appears in two rows is drawn in two slots, with the same selection state in each.
            If BallsArray(probabilitySpecialArray(1, 0)) = True Then
                ' Image lists are zero-based while ball numbers start at 1, hence the minus one:
                ' ball 17 uses Images(16). A ball number of 0 gives index -1, and a number past
                ' the image count is also out of range; either one raises an exception and leaves
                ' the remaining slots unfilled. imageButtonOn and imageButtonOff on Frm1 must hold
                ' the balls in the same order, so that one index picks the same ball in either
                ' list.
                imgAnalysisSpecial1.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(1, 0) - 1))
                ' Besides the highlighted picture, the 3D frame is what marks a selected ball.
                imgAnalysisSpecial1.BorderStyle = BorderStyle.Fixed3D
            Else
                ' This uses the same index rule as the selected branch; only the image list
                ' differs.
                imgAnalysisSpecial1.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(1, 0) - 1))
                ' The border is set to None every time rather than left unchanged. Without this, a
                ' ball that was selected on an earlier call and has since been deselected would
                ' keep its frame. So would a slot that now shows a different ball.
                imgAnalysisSpecial1.BorderStyle = BorderStyle.None
            End If
            ' FormatPercent multiplies by 100 and keeps two decimals, so 0.0345 shows as 3.45% and
            ' 0.12 as 12.00%. Decimal separators follow the current culture. The value is written
            ' whatever the selection state, and it is not range-checked, so a fraction above 1
            ' shows as more than 100%.
            lblAnalysisSpecial1.Text = FormatPercent(probabilitySpecialArray(1, 1), 2)

            ' Slot 2 follows the same steps as slot 1, using row 2. Every later block repeats the
            ' pattern with its own row and control pair. A change to one block has to be made in
            ' all 49 blocks to keep the slots consistent.
            If BallsArray(probabilitySpecialArray(2, 0)) = True Then
                ' Suppose row 2 holds ball 5 and BallsArray(5) is True. This line then gives slot
                ' 2 the picture at imageButtonOn.Images(4), and the next line adds the 3D frame.
                ' The slot number 2 plays no part in either index. Only the ball number read from
                ' column 0 of row 2 does.
                imgAnalysisSpecial2.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(2, 0) - 1))
                imgAnalysisSpecial2.BorderStyle = BorderStyle.Fixed3D
            Else
                ' Now suppose row 2 still holds ball 5 but BallsArray(5) is False. Slot 2 then
                ' gets imageButtonOff.Images(4) and no frame. Both branches compute the same
                ' index, so a change in a ball's selection only swaps which of the two lists the
                ' picture comes from.
                imgAnalysisSpecial2.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(2, 0) - 1))
                imgAnalysisSpecial2.BorderStyle = BorderStyle.None
            End If
            ' FormatPercent rounds to the two decimals it keeps. A probability of 0.123456 shows
            ' as 12.35%, and 0.0001 shows as 0.01%. The label holds only this rounded text, so the
            ' unrounded fraction can still be read from probabilitySpecialArray but not from the
            ' screen.
            lblAnalysisSpecial2.Text = FormatPercent(probabilitySpecialArray(2, 1), 2)

            ' BallsArray is read for this slot only at the moment this block runs. If a ball's
            ' selection changes afterwards, the slot keeps its old picture and frame. It is
            ' refreshed only when this method runs again with the box checked.
            If BallsArray(probabilitySpecialArray(3, 0)) = True Then
                ' The minus one is applied before CInt, so CInt converts the already shifted index
                ' rather than the ball number itself. The BallsArray lookup in the If line above
                ' uses the array value as it stands, with no explicit conversion.
                imgAnalysisSpecial3.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(3, 0) - 1))
                imgAnalysisSpecial3.BorderStyle = BorderStyle.Fixed3D
            Else
                ' The pictures are read from Frm1's two image lists at the time of each call. Frm1
                ' and both of its lists must therefore exist and be filled before this method
                ' runs. Any change made to those lists is shown here the next time the slots are
                ' filled.
                imgAnalysisSpecial3.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(3, 0) - 1))
                imgAnalysisSpecial3.BorderStyle = BorderStyle.None
            End If
            ' Very small fractions round to nothing visible. A value of 0.00004 shows as 0.00%,
            ' the same text an exact zero gives. Two balls can therefore look equal on screen
            ' while their rows hold different probabilities.
            lblAnalysisSpecial3.Text = FormatPercent(probabilitySpecialArray(3, 1), 2)

            ' The ball number from column 0 is used twice in each block: once to index BallsArray
            ' and once to pick the picture. Both lookups rely on one numbering, in which ball n
            ' sits at BallsArray(n) and at image index n minus one. A change to that numbering has
            ' to be made in both places.
            If BallsArray(probabilitySpecialArray(4, 0)) = True Then
                ' If the image lists hold 49 pictures, ball 49 maps to Images(48), the last valid
                ' index. A ball number of 50 or more fails on this line, even when BallsArray is
                ' large enough for the If test above to pass.
                imgAnalysisSpecial4.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(4, 0) - 1))
                ' This method sets only two border states, Fixed3D and None. Any other border
                ' style given to a slot elsewhere is replaced the next time this runs with the box
                ' checked.
                imgAnalysisSpecial4.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial4.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(4, 0) - 1))
                ' The frame is cleared in the same branch that loads the off picture, just as the
                ' selected branch sets the on picture together with the frame. Once a block has
                ' run without error, a slot's picture list and its border agree.
                imgAnalysisSpecial4.BorderStyle = BorderStyle.None
            End If
            ' The 49 labels are formatted one at a time, and nothing checks that they add up to
            ' 100%. Each value is rounded to two decimals on its own. The shown percentages can
            ' therefore sum to slightly more or less than the total of the unrounded fractions.
            lblAnalysisSpecial4.Text = FormatPercent(probabilitySpecialArray(4, 1), 2)

            ' Suppose row 5 holds ball 1. The If test reads BallsArray(1), and the picture comes
            ' from Images(0), the first entry in either list. The lowest valid ball number
            ' therefore lines up with the start of both image lists.
            If BallsArray(probabilitySpecialArray(5, 0)) = True Then
                imgAnalysisSpecial5.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(5, 0) - 1))
                imgAnalysisSpecial5.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial5.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(5, 0) - 1))
                imgAnalysisSpecial5.BorderStyle = BorderStyle.None
            End If
            ' Rounding also works near the top of the range. A fraction of 0.99999 rounds to
            ' 100.00%, so a label reading 100.00% does not prove that the row holds exactly 1.
            lblAnalysisSpecial5.Text = FormatPercent(probabilitySpecialArray(5, 1), 2)

            ' The blocks read probabilitySpecialArray and BallsArray but never write them. Calling
            ' this method twice in a row with unchanged data and the box checked gives the same
            ' display both times.
            If BallsArray(probabilitySpecialArray(6, 0)) = True Then
                imgAnalysisSpecial6.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(6, 0) - 1))
                imgAnalysisSpecial6.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial6.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(6, 0) - 1))
                imgAnalysisSpecial6.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial6.Text = FormatPercent(probabilitySpecialArray(6, 1), 2)


            ' From here on each block still pairs row n with imgAnalysisSpecial n and
            ' lblAnalysisSpecial n. A mismatched number in any block would show one row's ball
            ' beside another row's probability.
            If BallsArray(probabilitySpecialArray(7, 0)) = True Then
                ' Suppose row 7 holds ball 42 and that ball is selected. The test reads
                ' BallsArray(42), and slot 7 shows imageButtonOn.Images(41) with the 3D frame. Its
                ' label shows row 7's column 1 as a percentage.
                imgAnalysisSpecial7.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(7, 0) - 1))
                imgAnalysisSpecial7.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial7.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(7, 0) - 1))
                imgAnalysisSpecial7.BorderStyle = BorderStyle.None
            End If
            ' The label is written after the picture and border. If this block's picture lookup
            ' raises an exception, the label also keeps the text from the previous call, and the
            ' slot stays fully unchanged.
            lblAnalysisSpecial7.Text = FormatPercent(probabilitySpecialArray(7, 1), 2)

            ' A negative ball number in column 0 fails at this If test, before any control of the
            ' slot is touched. The slot then keeps both its old picture and its old text, and
            ' every later slot is left as it was.
            If BallsArray(probabilitySpecialArray(8, 0)) = True Then
                imgAnalysisSpecial8.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(8, 0) - 1))
                imgAnalysisSpecial8.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial8.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(8, 0) - 1))
                imgAnalysisSpecial8.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial8.Text = FormatPercent(probabilitySpecialArray(8, 1), 2)


            If BallsArray(probabilitySpecialArray(9, 0)) = True Then
                ' The code ties each ball to a fixed list position: Images(k) is taken to show
                ' ball k plus 1. Reordering either list on Frm1 changes which picture each slot
                ' shows, with no change needed here.
                imgAnalysisSpecial9.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(9, 0) - 1))
                imgAnalysisSpecial9.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial9.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(9, 0) - 1))
                imgAnalysisSpecial9.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial9.Text = FormatPercent(probabilitySpecialArray(9, 1), 2)

            ' If BallsArray has no element for the ball number in this row, the exception comes
            ' from the If test itself. Neither this slot's picture nor its label is updated in
            ' that case.
            If BallsArray(probabilitySpecialArray(10, 0)) = True Then
                imgAnalysisSpecial10.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(10, 0) - 1))
                imgAnalysisSpecial10.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial10.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(10, 0) - 1))
                imgAnalysisSpecial10.BorderStyle = BorderStyle.None
            End If
            ' Rows with equal probabilities show identical label text. Their order on screen is
            ' simply their row order, since this method compares no values.
            lblAnalysisSpecial10.Text = FormatPercent(probabilitySpecialArray(10, 1), 2)


            If BallsArray(probabilitySpecialArray(11, 0)) = True Then
                imgAnalysisSpecial11.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(11, 0) - 1))
                imgAnalysisSpecial11.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial11.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(11, 0) - 1))
                imgAnalysisSpecial11.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial11.Text = FormatPercent(probabilitySpecialArray(11, 1), 2)

            ' A ball that is selected in BallsArray but appears in none of rows 1 to 49 gets no
            ' slot at all. Its selection is therefore not shown anywhere in this set of controls.
            If BallsArray(probabilitySpecialArray(12, 0)) = True Then
                imgAnalysisSpecial12.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(12, 0) - 1))
                imgAnalysisSpecial12.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial12.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(12, 0) - 1))
                imgAnalysisSpecial12.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial12.Text = FormatPercent(probabilitySpecialArray(12, 1), 2)


            ' Suppose row 13 holds ball 30 and BallsArray(30) is False. Slot 13 then gets
            ' imageButtonOff.Images(29) with no frame. Its label still shows row 13's probability,
            ' just as a selected ball's label would.
            If BallsArray(probabilitySpecialArray(13, 0)) = True Then
                imgAnalysisSpecial13.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(13, 0) - 1))
                imgAnalysisSpecial13.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial13.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(13, 0) - 1))
                imgAnalysisSpecial13.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial13.Text = FormatPercent(probabilitySpecialArray(13, 1), 2)


            If BallsArray(probabilitySpecialArray(14, 0)) = True Then
                imgAnalysisSpecial14.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(14, 0) - 1))
                imgAnalysisSpecial14.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial14.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(14, 0) - 1))
                imgAnalysisSpecial14.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial14.Text = FormatPercent(probabilitySpecialArray(14, 1), 2)

            If BallsArray(probabilitySpecialArray(15, 0)) = True Then
                imgAnalysisSpecial15.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(15, 0) - 1))
                imgAnalysisSpecial15.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial15.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(15, 0) - 1))
                imgAnalysisSpecial15.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial15.Text = FormatPercent(probabilitySpecialArray(15, 1), 2)

            ' Slot 16 shows ball 16 only when row 16 holds that number. That happens if the rows
            ' are in ball order, but no block relies on it.
            If BallsArray(probabilitySpecialArray(16, 0)) = True Then
                imgAnalysisSpecial16.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(16, 0) - 1))
                imgAnalysisSpecial16.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial16.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(16, 0) - 1))
                imgAnalysisSpecial16.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial16.Text = FormatPercent(probabilitySpecialArray(16, 1), 2)

            If BallsArray(probabilitySpecialArray(17, 0)) = True Then
                imgAnalysisSpecial17.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(17, 0) - 1))
                imgAnalysisSpecial17.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial17.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(17, 0) - 1))
                imgAnalysisSpecial17.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial17.Text = FormatPercent(probabilitySpecialArray(17, 1), 2)

            If BallsArray(probabilitySpecialArray(18, 0)) = True Then
                imgAnalysisSpecial18.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(18, 0) - 1))
                imgAnalysisSpecial18.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial18.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(18, 0) - 1))
                imgAnalysisSpecial18.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial18.Text = FormatPercent(probabilitySpecialArray(18, 1), 2)

            ' Because slots and balls are numbered independently, knowing a slot number does not
            ' tell which ball it shows. To find where a ball appears, look for the row whose
            ' column 0 holds that ball number; that row number is its slot.
            If BallsArray(probabilitySpecialArray(19, 0)) = True Then
                imgAnalysisSpecial19.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(19, 0) - 1))
                imgAnalysisSpecial19.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial19.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(19, 0) - 1))
                imgAnalysisSpecial19.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial19.Text = FormatPercent(probabilitySpecialArray(19, 1), 2)

            If BallsArray(probabilitySpecialArray(20, 0)) = True Then
                imgAnalysisSpecial20.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(20, 0) - 1))
                imgAnalysisSpecial20.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial20.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(20, 0) - 1))
                imgAnalysisSpecial20.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial20.Text = FormatPercent(probabilitySpecialArray(20, 1), 2)

            If BallsArray(probabilitySpecialArray(21, 0)) = True Then
                imgAnalysisSpecial21.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(21, 0) - 1))
                imgAnalysisSpecial21.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial21.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(21, 0) - 1))
                imgAnalysisSpecial21.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial21.Text = FormatPercent(probabilitySpecialArray(21, 1), 2)

            If BallsArray(probabilitySpecialArray(22, 0)) = True Then
                imgAnalysisSpecial22.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(22, 0) - 1))
                imgAnalysisSpecial22.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial22.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(22, 0) - 1))
                imgAnalysisSpecial22.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial22.Text = FormatPercent(probabilitySpecialArray(22, 1), 2)

            ' A probability of exactly 0 shows as 0.00%. The ball's picture is still drawn, since
            ' this method hides no slot whatever its value.
            If BallsArray(probabilitySpecialArray(23, 0)) = True Then
                imgAnalysisSpecial23.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(23, 0) - 1))
                imgAnalysisSpecial23.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial23.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(23, 0) - 1))
                imgAnalysisSpecial23.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial23.Text = FormatPercent(probabilitySpecialArray(23, 1), 2)

            ' Another worked case: a fraction of 0.25 shows as 25.00%, and 0.5 shows as 50.00%.
            If BallsArray(probabilitySpecialArray(24, 0)) = True Then
                imgAnalysisSpecial24.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(24, 0) - 1))
                imgAnalysisSpecial24.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial24.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(24, 0) - 1))
                imgAnalysisSpecial24.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial24.Text = FormatPercent(probabilitySpecialArray(24, 1), 2)

            If BallsArray(probabilitySpecialArray(25, 0)) = True Then
                imgAnalysisSpecial25.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(25, 0) - 1))
                imgAnalysisSpecial25.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial25.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(25, 0) - 1))
                imgAnalysisSpecial25.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial25.Text = FormatPercent(probabilitySpecialArray(25, 1), 2)

            ' Column 1 feeds only the label. A change to a row's probability alone changes this
            ' slot's text, not its picture or frame.
            If BallsArray(probabilitySpecialArray(26, 0)) = True Then
                imgAnalysisSpecial26.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(26, 0) - 1))
                imgAnalysisSpecial26.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial26.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(26, 0) - 1))
                imgAnalysisSpecial26.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial26.Text = FormatPercent(probabilitySpecialArray(26, 1), 2)

            If BallsArray(probabilitySpecialArray(27, 0)) = True Then
                imgAnalysisSpecial27.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(27, 0) - 1))
                imgAnalysisSpecial27.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial27.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(27, 0) - 1))
                imgAnalysisSpecial27.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial27.Text = FormatPercent(probabilitySpecialArray(27, 1), 2)

            ' Column 0 drives both the picture and the frame, because both the image index and the
            ' selection test come from the ball number. A change to a row's ball number can
            ' therefore change all three parts of the slot at once.
            If BallsArray(probabilitySpecialArray(28, 0)) = True Then
                imgAnalysisSpecial28.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(28, 0) - 1))
                imgAnalysisSpecial28.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial28.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(28, 0) - 1))
                imgAnalysisSpecial28.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial28.Text = FormatPercent(probabilitySpecialArray(28, 1), 2)

            If BallsArray(probabilitySpecialArray(29, 0)) = True Then
                imgAnalysisSpecial29.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(29, 0) - 1))
                imgAnalysisSpecial29.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial29.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(29, 0) - 1))
                imgAnalysisSpecial29.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial29.Text = FormatPercent(probabilitySpecialArray(29, 1), 2)

            If BallsArray(probabilitySpecialArray(30, 0)) = True Then
                imgAnalysisSpecial30.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(30, 0) - 1))
                imgAnalysisSpecial30.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial30.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(30, 0) - 1))
                imgAnalysisSpecial30.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial30.Text = FormatPercent(probabilitySpecialArray(30, 1), 2)

            If BallsArray(probabilitySpecialArray(31, 0)) = True Then
                imgAnalysisSpecial31.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(31, 0) - 1))
                imgAnalysisSpecial31.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial31.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(31, 0) - 1))
                imgAnalysisSpecial31.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial31.Text = FormatPercent(probabilitySpecialArray(31, 1), 2)

            If BallsArray(probabilitySpecialArray(32, 0)) = True Then
                imgAnalysisSpecial32.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(32, 0) - 1))
                imgAnalysisSpecial32.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial32.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(32, 0) - 1))
                imgAnalysisSpecial32.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial32.Text = FormatPercent(probabilitySpecialArray(32, 1), 2)

            If BallsArray(probabilitySpecialArray(33, 0)) = True Then
                imgAnalysisSpecial33.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(33, 0) - 1))
                imgAnalysisSpecial33.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial33.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(33, 0) - 1))
                imgAnalysisSpecial33.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial33.Text = FormatPercent(probabilitySpecialArray(33, 1), 2)

            If BallsArray(probabilitySpecialArray(34, 0)) = True Then
                imgAnalysisSpecial34.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(34, 0) - 1))
                imgAnalysisSpecial34.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial34.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(34, 0) - 1))
                imgAnalysisSpecial34.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial34.Text = FormatPercent(probabilitySpecialArray(34, 1), 2)
            ' This block follows the previous one without a blank line; the spacing has no effect,
            ' and the order of blocks does not matter because each writes only its own pair of
            ' controls.
            If BallsArray(probabilitySpecialArray(35, 0)) = True Then
                imgAnalysisSpecial35.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(35, 0) - 1))
                imgAnalysisSpecial35.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial35.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(35, 0) - 1))
                imgAnalysisSpecial35.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial35.Text = FormatPercent(probabilitySpecialArray(35, 1), 2)
            If BallsArray(probabilitySpecialArray(36, 0)) = True Then
                imgAnalysisSpecial36.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(36, 0) - 1))
                imgAnalysisSpecial36.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial36.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(36, 0) - 1))
                imgAnalysisSpecial36.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial36.Text = FormatPercent(probabilitySpecialArray(36, 1), 2)

            If BallsArray(probabilitySpecialArray(37, 0)) = True Then
                imgAnalysisSpecial37.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(37, 0) - 1))
                imgAnalysisSpecial37.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial37.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(37, 0) - 1))
                imgAnalysisSpecial37.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial37.Text = FormatPercent(probabilitySpecialArray(37, 1), 2)

            If BallsArray(probabilitySpecialArray(38, 0)) = True Then
                imgAnalysisSpecial38.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(38, 0) - 1))
                imgAnalysisSpecial38.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial38.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(38, 0) - 1))
                imgAnalysisSpecial38.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial38.Text = FormatPercent(probabilitySpecialArray(38, 1), 2)

            If BallsArray(probabilitySpecialArray(39, 0)) = True Then
                imgAnalysisSpecial39.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(39, 0) - 1))
                imgAnalysisSpecial39.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial39.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(39, 0) - 1))
                imgAnalysisSpecial39.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial39.Text = FormatPercent(probabilitySpecialArray(39, 1), 2)

            ' Suppose row 40 holds ball 7 and ball 7 is selected. The test reads BallsArray(7),
            ' and slot 40 shows imageButtonOn.Images(6) with the 3D frame. That is the same
            ' picture slot 7 would show if row 7 held ball 7.
            If BallsArray(probabilitySpecialArray(40, 0)) = True Then
                imgAnalysisSpecial40.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(40, 0) - 1))
                imgAnalysisSpecial40.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial40.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(40, 0) - 1))
                imgAnalysisSpecial40.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial40.Text = FormatPercent(probabilitySpecialArray(40, 1), 2)

            If BallsArray(probabilitySpecialArray(41, 0)) = True Then
                imgAnalysisSpecial41.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(41, 0) - 1))
                imgAnalysisSpecial41.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial41.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(41, 0) - 1))
                imgAnalysisSpecial41.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial41.Text = FormatPercent(probabilitySpecialArray(41, 1), 2)
            If BallsArray(probabilitySpecialArray(42, 0)) = True Then
                imgAnalysisSpecial42.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(42, 0) - 1))
                imgAnalysisSpecial42.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial42.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(42, 0) - 1))
                imgAnalysisSpecial42.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial42.Text = FormatPercent(probabilitySpecialArray(42, 1), 2)

            If BallsArray(probabilitySpecialArray(43, 0)) = True Then
                imgAnalysisSpecial43.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(43, 0) - 1))
                imgAnalysisSpecial43.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial43.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(43, 0) - 1))
                imgAnalysisSpecial43.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial43.Text = FormatPercent(probabilitySpecialArray(43, 1), 2)

            If BallsArray(probabilitySpecialArray(44, 0)) = True Then
                imgAnalysisSpecial44.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(44, 0) - 1))
                imgAnalysisSpecial44.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial44.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(44, 0) - 1))
                imgAnalysisSpecial44.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial44.Text = FormatPercent(probabilitySpecialArray(44, 1), 2)

            ' If every row from 1 to 49 holds a different ball from 1 to 49, each of those balls
            ' appears in exactly one slot. If a number is missing, its ball is not shown.
            If BallsArray(probabilitySpecialArray(45, 0)) = True Then
                imgAnalysisSpecial45.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(45, 0) - 1))
                imgAnalysisSpecial45.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial45.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(45, 0) - 1))
                imgAnalysisSpecial45.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial45.Text = FormatPercent(probabilitySpecialArray(45, 1), 2)

            If BallsArray(probabilitySpecialArray(46, 0)) = True Then
                imgAnalysisSpecial46.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(46, 0) - 1))
                imgAnalysisSpecial46.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial46.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(46, 0) - 1))
                imgAnalysisSpecial46.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial46.Text = FormatPercent(probabilitySpecialArray(46, 1), 2)

            If BallsArray(probabilitySpecialArray(47, 0)) = True Then
                imgAnalysisSpecial47.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(47, 0) - 1))
                imgAnalysisSpecial47.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial47.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(47, 0) - 1))
                imgAnalysisSpecial47.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial47.Text = FormatPercent(probabilitySpecialArray(47, 1), 2)

            ' Row 48 is read like every earlier row. The next block reads row 49, which must also
            ' be filled for the method to finish.
            If BallsArray(probabilitySpecialArray(48, 0)) = True Then
                imgAnalysisSpecial48.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(48, 0) - 1))
                imgAnalysisSpecial48.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial48.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(48, 0) - 1))
                imgAnalysisSpecial48.BorderStyle = BorderStyle.None
            End If
            lblAnalysisSpecial48.Text = FormatPercent(probabilitySpecialArray(48, 1), 2)


            ' Slot 49 reads row 49, the highest row read. The first dimension of
            ' probabilitySpecialArray must reach at least 49, or this block raises an exception
            ' after slots 1 to 48 have already been updated.
            If BallsArray(probabilitySpecialArray(49, 0)) = True Then
                imgAnalysisSpecial49.Image = Frm1.imageButtonOn.Images(CInt(probabilitySpecialArray(49, 0) - 1))
                imgAnalysisSpecial49.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysisSpecial49.Image = Frm1.imageButtonOff.Images(CInt(probabilitySpecialArray(49, 0) - 1))
                imgAnalysisSpecial49.BorderStyle = BorderStyle.None
            End If
            ' This is the last write in the method. The slots are updated in order from 1 to 49,
            ' so an exception in any block leaves the earlier slots showing new values and the
            ' later slots showing values from the previous call.
            lblAnalysisSpecial49.Text = FormatPercent(probabilitySpecialArray(49, 1), 2)
        End If
    End Sub
End Class
