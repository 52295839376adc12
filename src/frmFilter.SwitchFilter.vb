' Loads one saved filter configuration into the filter form's controls, so the form shows the
' options stored at position choice of filterSettings. switchFilter reads each setting of that
' entry, most of them held as short text codes, and checks the matching option control. It also
' writes numeric bounds and draw counts into up-down controls and copies Boolean flags into check
' boxes. The method itself only reads filterSettings and writes to controls. Each range pair
' follows a fixed order: the stored bounds are read into locals, both up-down controls are moved
' to fixed values, and only then do they receive the stored bounds.
Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Maps the entry at index choice onto the controls; choice is a Byte, so any index from 0 to
    ''' 255 can be passed, and one outside filterSettings' bounds throws on the first read, before
    ''' any control changes. Every option group follows one pattern: "None" and "0" both check the
    ''' control ending in 0, and each other listed code checks the control ending in that digit.
    ''' Only Checked = True is ever written to an option, so a code that matches no branch leaves
    ''' the group as it was, for example still showing the entry loaded before.
    ''' </summary>
    Private Sub switchFilter(ByVal choice As Byte)
        ' The successive group lists "None", "0" and "2" to "6"; it has no "1" branch, so a stored
        ' "1", like any unlisted text, leaves the earlier selection in place.
        If filterSettings(choice).filterSuccessiveValue = "None" Or filterSettings(choice).filterSuccessiveValue = "0" Then
            optSuccessive0.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveValue = "2" Then
            optSuccessive2.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveValue = "3" Then
            optSuccessive3.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveValue = "4" Then
            optSuccessive4.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveValue = "5" Then
            optSuccessive5.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveValue = "6" Then
            optSuccessive6.Checked = True
        End If

        'optColor
        If filterSettings(choice).filterColorValue = "None" Or filterSettings(choice).filterColorValue = "0" Then
            ' Only "None"/"0", "2" and "3" have their own controls in the color group.
            optColor0.Checked = True
        ElseIf filterSettings(choice).filterColorValue = "2" Then
            optColor2.Checked = True
        ElseIf filterSettings(choice).filterColorValue = "3" Then
            optColor3.Checked = True
        Else
            ' The color group is the only option group with a fallback, so any unlisted code, such
            ' as "1" or "7", checks optColor0 and this group never keeps a selection from the
            ' previously loaded entry.
            optColor0.Checked = True
        End If

        'optColorRed
        If filterSettings(choice).filterColorRedValue = "None" Or filterSettings(choice).filterColorRedValue = "0" Then
            ' The red, green and blue groups each list every code from "0" to "6", including "1";
            ' anything else leaves the group unchanged.
            optColorRed0.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "1" Then
            optColorRed1.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "2" Then
            optColorRed2.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "3" Then
            optColorRed3.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "4" Then
            optColorRed4.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "5" Then
            optColorRed5.Checked = True
        ElseIf filterSettings(choice).filterColorRedValue = "6" Then
            optColorRed6.Checked = True
        End If
        'optColorGreen
        If filterSettings(choice).filterColorGreenValue = "None" Or filterSettings(choice).filterColorGreenValue = "0" Then
            ' Green uses the same seven codes as red, so an entry can hold different counts for
            ' the two colors and each is shown independently.
            optColorGreen0.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "1" Then
            optColorGreen1.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "2" Then
            optColorGreen2.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "3" Then
            optColorGreen3.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "4" Then
            optColorGreen4.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "5" Then
            optColorGreen5.Checked = True
        ElseIf filterSettings(choice).filterColorGreenValue = "6" Then
            optColorGreen6.Checked = True
        End If
        'optColorBlue
        If filterSettings(choice).filterColorBlueValue = "None" Or filterSettings(choice).filterColorBlueValue = "0" Then
            optColorBlue0.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "1" Then
            optColorBlue1.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "2" Then
            optColorBlue2.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "3" Then
            optColorBlue3.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "4" Then
            optColorBlue4.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "5" Then
            optColorBlue5.Checked = True
        ElseIf filterSettings(choice).filterColorBlueValue = "6" Then
            optColorBlue6.Checked = True
        End If

        'filterEvenOdd
        If filterSettings(choice).filterEvenOddValue = "None" Or filterSettings(choice).filterEvenOddValue = "0" Then
            ' Even/odd lists "0" and "2" to "6"; a stored "1" matches no branch here.
            optEvenOdd0.Checked = True
        ElseIf filterSettings(choice).filterEvenOddValue = "2" Then
            optEvenOdd2.Checked = True
        ElseIf filterSettings(choice).filterEvenOddValue = "3" Then
            optEvenOdd3.Checked = True
        ElseIf filterSettings(choice).filterEvenOddValue = "4" Then
            optEvenOdd4.Checked = True
        ElseIf filterSettings(choice).filterEvenOddValue = "5" Then
            optEvenOdd5.Checked = True
        ElseIf filterSettings(choice).filterEvenOddValue = "6" Then
            optEvenOdd6.Checked = True
        End If

        'filterMultiple
        If filterSettings(choice).filterMultipleValue = "None" Or filterSettings(choice).filterMultipleValue = "0" Then
            ' Multiple uses the same set as even/odd, "0" and "2" to "6".
            optMultiple0.Checked = True
        ElseIf filterSettings(choice).filterMultipleValue = "2" Then
            optMultiple2.Checked = True
        ElseIf filterSettings(choice).filterMultipleValue = "3" Then
            optMultiple3.Checked = True
        ElseIf filterSettings(choice).filterMultipleValue = "4" Then
            optMultiple4.Checked = True
        ElseIf filterSettings(choice).filterMultipleValue = "5" Then
            optMultiple5.Checked = True
        ElseIf filterSettings(choice).filterMultipleValue = "6" Then
            optMultiple6.Checked = True
        End If
        'filterEvenOddCount
        If filterSettings(choice).filterEvenOddCountValue = "None" Or filterSettings(choice).filterEvenOddCountValue = "0" Then
            ' The even/odd count group jumps from "0" straight to "4", so a stored "2" or "3"
            ' matches nothing and the previous selection stays.
            optEvenOddCount0.Checked = True
        ElseIf filterSettings(choice).filterEvenOddCountValue = "4" Then
            optEvenOddCount4.Checked = True
        ElseIf filterSettings(choice).filterEvenOddCountValue = "5" Then
            optEvenOddCount5.Checked = True
        ElseIf filterSettings(choice).filterEvenOddCountValue = "6" Then
            optEvenOddCount6.Checked = True
        End If
        'filterPrimeCount
        If filterSettings(choice).filterPrimeCountValue = "None" Or filterSettings(choice).filterPrimeCountValue = "0" Then
            ' Prime count lists "0" and "2" to "6".
            optPrimeCount0.Checked = True
        ElseIf filterSettings(choice).filterPrimeCountValue = "2" Then
            optPrimeCount2.Checked = True
        ElseIf filterSettings(choice).filterPrimeCountValue = "3" Then
            optPrimeCount3.Checked = True
        ElseIf filterSettings(choice).filterPrimeCountValue = "4" Then
            optPrimeCount4.Checked = True
        ElseIf filterSettings(choice).filterPrimeCountValue = "5" Then
            optPrimeCount5.Checked = True
        ElseIf filterSettings(choice).filterPrimeCountValue = "6" Then
            optPrimeCount6.Checked = True
        End If

        'filterLastDigit
        If filterSettings(choice).filterLastDigitValue = "None" Or filterSettings(choice).filterLastDigitValue = "0" Then
            ' Last digit stops at "5", so a stored "6" matches no branch, although neighbouring
            ' groups list it.
            optLastDigit0.Checked = True
        ElseIf filterSettings(choice).filterLastDigitValue = "2" Then
            optLastDigit2.Checked = True
        ElseIf filterSettings(choice).filterLastDigitValue = "3" Then
            optLastDigit3.Checked = True
        ElseIf filterSettings(choice).filterLastDigitValue = "4" Then
            optLastDigit4.Checked = True
        ElseIf filterSettings(choice).filterLastDigitValue = "5" Then
            optLastDigit5.Checked = True
        End If
        'filterLastDigitCount
        If filterSettings(choice).filterLastDigitCountValue = "None" Or filterSettings(choice).filterLastDigitCountValue = "0" Then
            ' Last digit count uses the same range as last digit, "0" and "2" to "5".
            optLastDigitCount0.Checked = True
        ElseIf filterSettings(choice).filterLastDigitCountValue = "2" Then
            optLastDigitCount2.Checked = True
        ElseIf filterSettings(choice).filterLastDigitCountValue = "3" Then
            optLastDigitCount3.Checked = True
        ElseIf filterSettings(choice).filterLastDigitCountValue = "4" Then
            optLastDigitCount4.Checked = True
        ElseIf filterSettings(choice).filterLastDigitCountValue = "5" Then
            optLastDigitCount5.Checked = True
        End If
        'filterSecondDigitCount
        If filterSettings(choice).filterSecondDigitCountValue = "None" Or filterSettings(choice).filterSecondDigitCountValue = "0" Then
            ' Second digit count skips both "1" and "2" and lists "0" and "3" to "6".
            optSecondDigitCount0.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitCountValue = "3" Then
            optSecondDigitCount3.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitCountValue = "4" Then
            optSecondDigitCount4.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitCountValue = "5" Then
            optSecondDigitCount5.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitCountValue = "6" Then
            optSecondDigitCount6.Checked = True
        End If
        'filterSecondDigit
        If filterSettings(choice).filterSecondDigitValue = "None" Or filterSettings(choice).filterSecondDigitValue = "0" Then
            ' Second digit lists "0" and "2" to "6", a wider set than its count group above.
            optSecondDigit0.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitValue = "2" Then
            optSecondDigit2.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitValue = "3" Then
            optSecondDigit3.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitValue = "4" Then
            optSecondDigit4.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitValue = "5" Then
            optSecondDigit5.Checked = True
        ElseIf filterSettings(choice).filterSecondDigitValue = "6" Then
            optSecondDigit6.Checked = True
        End If
        'filterRepeatLast
        If filterSettings(choice).filterRepeatLastValue = "None" Or filterSettings(choice).filterRepeatLastValue = "0" Then
            ' Repeat last lists the full set "0" to "6", including "1".
            optRepeatLast0.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "1" Then
            optRepeatLast1.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "2" Then
            optRepeatLast2.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "3" Then
            optRepeatLast3.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "4" Then
            optRepeatLast4.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "5" Then
            optRepeatLast5.Checked = True
        ElseIf filterSettings(choice).filterRepeatLastValue = "6" Then
            optRepeatLast6.Checked = True
        End If
        'filterRepeatAllRecord
        If filterSettings(choice).filterRepeatAllRecordValue = "None" Or filterSettings(choice).filterRepeatAllRecordValue = "0" Then
            ' Repeat all record also lists the full set "0" to "6".
            optRepeatAllRecord0.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "1" Then
            optRepeatAllRecord1.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "2" Then
            optRepeatAllRecord2.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "3" Then
            optRepeatAllRecord3.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "4" Then
            optRepeatAllRecord4.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "5" Then
            optRepeatAllRecord5.Checked = True
        ElseIf filterSettings(choice).filterRepeatAllRecordValue = "6" Then
            optRepeatAllRecord6.Checked = True
        End If
        'filterSum
        If filterSettings(choice).filterSumValue = "None" Or filterSettings(choice).filterSumValue = "0" Then
            ' The sum switch has two states, "None"/"0" and "1"; the range after it is applied
            ' whichever state is checked.
            optSum0.Checked = True
        ElseIf filterSettings(choice).filterSumValue = "1" Then
            optSum1.Checked = True
        End If
        ' vMin and vMax are Int16 and are reused for every range pair in this method; each stored
        ' bound must fit in Int16 when assigned here, or the method stops before the pair's
        ' controls are touched.
        Dim vMin, vMax As Int16
        ' The stored bounds are captured before the controls are written, so the values applied
        ' afterwards are the ones read from the entry at this point, whatever the reset
        ' assignments below set off.
        vMin = filterSettings(choice).filterSumMinValue
        vMax = filterSettings(choice).filterSumMaxValue
        ' Both controls are moved to fixed values, 21 and 279, before the stored bounds go in. A
        ' NumericUpDown raises ValueChanged only when its value actually changes, so this step
        ' makes the final assignment raise it whenever the stored bound differs from the fixed
        ' value, even when it equals what the control showed before the call. For example,
        ' switching from an entry with minimum 50 to another with minimum 50 still produces a
        ' change from 50 to 21 and one from 21 to 50.
        nudSumMin.Value = 21
        nudSumMax.Value = 279

        ' Each stored bound must lie within the control's Minimum and Maximum, or setting Value
        ' throws ArgumentOutOfRangeException; in every pair the min control is written before the
        ' max control, in both the reset and the apply step.
        nudSumMin.Value = vMin
        nudSumMax.Value = vMax
        'filterHeadTail
        If filterSettings(choice).filterHeadTailValue = "None" Or filterSettings(choice).filterHeadTailValue = "0" Then
            ' Head/tail is a two-state switch, "None"/"0" or "1", with its own range below.
            optHeadTail0.Checked = True
        ElseIf filterSettings(choice).filterHeadTailValue = "1" Then
            optHeadTail1.Checked = True
        End If
        vMin = filterSettings(choice).filterHeadTailMinValue
        vMax = filterSettings(choice).filterHeadTailMaxValue

        ' Same reset-then-apply order as the sum range, using fixed values 5 and 48; if the stored
        ' minimum is 5, the next assignment changes nothing and the only ValueChanged for that
        ' control comes from the reset.
        nudHeadTailMin.Value = 5
        nudHeadTailMax.Value = 48
        nudHeadTailMin.Value = vMin
        nudHeadTailMax.Value = vMax

        'filter2PartSumDiff
        If filterSettings(choice).filter2PartSumDiffValue = "None" Or filterSettings(choice).filter2PartSumDiffValue = "0" Then
            ' Two-state switch for the 2-part sum difference, followed by its range.
            opt2PartSumDiff0.Checked = True
        ElseIf filterSettings(choice).filter2PartSumDiffValue = "1" Then
            opt2PartSumDiff1.Checked = True
        End If
        vMin = filterSettings(choice).filter2PartSumDiffMinValue
        vMax = filterSettings(choice).filter2PartSumDiffMaxValue

        ' Fixed values 9 and 138 for this pair; vMin and vMax now hold this pair's bounds,
        ' overwriting the head/tail values read before.
        nud2PartSumDiffMin.Value = 9
        nud2PartSumDiffMax.Value = 138

        nud2PartSumDiffMin.Value = vMin
        nud2PartSumDiffMax.Value = vMax

        'filterLargeSmall
        If filterSettings(choice).filterLargeSmallValue = "None" Or filterSettings(choice).filterLargeSmallValue = "0" Then
            ' Large/small has three states, "0", "1" and "2"; other codes leave it unchanged.
            optLargeSmall0.Checked = True
        ElseIf filterSettings(choice).filterLargeSmallValue = "1" Then
            optLargeSmall1.Checked = True
        ElseIf filterSettings(choice).filterLargeSmallValue = "2" Then
            optLargeSmall2.Checked = True
        End If
        'filterDiffLastDigitCount
        If filterSettings(choice).filterDiffLastDigitCountValue = "None" Or filterSettings(choice).filterDiffLastDigitCountValue = "0" Then
            ' Different last digit count lists "0" and "3" to "6", with no "1" or "2".
            optDiffLastDigitCount0.Checked = True
        ElseIf filterSettings(choice).filterDiffLastDigitCountValue = "3" Then
            optDiffLastDigitCount3.Checked = True
        ElseIf filterSettings(choice).filterDiffLastDigitCountValue = "4" Then
            optDiffLastDigitCount4.Checked = True
        ElseIf filterSettings(choice).filterDiffLastDigitCountValue = "5" Then
            optDiffLastDigitCount5.Checked = True
        ElseIf filterSettings(choice).filterDiffLastDigitCountValue = "6" Then
            optDiffLastDigitCount6.Checked = True
        End If
        'filterDiffSecondDigitCount
        If filterSettings(choice).filterDiffSecondDigitCountValue = "None" Or filterSettings(choice).filterDiffSecondDigitCountValue = "0" Then
            ' Different second digit count lists "0" and "2" to "5".
            optDiffSecondDigitCount0.Checked = True
        ElseIf filterSettings(choice).filterDiffSecondDigitCountValue = "2" Then
            optDiffSecondDigitCount2.Checked = True
        ElseIf filterSettings(choice).filterDiffSecondDigitCountValue = "3" Then
            optDiffSecondDigitCount3.Checked = True
        ElseIf filterSettings(choice).filterDiffSecondDigitCountValue = "4" Then
            optDiffSecondDigitCount4.Checked = True
        ElseIf filterSettings(choice).filterDiffSecondDigitCountValue = "5" Then
            optDiffSecondDigitCount5.Checked = True
        End If
        'filterSuccessiveColor
        If filterSettings(choice).filterSuccessiveColorValue = "None" Or filterSettings(choice).filterSuccessiveColorValue = "0" Then
            ' Successive color lists "0" and "2" to "6", the same set as the plain successive
            ' group.
            optSuccessiveColor0.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveColorValue = "2" Then
            optSuccessiveColor2.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveColorValue = "3" Then
            optSuccessiveColor3.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveColorValue = "4" Then
            optSuccessiveColor4.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveColorValue = "5" Then
            optSuccessiveColor5.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveColorValue = "6" Then
            optSuccessiveColor6.Checked = True
        End If
        'filterSuccessiveTwo
        If filterSettings(choice).filterSuccessiveTwoValue = "None" Or filterSettings(choice).filterSuccessiveTwoValue = "0" Then
            ' Successive two lists "0" to "3".
            optSuccessiveTwo0.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveTwoValue = "1" Then
            optSuccessiveTwo1.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveTwoValue = "2" Then
            optSuccessiveTwo2.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveTwoValue = "3" Then
            optSuccessiveTwo3.Checked = True
        End If
        'filterSuccessiveThree
        If filterSettings(choice).filterSuccessiveThreeValue = "None" Or filterSettings(choice).filterSuccessiveThreeValue = "0" Then
            ' Successive three lists only "0" to "2".
            optSuccessiveThree0.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveThreeValue = "1" Then
            optSuccessiveThree1.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveThreeValue = "2" Then
            optSuccessiveThree2.Checked = True
        End If

        'filterSuccessiveTwoThree
        If filterSettings(choice).filterSuccessiveTwoThreeValue = "None" Or filterSettings(choice).filterSuccessiveTwoThreeValue = "0" Then
            ' Successive two-three is a plain two-state switch.
            optSuccessiveTwoThree0.Checked = True
        ElseIf filterSettings(choice).filterSuccessiveTwoThreeValue = "1" Then
            optSuccessiveTwoThree1.Checked = True
        End If

        'filterSeparate
        If filterSettings(choice).filterSeparateValue = "None" Or filterSettings(choice).filterSeparateValue = "0" Then
            ' Separate is a two-state switch whose range follows.
            optSeparate0.Checked = True
        ElseIf filterSettings(choice).filterSeparateValue = "1" Then
            optSeparate1.Checked = True
        End If
        vMin = filterSettings(choice).filterSeparateMinValue
        vMax = filterSettings(choice).filterSeparateMaxValue

        ' Fixed values for this pair are 0 and 156, so a stored minimum other than 0 or a stored
        ' maximum other than 156 always changes the control on the next assignments.
        nudSeparateMin.Value = 0
        nudSeparateMax.Value = 156

        nudSeparateMin.Value = vMin
        nudSeparateMax.Value = vMax

        'filterDistribution
        If filterSettings(choice).filterDistributionValue = "None" Or filterSettings(choice).filterDistributionValue = "0" Then
            ' Distribution lists "0", "4", "5" and "6" only.
            optDistribution0.Checked = True
        ElseIf filterSettings(choice).filterDistributionValue = "4" Then
            optDistribution4.Checked = True
        ElseIf filterSettings(choice).filterDistributionValue = "5" Then
            optDistribution5.Checked = True
        ElseIf filterSettings(choice).filterDistributionValue = "6" Then
            optDistribution6.Checked = True
        End If
        ' The mean is written directly with no reset step, so ValueChanged fires only if the
        ' stored mean differs from the value already shown; it must still fit the control's range.
        nudDistributionMean.Value = filterSettings(choice).filterDistributionMeanValue

        'filterSumEvenOdd
        If filterSettings(choice).filterSumEvenOddValue = "None" Or filterSettings(choice).filterSumEvenOddValue = "0" Then
            ' Sum even/odd has three states, "0", "1" and "2".
            optSumEvenOdd0.Checked = True
        ElseIf filterSettings(choice).filterSumEvenOddValue = "1" Then
            optSumEvenOdd1.Checked = True
        ElseIf filterSettings(choice).filterSumEvenOddValue = "2" Then
            optSumEvenOdd2.Checked = True
        End If

        '      filterSeparateMost
        If filterSettings(choice).filterSeparateMostValue = "None" Or filterSettings(choice).filterSeparateMostValue = "0" Then
            ' Separate-most is a two-state switch with no numeric setting.
            optSeparateMost0.Checked = True
        ElseIf filterSettings(choice).filterSeparateMostValue = "1" Then
            optSeparateMost1.Checked = True
        End If

        'filterRepeatHeadTail
        If filterSettings(choice).filterRepeatHeadTailValue = "None" Or filterSettings(choice).filterRepeatHeadTailValue = "0" Then
            optRepeatHeadTail0.Checked = True
        ElseIf filterSettings(choice).filterRepeatHeadTailValue = "1" Then
            optRepeatHeadTail1.Checked = True
        End If
        ' The draw count is written directly, with no reset, and regardless of which state of the
        ' switch above is checked.
        nudRepeatHeadTailDraw.Value = filterSettings(choice).filterRepeatHeadTailDrawValue
        'filterRepeat2PartSumDiff
        If filterSettings(choice).filterRepeat2PartSumDiffValue = "None" Or filterSettings(choice).filterRepeat2PartSumDiffValue = "0" Then
            optRepeat2PartSumDiff0.Checked = True
        ElseIf filterSettings(choice).filterRepeat2PartSumDiffValue = "1" Then
            optRepeat2PartSumDiff1.Checked = True
        End If
        ' Same direct write as the head/tail draw count, applied whether the switch is on or off.
        nudRepeat2PartSumDiffDraw.Value = filterSettings(choice).filterRepeat2PartSumDiffDrawValue
        'filterRepeatSum
        If filterSettings(choice).filterRepeatSumValue = "None" Or filterSettings(choice).filterRepeatSumValue = "0" Then
            optRepeatSum0.Checked = True
        ElseIf filterSettings(choice).filterRepeatSumValue = "1" Then
            optRepeatSum1.Checked = True
        End If
        ' Same direct pattern for the sum draw count.
        nudRepeatSumDraw.Value = filterSettings(choice).filterRepeatSumDrawValue
        'filterThreePartDiffSum
        If filterSettings(choice).filterThreePartDiffSumValue = "None" Or filterSettings(choice).filterThreePartDiffSumValue = "0" Then
            ' Three-part difference sum is a two-state switch whose range follows.
            optThreePartDiffSum0.Checked = True
        ElseIf filterSettings(choice).filterThreePartDiffSumValue = "1" Then
            optThreePartDiffSum1.Checked = True
        End If

        vMin = filterSettings(choice).filterThreePartDiffSumMinValue
        vMax = filterSettings(choice).filterThreePartDiffSumMaxValue

        ' Fixed values 3 and 46 for this pair, using the same reset-then-apply order as the other
        ' ranges.
        nudThreePartDiffSumMin.Value = 3
        nudThreePartDiffSumMax.Value = 46

        ' The stored bounds go in only after the reset, min before max.
        nudThreePartDiffSumMin.Value = vMin
        nudThreePartDiffSumMax.Value = vMax

        'filterRepeatThreePartDiffSum
        If filterSettings(choice).filterRepeatThreePartDiffSumValue = "None" Or filterSettings(choice).filterRepeatThreePartDiffSumValue = "0" Then
            optRepeatThreePartDiffSum0.Checked = True
        ElseIf filterSettings(choice).filterRepeatThreePartDiffSumValue = "1" Then
            optRepeatThreePartDiffSum1.Checked = True
        End If
        ' Direct write, no reset, applied whichever switch state is checked.
        nudRepeatThreePartDiffSumDraw.Value = filterSettings(choice).filterRepeatThreePartDiffSumDrawValue

        'filterTeam12Count
        If filterSettings(choice).filterTeam12CountValue = "None" Or filterSettings(choice).filterTeam12CountValue = "0" Then
            ' Team 1-2 count lists "0" and "2" to "5".
            optTeam12Count0.Checked = True
        ElseIf filterSettings(choice).filterTeam12CountValue = "2" Then
            optTeam12Count2.Checked = True
        ElseIf filterSettings(choice).filterTeam12CountValue = "3" Then
            optTeam12Count3.Checked = True
        ElseIf filterSettings(choice).filterTeam12CountValue = "4" Then
            optTeam12Count4.Checked = True
        ElseIf filterSettings(choice).filterTeam12CountValue = "5" Then
            optTeam12Count5.Checked = True
        End If

        'filterRepeatSumLastDigit
        If filterSettings(choice).filterRepeatSumLastDigitValue = "None" Or filterSettings(choice).filterRepeatSumLastDigitValue = "0" Then
            ' Two-state switch for the repeat of the sum's last digit, with a draw count after it.
            optRepeatSumLastDigit0.Checked = True
        ElseIf filterSettings(choice).filterRepeatSumLastDigitValue = "1" Then
            optRepeatSumLastDigit1.Checked = True
        End If
        ' Direct write of the draw count, no reset.
        nudRepeatSumLastDigitDraw.Value = filterSettings(choice).filterRepeatSumLastDigitDrawValue

        'filterNextDrawMonth
        If filterSettings(choice).filterNextDrawMonthValue = "None" Or filterSettings(choice).filterNextDrawMonthValue = "0" Then
            ' Next-draw month, day and date are three independent two-state switches.
            optNextDrawMonth0.Checked = True
        ElseIf filterSettings(choice).filterNextDrawMonthValue = "1" Then
            optNextDrawMonth1.Checked = True
        End If

        'filterNextDrawDay
        If filterSettings(choice).filterNextDrawDayValue = "None" Or filterSettings(choice).filterNextDrawDayValue = "0" Then
            optNextDrawDay0.Checked = True
        ElseIf filterSettings(choice).filterNextDrawDayValue = "1" Then
            optNextDrawDay1.Checked = True
        End If
        'filterNextDrawDate
        If filterSettings(choice).filterNextDrawDateValue = "None" Or filterSettings(choice).filterNextDrawDateValue = "0" Then
            optNextDrawDate0.Checked = True
        ElseIf filterSettings(choice).filterNextDrawDateValue = "1" Then
            optNextDrawDate1.Checked = True
        End If
        'filterSideNumberCount0
        If filterSettings(choice).filterSideNumberCount0 = True Then
            ' Each If/Else pair leaves its check box checked exactly when its flag equals True.
            ' Unlike the option groups, both branches write Checked, so every check box is set
            ' from the chosen entry and nothing carries over from the entry shown before.
            chkSideNumberCount0.Checked = True
        Else
            chkSideNumberCount0.Checked = False
        End If
        If filterSettings(choice).filterSideNumberCount1 = True Then
            chkSideNumberCount1.Checked = True
        Else
            chkSideNumberCount1.Checked = False
        End If
        If filterSettings(choice).filterSideNumberCount2 = True Then
            chkSideNumberCount2.Checked = True
        Else
            chkSideNumberCount2.Checked = False
        End If
        If filterSettings(choice).filterSideNumberCount3 = True Then
            chkSideNumberCount3.Checked = True
        Else
            chkSideNumberCount3.Checked = False
        End If
        If filterSettings(choice).filterSideNumberCount4 = True Then
            chkSideNumberCount4.Checked = True
        Else
            chkSideNumberCount4.Checked = False
        End If
        If filterSettings(choice).filterSideNumberCount5 = True Then
            chkSideNumberCount5.Checked = True
        Else
            chkSideNumberCount5.Checked = False
        End If
        ' The seven side-number flags, 0 to 6, are independent, so any combination, including none
        ' or all seven, is shown as stored.
        If filterSettings(choice).filterSideNumberCount6 = True Then
            chkSideNumberCount6.Checked = True
        Else
            chkSideNumberCount6.Checked = False
        End If

        'filterRepeatSpecial
        If filterSettings(choice).filterRepeatSpecialValue = "None" Or filterSettings(choice).filterRepeatSpecialValue = "0" Then
            ' Repeat special is a two-state switch with a draw count.
            optRepeatSpecial0.Checked = True
        ElseIf filterSettings(choice).filterRepeatSpecialValue = "1" Then
            optRepeatSpecial1.Checked = True
        End If
        ' The last setting is written directly, like the other draw counts, even when the switch
        ' above is off.
        nudRepeatSpecialDraw.Value = filterSettings(choice).filterRepeatSpecialDrawValue

    End Sub

End Class
