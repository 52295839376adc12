' Handles the filter form's events and copies each choice from its radio buttons and numeric
' up-down controls into the settings record of the filter slot being edited. Ten selector buttons
' set the shared field currentFilter and call switchFilter. Every other handler here writes into
' filterSettings(currentFilter), so currentFilter must already name the right slot when any of
' them fires. Each radio button stores its own short string code, such as "0" or "3", in one
' field. Each range is kept as a pair of Int16 bounds whose up-down controls clamp each other so
' the minimum never ends above the maximum.
Option Strict Off
Option Explicit On

Partial Public Class frmFilter
	Inherits System.Windows.Forms.Form

#Region "DL102" '//過濾器
    '過濾器設定
    Private Sub optFilterSetting1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting1.CheckedChanged
        ' A radio button raises CheckedChanged both when it becomes checked and when it is
        ' cleared, so this test lets only the newly selected selector act. For example, moving
        ' from filter 3 to filter 7 raises events on both optFilterSetting3 (now False, ignored)
        ' and optFilterSetting7 (True, runs).
        If optFilterSetting1.Checked Then
            ' currentFilter is set before switchFilter runs. If switchFilter changes any of the
            ' criteria controls below, their handlers then write into the slot being entered and
            ' do not overwrite the slot being left.
            currentFilter = 1
            ' The slot number stored in currentFilter and the number passed here must stay equal.
            ' The ten selector handlers differ only in this pair of values.
            switchFilter(1)
        End If
    End Sub

    Private Sub optFilterSetting2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting2.CheckedChanged
        If optFilterSetting2.Checked Then
            ' Same order as in the first selector: the slot index is stored first and the switch
            ' happens second.
            currentFilter = 2
            switchFilter(2)
        End If
    End Sub

    Private Sub optFilterSetting3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting3.CheckedChanged
        If optFilterSetting3.Checked Then
            currentFilter = 3
            switchFilter(3)
        End If
    End Sub

    Private Sub optFilterSetting4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting4.CheckedChanged
        If optFilterSetting4.Checked Then
            currentFilter = 4
            switchFilter(4)
        End If
    End Sub

    Private Sub optFilterSetting5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting5.CheckedChanged
        If optFilterSetting5.Checked Then
            ' Each selector hard-codes its own index, so adding an eleventh slot means adding
            ' another handler of this shape with both numbers changed together.
            currentFilter = 5
            switchFilter(5)
        End If
    End Sub

    Private Sub optFilterSetting6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting6.CheckedChanged
        If optFilterSetting6.Checked Then
            currentFilter = 6
            switchFilter(6)
        End If
    End Sub

    Private Sub optFilterSetting7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting7.CheckedChanged
        If optFilterSetting7.Checked Then
            currentFilter = 7
            switchFilter(7)
        End If
    End Sub

    Private Sub optFilterSetting8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting8.CheckedChanged
        If optFilterSetting8.Checked Then
            currentFilter = 8
            switchFilter(8)
        End If
    End Sub

    Private Sub optFilterSetting9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting9.CheckedChanged
        If optFilterSetting9.Checked Then
            currentFilter = 9
            switchFilter(9)
        End If
    End Sub

    Private Sub optFilterSetting10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optFilterSetting10.CheckedChanged
        If optFilterSetting10.Checked Then
            ' Index 10 is the largest slot any selector stores, so filterSettings must accept
            ' index 10. None of these handlers ever picks index 0.
            currentFilter = 10
            switchFilter(10)
        End If
    End Sub

    ''' <summary>
    ''' The criteria handlers from here on share one shape: when a button becomes checked, its code
    ''' string goes into one field of filterSettings(currentFilter), and no other field is touched.
    ''' The code is a String, not a number, so any code reading these fields has to compare against
    ''' the same strings. For example, checking optSuccessive4 while filter 2 is active sets
    ''' filterSettings(2).filterSuccessiveValue to "4" and leaves the other slots alone.
    ''' </summary>
    Private Sub optSuccessive0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive0.CheckedChanged
        If optSuccessive0.Checked Then
            filterSettings(currentFilter).filterSuccessiveValue = "0"
        End If
    End Sub

    Private Sub optSuccessive2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive2.CheckedChanged
        ' Only the button that ends up checked writes, so each change of selection in this group
        ' leaves exactly one value, the one the user sees selected.
        If optSuccessive2.Checked Then
            filterSettings(currentFilter).filterSuccessiveValue = "2"
        End If
    End Sub

    Private Sub optSuccessive3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive3.CheckedChanged
        If optSuccessive3.Checked Then
            filterSettings(currentFilter).filterSuccessiveValue = "3"
        End If
    End Sub

    Private Sub optSuccessive4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive4.CheckedChanged
        If optSuccessive4.Checked Then
            ' CheckedChanged also fires when Checked is set in code, so loading a slot's settings
            ' into these buttons re-runs the handler and writes the same code back into the
            ' current slot.
            filterSettings(currentFilter).filterSuccessiveValue = "4"
        End If
    End Sub

    Private Sub optSuccessive5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive5.CheckedChanged
        If optSuccessive5.Checked Then
            filterSettings(currentFilter).filterSuccessiveValue = "5"
        End If
    End Sub

    Private Sub optSuccessive6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSuccessive6.CheckedChanged
        If optSuccessive6.Checked Then
            filterSettings(currentFilter).filterSuccessiveValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The Multiple group offers the codes "0" and "2" through "6". No button here writes "1" to
    ''' filterMultipleValue.
    ''' </summary>
    Private Sub optMultiple0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple0.CheckedChanged
        If optMultiple0.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "0"
        End If
    End Sub

    Private Sub optMultiple2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple2.CheckedChanged
        If optMultiple2.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "2"
        End If
    End Sub

    Private Sub optMultiple3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple3.CheckedChanged
        If optMultiple3.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "3"
        End If
    End Sub

    Private Sub optMultiple4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple4.CheckedChanged
        If optMultiple4.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "4"
        End If
    End Sub

    Private Sub optMultiple5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple5.CheckedChanged
        If optMultiple5.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "5"
        End If
    End Sub

    Private Sub optMultiple6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optMultiple6.CheckedChanged
        If optMultiple6.Checked Then
            filterSettings(currentFilter).filterMultipleValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The EvenOdd group uses the same code set as Multiple: "0" and "2" through "6".
    ''' </summary>
    Private Sub optEvenOdd0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd0.CheckedChanged
        If optEvenOdd0.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "0"
        End If
    End Sub

    Private Sub optEvenOdd2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd2.CheckedChanged
        If optEvenOdd2.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "2"
        End If
    End Sub

    Private Sub optEvenOdd3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd3.CheckedChanged
        If optEvenOdd3.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "3"
        End If
    End Sub

    Private Sub optEvenOdd4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd4.CheckedChanged
        If optEvenOdd4.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "4"
        End If
    End Sub

    Private Sub optEvenOdd5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd5.CheckedChanged
        If optEvenOdd5.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "5"
        End If
    End Sub

    Private Sub optEvenOdd6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOdd6.CheckedChanged
        If optEvenOdd6.Checked Then
            filterSettings(currentFilter).filterEvenOddValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The LastDigit group stops at "5", so these handlers never write "6" to filterLastDigitValue,
    ''' unlike the neighbouring groups.
    ''' </summary>
    Private Sub optLastDigit0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigit0.CheckedChanged
        If optLastDigit0.Checked Then
            filterSettings(currentFilter).filterLastDigitValue = "0"
        End If
    End Sub

    Private Sub optLastDigit2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigit2.CheckedChanged
        If optLastDigit2.Checked Then
            filterSettings(currentFilter).filterLastDigitValue = "2"
        End If
    End Sub

    Private Sub optLastDigit3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigit3.CheckedChanged
        If optLastDigit3.Checked Then
            filterSettings(currentFilter).filterLastDigitValue = "3"
        End If
    End Sub

    Private Sub optLastDigit4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigit4.CheckedChanged
        If optLastDigit4.Checked Then
            filterSettings(currentFilter).filterLastDigitValue = "4"
        End If
    End Sub

    Private Sub optLastDigit5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigit5.CheckedChanged
        If optLastDigit5.Checked Then
            filterSettings(currentFilter).filterLastDigitValue = "5"
        End If
    End Sub

    ''' <summary>
    ''' The SecondDigit group offers "0" and "2" through "6". Each button writes only
    ''' filterSecondDigitValue, so it is independent of the SecondDigitCount group further down.
    ''' </summary>
    Private Sub optSecondDigit0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit0.CheckedChanged
        If optSecondDigit0.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "0"
        End If
    End Sub

    Private Sub optSecondDigit2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit2.CheckedChanged
        If optSecondDigit2.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "2"
        End If
    End Sub

    Private Sub optSecondDigit3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit3.CheckedChanged
        If optSecondDigit3.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "3"
        End If
    End Sub

    Private Sub optSecondDigit4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit4.CheckedChanged
        If optSecondDigit4.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "4"
        End If
    End Sub

    Private Sub optSecondDigit5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit5.CheckedChanged
        If optSecondDigit5.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "5"
        End If
    End Sub

    Private Sub optSecondDigit6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigit6.CheckedChanged
        If optSecondDigit6.Checked Then
            filterSettings(currentFilter).filterSecondDigitValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The PrimeCount codes are "0" and "2" through "6". As elsewhere, the stored value is the
    ''' button's code string, not a count taken from elsewhere on the form.
    ''' </summary>
    Private Sub optPrimeCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount0.CheckedChanged
        If optPrimeCount0.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "0"
        End If
    End Sub

    Private Sub optPrimeCount2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount2.CheckedChanged
        If optPrimeCount2.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "2"
        End If
    End Sub

    Private Sub optPrimeCount3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount3.CheckedChanged
        If optPrimeCount3.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "3"
        End If
    End Sub

    Private Sub optPrimeCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount4.CheckedChanged
        If optPrimeCount4.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "4"
        End If
    End Sub

    Private Sub optPrimeCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount5.CheckedChanged
        If optPrimeCount5.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "5"
        End If
    End Sub

    Private Sub optPrimeCount6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optPrimeCount6.CheckedChanged
        If optPrimeCount6.Checked Then
            filterSettings(currentFilter).filterPrimeCountValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The EvenOddCount group only has "0", "4", "5" and "6". These handlers never store "1", "2"
    ''' or "3" in filterEvenOddCountValue.
    ''' </summary>
    Private Sub optEvenOddCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOddCount0.CheckedChanged
        If optEvenOddCount0.Checked Then
            filterSettings(currentFilter).filterEvenOddCountValue = "0"
        End If
    End Sub

    Private Sub optEvenOddCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOddCount4.CheckedChanged
        If optEvenOddCount4.Checked Then
            filterSettings(currentFilter).filterEvenOddCountValue = "4"
        End If
    End Sub

    Private Sub optEvenOddCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOddCount5.CheckedChanged
        If optEvenOddCount5.Checked Then
            filterSettings(currentFilter).filterEvenOddCountValue = "5"
        End If
    End Sub

    Private Sub optEvenOddCount6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optEvenOddCount6.CheckedChanged
        If optEvenOddCount6.Checked Then
            filterSettings(currentFilter).filterEvenOddCountValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The LastDigitCount codes are "0" and "2" through "5", the same range as the LastDigit group.
    ''' </summary>
    Private Sub optLastDigitCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigitCount0.CheckedChanged
        If optLastDigitCount0.Checked Then
            filterSettings(currentFilter).filterLastDigitCountValue = "0"
        End If
    End Sub

    Private Sub optLastDigitCount2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigitCount2.CheckedChanged
        If optLastDigitCount2.Checked Then
            filterSettings(currentFilter).filterLastDigitCountValue = "2"
        End If
    End Sub

    Private Sub optLastDigitCount3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigitCount3.CheckedChanged
        If optLastDigitCount3.Checked Then
            filterSettings(currentFilter).filterLastDigitCountValue = "3"
        End If
    End Sub

    Private Sub optLastDigitCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigitCount4.CheckedChanged
        If optLastDigitCount4.Checked Then
            filterSettings(currentFilter).filterLastDigitCountValue = "4"
        End If
    End Sub

    Private Sub optLastDigitCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLastDigitCount5.CheckedChanged
        If optLastDigitCount5.Checked Then
            filterSettings(currentFilter).filterLastDigitCountValue = "5"
        End If
    End Sub

    ''' <summary>
    ''' The SecondDigitCount group has "0" and "3" through "6"; "2" is never written by these
    ''' handlers.
    ''' </summary>
    Private Sub optSecondDigitCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigitCount0.CheckedChanged
        If optSecondDigitCount0.Checked Then
            filterSettings(currentFilter).filterSecondDigitCountValue = "0"
        End If
    End Sub

    Private Sub optSecondDigitCount3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigitCount3.CheckedChanged
        If optSecondDigitCount3.Checked Then
            filterSettings(currentFilter).filterSecondDigitCountValue = "3"
        End If
    End Sub

    Private Sub optSecondDigitCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigitCount4.CheckedChanged
        If optSecondDigitCount4.Checked Then
            filterSettings(currentFilter).filterSecondDigitCountValue = "4"
        End If
    End Sub

    Private Sub optSecondDigitCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigitCount5.CheckedChanged
        If optSecondDigitCount5.Checked Then
            filterSettings(currentFilter).filterSecondDigitCountValue = "5"
        End If
    End Sub

    Private Sub optSecondDigitCount6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSecondDigitCount6.CheckedChanged
        If optSecondDigitCount6.Checked Then
            filterSettings(currentFilter).filterSecondDigitCountValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The DiffLastDigitCount group has "0" and "3" through "6", matching the SecondDigitCount set.
    ''' </summary>
    Private Sub optDiffLastDigitCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffLastDigitCount0.CheckedChanged
        If optDiffLastDigitCount0.Checked Then
            filterSettings(currentFilter).filterDiffLastDigitCountValue = "0"
        End If
    End Sub

    Private Sub optDiffLastDigitCount3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffLastDigitCount3.CheckedChanged
        If optDiffLastDigitCount3.Checked Then
            filterSettings(currentFilter).filterDiffLastDigitCountValue = "3"
        End If
    End Sub

    Private Sub optDiffLastDigitCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffLastDigitCount4.CheckedChanged
        If optDiffLastDigitCount4.Checked Then
            filterSettings(currentFilter).filterDiffLastDigitCountValue = "4"
        End If
    End Sub

    Private Sub optDiffLastDigitCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffLastDigitCount5.CheckedChanged
        If optDiffLastDigitCount5.Checked Then
            filterSettings(currentFilter).filterDiffLastDigitCountValue = "5"
        End If
    End Sub

    Private Sub optDiffLastDigitCount6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffLastDigitCount6.CheckedChanged
        If optDiffLastDigitCount6.Checked Then
            filterSettings(currentFilter).filterDiffLastDigitCountValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The DiffSecondDigitCount group has "0" and "2" through "5", so "6" is never written to this
    ''' field from here.
    ''' </summary>
    Private Sub optDiffSecondDigitCount0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffSecondDigitCount0.CheckedChanged
        If optDiffSecondDigitCount0.Checked Then
            filterSettings(currentFilter).filterDiffSecondDigitCountValue = "0"
        End If
    End Sub

    Private Sub optDiffSecondDigitCount2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffSecondDigitCount2.CheckedChanged
        If optDiffSecondDigitCount2.Checked Then
            filterSettings(currentFilter).filterDiffSecondDigitCountValue = "2"
        End If
    End Sub

    Private Sub optDiffSecondDigitCount3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffSecondDigitCount3.CheckedChanged
        If optDiffSecondDigitCount3.Checked Then
            filterSettings(currentFilter).filterDiffSecondDigitCountValue = "3"
        End If
    End Sub

    Private Sub optDiffSecondDigitCount4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffSecondDigitCount4.CheckedChanged
        If optDiffSecondDigitCount4.Checked Then
            filterSettings(currentFilter).filterDiffSecondDigitCountValue = "4"
        End If
    End Sub

    Private Sub optDiffSecondDigitCount5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optDiffSecondDigitCount5.CheckedChanged
        If optDiffSecondDigitCount5.Checked Then
            filterSettings(currentFilter).filterDiffSecondDigitCountValue = "5"
        End If
    End Sub

    ''' <summary>
    ''' The Color group is the smallest three-way choice, with codes "0", "2" and "3".
    ''' </summary>
    Private Sub optColor0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColor0.CheckedChanged
        If optColor0.Checked Then
            filterSettings(currentFilter).filterColorValue = "0"
        End If
    End Sub

    Private Sub optColor2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColor2.CheckedChanged
        If optColor2.Checked Then
            filterSettings(currentFilter).filterColorValue = "2"
        End If
    End Sub

    Private Sub optColor3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColor3.CheckedChanged
        If optColor3.Checked Then
            filterSettings(currentFilter).filterColorValue = "3"
        End If
    End Sub

    ''' <summary>
    ''' The ColorRed, ColorGreen and ColorBlue groups each cover every code from "0" through "6",
    ''' including "1", and each writes its own field. Any mix of the three can be stored at once.
    ''' </summary>
    Private Sub optColorRed0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed0.CheckedChanged
        If optColorRed0.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "0"
        End If
    End Sub

    Private Sub optColorRed1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed1.CheckedChanged
        If optColorRed1.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "1"
        End If
    End Sub

    Private Sub optColorRed2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed2.CheckedChanged
        If optColorRed2.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "2"
        End If
    End Sub

    Private Sub optColorRed3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed3.CheckedChanged
        If optColorRed3.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "3"
        End If
    End Sub

    Private Sub optColorRed4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed4.CheckedChanged
        If optColorRed4.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "4"
        End If
    End Sub

    Private Sub optColorRed5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed5.CheckedChanged
        If optColorRed5.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "5"
        End If
    End Sub

    Private Sub optColorRed6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorRed6.CheckedChanged
        If optColorRed6.Checked Then
            filterSettings(currentFilter).filterColorRedValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' Green works like Red but writes filterColorGreenValue. A slot can hold, for example, Red
    ''' "2", Green "0" and Blue "4" together.
    ''' </summary>
    Private Sub optColorGreen0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen0.CheckedChanged
        If optColorGreen0.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "0"
        End If
    End Sub

    Private Sub optColorGreen1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen1.CheckedChanged
        If optColorGreen1.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "1"
        End If
    End Sub

    Private Sub optColorGreen2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen2.CheckedChanged
        If optColorGreen2.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "2"
        End If
    End Sub

    Private Sub optColorGreen3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen3.CheckedChanged
        If optColorGreen3.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "3"
        End If
    End Sub

    Private Sub optColorGreen4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen4.CheckedChanged
        If optColorGreen4.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "4"
        End If
    End Sub

    Private Sub optColorGreen5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen5.CheckedChanged
        If optColorGreen5.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "5"
        End If
    End Sub

    Private Sub optColorGreen6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorGreen6.CheckedChanged
        If optColorGreen6.Checked Then
            filterSettings(currentFilter).filterColorGreenValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' Blue completes the three colour fields. Changing one colour never resets the other two.
    ''' </summary>
    Private Sub optColorBlue0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue0.CheckedChanged
        If optColorBlue0.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "0"
        End If
    End Sub

    Private Sub optColorBlue1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue1.CheckedChanged
        If optColorBlue1.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "1"
        End If
    End Sub

    Private Sub optColorBlue2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue2.CheckedChanged
        If optColorBlue2.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "2"
        End If
    End Sub

    Private Sub optColorBlue3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue3.CheckedChanged
        If optColorBlue3.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "3"
        End If
    End Sub

    Private Sub optColorBlue4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue4.CheckedChanged
        If optColorBlue4.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "4"
        End If
    End Sub

    Private Sub optColorBlue5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue5.CheckedChanged
        If optColorBlue5.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "5"
        End If
    End Sub

    Private Sub optColorBlue6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optColorBlue6.CheckedChanged
        If optColorBlue6.Checked Then
            filterSettings(currentFilter).filterColorBlueValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The RepeatLast group also covers "0" through "6" and writes only filterRepeatLastValue.
    ''' </summary>
    Private Sub optRepeatLast0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast0.CheckedChanged
        If optRepeatLast0.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "0"
        End If
    End Sub

    Private Sub optRepeatLast1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast1.CheckedChanged
        If optRepeatLast1.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "1"
        End If
    End Sub

    Private Sub optRepeatLast2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast2.CheckedChanged
        If optRepeatLast2.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "2"
        End If
    End Sub

    Private Sub optRepeatLast3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast3.CheckedChanged
        If optRepeatLast3.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "3"
        End If
    End Sub

    Private Sub optRepeatLast4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast4.CheckedChanged
        If optRepeatLast4.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "4"
        End If
    End Sub

    Private Sub optRepeatLast5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast5.CheckedChanged
        If optRepeatLast5.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "5"
        End If
    End Sub

    Private Sub optRepeatLast6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatLast6.CheckedChanged
        If optRepeatLast6.Checked Then
            filterSettings(currentFilter).filterRepeatLastValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' The RepeatAllRecord group covers "0" through "6". Only codes "1", "2" and "3" also show a
    ''' warning.
    ''' </summary>
    Private Sub optRepeatAllRecord0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord0.CheckedChanged
        If optRepeatAllRecord0.Checked Then
            filterSettings(currentFilter).filterRepeatAllRecordValue = "0"
        End If
    End Sub

    Private Sub optRepeatAllRecord1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord1.CheckedChanged
        If optRepeatAllRecord1.Checked Then
            ' The field is updated before the message box appears, so the choice is kept even
            ' though the warning says it will always give a result of zero entries (0注).
            filterSettings(currentFilter).filterRepeatAllRecordValue = "1"
            ' MsgBox is modal and also appears when this button is checked from code, for example
            ' while a slot's saved settings are being shown. The stored value is the same whether
            ' or not the user reads the warning.
            MsgBox("請注意! 這個過濾器設定的結果一定是0注!", MsgBoxStyle.Exclamation, "提示")
        End If
    End Sub

    Private Sub optRepeatAllRecord2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord2.CheckedChanged
        If optRepeatAllRecord2.Checked Then
            filterSettings(currentFilter).filterRepeatAllRecordValue = "2"
            MsgBox("請注意! 這個過濾器設定的結果一定是0注!", MsgBoxStyle.Exclamation, "提示")
        End If
    End Sub

    Private Sub optRepeatAllRecord3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord3.CheckedChanged
        If optRepeatAllRecord3.Checked Then
            filterSettings(currentFilter).filterRepeatAllRecordValue = "3"
            MsgBox("請注意! 這個過濾器設定的結果一定是0注!", MsgBoxStyle.Exclamation, "提示")
        End If
    End Sub

    Private Sub optRepeatAllRecord4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord4.CheckedChanged
        If optRepeatAllRecord4.Checked Then
            ' Codes "4" through "6" are stored silently, with no warning as for "1" to "3".
            filterSettings(currentFilter).filterRepeatAllRecordValue = "4"
        End If
    End Sub

    Private Sub optRepeatAllRecord5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord5.CheckedChanged
        If optRepeatAllRecord5.Checked Then
            filterSettings(currentFilter).filterRepeatAllRecordValue = "5"
        End If
    End Sub

    Private Sub optRepeatAllRecord6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optRepeatAllRecord6.CheckedChanged
        If optRepeatAllRecord6.Checked Then
            filterSettings(currentFilter).filterRepeatAllRecordValue = "6"
        End If
    End Sub

    ''' <summary>
    ''' optSum0 and optSum1 only set the "0"/"1" switch. The bounds themselves are stored by the
    ''' nudSumMin and nudSumMax handlers below, whichever switch is chosen.
    ''' </summary>
    Private Sub optSum0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSum0.CheckedChanged
        If optSum0.Checked Then
            filterSettings(currentFilter).filterSumValue = "0"
        End If
    End Sub

    Private Sub optSum1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optSum1.CheckedChanged
        If optSum1.Checked Then
            filterSettings(currentFilter).filterSumValue = "1"
        End If
    End Sub

    Private Sub nudSumMin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudSumMin.ValueChanged
        ' Assigning nudSumMin.Value inside its own ValueChanged raises this handler again. On that
        ' nested call the values are equal, so the test fails and the label and field are written,
        ' and then the outer call writes them once more with the same number. For example, with
        ' max 100 the user types 120: min is set to 100, and both runs store 100.
        If nudSumMin.Value > nudSumMax.Value Then
            nudSumMin.Value = nudSumMax.Value '最小值不能大於最大值
        End If
        ' The label is rebuilt from both controls, so changing either bound shows the current
        ' pair, for example "總和限制在 30 至 90 之間".
        optSum1.Text = "總和限制在 " & nudSumMin.Value & " 至 " & nudSumMax.Value & " 之間"
        ' Convert.ToInt16 rounds a fractional Decimal to the nearest whole number (ties to even)
        ' and throws OverflowException outside the Int16 range, so the up-down control's limits
        ' decide which values reach this field. Only the minimum is written here;
        ' filterSumMaxValue keeps whatever its own handler stored last.
        filterSettings(currentFilter).filterSumMinValue = Convert.ToInt16(nudSumMin.Value)
    End Sub

    Private Sub nudSumMax_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudSumMax.ValueChanged
        ' This mirrors the minimum handler. For example, with min 50, lowering max to 40 sets max
        ' back to 50, and after the nested event the label reads 50 to 50 and filterSumMaxValue is
        ' 50.
        If nudSumMax.Value < nudSumMin.Value Then
            nudSumMax.Value = nudSumMin.Value '最大值不能小於最小值
        End If
        optSum1.Text = "總和限制在 " & nudSumMin.Value & " 至 " & nudSumMax.Value & " 之間"
        ' The field is written whether optSum0 or optSum1 is checked, so a range entered while the
        ' limit is off is still saved in the slot.
        filterSettings(currentFilter).filterSumMaxValue = Convert.ToInt16(nudSumMax.Value)
    End Sub

    ''' <summary>
    ''' LargeSmall is a three-way choice with codes "0", "1" and "2" and no range controls attached.
    ''' </summary>
    Private Sub optLargeSmall0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLargeSmall0.CheckedChanged
        If optLargeSmall0.Checked Then
            filterSettings(currentFilter).filterLargeSmallValue = "0"
        End If
    End Sub

    Private Sub optLargeSmall1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLargeSmall1.CheckedChanged
        If optLargeSmall1.Checked Then
            filterSettings(currentFilter).filterLargeSmallValue = "1"
        End If
    End Sub

    Private Sub optLargeSmall2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optLargeSmall2.CheckedChanged
        If optLargeSmall2.Checked Then
            filterSettings(currentFilter).filterLargeSmallValue = "2"
        End If
    End Sub

    ''' <summary>
    ''' HeadTail follows the Sum pattern: a "0"/"1" switch here, plus a min/max pair stored by the
    ''' two handlers below.
    ''' </summary>
    Private Sub optHeadTail0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHeadTail0.CheckedChanged
        If optHeadTail0.Checked Then
            filterSettings(currentFilter).filterHeadTailValue = "0"
        End If
    End Sub

    Private Sub optHeadTail1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHeadTail1.CheckedChanged
        If optHeadTail1.Checked Then
            filterSettings(currentFilter).filterHeadTailValue = "1"
        End If
    End Sub

    Private Sub nudHeadTailMin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudHeadTailMin.ValueChanged
        ' The clamp works as for the Sum range: an out-of-order minimum is pulled down to the
        ' maximum, and the re-raised event writes the equal value.
        If nudHeadTailMin.Value > nudHeadTailMax.Value Then
            nudHeadTailMin.Value = nudHeadTailMax.Value '最小值不能大於最大值
        End If
        optHeadTail1.Text = "相距限制在 " & nudHeadTailMin.Value & " 至 " & nudHeadTailMax.Value & " 之間"
        ' Only the HeadTail minimum is stored here, converted to Int16 in the same way as the Sum
        ' bounds.
        filterSettings(currentFilter).filterHeadTailMinValue = Convert.ToInt16(nudHeadTailMin.Value)
    End Sub

    Private Sub nudHeadTailMax_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudHeadTailMax.ValueChanged
        ' If max drops below min, max is raised to min. For example, min 8 and max typed as 5 ends
        ' with both at 8.
        If nudHeadTailMax.Value < nudHeadTailMin.Value Then
            nudHeadTailMax.Value = nudHeadTailMin.Value '最大值不能小於最小值
        End If
        optHeadTail1.Text = "相距限制在 " & nudHeadTailMin.Value & " 至 " & nudHeadTailMax.Value & " 之間"
        ' The maximum is saved even while optHeadTail0 is selected, so switching to optHeadTail1
        ' later reuses it.
        filterSettings(currentFilter).filterHeadTailMaxValue = Convert.ToInt16(nudHeadTailMax.Value)
    End Sub

    ''' <summary>
    ''' The 2PartSumDiff switch pairs with the nud2PartSumDiff bounds in the same way as HeadTail.
    ''' </summary>
    Private Sub opt2PartSumDiff0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles opt2PartSumDiff0.CheckedChanged
        If opt2PartSumDiff0.Checked Then
            filterSettings(currentFilter).filter2PartSumDiffValue = "0"
        End If
    End Sub

    Private Sub opt2PartSumDiff1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles opt2PartSumDiff1.CheckedChanged
        If opt2PartSumDiff1.Checked Then
            filterSettings(currentFilter).filter2PartSumDiffValue = "1"
        End If
    End Sub

    Private Sub nud2PartSumDiffMin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nud2PartSumDiffMin.ValueChanged
        ' The same clamp as the other ranges keeps filter2PartSumDiffMinValue no greater than
        ' filter2PartSumDiffMaxValue for values set through these controls.
        If nud2PartSumDiffMin.Value > nud2PartSumDiffMax.Value Then
            nud2PartSumDiffMin.Value = nud2PartSumDiffMax.Value '最小值不能大於最大值
        End If
        ' The label uses the same "相距限制在" wording as the HeadTail range. Only the numbers shown
        ' tell the two apart.
        opt2PartSumDiff1.Text = "相距限制在 " & nud2PartSumDiffMin.Value & " 至 " & nud2PartSumDiffMax.Value & " 之間"
        filterSettings(currentFilter).filter2PartSumDiffMinValue = Convert.ToInt16(nud2PartSumDiffMin.Value)
    End Sub

    Private Sub nud2PartSumDiffMax_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nud2PartSumDiffMax.ValueChanged
        If nud2PartSumDiffMax.Value < nud2PartSumDiffMin.Value Then
            nud2PartSumDiffMax.Value = nud2PartSumDiffMin.Value '最大值不能小於最小值
        End If
        opt2PartSumDiff1.Text = "相距限制在 " & nud2PartSumDiffMin.Value & " 至 " & nud2PartSumDiffMax.Value & " 之間"
        ' Only the maximum of the 2PartSumDiff pair is written here; the minimum is unchanged.
        filterSettings(currentFilter).filter2PartSumDiffMaxValue = Convert.ToInt16(nud2PartSumDiffMax.Value)
    End Sub

    Private Sub nudSeparateMin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudSeparateMin.ValueChanged
        ' When min exceeds max, the clamp re-raises this event. On the nested call the values are
        ' equal, so the Else branch runs and the button is enabled there. Tracing min 12 against
        ' max 9: min becomes 9, the nested call enables btnSeparateStatistic, and the outer call
        ' then writes the label and field.
        If nudSeparateMin.Value > nudSeparateMax.Value Then
            nudSeparateMin.Value = nudSeparateMax.Value '最小值不能大於最大值
        Else
            ' Because of the re-raised event, every change to either Separate bound leaves
            ' btnSeparateStatistic enabled. No handler here disables it again.
            btnSeparateStatistic.Enabled = True
        End If

        ' optSeparate1's label is refreshed from both bounds, for example "相隔期數限制在 3 至 10 之間",
        ' whichever control changed.
        optSeparate1.Text = "相隔期數限制在 " & nudSeparateMin.Value & " 至 " & nudSeparateMax.Value & " 之間"
        ' The stored Separate minimum goes through Convert.ToInt16, so the control's range must
        ' stay within Int16 or the conversion throws.
        filterSettings(currentFilter).filterSeparateMinValue = Convert.ToInt16(nudSeparateMin.Value)
    End Sub

    Private Sub nudSeparateMax_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nudSeparateMax.ValueChanged
        ' This mirrors the minimum check. For example, max typed as 2 with min 4 becomes 4, and
        ' the nested call enables the button.
        If nudSeparateMax.Value < nudSeparateMin.Value Then
            nudSeparateMax.Value = nudSeparateMin.Value '最大值不能小於最小值
        Else
            btnSeparateStatistic.Enabled = True
        End If

        optSeparate1.Text = "相隔期數限制在 " & nudSeparateMin.Value & " 至 " & nudSeparateMax.Value & " 之間"
        ' The Separate maximum is written into the current slot only, so each of the ten filter
        ' slots can keep its own Separate range.
        filterSettings(currentFilter).filterSeparateMaxValue = Convert.ToInt16(nudSeparateMax.Value)
    End Sub

#End Region

End Class
