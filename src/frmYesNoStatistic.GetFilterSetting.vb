' Copies the filter choices made on the Frm2 form into the filterCurrent record and provides two
' tests that decide whether a six-number combination passes, using results of earlier draws.
' getFilterSetting turns each radio-button group into a one-character code and each numeric box
' into a Short. The check functions take such a code, the six numbers, a year y and a draw index
' d, fetch earlier draws through Frm1.loadpass, and return False to reject and True to keep. Both
' tests share the form-level ResultPassArray: checkfilterSeparate fills it, and
' checkfilterRepeatLast reads it when d > 1, so it relies on that array already holding year y's
' draws.
Option Strict Off
Option Explicit On

Partial Public Class frmYesNoStatistic
	Inherits System.Windows.Forms.Form
    '=== because some thing wrong with common module, so i must reload function ===

#Region "Get Filter Setting"
    ''' <summary>
    ''' Builds filterCurrent only from Frm2's controls and does not validate the result, so Frm2
    ''' must be loaded before this runs. Each If/ElseIf chain stores the code of the first checked
    ''' button in the order written. If no button in a group is checked, that field keeps whatever
    ''' value it had before the call, so a stale setting can survive.
    ''' </summary>
    Private Sub getFilterSetting()

        '===check successive Value===
        If Frm2.optSuccessive0.Checked Then
            ' Code "0" comes first, so it wins if several buttons in the group are somehow checked
            ' at once. This group has no "1" button, so "1" is never written here.
            filterCurrent.filterSuccessiveValue = "0"
        ElseIf Frm2.optSuccessive2.Checked Then
            filterCurrent.filterSuccessiveValue = "2"
        ElseIf Frm2.optSuccessive3.Checked Then
            filterCurrent.filterSuccessiveValue = "3"
        ElseIf Frm2.optSuccessive4.Checked Then
            filterCurrent.filterSuccessiveValue = "4"
        ElseIf Frm2.optSuccessive5.Checked Then
            filterCurrent.filterSuccessiveValue = "5"
        ElseIf Frm2.optSuccessive6.Checked Then
            filterCurrent.filterSuccessiveValue = "6"
        End If

        '===check color Value===
        If Frm2.optColor0.Checked Then
            ' The colour group can only produce "0", "2" or "3". Any code a consumer checks for
            ' beyond these never comes from this method.
            filterCurrent.filterColorValue = "0"
        ElseIf Frm2.optColor2.Checked Then
            filterCurrent.filterColorValue = "2"
        ElseIf Frm2.optColor3.Checked Then
            filterCurrent.filterColorValue = "3"
        End If

        '===check Color Red
        If Frm2.optColorRed0.Checked Then
            ' Unlike the plain colour group, each of the red, green and blue groups also has a "1"
            ' option, which gives seven possible codes from "0" to "6".
            filterCurrent.filterColorRedValue = "0"
        ElseIf Frm2.optColorRed1.Checked Then
            filterCurrent.filterColorRedValue = "1"
        ElseIf Frm2.optColorRed2.Checked Then
            filterCurrent.filterColorRedValue = "2"
        ElseIf Frm2.optColorRed3.Checked Then
            filterCurrent.filterColorRedValue = "3"
        ElseIf Frm2.optColorRed4.Checked Then
            filterCurrent.filterColorRedValue = "4"
        ElseIf Frm2.optColorRed5.Checked Then
            filterCurrent.filterColorRedValue = "5"
        ElseIf Frm2.optColorRed6.Checked Then
            filterCurrent.filterColorRedValue = "6"
        End If

        '===check Color Green
        If Frm2.optColorGreen0.Checked Then
            filterCurrent.filterColorGreenValue = "0"
        ElseIf Frm2.optColorGreen1.Checked Then
            filterCurrent.filterColorGreenValue = "1"
        ElseIf Frm2.optColorGreen2.Checked Then
            filterCurrent.filterColorGreenValue = "2"
        ElseIf Frm2.optColorGreen3.Checked Then
            filterCurrent.filterColorGreenValue = "3"
        ElseIf Frm2.optColorGreen4.Checked Then
            filterCurrent.filterColorGreenValue = "4"
        ElseIf Frm2.optColorGreen5.Checked Then
            filterCurrent.filterColorGreenValue = "5"
        ElseIf Frm2.optColorGreen6.Checked Then
            filterCurrent.filterColorGreenValue = "6"
        End If

        '===check color Blue ===
        If Frm2.optColorBlue0.Checked Then
            filterCurrent.filterColorBlueValue = "0"
        ElseIf Frm2.optColorBlue1.Checked Then
            filterCurrent.filterColorBlueValue = "1"
        ElseIf Frm2.optColorBlue2.Checked Then
            filterCurrent.filterColorBlueValue = "2"
        ElseIf Frm2.optColorBlue3.Checked Then
            filterCurrent.filterColorBlueValue = "3"
        ElseIf Frm2.optColorBlue4.Checked Then
            filterCurrent.filterColorBlueValue = "4"
        ElseIf Frm2.optColorBlue5.Checked Then
            filterCurrent.filterColorBlueValue = "5"
        ElseIf Frm2.optColorBlue6.Checked Then
            filterCurrent.filterColorBlueValue = "6"
        End If

        '===check even odd Value===
        If Frm2.optEvenOdd0.Checked Then
            ' The even/odd group uses the same code set as the successive group: "0" and "2" to
            ' "6", with no "1".
            filterCurrent.filterEvenOddValue = "0"
        ElseIf Frm2.optEvenOdd2.Checked Then
            filterCurrent.filterEvenOddValue = "2"
        ElseIf Frm2.optEvenOdd3.Checked Then
            filterCurrent.filterEvenOddValue = "3"
        ElseIf Frm2.optEvenOdd4.Checked Then
            filterCurrent.filterEvenOddValue = "4"
        ElseIf Frm2.optEvenOdd5.Checked Then
            filterCurrent.filterEvenOddValue = "5"
        ElseIf Frm2.optEvenOdd6.Checked Then
            filterCurrent.filterEvenOddValue = "6"
        End If

        '===check multiple Value===
        If Frm2.optMultiple0.Checked Then
            filterCurrent.filterMultipleValue = "0"
        ElseIf Frm2.optMultiple2.Checked Then
            filterCurrent.filterMultipleValue = "2"
        ElseIf Frm2.optMultiple3.Checked Then
            filterCurrent.filterMultipleValue = "3"
        ElseIf Frm2.optMultiple4.Checked Then
            filterCurrent.filterMultipleValue = "4"
        ElseIf Frm2.optMultiple5.Checked Then
            filterCurrent.filterMultipleValue = "5"
        ElseIf Frm2.optMultiple6.Checked Then
            filterCurrent.filterMultipleValue = "6"
        End If

        '===check even odd count Value===
        If Frm2.optEvenOddCount0.Checked Then
            ' This count group skips "1" to "3", so only "0", "4", "5" or "6" can be stored.
            filterCurrent.filterEvenOddCountValue = "0"
        ElseIf Frm2.optEvenOddCount4.Checked Then
            filterCurrent.filterEvenOddCountValue = "4"
        ElseIf Frm2.optEvenOddCount5.Checked Then
            filterCurrent.filterEvenOddCountValue = "5"
        ElseIf Frm2.optEvenOddCount6.Checked Then
            filterCurrent.filterEvenOddCountValue = "6"
        End If

        '===check prime count Value===
        If Frm2.optPrimeCount0.Checked Then
            filterCurrent.filterPrimeCountValue = "0"
        ElseIf Frm2.optPrimeCount2.Checked Then
            filterCurrent.filterPrimeCountValue = "2"
        ElseIf Frm2.optPrimeCount3.Checked Then
            filterCurrent.filterPrimeCountValue = "3"
        ElseIf Frm2.optPrimeCount4.Checked Then
            filterCurrent.filterPrimeCountValue = "4"
        ElseIf Frm2.optPrimeCount5.Checked Then
            filterCurrent.filterPrimeCountValue = "5"
        ElseIf Frm2.optPrimeCount6.Checked Then
            filterCurrent.filterPrimeCountValue = "6"
        End If

        '===check last digit Value===
        If Frm2.optLastDigit0.Checked Then
            ' The two last-digit groups stop at "5" and never store "6".
            filterCurrent.filterLastDigitValue = "0"
        ElseIf Frm2.optLastDigit2.Checked Then
            filterCurrent.filterLastDigitValue = "2"
        ElseIf Frm2.optLastDigit3.Checked Then
            filterCurrent.filterLastDigitValue = "3"
        ElseIf Frm2.optLastDigit4.Checked Then
            filterCurrent.filterLastDigitValue = "4"
        ElseIf Frm2.optLastDigit5.Checked Then
            filterCurrent.filterLastDigitValue = "5"
        End If

        '===check last digit count Value===
        If Frm2.optLastDigitCount0.Checked Then
            filterCurrent.filterLastDigitCountValue = "0"
        ElseIf Frm2.optLastDigitCount2.Checked Then
            filterCurrent.filterLastDigitCountValue = "2"
        ElseIf Frm2.optLastDigitCount3.Checked Then
            filterCurrent.filterLastDigitCountValue = "3"
        ElseIf Frm2.optLastDigitCount4.Checked Then
            filterCurrent.filterLastDigitCountValue = "4"
        ElseIf Frm2.optLastDigitCount5.Checked Then
            filterCurrent.filterLastDigitCountValue = "5"
        End If

        '===check second digit count Value===
        If Frm2.optSecondDigitCount0.Checked Then
            ' The second-digit-count group starts its non-zero codes at "3", while the
            ' second-digit group below starts them at "2".
            filterCurrent.filterSecondDigitCountValue = "0"
        ElseIf Frm2.optSecondDigitCount3.Checked Then
            filterCurrent.filterSecondDigitCountValue = "3"
        ElseIf Frm2.optSecondDigitCount4.Checked Then
            filterCurrent.filterSecondDigitCountValue = "4"
        ElseIf Frm2.optSecondDigitCount5.Checked Then
            filterCurrent.filterSecondDigitCountValue = "5"
        ElseIf Frm2.optSecondDigitCount6.Checked Then
            filterCurrent.filterSecondDigitCountValue = "6"
        End If

        '===check second digit Value===
        If Frm2.optSecondDigit0.Checked Then
            filterCurrent.filterSecondDigitValue = "0"
        ElseIf Frm2.optSecondDigit2.Checked Then
            filterCurrent.filterSecondDigitValue = "2"
        ElseIf Frm2.optSecondDigit3.Checked Then
            filterCurrent.filterSecondDigitValue = "3"
        ElseIf Frm2.optSecondDigit4.Checked Then
            filterCurrent.filterSecondDigitValue = "4"
        ElseIf Frm2.optSecondDigit5.Checked Then
            filterCurrent.filterSecondDigitValue = "5"
        ElseIf Frm2.optSecondDigit6.Checked Then
            filterCurrent.filterSecondDigitValue = "6"
        End If

        '===check repeat last Value===
        If Frm2.optRepeatLast0.Checked Then
            ' This group offers every code from "0" to "6". These are the same strings
            ' checkfilterRepeatLast compares its filterValue against, where "0" never rejects.
            filterCurrent.filterRepeatLastValue = "0"
        ElseIf Frm2.optRepeatLast1.Checked Then
            filterCurrent.filterRepeatLastValue = "1"
        ElseIf Frm2.optRepeatLast2.Checked Then
            filterCurrent.filterRepeatLastValue = "2"
        ElseIf Frm2.optRepeatLast3.Checked Then
            filterCurrent.filterRepeatLastValue = "3"
        ElseIf Frm2.optRepeatLast4.Checked Then
            filterCurrent.filterRepeatLastValue = "4"
        ElseIf Frm2.optRepeatLast5.Checked Then
            filterCurrent.filterRepeatLastValue = "5"
        ElseIf Frm2.optRepeatLast6.Checked Then
            filterCurrent.filterRepeatLastValue = "6"
        End If

        '===check repeat all record Value===
        If Frm2.optRepeatAllRecord0.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "0"
        ElseIf Frm2.optRepeatAllRecord1.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "1"
        ElseIf Frm2.optRepeatAllRecord2.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "2"
        ElseIf Frm2.optRepeatAllRecord3.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "3"
        ElseIf Frm2.optRepeatAllRecord4.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "4"
        ElseIf Frm2.optRepeatAllRecord5.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "5"
        ElseIf Frm2.optRepeatAllRecord6.Checked Then
            filterCurrent.filterRepeatAllRecordValue = "6"
        End If

        '===check sum Value===
        If Frm2.optSum0.Checked Then
            ' The on/off code is stored separately from the bounds read next, so the bounds are
            ' copied even when the filter is off.
            filterCurrent.filterSumValue = "0"
        ElseIf Frm2.optSum1.Checked Then
            filterCurrent.filterSumValue = "1"
        End If
        ' CShort parses the control's Text, not its numeric Value. Text that is not a number
        ' raises an invalid-cast error, and a number outside -32768 to 32767 raises an overflow.
        ' Either error stops the method part-way, leaving earlier fields updated and later ones
        ' unchanged. The same applies to every CShort read below.
        filterCurrent.filterSumMinValue = CShort(Frm2.nudSumMin.Text)
        filterCurrent.filterSumMaxValue = CShort(Frm2.nudSumMax.Text)

        '===check head tail Value===
        If Frm2.optHeadTail0.Checked Then
            filterCurrent.filterHeadTailValue = "0"
        ElseIf Frm2.optHeadTail1.Checked Then
            filterCurrent.filterHeadTailValue = "1"
        End If
        ' The min/max pair is copied as typed, with no check that min is not greater than max.
        filterCurrent.filterHeadTailMinValue = CShort(Frm2.nudHeadTailMin.Text)
        filterCurrent.filterHeadTailMaxValue = CShort(Frm2.nudHeadTailMax.Text)

        '===check 2 part sum diff Value===
        If Frm2.opt2PartSumDiff0.Checked Then
            filterCurrent.filter2PartSumDiffValue = "0"
        ElseIf Frm2.opt2PartSumDiff1.Checked Then
            filterCurrent.filter2PartSumDiffValue = "1"
        End If
        filterCurrent.filter2PartSumDiffMinValue = CShort(Frm2.nud2PartSumDiffMin.Text)
        filterCurrent.filter2PartSumDiffMaxValue = CShort(Frm2.nud2PartSumDiffMax.Text)

        '===check large small Value===
        If Frm2.optLargeSmall0.Checked Then
            filterCurrent.filterLargeSmallValue = "0"
        ElseIf Frm2.optLargeSmall1.Checked Then
            filterCurrent.filterLargeSmallValue = "1"
        ElseIf Frm2.optLargeSmall2.Checked Then
            ' The large/small and sum even/odd groups are three-way choices with codes "0", "1"
            ' and "2".
            filterCurrent.filterLargeSmallValue = "2"
        End If

        '===check differrence last digit count Value===
        If Frm2.optDiffLastDigitCount0.Checked Then
            filterCurrent.filterDiffLastDigitCountValue = "0"
        ElseIf Frm2.optDiffLastDigitCount3.Checked Then
            filterCurrent.filterDiffLastDigitCountValue = "3"
        ElseIf Frm2.optDiffLastDigitCount4.Checked Then
            filterCurrent.filterDiffLastDigitCountValue = "4"
        ElseIf Frm2.optDiffLastDigitCount5.Checked Then
            filterCurrent.filterDiffLastDigitCountValue = "5"
        ElseIf Frm2.optDiffLastDigitCount6.Checked Then
            filterCurrent.filterDiffLastDigitCountValue = "6"
        End If

        '===check differrence second digit count Value===
        If Frm2.optDiffSecondDigitCount0.Checked Then
            filterCurrent.filterDiffSecondDigitCountValue = "0"
        ElseIf Frm2.optDiffSecondDigitCount2.Checked Then
            filterCurrent.filterDiffSecondDigitCountValue = "2"
        ElseIf Frm2.optDiffSecondDigitCount3.Checked Then
            filterCurrent.filterDiffSecondDigitCountValue = "3"
        ElseIf Frm2.optDiffSecondDigitCount4.Checked Then
            filterCurrent.filterDiffSecondDigitCountValue = "4"
        ElseIf Frm2.optDiffSecondDigitCount5.Checked Then
            filterCurrent.filterDiffSecondDigitCountValue = "5"
        End If

        '===check successive color Value===
        If Frm2.optSuccessiveColor0.Checked Then
            filterCurrent.filterSuccessiveColorValue = "0"
        ElseIf Frm2.optSuccessiveColor2.Checked Then
            filterCurrent.filterSuccessiveColorValue = "2"
        ElseIf Frm2.optSuccessiveColor3.Checked Then
            filterCurrent.filterSuccessiveColorValue = "3"
        ElseIf Frm2.optSuccessiveColor4.Checked Then
            filterCurrent.filterSuccessiveColorValue = "4"
        ElseIf Frm2.optSuccessiveColor5.Checked Then
            filterCurrent.filterSuccessiveColorValue = "5"
        ElseIf Frm2.optSuccessiveColor6.Checked Then
            filterCurrent.filterSuccessiveColorValue = "6"
        End If

        '===check successive two Value===
        If Frm2.optSuccessiveTwo0.Checked Then
            filterCurrent.filterSuccessiveTwoValue = "0"
        ElseIf Frm2.optSuccessiveTwo1.Checked Then
            filterCurrent.filterSuccessiveTwoValue = "1"
        ElseIf Frm2.optSuccessiveTwo2.Checked Then
            filterCurrent.filterSuccessiveTwoValue = "2"
        ElseIf Frm2.optSuccessiveTwo3.Checked Then
            filterCurrent.filterSuccessiveTwoValue = "3"
        End If

        '===check successive Three Value===
        If Frm2.optSuccessiveThree0.Checked Then
            filterCurrent.filterSuccessiveThreeValue = "0"
        ElseIf Frm2.optSuccessiveThree1.Checked Then
            filterCurrent.filterSuccessiveThreeValue = "1"
        ElseIf Frm2.optSuccessiveThree2.Checked Then
            filterCurrent.filterSuccessiveThreeValue = "2"
        End If

        '===check successive two three Value===
        If Frm2.optSuccessiveTwoThree0.Checked Then
            filterCurrent.filterSuccessiveTwoThreeValue = "0"
        ElseIf Frm2.optSuccessiveTwoThree1.Checked Then
            filterCurrent.filterSuccessiveTwoThreeValue = "1"
        End If

        '===check separate Value===
        If Frm2.optSeparate0.Checked Then
            filterCurrent.filterSeparateValue = "0"
        ElseIf Frm2.optSeparate1.Checked Then
            filterCurrent.filterSeparateValue = "1"
        End If
        ' This min/max pair has the same shape as the min and max that checkfilterSeparate
        ' compares each number's gap against.
        filterCurrent.filterSeparateMinValue = CShort(Frm2.nudSeparateMin.Text)
        filterCurrent.filterSeparateMaxValue = CShort(Frm2.nudSeparateMax.Text)

        '===check distribution Value===
        If Frm2.optDistribution0.Checked Then
            filterCurrent.filterDistributionValue = "0"
        ElseIf Frm2.optDistribution4.Checked Then
            filterCurrent.filterDistributionValue = "4"
        ElseIf Frm2.optDistribution5.Checked Then
            filterCurrent.filterDistributionValue = "5"
        ElseIf Frm2.optDistribution6.Checked Then
            filterCurrent.filterDistributionValue = "6"
        End If

        ' The distribution filter stores a single mean value rather than a min/max pair.
        filterCurrent.filterDistributionMeanValue = CShort(Frm2.nudDistributionMean.Text)

        '===check sum even odd Value===
        If Frm2.optSumEvenOdd0.Checked Then
            filterCurrent.filterSumEvenOddValue = "0"
        ElseIf Frm2.optSumEvenOdd1.Checked Then
            filterCurrent.filterSumEvenOddValue = "1"
        ElseIf Frm2.optSumEvenOdd2.Checked Then
            filterCurrent.filterSumEvenOddValue = "2"
        End If

        '===check separate most Value===
        If Frm2.optSeparateMost0.Checked Then
            filterCurrent.filterSeparateMostValue = "0"
        ElseIf Frm2.optSeparateMost1.Checked Then
            filterCurrent.filterSeparateMostValue = "1"
        End If

        '===check repeat head tail Value===
        If Frm2.optRepeatHeadTail0.Checked Then
            filterCurrent.filterRepeatHeadTailValue = "0"
        ElseIf Frm2.optRepeatHeadTail1.Checked Then
            filterCurrent.filterRepeatHeadTailValue = "1"
        End If
        ' Each repeat-style filter pairs its on/off code with one draw count read from its own
        ' numeric box.
        filterCurrent.filterRepeatHeadTailDrawValue = CShort(Frm2.nudRepeatHeadTailDraw.Text)

        '===check repeat 2 part sum diff Value===
        If Frm2.optRepeat2PartSumDiff0.Checked Then
            filterCurrent.filterRepeat2PartSumDiffValue = "0"
        ElseIf Frm2.optRepeat2PartSumDiff1.Checked Then
            filterCurrent.filterRepeat2PartSumDiffValue = "1"
        End If
        filterCurrent.filterRepeat2PartSumDiffDrawValue = CShort(Frm2.nudRepeat2PartSumDiffDraw.Text)

        '===check repeat sum Value===
        If Frm2.optRepeatSum0.Checked Then
            filterCurrent.filterRepeatSumValue = "0"
        ElseIf Frm2.optRepeatSum1.Checked Then
            filterCurrent.filterRepeatSumValue = "1"
        End If
        filterCurrent.filterRepeatSumDrawValue = CShort(Frm2.nudRepeatSumDraw.Text)

        '===check 3Partdiffsum Value===
        If Frm2.optThreePartDiffSum0.Checked Then
            filterCurrent.filterThreePartDiffSumValue = "0"
        ElseIf Frm2.optThreePartDiffSum1.Checked Then
            filterCurrent.filterThreePartDiffSumValue = "1"
        End If
        filterCurrent.filterThreePartDiffSumMinValue = CShort(Frm2.nudThreePartDiffSumMin.Text)
        filterCurrent.filterThreePartDiffSumMaxValue = CShort(Frm2.nudThreePartDiffSumMax.Text)

        '===check repeat 3partdiff sum Value===
        If Frm2.optRepeatThreePartDiffSum0.Checked Then
            filterCurrent.filterRepeatThreePartDiffSumValue = "0"
        ElseIf Frm2.optRepeatThreePartDiffSum1.Checked Then
            filterCurrent.filterRepeatThreePartDiffSumValue = "1"
        End If
        filterCurrent.filterRepeatThreePartDiffSumDrawValue = CShort(Frm2.nudRepeatThreePartDiffSumDraw.Text)

        '===check team 12 count Value===
        If Frm2.optTeam12Count0.Checked Then
            ' Team12 codes are "0" and "2" to "5", with no "1" or "6".
            filterCurrent.filterTeam12CountValue = "0"
        ElseIf Frm2.optTeam12Count2.Checked Then
            filterCurrent.filterTeam12CountValue = "2"
        ElseIf Frm2.optTeam12Count3.Checked Then
            filterCurrent.filterTeam12CountValue = "3"
        ElseIf Frm2.optTeam12Count4.Checked Then
            filterCurrent.filterTeam12CountValue = "4"
        ElseIf Frm2.optTeam12Count5.Checked Then
            filterCurrent.filterTeam12CountValue = "5"
        End If

        '===check repeat sum last digit Value===
        If Frm2.optRepeatSumLastDigit0.Checked Then
            filterCurrent.filterRepeatSumLastDigitValue = "0"
        ElseIf Frm2.optRepeatSumLastDigit1.Checked Then
            filterCurrent.filterRepeatSumLastDigitValue = "1"
        End If
        filterCurrent.filterRepeatSumLastDigitDrawValue = CShort(Frm2.nudRepeatSumLastDigitDraw.Text)

        '===check next draw month Value===
        If Frm2.optNextDrawMonth0.Checked Then
            ' The next-draw month, day and date filters are each plain on/off codes with no
            ' numeric setting.
            filterCurrent.filterNextDrawMonthValue = "0"
        ElseIf Frm2.optNextDrawMonth1.Checked Then
            filterCurrent.filterNextDrawMonthValue = "1"
        End If

        '===check next draw day Value===
        If Frm2.optNextDrawDay0.Checked Then
            filterCurrent.filterNextDrawDayValue = "0"
        ElseIf Frm2.optNextDrawDay1.Checked Then
            filterCurrent.filterNextDrawDayValue = "1"
        End If

        '===check next draw date Value===
        If Frm2.optNextDrawDate0.Checked Then
            filterCurrent.filterNextDrawDateValue = "0"
        ElseIf Frm2.optNextDrawDate1.Checked Then
            filterCurrent.filterNextDrawDateValue = "1"
        End If

        '===check side number count Value===

        filterCurrent.filterSideNumberCount0 = Frm2.chkSideNumberCount0.Checked
        ' These are checkboxes rather than a radio group, so any mix of the seven flags, including
        ' none or all, is copied as independent Booleans.
        filterCurrent.filterSideNumberCount1 = Frm2.chkSideNumberCount1.Checked
        filterCurrent.filterSideNumberCount2 = Frm2.chkSideNumberCount2.Checked
        filterCurrent.filterSideNumberCount3 = Frm2.chkSideNumberCount3.Checked
        filterCurrent.filterSideNumberCount4 = Frm2.chkSideNumberCount4.Checked
        filterCurrent.filterSideNumberCount5 = Frm2.chkSideNumberCount5.Checked
        filterCurrent.filterSideNumberCount6 = Frm2.chkSideNumberCount6.Checked

        '=== FINALIZE 31032003
        '=== repeat special value
        If Frm2.optRepeatSpecial0.Checked Then
            ' Same pattern as the other repeat filters: a "0"/"1" code plus a draw count parsed
            ' with CShort.
            filterCurrent.filterRepeatSpecialValue = "0"
        ElseIf Frm2.optRepeatSpecial1.Checked Then
            filterCurrent.filterRepeatSpecialValue = "1"
        End If
        filterCurrent.filterRepeatSpecialDrawValue = CShort(Frm2.nudRepeatSpecialDraw.Text)
        '=== FINALIZE 31032003

    End Sub
