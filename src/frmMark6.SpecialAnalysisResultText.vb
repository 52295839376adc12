Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region "Method"

    ''' <summary>
    ''' Refreshes the 49 analysis slots from probabilitySpecialArray, reading rows 1 to 49 and
    ''' ignoring row 0. Slot k always shows row k, so the on-screen order is whatever order the rows
    ''' hold when this runs. The array has to be filled, and any sorting done, before the call. A
    ''' selected ball gets the "on" image and a 3D frame; an unselected one gets the "off" image and
    ''' no frame. Each slot also shows the ball's probability text.
    ''' </summary>
    Private Sub printAnalysisSpecialResult()

        ' With the analysis option off, the method returns before touching any control. The slots
        ' keep whatever they showed last; nothing here clears or hides them.
        If chkAnalysis1.Checked = False Then
            ' The checkbox is read only here, at entry. A caller that turns the option back on has
            ' to call this method again before the slots catch up, because ticking the box alone
            ' changes nothing in this panel. While the option is off, nothing in either array is
            ' read, so bad data in them raises no error until the option is on again.
            Exit Sub
        End If

        ' Column 0 of each row holds a ball number from 1 to 49, and it indexes BallsArray
        ' directly. BallsArray must therefore reach index 49, and its slot 0 is never read here.
        ' Under Option Strict Off the element is converted to Boolean at run time, so any non-zero
        ' value counts as selected.
        If BallsArray(probabilitySpecialArray(1, 0)) Then
            ' The image lists are zero-based but ball numbers start at 1, hence the minus one:
            ' ball 1 maps to image 0 and ball 49 to image 48. Both lists must hold 49 images in
            ' ball order. A ball number of 0 or above 49 in column 0 throws here rather than
            ' showing a wrong picture.
            imgAnalysisSpecial1.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(1, 0) - 1))
            ' Selection is shown in two ways at once: the "on" image and a sunken 3D frame.
            imgAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            ' An unselected ball still keeps its slot; only its picture and frame change, so all
            ' 49 rows are shown whatever the selection.
            imgAnalysisSpecial1.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(1, 0) - 1))
            ' The border is set in both branches because each picture box is reused on every
            ' refresh. If a slot showed a selected ball last time and an unselected one now,
            ' dropping this line would leave the old 3D frame around the new ball.
            imgAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Column 1 holds the probability as a fraction, not a percentage. FormatPercent multiplies
        ' by 100 and keeps two decimals, so 0.02041 shows as "2.04%" and 1 shows as "100.00%". A
        ' stored value of 2.04 would display as "204.00%". The percent sign and decimal separator
        ' follow the current culture.
        lblAnalysisSpecial1.Text = FormatPercent(probabilitySpecialArray(1, 1), 2)

        ' Every later block repeats the same pattern for the next row. The control number matches
        ' the row index, not the ball number, so a change to one block's logic has to be made in
        ' all 49 the same way. Nothing checks that the 49 ball numbers are distinct; a repeated
        ' number simply shows the same ball in two slots.
        If BallsArray(probabilitySpecialArray(2, 0)) Then
            ' Worked case for the selected branch: row 2 holds ball 17 and BallsArray(17) is True.
            ' The index is 17 - 1 = 16, so slot 2 gets the seventeenth picture of the "on" list
            ' and a sunken frame, then its label gets row 2's fraction.
            imgAnalysisSpecial2.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(2, 0) - 1))
            imgAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            ' The "off" list is read at exactly the same index as the "on" list, so each ball must
            ' sit at the same position in both lists. Reordering one list alone would pair a ball
            ' with another ball's picture in just one of its two states.
            imgAnalysisSpecial2.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(2, 0) - 1))
            ' None is also a PictureBox's default border, so an unselected slot looks the same as
            ' one that has never been framed.
            imgAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' This assignment sits after the If, outside both branches, so the text is refreshed for
        ' selected and unselected balls alike. Selection changes only the picture and the frame,
        ' never the look of the percentage.
        lblAnalysisSpecial2.Text = FormatPercent(probabilitySpecialArray(2, 1), 2)

        ' Selection is taken from BallsArray at the moment of the call. If a ball is toggled
        ' afterwards, this slot keeps its old picture and frame until the method runs again.
        If BallsArray(probabilitySpecialArray(3, 0)) Then
            imgAnalysisSpecial3.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(3, 0) - 1))
            imgAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            ' Worked case for the unselected branch: row 3 holds ball 5 and BallsArray(5) is
            ' False. The "off" list is read at 5 - 1 = 4 and the frame is cleared, even if slot 3
            ' showed a framed ball on the previous refresh.
            imgAnalysisSpecial3.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(3, 0) - 1))
            imgAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Rounding example: a stored 0.123456 becomes 12.3456 after the multiply by 100 and is
        ' shown as "12.35%". Each label is rounded on its own.
        lblAnalysisSpecial3.Text = FormatPercent(probabilitySpecialArray(3, 1), 2)

        If BallsArray(probabilitySpecialArray(4, 0)) Then
            imgAnalysisSpecial4.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(4, 0) - 1))
            imgAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial4.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(4, 0) - 1))
            imgAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Very small fractions lose their value on screen: 0.00004 becomes 0.004 and shows as
        ' "0.00%". On screen such a ball cannot be told apart from one whose probability is
        ' exactly zero.
        lblAnalysisSpecial4.Text = FormatPercent(probabilitySpecialArray(4, 1), 2)

        If BallsArray(probabilitySpecialArray(5, 0)) Then
            ' Every statement here sets a property on a Windows Forms control directly. The method
            ' therefore has to run on the thread that created the form, and a call from a worker
            ' thread must be marshalled back first.
            imgAnalysisSpecial5.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(5, 0) - 1))
            imgAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial5.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(5, 0) - 1))
            imgAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' If column 1 of a row holds something that cannot be read as a number, FormatPercent
        ' throws. By then this slot's picture and frame have already been set, so the slot shows a
        ' new image beside stale text, and every later slot keeps its old contents.
        lblAnalysisSpecial5.Text = FormatPercent(probabilitySpecialArray(5, 1), 2)

        If BallsArray(probabilitySpecialArray(6, 0)) Then
            imgAnalysisSpecial6.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(6, 0) - 1))
            imgAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial6.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(6, 0) - 1))
            imgAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' A row whose probability is exactly 0 still fills its slot and shows "0.00%". No row is
        ' skipped or hidden because of its value.
        lblAnalysisSpecial6.Text = FormatPercent(probabilitySpecialArray(6, 1), 2)

        ' The test converts the BallsArray element to Boolean, so an element that still holds its
        ' type's default value counts as unselected. False, 0 and Nothing all take the Else
        ' branch.
        If BallsArray(probabilitySpecialArray(7, 0)) Then
            imgAnalysisSpecial7.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(7, 0) - 1))
            imgAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial7.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(7, 0) - 1))
            imgAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Rounding can also push a value up to a round figure: 0.999996 becomes 99.9996 and shows
        ' as "100.00%", although the stored fraction is below 1.
        lblAnalysisSpecial7.Text = FormatPercent(probabilitySpecialArray(7, 1), 2)

        If BallsArray(probabilitySpecialArray(8, 0)) Then
            imgAnalysisSpecial8.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(8, 0) - 1))
            imgAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial8.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(8, 0) - 1))
            imgAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' The percentages are formatted one at a time and are never summed or normalised here. The
        ' 49 labels add up to whatever column 1 adds up to, give or take the two-decimal rounding
        ' of each label.
        lblAnalysisSpecial8.Text = FormatPercent(probabilitySpecialArray(8, 1), 2)

        If BallsArray(probabilitySpecialArray(9, 0)) Then
            imgAnalysisSpecial9.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(9, 0) - 1))
            imgAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial9.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(9, 0) - 1))
            imgAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Column 0 of the same row is read twice in each block: once for the selection test and
        ' once for the image index. Nothing in between writes to the array, so the picture always
        ' belongs to the ball whose selection was tested.
        lblAnalysisSpecial9.Text = FormatPercent(probabilitySpecialArray(9, 1), 2)

        ' CInt turns the difference into the Integer that the image collection's indexer takes.
        ' The BallsArray index on the test above gets the same kind of conversion implicitly,
        ' because Option Strict is off.
        If BallsArray(probabilitySpecialArray(10, 0)) Then
            imgAnalysisSpecial10.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(10, 0) - 1))
            imgAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial10.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(10, 0) - 1))
            imgAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Nothing in this method catches exceptions. Whatever fails in a block, whether the array
        ' index, the image index or the formatting, goes straight to the caller, and the slots
        ' already written keep their new contents.
        lblAnalysisSpecial10.Text = FormatPercent(probabilitySpecialArray(10, 1), 2)

        ' A two-dimensional array has a single element type, so the ball numbers in column 0 share
        ' the type of the fractions in column 1. A whole ball number such as 11 still converts
        ' exactly when it is used as an index.
        If BallsArray(probabilitySpecialArray(11, 0)) Then
            imgAnalysisSpecial11.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(11, 0) - 1))
            imgAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial11.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(11, 0) - 1))
            imgAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' The label carries only the percentage and never the ball number. The ball in a slot can
        ' be told only from its picture, so the picture and the label have to stay side by side in
        ' the layout.
        lblAnalysisSpecial11.Text = FormatPercent(probabilitySpecialArray(11, 1), 2)

        If BallsArray(probabilitySpecialArray(12, 0)) Then
            imgAnalysisSpecial12.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(12, 0) - 1))
            imgAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial12.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(12, 0) - 1))
            imgAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial12.Text = FormatPercent(probabilitySpecialArray(12, 1), 2)

        ' Worked case: row 13 holds ball 40 with 0.0875, and BallsArray(40) is non-zero. Slot 13
        ' gets "on" picture 39, a 3D frame and the text "8.75%".
        If BallsArray(probabilitySpecialArray(13, 0)) Then
            imgAnalysisSpecial13.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(13, 0) - 1))
            imgAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial13.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(13, 0) - 1))
            imgAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' A fraction of exactly 1/49, about 0.020408, shows as "2.04%". Balls whose fractions
        ' differ only after the fourth decimal place therefore show identical text.
        lblAnalysisSpecial13.Text = FormatPercent(probabilitySpecialArray(13, 1), 2)

        If BallsArray(probabilitySpecialArray(14, 0)) Then
            imgAnalysisSpecial14.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(14, 0) - 1))
            imgAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial14.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(14, 0) - 1))
            imgAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial14.Text = FormatPercent(probabilitySpecialArray(14, 1), 2)

        ' Only three properties per slot are written: Image, BorderStyle and Text. Visibility,
        ' position and any other state of these controls are left as they are, so a slot hidden
        ' elsewhere stays hidden even though its contents are refreshed.
        If BallsArray(probabilitySpecialArray(15, 0)) Then
            imgAnalysisSpecial15.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(15, 0) - 1))
            imgAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial15.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(15, 0) - 1))
            imgAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial15.Text = FormatPercent(probabilitySpecialArray(15, 1), 2)

        If BallsArray(probabilitySpecialArray(16, 0)) Then
            imgAnalysisSpecial16.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(16, 0) - 1))
            imgAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial16.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(16, 0) - 1))
            imgAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Worked case for a repeat: if rows 15 and 16 both hold ball 8, both blocks read
        ' BallsArray(8). The two slots therefore always share the same picture and frame, though
        ' their labels can differ if their column 1 values differ.
        lblAnalysisSpecial16.Text = FormatPercent(probabilitySpecialArray(16, 1), 2)

        If BallsArray(probabilitySpecialArray(17, 0)) Then
            imgAnalysisSpecial17.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(17, 0) - 1))
            imgAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial17.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(17, 0) - 1))
            imgAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial17.Text = FormatPercent(probabilitySpecialArray(17, 1), 2)

        If BallsArray(probabilitySpecialArray(18, 0)) Then
            imgAnalysisSpecial18.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(18, 0) - 1))
            imgAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial18.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(18, 0) - 1))
            imgAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial18.Text = FormatPercent(probabilitySpecialArray(18, 1), 2)

        ' Each block writes its controls whether or not the row changed since the last refresh, so
        ' every call rewrites all 49 pictures, frames and labels.
        If BallsArray(probabilitySpecialArray(19, 0)) Then
            imgAnalysisSpecial19.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(19, 0) - 1))
            imgAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial19.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(19, 0) - 1))
            imgAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial19.Text = FormatPercent(probabilitySpecialArray(19, 1), 2)

        If BallsArray(probabilitySpecialArray(20, 0)) Then
            imgAnalysisSpecial20.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(20, 0) - 1))
            imgAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial20.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(20, 0) - 1))
            imgAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Worked case: row 20 holds ball 1, the lowest valid number, and BallsArray(1) is False.
        ' The "off" list is read at index 0, its first picture, and slot 20 loses any frame it
        ' had.
        lblAnalysisSpecial20.Text = FormatPercent(probabilitySpecialArray(20, 1), 2)

        If BallsArray(probabilitySpecialArray(21, 0)) Then
            imgAnalysisSpecial21.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(21, 0) - 1))
            imgAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial21.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(21, 0) - 1))
            imgAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial21.Text = FormatPercent(probabilitySpecialArray(21, 1), 2)

        If BallsArray(probabilitySpecialArray(22, 0)) Then
            imgAnalysisSpecial22.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(22, 0) - 1))
            imgAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial22.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(22, 0) - 1))
            imgAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial22.Text = FormatPercent(probabilitySpecialArray(22, 1), 2)

        ' Slots are written in ascending row order, 1 first. If a call fails partway, the slots
        ' that have been refreshed are exactly those with numbers below the failing row.
        If BallsArray(probabilitySpecialArray(23, 0)) Then
            imgAnalysisSpecial23.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(23, 0) - 1))
            imgAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial23.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(23, 0) - 1))
            imgAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial23.Text = FormatPercent(probabilitySpecialArray(23, 1), 2)

        If BallsArray(probabilitySpecialArray(24, 0)) Then
            imgAnalysisSpecial24.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(24, 0) - 1))
            imgAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial24.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(24, 0) - 1))
            imgAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial24.Text = FormatPercent(probabilitySpecialArray(24, 1), 2)

        If BallsArray(probabilitySpecialArray(25, 0)) Then
            imgAnalysisSpecial25.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(25, 0) - 1))
            imgAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial25.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(25, 0) - 1))
            imgAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial25.Text = FormatPercent(probabilitySpecialArray(25, 1), 2)

        If BallsArray(probabilitySpecialArray(26, 0)) Then
            imgAnalysisSpecial26.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(26, 0) - 1))
            imgAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial26.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(26, 0) - 1))
            imgAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' Selected and unselected slots use separate image lists, not one picture with a changed
        ' border. Removing the frame line in either branch would still leave the picture change,
        ' but selection would then have a single cue instead of two.
        lblAnalysisSpecial26.Text = FormatPercent(probabilitySpecialArray(26, 1), 2)

        If BallsArray(probabilitySpecialArray(27, 0)) Then
            imgAnalysisSpecial27.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(27, 0) - 1))
            imgAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial27.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(27, 0) - 1))
            imgAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial27.Text = FormatPercent(probabilitySpecialArray(27, 1), 2)

        If BallsArray(probabilitySpecialArray(28, 0)) Then
            imgAnalysisSpecial28.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(28, 0) - 1))
            imgAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial28.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(28, 0) - 1))
            imgAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial28.Text = FormatPercent(probabilitySpecialArray(28, 1), 2)

        If BallsArray(probabilitySpecialArray(29, 0)) Then
            imgAnalysisSpecial29.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(29, 0) - 1))
            imgAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial29.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(29, 0) - 1))
            imgAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial29.Text = FormatPercent(probabilitySpecialArray(29, 1), 2)

        If BallsArray(probabilitySpecialArray(30, 0)) Then
            imgAnalysisSpecial30.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(30, 0) - 1))
            imgAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial30.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(30, 0) - 1))
            imgAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial30.Text = FormatPercent(probabilitySpecialArray(30, 1), 2)

        ' Worked case: row 30 holds ball 12 with 0.015 and BallsArray(12) is True. Slot 30 gets
        ' "on" picture 11, a 3D frame and "1.50%". Two decimals are always shown, so trailing
        ' zeros are kept.
        If BallsArray(probabilitySpecialArray(31, 0)) Then
            imgAnalysisSpecial31.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(31, 0) - 1))
            imgAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial31.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(31, 0) - 1))
            imgAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial31.Text = FormatPercent(probabilitySpecialArray(31, 1), 2)

        If BallsArray(probabilitySpecialArray(32, 0)) Then
            imgAnalysisSpecial32.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(32, 0) - 1))
            imgAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial32.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(32, 0) - 1))
            imgAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial32.Text = FormatPercent(probabilitySpecialArray(32, 1), 2)

        If BallsArray(probabilitySpecialArray(33, 0)) Then
            imgAnalysisSpecial33.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(33, 0) - 1))
            imgAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial33.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(33, 0) - 1))
            imgAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial33.Text = FormatPercent(probabilitySpecialArray(33, 1), 2)

        If BallsArray(probabilitySpecialArray(34, 0)) Then
            imgAnalysisSpecial34.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(34, 0) - 1))
            imgAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial34.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(34, 0) - 1))
            imgAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial34.Text = FormatPercent(probabilitySpecialArray(34, 1), 2)

        If BallsArray(probabilitySpecialArray(35, 0)) Then
            imgAnalysisSpecial35.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(35, 0) - 1))
            imgAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial35.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(35, 0) - 1))
            imgAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial35.Text = FormatPercent(probabilitySpecialArray(35, 1), 2)

        If BallsArray(probabilitySpecialArray(36, 0)) Then
            imgAnalysisSpecial36.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(36, 0) - 1))
            imgAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial36.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(36, 0) - 1))
            imgAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' A fraction above 1 is not clamped. For example, 1.25 is shown as "125.00%", so the label
        ' range depends entirely on what the array holds.
        lblAnalysisSpecial36.Text = FormatPercent(probabilitySpecialArray(36, 1), 2)

        If BallsArray(probabilitySpecialArray(37, 0)) Then
            imgAnalysisSpecial37.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(37, 0) - 1))
            imgAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial37.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(37, 0) - 1))
            imgAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial37.Text = FormatPercent(probabilitySpecialArray(37, 1), 2)

        If BallsArray(probabilitySpecialArray(38, 0)) Then
            imgAnalysisSpecial38.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(38, 0) - 1))
            imgAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial38.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(38, 0) - 1))
            imgAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial38.Text = FormatPercent(probabilitySpecialArray(38, 1), 2)

        If BallsArray(probabilitySpecialArray(39, 0)) Then
            imgAnalysisSpecial39.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(39, 0) - 1))
            imgAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial39.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(39, 0) - 1))
            imgAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial39.Text = FormatPercent(probabilitySpecialArray(39, 1), 2)

        If BallsArray(probabilitySpecialArray(40, 0)) Then
            imgAnalysisSpecial40.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(40, 0) - 1))
            imgAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial40.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(40, 0) - 1))
            imgAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial40.Text = FormatPercent(probabilitySpecialArray(40, 1), 2)

        ' A negative fraction is formatted too, not rejected. It shows with the current culture's
        ' style for negative numbers, for example -0.01 as a one-percent negative figure.
        If BallsArray(probabilitySpecialArray(41, 0)) Then
            imgAnalysisSpecial41.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(41, 0) - 1))
            imgAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial41.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(41, 0) - 1))
            imgAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial41.Text = FormatPercent(probabilitySpecialArray(41, 1), 2)

        If BallsArray(probabilitySpecialArray(42, 0)) Then
            imgAnalysisSpecial42.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(42, 0) - 1))
            imgAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial42.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(42, 0) - 1))
            imgAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial42.Text = FormatPercent(probabilitySpecialArray(42, 1), 2)

        If BallsArray(probabilitySpecialArray(43, 0)) Then
            imgAnalysisSpecial43.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(43, 0) - 1))
            imgAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial43.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(43, 0) - 1))
            imgAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial43.Text = FormatPercent(probabilitySpecialArray(43, 1), 2)

        If BallsArray(probabilitySpecialArray(44, 0)) Then
            imgAnalysisSpecial44.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(44, 0) - 1))
            imgAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial44.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(44, 0) - 1))
            imgAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial44.Text = FormatPercent(probabilitySpecialArray(44, 1), 2)

        If BallsArray(probabilitySpecialArray(45, 0)) Then
            imgAnalysisSpecial45.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(45, 0) - 1))
            imgAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial45.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(45, 0) - 1))
            imgAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' The label text is rebuilt on every call from the current column 1 value. An earlier
        ' label is never kept because the ball in that row is unchanged.
        lblAnalysisSpecial45.Text = FormatPercent(probabilitySpecialArray(45, 1), 2)

        If BallsArray(probabilitySpecialArray(46, 0)) Then
            imgAnalysisSpecial46.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(46, 0) - 1))
            imgAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial46.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(46, 0) - 1))
            imgAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial46.Text = FormatPercent(probabilitySpecialArray(46, 1), 2)

        If BallsArray(probabilitySpecialArray(47, 0)) Then
            imgAnalysisSpecial47.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(47, 0) - 1))
            imgAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial47.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(47, 0) - 1))
            imgAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial47.Text = FormatPercent(probabilitySpecialArray(47, 1), 2)

        ' Worked case: row 48 holds ball 26 and BallsArray(26) is True. The index is 26 - 1 = 25,
        ' so slot 48 shows the twenty-sixth "on" picture with a sunken frame.
        If BallsArray(probabilitySpecialArray(48, 0)) Then
            imgAnalysisSpecial48.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(48, 0) - 1))
            imgAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            imgAnalysisSpecial48.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(48, 0) - 1))
            imgAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        lblAnalysisSpecial48.Text = FormatPercent(probabilitySpecialArray(48, 1), 2)

        ' Row 49 is the last one read, so the first dimension of probabilitySpecialArray must
        ' reach at least 49. A smaller array throws partway through, after the earlier slots have
        ' already been updated.
        If BallsArray(probabilitySpecialArray(49, 0)) Then
            ' Worked case for the last slot: row 49 holds ball 49 and BallsArray(49) is True. The
            ' index is 48, the final entry of a 49-picture list, so slot 49 shows it framed. This
            ' is the highest index either list is ever asked for with valid ball numbers.
            imgAnalysisSpecial49.Image = imageButtonOn.Images(CInt(probabilitySpecialArray(49, 0) - 1))
            imgAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Else
            ' If row 49's ball is unselected, this is the last picture written before the final
            ' label. A failure here leaves slots 1 to 48 refreshed and slot 49 showing whatever it
            ' held before the call.
            imgAnalysisSpecial49.Image = imageButtonOff.Images(CInt(probabilitySpecialArray(49, 0) - 1))
            imgAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.None
        End If

        ' The image and label of a slot come from the same row, so columns 0 and 1 of a row must
        ' describe the same ball. If the two columns were ordered separately, each percentage
        ' would sit beside the wrong ball.
        lblAnalysisSpecial49.Text = FormatPercent(probabilitySpecialArray(49, 1), 2)

    End Sub

#End Region

End Class
