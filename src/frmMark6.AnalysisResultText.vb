Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the 49 analysis slots from probabilityArray, one row per slot: row k goes to
    ''' imgAnalysisk and lblAnalysisk, so slot 1 shows whatever number sits in row 1. Nothing is
    ''' sorted here; the ranking order is the order the rows already hold. Row 0 is never read, so
    ''' only rows 1 through 49 are used.
    ''' </summary>
    Private Sub printAnalysisResult()
        ' When the box is unticked nothing is touched. The images and labels keep what they showed
        ' on the last ticked run, or their designer values if that never happened.
        If chkAnalysis1.Checked Then
            ' Column 0 of a row holds the ball number itself. BallsArray is indexed by that number
            ' directly, with no offset, so BallsArray(7) is the selected flag for ball 7.
            If BallsArray(probabilityArray(1, 0)) = True Then
                ' The image lists are zero-based while ball numbers start at 1, hence the minus
                ' one: ball 1 uses image 0 and ball 49 uses image 48. A ball number of 0, or one
                ' beyond the last image, makes the indexer throw. The slots before it are already
                ' updated and the slots after it are left as they were.
                imgAnalysis1.Image = imageButtonOn.Images(CInt(probabilityArray(1, 0) - 1))
                ' The framed border together with the "on" image marks a selected number.
                imgAnalysis1.BorderStyle = BorderStyle.Fixed3D
            Else
                ' Unselected numbers use the same index into the "off" list, so both image lists
                ' must hold their images in the same ball order.
                imgAnalysis1.Image = imageButtonOff.Images(CInt(probabilityArray(1, 0) - 1))
                ' The border is cleared explicitly rather than left at its default, because the
                ' same control may hold a selected number from an earlier call. Without this, the
                ' frame would stay on a slot whose new number is not selected.
                imgAnalysis1.BorderStyle = BorderStyle.None
            End If
            ' Column 1 is a fraction, not a percentage. FormatPercent multiplies by 100 and keeps
            ' two decimals, so 0.020408 shows as "2.04%" and 0.1 as "10.00%". The decimal
            ' separator and percent sign follow the current regional settings.
            lblAnalysis1.Text = FormatPercent(probabilityArray(1, 1), 2)
            ' Slots 2 to 49 repeat the same three steps, with the row number and the control
            ' suffix both raised by one. A change to one slot's rule has to be made in every
            ' block, or slots will disagree on how a selected number looks.
            If BallsArray(probabilityArray(2, 0)) = True Then
                imgAnalysis2.Image = imageButtonOn.Images(CInt(probabilityArray(2, 0) - 1))
                ' Only Fixed3D and None are ever assigned in this method. After a ticked run,
                ' every slot it reached has one of those two styles and no other.
                imgAnalysis2.BorderStyle = BorderStyle.Fixed3D
            Else
                ' If column 0 holds a floating type, CInt rounds to the nearest whole number, and
                ' a value exactly halfway goes to the even neighbour. So 7.5 - 1 = 6.5 becomes 6,
                ' and 8.5 - 1 = 7.5 becomes 8. Whole ball numbers pass through unchanged.
                imgAnalysis2.Image = imageButtonOff.Images(CInt(probabilityArray(2, 0) - 1))
                ' The selected test reads BallsArray at the moment of the call. A number picked or
                ' cleared later keeps its old image and frame in this grid until the method runs
                ' again.
                imgAnalysis2.BorderStyle = BorderStyle.None
            End If
            ' The label is set after the image. If either image lookup above throws, this slot's
            ' label keeps its old text. When the call succeeds, the label and the image of a slot
            ' both come from the same row, so they stay paired.
            lblAnalysis2.Text = FormatPercent(probabilityArray(2, 1), 2)
            ' Rows are not checked for duplicates. If rows 2 and 3 both held ball 12, slots 2 and
            ' 3 would show the same image and the same frame. A ball that is missing from rows 1
            ' to 49 appears in no slot at all.
            If BallsArray(probabilityArray(3, 0)) = True Then
                imgAnalysis3.Image = imageButtonOn.Images(CInt(probabilityArray(3, 0) - 1))
                imgAnalysis3.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis3.Image = imageButtonOff.Images(CInt(probabilityArray(3, 0) - 1))
                imgAnalysis3.BorderStyle = BorderStyle.None
            End If
            lblAnalysis3.Text = FormatPercent(probabilityArray(3, 1), 2)
            If BallsArray(probabilityArray(4, 0)) = True Then
                imgAnalysis4.Image = imageButtonOn.Images(CInt(probabilityArray(4, 0) - 1))
                imgAnalysis4.BorderStyle = BorderStyle.Fixed3D
            Else
                ' Suppose row 4 holds ball 49 and it is not selected. This reads
                ' imageButtonOff.Images(48), which must be the 49th image in that list. A ball of
                ' 50 would ask for index 48 + 1 = 49 and throw if the list holds only 49 images.
                imgAnalysis4.Image = imageButtonOff.Images(CInt(probabilityArray(4, 0) - 1))
                imgAnalysis4.BorderStyle = BorderStyle.None
            End If
            ' Two decimals means rounding to hundredths of a percent. 0.123456 shows as "12.35%",
            ' 0 as "0.00%" and 1 as "100.00%". Two fractions that differ by less than 0.00005,
            ' such as 0.12344 and 0.12346, can land on the same or on neighbouring texts.
            lblAnalysis4.Text = FormatPercent(probabilityArray(4, 1), 2)
            If BallsArray(probabilityArray(5, 0)) = True Then
                imgAnalysis5.Image = imageButtonOn.Images(CInt(probabilityArray(5, 0) - 1))
                imgAnalysis5.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis5.Image = imageButtonOff.Images(CInt(probabilityArray(5, 0) - 1))
                imgAnalysis5.BorderStyle = BorderStyle.None
            End If
            lblAnalysis5.Text = FormatPercent(probabilityArray(5, 1), 2)
            If BallsArray(probabilityArray(6, 0)) = True Then
                imgAnalysis6.Image = imageButtonOn.Images(CInt(probabilityArray(6, 0) - 1))
                imgAnalysis6.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis6.Image = imageButtonOff.Images(CInt(probabilityArray(6, 0) - 1))
                imgAnalysis6.BorderStyle = BorderStyle.None
            End If
            ' If column 1 holds a value that cannot be converted to a number, FormatPercent
            ' throws. By then this slot's image and frame are already new, while this label and
            ' every later slot keep their old contents.
            lblAnalysis6.Text = FormatPercent(probabilityArray(6, 1), 2)
            If BallsArray(probabilityArray(7, 0)) = True Then
                imgAnalysis7.Image = imageButtonOn.Images(CInt(probabilityArray(7, 0) - 1))
                imgAnalysis7.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis7.Image = imageButtonOff.Images(CInt(probabilityArray(7, 0) - 1))
                imgAnalysis7.BorderStyle = BorderStyle.None
            End If
            lblAnalysis7.Text = FormatPercent(probabilityArray(7, 1), 2)
            If BallsArray(probabilityArray(8, 0)) = True Then
                imgAnalysis8.Image = imageButtonOn.Images(CInt(probabilityArray(8, 0) - 1))
                imgAnalysis8.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis8.Image = imageButtonOff.Images(CInt(probabilityArray(8, 0) - 1))
                imgAnalysis8.BorderStyle = BorderStyle.None
            End If
            lblAnalysis8.Text = FormatPercent(probabilityArray(8, 1), 2)
            ' Suppose row 9 held ball 0. Because VB arrays start at index 0, BallsArray(0) is a
            ' valid element, so this test passes without error. The failure comes only at
            ' Images(-1), in whichever branch runs.
            If BallsArray(probabilityArray(9, 0)) = True Then
                imgAnalysis9.Image = imageButtonOn.Images(CInt(probabilityArray(9, 0) - 1))
                imgAnalysis9.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis9.Image = imageButtonOff.Images(CInt(probabilityArray(9, 0) - 1))
                imgAnalysis9.BorderStyle = BorderStyle.None
            End If
            lblAnalysis9.Text = FormatPercent(probabilityArray(9, 1), 2)
            If BallsArray(probabilityArray(10, 0)) = True Then
                imgAnalysis10.Image = imageButtonOn.Images(CInt(probabilityArray(10, 0) - 1))
                imgAnalysis10.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis10.Image = imageButtonOff.Images(CInt(probabilityArray(10, 0) - 1))
                imgAnalysis10.BorderStyle = BorderStyle.None
            End If
            ' Worked slot: row 10 holds ball 23 with fraction 0.0312, and ball 23 is selected. The
            ' test reads BallsArray(23), the image becomes imageButtonOn.Images(22), the border
            ' becomes Fixed3D, and this line writes "3.12%".
            lblAnalysis10.Text = FormatPercent(probabilityArray(10, 1), 2)
            If BallsArray(probabilityArray(11, 0)) = True Then
                imgAnalysis11.Image = imageButtonOn.Images(CInt(probabilityArray(11, 0) - 1))
                imgAnalysis11.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis11.Image = imageButtonOff.Images(CInt(probabilityArray(11, 0) - 1))
                imgAnalysis11.BorderStyle = BorderStyle.None
            End If
            lblAnalysis11.Text = FormatPercent(probabilityArray(11, 1), 2)
            ' A ball number above BallsArray's upper bound throws on this test itself, before
            ' either image line runs. Slot 12 then keeps its previous image, frame and label,
            ' while slots 1 to 11 are already refreshed.
            If BallsArray(probabilityArray(12, 0)) = True Then
                imgAnalysis12.Image = imageButtonOn.Images(CInt(probabilityArray(12, 0) - 1))
                imgAnalysis12.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis12.Image = imageButtonOff.Images(CInt(probabilityArray(12, 0) - 1))
                imgAnalysis12.BorderStyle = BorderStyle.None
            End If
            lblAnalysis12.Text = FormatPercent(probabilityArray(12, 1), 2)
            If BallsArray(probabilityArray(13, 0)) = True Then
                imgAnalysis13.Image = imageButtonOn.Images(CInt(probabilityArray(13, 0) - 1))
                imgAnalysis13.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis13.Image = imageButtonOff.Images(CInt(probabilityArray(13, 0) - 1))
                imgAnalysis13.BorderStyle = BorderStyle.None
            End If
            lblAnalysis13.Text = FormatPercent(probabilityArray(13, 1), 2)
            If BallsArray(probabilityArray(14, 0)) = True Then
                imgAnalysis14.Image = imageButtonOn.Images(CInt(probabilityArray(14, 0) - 1))
                imgAnalysis14.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis14.Image = imageButtonOff.Images(CInt(probabilityArray(14, 0) - 1))
                imgAnalysis14.BorderStyle = BorderStyle.None
            End If
            ' Each label's text is replaced whole, never appended to. Running the method twice
            ' with unchanged arrays and selection gives the same display both times.
            lblAnalysis14.Text = FormatPercent(probabilityArray(14, 1), 2)
            If BallsArray(probabilityArray(15, 0)) = True Then
                imgAnalysis15.Image = imageButtonOn.Images(CInt(probabilityArray(15, 0) - 1))
                imgAnalysis15.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis15.Image = imageButtonOff.Images(CInt(probabilityArray(15, 0) - 1))
                imgAnalysis15.BorderStyle = BorderStyle.None
            End If
            lblAnalysis15.Text = FormatPercent(probabilityArray(15, 1), 2)
            If BallsArray(probabilityArray(16, 0)) = True Then
                imgAnalysis16.Image = imageButtonOn.Images(CInt(probabilityArray(16, 0) - 1))
                imgAnalysis16.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis16.Image = imageButtonOff.Images(CInt(probabilityArray(16, 0) - 1))
                imgAnalysis16.BorderStyle = BorderStyle.None
            End If
            lblAnalysis16.Text = FormatPercent(probabilityArray(16, 1), 2)
            ' Both image lists need at least as many images as the highest ball number used in
            ' column 0. For balls 1 to 49 that is 49 images in each list, with index k - 1 holding
            ' ball k.
            If BallsArray(probabilityArray(17, 0)) = True Then
                imgAnalysis17.Image = imageButtonOn.Images(CInt(probabilityArray(17, 0) - 1))
                imgAnalysis17.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis17.Image = imageButtonOff.Images(CInt(probabilityArray(17, 0) - 1))
                imgAnalysis17.BorderStyle = BorderStyle.None
            End If
            lblAnalysis17.Text = FormatPercent(probabilityArray(17, 1), 2)
            If BallsArray(probabilityArray(18, 0)) = True Then
                imgAnalysis18.Image = imageButtonOn.Images(CInt(probabilityArray(18, 0) - 1))
                imgAnalysis18.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis18.Image = imageButtonOff.Images(CInt(probabilityArray(18, 0) - 1))
                imgAnalysis18.BorderStyle = BorderStyle.None
            End If
            lblAnalysis18.Text = FormatPercent(probabilityArray(18, 1), 2)
            If BallsArray(probabilityArray(19, 0)) = True Then
                imgAnalysis19.Image = imageButtonOn.Images(CInt(probabilityArray(19, 0) - 1))
                imgAnalysis19.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis19.Image = imageButtonOff.Images(CInt(probabilityArray(19, 0) - 1))
                imgAnalysis19.BorderStyle = BorderStyle.None
            End If
            lblAnalysis19.Text = FormatPercent(probabilityArray(19, 1), 2)
            If BallsArray(probabilityArray(20, 0)) = True Then
                imgAnalysis20.Image = imageButtonOn.Images(CInt(probabilityArray(20, 0) - 1))
                imgAnalysis20.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis20.Image = imageButtonOff.Images(CInt(probabilityArray(20, 0) - 1))
                imgAnalysis20.BorderStyle = BorderStyle.None
            End If
            lblAnalysis20.Text = FormatPercent(probabilityArray(20, 1), 2)
            If BallsArray(probabilityArray(21, 0)) = True Then
                imgAnalysis21.Image = imageButtonOn.Images(CInt(probabilityArray(21, 0) - 1))
                imgAnalysis21.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis21.Image = imageButtonOff.Images(CInt(probabilityArray(21, 0) - 1))
                imgAnalysis21.BorderStyle = BorderStyle.None
            End If
            ' A fraction below 0.00005 rounds to "0.00%". A very small nonzero value and an exact
            ' zero then show the same text, even though their rows rank them differently.
            lblAnalysis21.Text = FormatPercent(probabilityArray(21, 1), 2)
            If BallsArray(probabilityArray(22, 0)) = True Then
                imgAnalysis22.Image = imageButtonOn.Images(CInt(probabilityArray(22, 0) - 1))
                imgAnalysis22.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis22.Image = imageButtonOff.Images(CInt(probabilityArray(22, 0) - 1))
                imgAnalysis22.BorderStyle = BorderStyle.None
            End If
            lblAnalysis22.Text = FormatPercent(probabilityArray(22, 1), 2)
            If BallsArray(probabilityArray(23, 0)) = True Then
                imgAnalysis23.Image = imageButtonOn.Images(CInt(probabilityArray(23, 0) - 1))
                imgAnalysis23.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis23.Image = imageButtonOff.Images(CInt(probabilityArray(23, 0) - 1))
                imgAnalysis23.BorderStyle = BorderStyle.None
            End If
            lblAnalysis23.Text = FormatPercent(probabilityArray(23, 1), 2)
            ' Suppose slot 24 showed ball 5, selected and framed, on the last run, and row 24 now
            ' holds ball 40, not selected. This takes the else branch, sets
            ' imageButtonOff.Images(39) and clears the frame to None.
            If BallsArray(probabilityArray(24, 0)) = True Then
                imgAnalysis24.Image = imageButtonOn.Images(CInt(probabilityArray(24, 0) - 1))
                imgAnalysis24.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis24.Image = imageButtonOff.Images(CInt(probabilityArray(24, 0) - 1))
                imgAnalysis24.BorderStyle = BorderStyle.None
            End If
            lblAnalysis24.Text = FormatPercent(probabilityArray(24, 1), 2)
            If BallsArray(probabilityArray(25, 0)) = True Then
                imgAnalysis25.Image = imageButtonOn.Images(CInt(probabilityArray(25, 0) - 1))
                imgAnalysis25.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis25.Image = imageButtonOff.Images(CInt(probabilityArray(25, 0) - 1))
                imgAnalysis25.BorderStyle = BorderStyle.None
            End If
            lblAnalysis25.Text = FormatPercent(probabilityArray(25, 1), 2)
            If BallsArray(probabilityArray(26, 0)) = True Then
                imgAnalysis26.Image = imageButtonOn.Images(CInt(probabilityArray(26, 0) - 1))
                imgAnalysis26.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis26.Image = imageButtonOff.Images(CInt(probabilityArray(26, 0) - 1))
                imgAnalysis26.BorderStyle = BorderStyle.None
            End If
            lblAnalysis26.Text = FormatPercent(probabilityArray(26, 1), 2)
            If BallsArray(probabilityArray(27, 0)) = True Then
                imgAnalysis27.Image = imageButtonOn.Images(CInt(probabilityArray(27, 0) - 1))
                imgAnalysis27.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis27.Image = imageButtonOff.Images(CInt(probabilityArray(27, 0) - 1))
                imgAnalysis27.BorderStyle = BorderStyle.None
            End If
            ' This method writes no number text for the ball itself. A viewer learns which ball
            ' sits in a slot only from the image chosen above, and this label carries just the
            ' fraction.
            lblAnalysis27.Text = FormatPercent(probabilityArray(27, 1), 2)
            If BallsArray(probabilityArray(28, 0)) = True Then
                imgAnalysis28.Image = imageButtonOn.Images(CInt(probabilityArray(28, 0) - 1))
                imgAnalysis28.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis28.Image = imageButtonOff.Images(CInt(probabilityArray(28, 0) - 1))
                imgAnalysis28.BorderStyle = BorderStyle.None
            End If
            lblAnalysis28.Text = FormatPercent(probabilityArray(28, 1), 2)
            If BallsArray(probabilityArray(29, 0)) = True Then
                imgAnalysis29.Image = imageButtonOn.Images(CInt(probabilityArray(29, 0) - 1))
                imgAnalysis29.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis29.Image = imageButtonOff.Images(CInt(probabilityArray(29, 0) - 1))
                imgAnalysis29.BorderStyle = BorderStyle.None
            End If
            lblAnalysis29.Text = FormatPercent(probabilityArray(29, 1), 2)
            ' The blocks are independent. None reads another slot's controls or results. A block
            ' can be moved or removed without affecting the others, as long as each one still
            ' pairs row k with imgAnalysisk and lblAnalysisk.
            If BallsArray(probabilityArray(30, 0)) = True Then
                imgAnalysis30.Image = imageButtonOn.Images(CInt(probabilityArray(30, 0) - 1))
                imgAnalysis30.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis30.Image = imageButtonOff.Images(CInt(probabilityArray(30, 0) - 1))
                imgAnalysis30.BorderStyle = BorderStyle.None
            End If
            lblAnalysis30.Text = FormatPercent(probabilityArray(30, 1), 2)
            If BallsArray(probabilityArray(31, 0)) = True Then
                imgAnalysis31.Image = imageButtonOn.Images(CInt(probabilityArray(31, 0) - 1))
                imgAnalysis31.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis31.Image = imageButtonOff.Images(CInt(probabilityArray(31, 0) - 1))
                imgAnalysis31.BorderStyle = BorderStyle.None
            End If
            lblAnalysis31.Text = FormatPercent(probabilityArray(31, 1), 2)
            If BallsArray(probabilityArray(32, 0)) = True Then
                imgAnalysis32.Image = imageButtonOn.Images(CInt(probabilityArray(32, 0) - 1))
                imgAnalysis32.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis32.Image = imageButtonOff.Images(CInt(probabilityArray(32, 0) - 1))
                imgAnalysis32.BorderStyle = BorderStyle.None
            End If
            lblAnalysis32.Text = FormatPercent(probabilityArray(32, 1), 2)
            If BallsArray(probabilityArray(33, 0)) = True Then
                imgAnalysis33.Image = imageButtonOn.Images(CInt(probabilityArray(33, 0) - 1))
                imgAnalysis33.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis33.Image = imageButtonOff.Images(CInt(probabilityArray(33, 0) - 1))
                imgAnalysis33.BorderStyle = BorderStyle.None
            End If
            ' Values are not clamped before formatting. A fraction of 1.5 would show as "150.00%",
            ' and a negative fraction is formatted as a negative percentage rather than being
            ' rejected.
            lblAnalysis33.Text = FormatPercent(probabilityArray(33, 1), 2)
            If BallsArray(probabilityArray(34, 0)) = True Then
                imgAnalysis34.Image = imageButtonOn.Images(CInt(probabilityArray(34, 0) - 1))
                imgAnalysis34.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis34.Image = imageButtonOff.Images(CInt(probabilityArray(34, 0) - 1))
                imgAnalysis34.BorderStyle = BorderStyle.None
            End If
            lblAnalysis34.Text = FormatPercent(probabilityArray(34, 1), 2)
            If BallsArray(probabilityArray(35, 0)) = True Then
                imgAnalysis35.Image = imageButtonOn.Images(CInt(probabilityArray(35, 0) - 1))
                imgAnalysis35.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis35.Image = imageButtonOff.Images(CInt(probabilityArray(35, 0) - 1))
                imgAnalysis35.BorderStyle = BorderStyle.None
            End If
            lblAnalysis35.Text = FormatPercent(probabilityArray(35, 1), 2)
            ' Suppose row 36 holds ball 1 and ball 1 is selected. The test reads BallsArray(1),
            ' and the image comes from imageButtonOn.Images(0), the first entry in that list.
            If BallsArray(probabilityArray(36, 0)) = True Then
                imgAnalysis36.Image = imageButtonOn.Images(CInt(probabilityArray(36, 0) - 1))
                imgAnalysis36.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis36.Image = imageButtonOff.Images(CInt(probabilityArray(36, 0) - 1))
                imgAnalysis36.BorderStyle = BorderStyle.None
            End If
            lblAnalysis36.Text = FormatPercent(probabilityArray(36, 1), 2)
            If BallsArray(probabilityArray(37, 0)) = True Then
                imgAnalysis37.Image = imageButtonOn.Images(CInt(probabilityArray(37, 0) - 1))
                imgAnalysis37.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis37.Image = imageButtonOff.Images(CInt(probabilityArray(37, 0) - 1))
                imgAnalysis37.BorderStyle = BorderStyle.None
            End If
            lblAnalysis37.Text = FormatPercent(probabilityArray(37, 1), 2)
            If BallsArray(probabilityArray(38, 0)) = True Then
                imgAnalysis38.Image = imageButtonOn.Images(CInt(probabilityArray(38, 0) - 1))
                imgAnalysis38.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis38.Image = imageButtonOff.Images(CInt(probabilityArray(38, 0) - 1))
                imgAnalysis38.BorderStyle = BorderStyle.None
            End If
            lblAnalysis38.Text = FormatPercent(probabilityArray(38, 1), 2)
            If BallsArray(probabilityArray(39, 0)) = True Then
                imgAnalysis39.Image = imageButtonOn.Images(CInt(probabilityArray(39, 0) - 1))
                imgAnalysis39.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis39.Image = imageButtonOff.Images(CInt(probabilityArray(39, 0) - 1))
                imgAnalysis39.BorderStyle = BorderStyle.None
            End If
            lblAnalysis39.Text = FormatPercent(probabilityArray(39, 1), 2)
            ' Only rows 1 to 49 are shown. If probabilityArray has more than 50 rows, the rows
            ' after 49 are never displayed, however large their fractions.
            If BallsArray(probabilityArray(40, 0)) = True Then
                imgAnalysis40.Image = imageButtonOn.Images(CInt(probabilityArray(40, 0) - 1))
                imgAnalysis40.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis40.Image = imageButtonOff.Images(CInt(probabilityArray(40, 0) - 1))
                imgAnalysis40.BorderStyle = BorderStyle.None
            End If
            lblAnalysis40.Text = FormatPercent(probabilityArray(40, 1), 2)
            If BallsArray(probabilityArray(41, 0)) = True Then
                imgAnalysis41.Image = imageButtonOn.Images(CInt(probabilityArray(41, 0) - 1))
                imgAnalysis41.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis41.Image = imageButtonOff.Images(CInt(probabilityArray(41, 0) - 1))
                imgAnalysis41.BorderStyle = BorderStyle.None
            End If
            lblAnalysis41.Text = FormatPercent(probabilityArray(41, 1), 2)
            If BallsArray(probabilityArray(42, 0)) = True Then
                imgAnalysis42.Image = imageButtonOn.Images(CInt(probabilityArray(42, 0) - 1))
                imgAnalysis42.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis42.Image = imageButtonOff.Images(CInt(probabilityArray(42, 0) - 1))
                imgAnalysis42.BorderStyle = BorderStyle.None
            End If
            ' Slot 42 formats row 42's column 1 exactly as the earlier slots do. A change in
            ' decimals here alone would make this label round differently from its neighbours, for
            ' example "2.0%" beside "2.04%".
            lblAnalysis42.Text = FormatPercent(probabilityArray(42, 1), 2)
            If BallsArray(probabilityArray(43, 0)) = True Then
                imgAnalysis43.Image = imageButtonOn.Images(CInt(probabilityArray(43, 0) - 1))
                imgAnalysis43.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis43.Image = imageButtonOff.Images(CInt(probabilityArray(43, 0) - 1))
                imgAnalysis43.BorderStyle = BorderStyle.None
            End If
            lblAnalysis43.Text = FormatPercent(probabilityArray(43, 1), 2)
            If BallsArray(probabilityArray(44, 0)) = True Then
                imgAnalysis44.Image = imageButtonOn.Images(CInt(probabilityArray(44, 0) - 1))
                imgAnalysis44.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis44.Image = imageButtonOff.Images(CInt(probabilityArray(44, 0) - 1))
                imgAnalysis44.BorderStyle = BorderStyle.None
            End If
            lblAnalysis44.Text = FormatPercent(probabilityArray(44, 1), 2)
            If BallsArray(probabilityArray(45, 0)) = True Then
                imgAnalysis45.Image = imageButtonOn.Images(CInt(probabilityArray(45, 0) - 1))
                imgAnalysis45.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis45.Image = imageButtonOff.Images(CInt(probabilityArray(45, 0) - 1))
                imgAnalysis45.BorderStyle = BorderStyle.None
            End If
            ' The number of slots equals the number of blocks, 49. Showing a 50th slot needs a new
            ' picture box, a new label, a new block reading row 50, and a probabilityArray with at
            ' least 51 rows.
            lblAnalysis45.Text = FormatPercent(probabilityArray(45, 1), 2)
            If BallsArray(probabilityArray(46, 0)) = True Then
                imgAnalysis46.Image = imageButtonOn.Images(CInt(probabilityArray(46, 0) - 1))
                imgAnalysis46.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis46.Image = imageButtonOff.Images(CInt(probabilityArray(46, 0) - 1))
                imgAnalysis46.BorderStyle = BorderStyle.None
            End If
            lblAnalysis46.Text = FormatPercent(probabilityArray(46, 1), 2)
            If BallsArray(probabilityArray(47, 0)) = True Then
                imgAnalysis47.Image = imageButtonOn.Images(CInt(probabilityArray(47, 0) - 1))
                imgAnalysis47.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis47.Image = imageButtonOff.Images(CInt(probabilityArray(47, 0) - 1))
                imgAnalysis47.BorderStyle = BorderStyle.None
            End If
            lblAnalysis47.Text = FormatPercent(probabilityArray(47, 1), 2)
            If BallsArray(probabilityArray(48, 0)) = True Then
                imgAnalysis48.Image = imageButtonOn.Images(CInt(probabilityArray(48, 0) - 1))
                imgAnalysis48.BorderStyle = BorderStyle.Fixed3D
            Else
                imgAnalysis48.Image = imageButtonOff.Images(CInt(probabilityArray(48, 0) - 1))
                imgAnalysis48.BorderStyle = BorderStyle.None
            End If
            ' Slot 48's label is the last one written before the final block, so a failure in the
            ' next block leaves slots 1 to 48 fully refreshed.
            lblAnalysis48.Text = FormatPercent(probabilityArray(48, 1), 2)
            ' Row 49 and imgAnalysis49 are the last slot. probabilityArray needs at least 50 rows
            ' (0 to 49), or this read throws after the first 48 slots have already been updated.
            If BallsArray(probabilityArray(49, 0)) = True Then
                ' Suppose row 49 holds ball 17 and ball 17 is selected. The last slot shows
                ' imageButtonOn.Images(16) with a Fixed3D frame, following the same rule as slot
                ' 1.
                imgAnalysis49.Image = imageButtonOn.Images(CInt(probabilityArray(49, 0) - 1))
                imgAnalysis49.BorderStyle = BorderStyle.Fixed3D
            Else
                ' Suppose row 49 holds ball 3, not selected. The last slot shows
                ' imageButtonOff.Images(2) and its frame is cleared, even if it was framed before.
                imgAnalysis49.Image = imageButtonOff.Images(CInt(probabilityArray(49, 0) - 1))
                imgAnalysis49.BorderStyle = BorderStyle.None
            End If
            ' Once this last label is set, all 49 slots show the values read from probabilityArray
            ' and BallsArray during this call. The check box itself is never changed by this
            ' method.
            lblAnalysis49.Text = FormatPercent(probabilityArray(49, 1), 2)
        End If
    End Sub

End Class