#End Region

#Region "Function"
    ''' <summary>
    ''' Returns False when the six numbers n1 to n6 share at least the threshold given by
    ''' filterValue with the draw before draw d of year y, and True otherwise. Passing "0", or any
    ''' string other than "1" to "6", always returns True.
    ''' </summary>
    Function checkfilterRepeatLast(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal y As Short, ByVal d As Short) As Boolean

        ' Previous holds the earlier draw's numbers in slots 1 to 7, and slot 0 is unused. Count
        ' is a Byte that starts at 0 and can reach at most 6.
        Dim Previous() As Short, Count As Byte
        Dim m As Byte
        ReDim Previous(8)
        Dim Passed(,) As Short
        Dim numberDraw As Short
        ' Passed is a local buffer that loadpass fills. numberDraw comes back as the index of the
        ' last draw it loaded.
        ReDim Passed(157, 8)

        ' Year 1976, draw 1 has no earlier draw, so Previous is all zeros and no number can match.
        ' Any other year/draw pair that falls through all three branches, such as d <= 0, also
        ' leaves zeros.
        If y = 1976 And d = 1 Then
            For m = 1 To 7
                Previous(m) = 0
            Next m
        ElseIf y > 1976 And d = 1 Then
            ' For the first draw of a later year, the comparison draw is the last draw of year y -
            ' 1, at row numberDraw of Passed.
            Call Frm1.loadpass(y - 1, Passed, numberDraw, "SORT")
            For m = 1 To 7
                Previous(m) = Passed(numberDraw, m)
            Next m
        ElseIf d > 1 Then
            ' This branch loads year y into Passed, but Previous is taken from row d - 1 of the
            ' shared ResultPassArray. The result therefore depends on what that array holds when
            ' the function is called.
            Call Frm1.loadpass(y, Passed, numberDraw, "SORT")
            For m = 1 To 7
                Previous(m) = ResultPassArray(d - 1, m)
            Next m
        End If

        ' Only slots 1 to 6 are compared, so the seventh number copied into Previous never affects
        ' Count. Each slot adds at most 1, however many of n1 to n6 equal it.
        For m = 1 To 6
            If n1 = Previous(m) Or n2 = Previous(m) Or n3 = Previous(m) Or n4 = Previous(m) Or n5 = Previous(m) Or n6 = Previous(m) Then
                Count = Count + 1
            End If
        Next m

        ' Each code k from "1" to "5" rejects when Count >= k, and "6" rejects only when all six
        ' match. For example, with filterValue "3", a previous draw of 5,12,18,30,41,44 and a
        ' candidate of 5,12,19,30,40,45, three numbers match, so the function returns False.
        If ((filterValue = "6" And Count = 6) Or (filterValue = "5" And Count >= 5) Or (filterValue = "4" And Count >= 4) Or (filterValue = "3" And Count >= 3) Or (filterValue = "2" And Count >= 2) Or (filterValue = "1" And Count >= 1)) Then
            checkfilterRepeatLast = False
        Else
            checkfilterRepeatLast = True
        End If

    End Function

    ''' <summary>
    ''' Works out, for every number from 1 to 49, how many processed draws have passed since it last
    ''' appeared. It then counts how many of n1 to n6 have a gap outside min..max. With filterValue
    ''' "1", a single out-of-range number rejects the combination; any other code returns True.
    ''' </summary>
    Function checkfilterSeparate(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal min As Short, ByVal max As Short, ByVal y As Short, ByVal d As Short) As Boolean
        Dim n As Short
        Dim i As Short
        Dim drawCount As Short
        ' Previous is indexed by ball number, with slots 0 to 50. Its final values are gaps
        ' measured in draws.
        Dim Previous(50) As Short
        Dim Temp As Short
        Dim Count As Byte
        '=== number draw pass object

        If y = 1976 And d = 1 Then
            ' For year 1976, draw 1 every gap is zero. With min 0, nothing is out of range unless
            ' max is negative.
            For n = 1 To 49
                Previous(n) = 0
            Next
        Else
            If y > 1976 And d = 1 Then
                ' y is passed ByVal, so changing it here only affects this call. The single-pass
                ' loop below then processes just the previous year.
                y = y - 1

                For Temp = y To y
                    ' Filling ResultPassArray overwrites the form-wide copy, so later readers such
                    ' as checkfilterRepeatLast see year y - 1's draws after this branch.
                    ' numberDraw is not declared in this method, so the count lands in a member
                    ' shared with the rest of the form.
                    Call Frm1.loadpass(Temp, ResultPassArray, numberDraw, "SORT")
                    If numberDraw > 0 Then
                        For i = 1 To numberDraw
                            For n = 1 To 49
                                ' Every number ages by one draw, and then the numbers in this draw
                                ' are reset to 0. After three draws where x appears only in the
                                ' first, Previous(x) is 2.
                                Previous(n) += 1
                            Next n

                            For n = 1 To 7
                                ' All seven entries of the draw row are reset, not just the first
                                ' six.
                                Previous(ResultPassArray(i, n)) = 0
                            Next n
                            '=== logic for bonus ball
                            If (Temp = 1983 And i <= 64) Or Temp < 1983 Then
                                ' For draws matching these year and index conditions, the code
                                ' forces the gaps of 37 to 40 to 0. The blocks below do the same
                                ' for 41-42, 43-45, 46-47 and 48-49 under their own conditions.
                                Previous(37) = 0
                                Previous(38) = 0
                                Previous(39) = 0
                                Previous(40) = 0
                            End If

                            If (Temp = 1987 And i <= 78) Or Temp < 1987 Then
                                Previous(41) = 0
                                Previous(42) = 0
                            End If

                            If (Temp = 1990 And i <= 7) Or Temp < 1990 Then
                                Previous(43) = 0
                                Previous(44) = 0
                                Previous(45) = 0
                            End If

                            If (Temp = 1996 And i <= 45) Or Temp < 1996 Then
                                Previous(46) = 0
                                Previous(47) = 0
                            End If

                            If (Temp = 2002 And i <= 52) Or Temp < 2002 Then
                                Previous(48) = 0
                                Previous(49) = 0
                            End If
                            '=== logic for bonus ball

                        Next i
                    End If
                Next Temp
            ElseIf d > 1 Then
                ' d becomes the number of draws in year y that come before the target draw. For
                ' example, target draw 10 processes draws 1 to 9 of year y.
                d = d - 1

                ' The gap window starts at the first draw of year y - 1 and runs through the draw
                ' before d. Any gap can be at most the number of draws processed.
                For Temp = y - 1 To y
                    Call Frm1.loadpass(Temp, ResultPassArray, numberDraw, "SORT")
                    ' The earlier year is processed in full, up to the numberDraw reported by
                    ' loadpass, while the current year stops at d. Because this loop loads year y
                    ' last, ResultPassArray ends up holding year y.
                    If Temp = y Then
                        drawCount = d
                    Else
                        drawCount = numberDraw
                    End If

                    ' If loadpass reports no draws for a year, that year adds nothing to any gap.
                    If numberDraw > 0 Then
                        For i = 1 To drawCount
                            For n = 1 To 49
                                Previous(n) += 1
                            Next n

                            For n = 1 To 7
                                Previous(ResultPassArray(i, n)) = 0
                            Next n
                            '=== logic for bonus ball
                            If (Temp = 1983 And i <= 64) Or Temp < 1983 Then
                                Previous(37) = 0
                                Previous(38) = 0
                                Previous(39) = 0
                                Previous(40) = 0
                            End If

                            If (Temp = 1987 And i <= 78) Or Temp < 1987 Then
                                Previous(41) = 0
                                Previous(42) = 0
                            End If

                            If (Temp = 1990 And i <= 7) Or Temp < 1990 Then
                                Previous(43) = 0
                                Previous(44) = 0
                                Previous(45) = 0
                            End If

                            If (Temp = 1996 And i <= 45) Or Temp < 1996 Then
                                Previous(46) = 0
                                Previous(47) = 0
                            End If

                            If (Temp = 2002 And i <= 52) Or Temp < 2002 Then
                                Previous(48) = 0
                                Previous(49) = 0
                            End If
                            '=== logic for bonus ball

                        Next i
                    End If
                Next Temp
                '=== end draw changed day

            End If
        End If

        ' A number is out of range when its gap is below min or above max. For example, with min 0
        ' and max 5, a number last drawn 8 draws ago adds 1 to Count.
        If Previous(n1) < min Or Previous(n1) > max Then
            Count = Count + 1
        End If
        If Previous(n2) < min Or Previous(n2) > max Then
            Count = Count + 1
        End If
        If Previous(n3) < min Or Previous(n3) > max Then
            Count = Count + 1
        End If
        If Previous(n4) < min Or Previous(n4) > max Then
            Count = Count + 1
        End If
        If Previous(n5) < min Or Previous(n5) > max Then
            Count = Count + 1
        End If
        If Previous(n6) < min Or Previous(n6) > max Then
            Count = Count + 1
        End If

        ' Only code "1" can reject. When Count is 0, or for any other code, the combination is
        ' kept.
        If ((filterValue = "1" And Count > 0)) Then
            checkfilterSeparate = False
        Else
            checkfilterSeparate = True
        End If

    End Function

#End Region

End Class
