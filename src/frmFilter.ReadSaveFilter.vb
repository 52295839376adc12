Imports Microsoft.Win32

Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads all ten presets from HKLM\Software\SmartMark6\Filters into filterSettings(1) to
    ''' filterSettings(10), then checks the option button of the stored active preset. Each value
    ''' name starts with the two-digit preset number in brackets, so preset 3's sum range is read
    ''' from "(03)filterSumMin" and "(03)filterSumMax". A value that is absent falls back to "None",
    ''' True or a fixed number, so a machine with nothing saved still gets ten usable presets.
    ''' </summary>
    Private Sub readFilter()
        ' cur is both the loop counter and the preset number. Format(cur, "00") pads it to two
        ' digits, so cur = 3 builds the prefix "(03)" and cur = 10 builds "(10)". Every prefix is
        ' therefore four characters long.
        Dim cur As Byte
        ' This one variable is reused for three keys in turn. It starts on the HKEY_LOCAL_MACHINE
        ' root, is replaced at once by the SOFTWARE key, and later by the Filters key that the
        ' loop reads from.
        Dim RegSoftwareSmartMark6 As RegistryKey = Registry.LocalMachine
        ' Opening with writable set to True asks for write access under HKEY_LOCAL_MACHINE, which
        ' Windows normally grants only to elevated processes.
        RegSoftwareSmartMark6 = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        ' Creating the subkey first means the open below finds it even on a first run.
        ' CreateSubKey returns the existing key when it is already there, so repeat runs leave
        ' stored values alone.
        RegSoftwareSmartMark6.CreateSubKey("SmartMark6\Filters").Close()
        ' The Filters handle returned by CreateSubKey was already closed on the line above.
        ' Releasing SOFTWARE here means no handle from the creation step stays open when the
        ' Filters key is reopened below.
        RegSoftwareSmartMark6.Close()
        ' Registry key names are case-insensitive, so "Software" here names the same key as
        ' "SOFTWARE" above.
        RegSoftwareSmartMark6 = Registry.LocalMachine.OpenSubKey("Software\SmartMark6\Filters", True)
        ' Presets are numbered 1 to 10, matching optFilterSetting1 to optFilterSetting10. Index 0
        ' of filterSettings is never filled here.
        For cur = 1 To 10
            ' "None" stands for a criterion with no stored choice. resetFilter shows the same
            ' state by checking each group's 0 option.
            filterSettings(cur).filterSuccessiveValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSuccessive", "None")
            ' Each of these lines follows one pattern. It builds the name from the preset prefix
            ' and a fixed suffix, then stores the raw value, or "None" when that name is absent.
            ' There is no range check on these choices.
            filterSettings(cur).filterColorValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterColor", "None")
            ' Red, green and blue have value names of their own, separate from the filterColor
            ' choice above. Each can be stored and restored independently for every preset.
            filterSettings(cur).filterColorRedValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterColorRed", "None")
            filterSettings(cur).filterColorGreenValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterColorGreen", "None")
            filterSettings(cur).filterColorBlueValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterColorBlue", "None")
            filterSettings(cur).filterEvenOddValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterEvenOdd", "None")
            filterSettings(cur).filterMultipleValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterMultiple", "None")
            ' The suffixes must stay identical to those in btnSave_Click. For cur = 5 this line
            ' reads "(05)filterEvenOddCount", the same name the save loop writes for that preset.
            ' A rename in only one place makes the preset fall back to "None" on the next load.
            filterSettings(cur).filterEvenOddCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterEvenOddCount", "None")
            filterSettings(cur).filterPrimeCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterPrimeCount", "None")
            filterSettings(cur).filterLastDigitValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterLastDigit", "None")
            filterSettings(cur).filterLastDigitCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterLastDigitCount", "None")
            ' The second-digit count and second-digit choice are separate names even though they
            ' sit next to each other, so one can be "None" while the other is stored.
            filterSettings(cur).filterSecondDigitCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSecondDigitCount", "None")
            filterSettings(cur).filterSecondDigitValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSecondDigit", "None")
            filterSettings(cur).filterRepeatLastValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatLast", "None")
            filterSettings(cur).filterRepeatAllRecordValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatAllRecord", "None")
            ' filterSum is only the on/off choice for the sum criterion, and its range comes from
            ' the two values below. A preset can therefore have a stored choice with default
            ' bounds, or stored bounds with a "None" choice.
            filterSettings(cur).filterSumValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSum", "None")
            ' Each numeric setting is stored apart from its on/off choice. When it is absent, a
            ' default is used that matches resetFilter. A stored value goes through CShort, so it
            ' must be numeric text within -32768 to 32767, or the conversion throws and the
            ' presets after it are not loaded.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSumMin", "None") = "None" Then
                ' 21 and 279 are also the values resetFilter puts into nudSumMin and nudSumMax.
                ' Change both places together, or a reset form and an unsaved preset will
                ' disagree.
                filterSettings(cur).filterSumMinValue = 21
            Else
                ' The value is fetched again rather than reused from the test above, and both
                ' reads hit the same key. CShort turns "150" into 150. A fractional text such as
                ' "150.5" rounds to the even 150, and "150.6" rounds to 151.
                filterSettings(cur).filterSumMinValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSumMin", "None"))
            End If
            ' Min and Max are tested separately, so one can be stored while the other takes its
            ' default. For example, a saved "(02)filterSumMin" of 40 with no saved max gives the
            ' range 40 to 279. Nothing here checks that the minimum does not exceed the maximum.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSumMax", "None") = "None" Then
                filterSettings(cur).filterSumMaxValue = 279
            Else
                ' This uses the same conversion as the minimum. A saved "300" loads as 300 even
                ' though it lies above the 279 default, because no bound is applied when loading.
                filterSettings(cur).filterSumMaxValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSumMax", "None"))
            End If
            ' The head-and-tail group repeats the sum pattern: one on/off value, then a minimum
            ' and a maximum, each with its own default.
            filterSettings(cur).filterHeadTailValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterHeadTail", "None")
            ' The defaults 5 and 48 match nudHeadTailMin and nudHeadTailMax in resetFilter.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterHeadTailMin", "None") = "None" Then
                ' Five is what an unsaved preset and a reset form both show for the head-and-tail
                ' minimum.
                filterSettings(cur).filterHeadTailMinValue = 5
            Else
                filterSettings(cur).filterHeadTailMinValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterHeadTailMin", "None"))
            End If
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterHeadTailMax", "None") = "None" Then
                ' An absent maximum gives 48 even when a minimum was stored, as with the sum
                ' range.
                filterSettings(cur).filterHeadTailMaxValue = 48
            Else
                filterSettings(cur).filterHeadTailMaxValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterHeadTailMax", "None"))
            End If
            ' filter2PartSumDiff pairs with a Min and a Max in the same way. The three value names
            ' share the prefix and differ only in suffix.
            filterSettings(cur).filter2PartSumDiffValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filter2PartSumDiff", "None")
            ' The defaults 9 and 138 match nud2PartSumDiffMin and nud2PartSumDiffMax in
            ' resetFilter.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMin", "None") = "None" Then
                ' Nine is the fallback minimum for the two-part sum difference.
                filterSettings(cur).filter2PartSumDiffMinValue = 9
            Else
                filterSettings(cur).filter2PartSumDiffMinValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMin", "None"))
            End If
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMax", "None") = "None" Then
                ' One hundred thirty-eight is the fallback maximum. A stored text replaces it only
                ' when the name exists under this preset's prefix.
                filterSettings(cur).filter2PartSumDiffMaxValue = 138
            Else
                filterSettings(cur).filter2PartSumDiffMaxValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMax", "None"))
            End If
            ' These three choices have no numeric companion, so only the "None" default applies
            ' when they are missing.
            filterSettings(cur).filterLargeSmallValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterLargeSmall", "None")
            filterSettings(cur).filterDiffLastDigitCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterDiffLastDigitCount", "None")
            filterSettings(cur).filterDiffSecondDigitCountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterDiffSecondDigitCount", "None")

            ' The four successive-related choices each use a separate value name. In this method,
            ' none of them depends on the filterSuccessive value read at the start of the loop.
            filterSettings(cur).filterSuccessiveColorValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSuccessiveColor", "None")
            filterSettings(cur).filterSuccessiveTwoValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSuccessiveTwo", "None")
            filterSettings(cur).filterSuccessiveThreeValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSuccessiveThree", "None")
            filterSettings(cur).filterSuccessiveTwoThreeValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSuccessiveTwoThree", "None")
            ' filterSeparate carries a Min and Max pair, read next, with the same
            ' absent-or-convert test as the other ranges.
            filterSettings(cur).filterSeparateValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparate", "None")
            ' The defaults 0 and 156 match nudSeparateMin and nudSeparateMax in resetFilter.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparateMin", "None") = "None" Then
                filterSettings(cur).filterSeparateMinValue = 0
            Else
                ' A stored "0" loads as 0, the same as the default. After a reload, a preset saved
                ' with the default minimum therefore looks identical to one never saved.
                filterSettings(cur).filterSeparateMinValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparateMin", "None"))
            End If
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparateMax", "None") = "None" Then
                ' 156 is the fallback maximum for the separate criterion.
                filterSettings(cur).filterSeparateMaxValue = 156
            Else
                filterSettings(cur).filterSeparateMaxValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparateMax", "None"))
            End If
            ' filterDistribution has one number, a mean, rather than a Min and Max pair.
            filterSettings(cur).filterDistributionValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterDistribution", "None")
            ' The default 0 matches nudDistributionMean in resetFilter.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterDistributionMean", "None") = "None" Then
                ' The mean defaults to 0 when "(NN)filterDistributionMean" is missing for this
                ' preset.
                filterSettings(cur).filterDistributionMeanValue = 0
            Else
                ' The mean goes through CShort like the ranges, so a stored "-3" becomes -3.
                ' Negative values pass through loading unchanged.
                filterSettings(cur).filterDistributionMeanValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterDistributionMean", "None"))
            End If
            ' These are three plain choices with no numeric companion, and a missing value becomes
            ' "None".
            filterSettings(cur).filterSumEvenOddValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSumEvenOdd", "None")
            filterSettings(cur).filterSeparateMostValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSeparateMost", "None")
            filterSettings(cur).filterRepeatHeadTailValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatHeadTail", "None")
            ' Every "Draw" count defaults to 1, the same value resetFilter gives each nud...Draw
            ' control.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatHeadTailDraw", "None") = "None" Then
                filterSettings(cur).filterRepeatHeadTailDrawValue = 1
            Else
                ' Each repeat criterion pairs a choice with a Draw count. The count is loaded with
                ' CShort, so a saved "4" becomes 4.
                filterSettings(cur).filterRepeatHeadTailDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatHeadTailDraw", "None"))
            End If
            ' This follows the same choice-plus-Draw pattern as filterRepeatHeadTail, under the
            ' 2PartSumDiff suffixes.
            filterSettings(cur).filterRepeat2PartSumDiffValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeat2PartSumDiff", "None")
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeat2PartSumDiffDraw", "None") = "None" Then
                ' An absent Draw count gives 1, independent of whether the matching choice was
                ' found.
                filterSettings(cur).filterRepeat2PartSumDiffDrawValue = 1
            Else
                filterSettings(cur).filterRepeat2PartSumDiffDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeat2PartSumDiffDraw", "None"))
            End If
            ' The repeat-sum choice and its Draw count are stored under "filterRepeatSum" and
            ' "filterRepeatSumDraw".
            filterSettings(cur).filterRepeatSumValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSum", "None")
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSumDraw", "None") = "None" Then
                ' The Draw count falls back to 1 here as well.
                filterSettings(cur).filterRepeatSumDrawValue = 1
            Else
                filterSettings(cur).filterRepeatSumDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSumDraw", "None"))
            End If
            ' The three-part difference sum uses a Min and Max pair, and is followed by its own
            ' repeat choice with a Draw count.
            filterSettings(cur).filterThreePartDiffSumValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterThreePartDiffSum", "None")
            ' The defaults 3 and 46 match nudThreePartDiffSumMin and nudThreePartDiffSumMax in
            ' resetFilter.
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMin", "None") = "None" Then
                ' Three is the fallback minimum for this range.
                filterSettings(cur).filterThreePartDiffSumMinValue = 3
            Else
                filterSettings(cur).filterThreePartDiffSumMinValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMin", "None"))
            End If
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMax", "None") = "None" Then
                ' 46 is the fallback maximum for this range.
                filterSettings(cur).filterThreePartDiffSumMaxValue = 46
            Else
                filterSettings(cur).filterThreePartDiffSumMaxValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMax", "None"))
            End If
            filterSettings(cur).filterRepeatThreePartDiffSumValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatThreePartDiffSum", "None")
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatThreePartDiffSumDraw", "None") = "None" Then
                ' The Draw count for the three-part repeat defaults to 1 like every other Draw
                ' count.
                filterSettings(cur).filterRepeatThreePartDiffSumDrawValue = 1
            Else
                filterSettings(cur).filterRepeatThreePartDiffSumDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatThreePartDiffSumDraw", "None"))
            End If
            ' filterTeam12Count has no numeric companion, so only "None" applies when it is
            ' absent.
            filterSettings(cur).filterTeam12CountValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterTeam12Count", "None")
            ' This is the same choice-plus-Draw pattern. The names "filterRepeatSumLastDigit" and
            ' "filterRepeatSumLastDigitDraw" must match the save loop.
            filterSettings(cur).filterRepeatSumLastDigitValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSumLastDigit", "None")
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSumLastDigitDraw", "None") = "None" Then
                ' A missing Draw count gives 1.
                filterSettings(cur).filterRepeatSumLastDigitDrawValue = 1
            Else
                filterSettings(cur).filterRepeatSumLastDigitDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSumLastDigitDraw", "None"))
            End If
            ' Month, day and date are three separate values with no numeric companion, and each
            ' defaults to "None" on its own.
            filterSettings(cur).filterNextDrawMonthValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterNextDrawMonth", "None")
            filterSettings(cur).filterNextDrawDayValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterNextDrawDay", "None")
            ' The date choice is read independently of the month and day choices above.
            filterSettings(cur).filterNextDrawDateValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterNextDrawDate", "None")
            ' The seven side-number flags default to True, matching resetFilter, which checks
            ' chkSideNumberCount0 to chkSideNumberCount6. So an unsaved preset excludes none of
            ' these counts.
            filterSettings(cur).filterSideNumberCount0 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount0", True)
            ' btnSave_Click writes these flags as the text "True" or "False", while the default
            ' here is the Boolean True. The field therefore receives either that saved text or the
            ' Boolean True.
            filterSettings(cur).filterSideNumberCount1 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount1", True)
            filterSettings(cur).filterSideNumberCount2 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount2", True)
            filterSettings(cur).filterSideNumberCount3 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount3", True)
            filterSettings(cur).filterSideNumberCount4 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount4", True)
            filterSettings(cur).filterSideNumberCount5 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount5", True)
            filterSettings(cur).filterSideNumberCount6 = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterSideNumberCount6", True)
            ' RepeatSpecial is the last criterion read for each preset. Its Draw default of 1
            ' follows the same rule as the other Draw counts.
            filterSettings(cur).filterRepeatSpecialValue = RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSpecial", "None")
            If RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSpecialDraw", "None") = "None" Then
                filterSettings(cur).filterRepeatSpecialDrawValue = 1
            Else
                ' If any conversion in this loop throws, the exception leaves the method. The
                ' later presets then keep whatever filterSettings already held, and no preset
                ' option is checked.
                filterSettings(cur).filterRepeatSpecialDrawValue = CShort(RegSoftwareSmartMark6.GetValue("(" & Format(cur, "00") & ")filterRepeatSpecialDraw", "None"))
            End If
        Next
        ' activeFilter is compared as text. A missing value and "1" both select preset 1. Any
        ' value other than "1" to "10" checks no preset option here.
        If RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "None" Or RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "1" Then
            ' Each ElseIf reads activeFilter again from the key. The first condition uses Or,
            ' which evaluates both sides, so it makes two reads. For a stored "7" there are eight
            ' reads in all before optFilterSetting7 is checked.
            optFilterSetting1.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "2" Then
            ' Each branch compares whole text, so "2" matches only this branch and never a later
            ' one such as "10".
            optFilterSetting2.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "3" Then
            optFilterSetting3.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "4" Then
            optFilterSetting4.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "5" Then
            optFilterSetting5.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "6" Then
            optFilterSetting6.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "7" Then
            optFilterSetting7.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "8" Then
            optFilterSetting8.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "9" Then
            ' For a stored "9" the tests run past eight earlier branches before reaching this one.
            optFilterSetting9.Checked = True
        ElseIf RegSoftwareSmartMark6.GetValue("activeFilter", "None") = "10" Then
            ' "10" is compared as two-character text, so a stored "010" or " 10" matches no
            ' branch.
            optFilterSetting10.Checked = True
        End If
        ' Closing releases the handle opened on the Filters key. Nothing in this method writes
        ' values back.
        RegSoftwareSmartMark6.Close()
    End Sub
    ''' <summary>
    ''' Puts every filter control on the form back to its default: option 0 of each group, the same
    ''' numbers readFilter uses for absent values, and every side-number box checked. The registry
    ''' and filterSettings are not touched, so the stored presets stay as they are until saved
    ''' elsewhere.
    ''' </summary>
    Private Sub resetFilter()
        ' The reset lines follow the order of value names in readFilter and btnSave_Click, which
        ' makes it easy to see that each criterion has one.
        optSuccessive0.Checked = True
        ' The overall color group is reset separately from the red, green and blue groups below
        ' it.
        optColor0.Checked = True
        optColorRed0.Checked = True
        optColorGreen0.Checked = True
        optColorBlue0.Checked = True
        optEvenOdd0.Checked = True
        optMultiple0.Checked = True
        optEvenOddCount0.Checked = True
        optPrimeCount0.Checked = True
        optLastDigit0.Checked = True
        optLastDigitCount0.Checked = True
        optSecondDigitCount0.Checked = True
        optSecondDigit0.Checked = True
        ' Both repeat groups return to their 0 button, the form of "None" shown on screen.
        optRepeatLast0.Checked = True
        optRepeatAllRecord0.Checked = True
        optSum0.Checked = True
        ' Setting a NumericUpDown Value outside its Minimum to Maximum range throws
        ' ArgumentOutOfRangeException. Each default assigned here must therefore lie within the
        ' range set on that control.
        nudSumMin.Value = 21
        ' Both sum bounds are assigned without being compared, so the 21 and 279 pair only needs
        ' to lie inside each control's own range.
        nudSumMax.Value = 279
        optHeadTail0.Checked = True
        ' The head-and-tail bounds are 5 and 48, the numbers readFilter substitutes when nothing
        ' is stored.
        nudHeadTailMin.Value = 5
        nudHeadTailMax.Value = 48
        opt2PartSumDiff0.Checked = True
        ' The defaults 9 and 138 must stay within nud2PartSumDiffMin's and nud2PartSumDiffMax's
        ' ranges, or this assignment throws.
        nud2PartSumDiffMin.Value = 9
        nud2PartSumDiffMax.Value = 138
        optLargeSmall0.Checked = True
        optDiffLastDigitCount0.Checked = True
        optDiffSecondDigitCount0.Checked = True
        ' The four successive groups return to 0 together, matching the four separate names
        ' readFilter loads.
        optSuccessiveColor0.Checked = True
        optSuccessiveTwo0.Checked = True
        optSuccessiveThree0.Checked = True
        optSuccessiveTwoThree0.Checked = True
        optSeparate0.Checked = True
        ' Because nudSeparateMin is set to 0, that control's Minimum must be 0 or lower.
        nudSeparateMin.Value = 0
        nudSeparateMax.Value = 156
        optDistribution0.Checked = True
        ' nudDistributionMean must likewise allow 0.
        nudDistributionMean.Value = 0
        optSumEvenOdd0.Checked = True
        optSeparateMost0.Checked = True
        optRepeatHeadTail0.Checked = True
        ' Each Draw control is set to 1, so each one's Minimum must be at most 1.
        nudRepeatHeadTailDraw.Value = 1
        optRepeat2PartSumDiff0.Checked = True
        nudRepeat2PartSumDiffDraw.Value = 1
        optRepeatSum0.Checked = True
        nudRepeatSumDraw.Value = 1
        optThreePartDiffSum0.Checked = True
        ' The three-part bounds are 3 and 46, the same numbers readFilter uses.
        nudThreePartDiffSumMin.Value = 3
        nudThreePartDiffSumMax.Value = 46
        optRepeatThreePartDiffSum0.Checked = True
        nudRepeatThreePartDiffSumDraw.Value = 1
        ' The team count group has no numeric control to reset.
        optTeam12Count0.Checked = True
        optRepeatSumLastDigit0.Checked = True
        nudRepeatSumLastDigitDraw.Value = 1
        ' The month, day and date groups reset to 0 like the other choices, and they have no
        ' numeric control.
        optNextDrawMonth0.Checked = True
        optNextDrawDay0.Checked = True
        optNextDrawDate0.Checked = True
        ' All seven boxes are checked, so after a reset no side-number count is excluded.
        chkSideNumberCount0.Checked = True
        chkSideNumberCount1.Checked = True
        chkSideNumberCount2.Checked = True
        chkSideNumberCount3.Checked = True
        chkSideNumberCount4.Checked = True
        chkSideNumberCount5.Checked = True
        chkSideNumberCount6.Checked = True
        optRepeatSpecial0.Checked = True
        ' This is the last reset step. RepeatSpecial is also the last criterion in readFilter and
        ' btnSave_Click.
        nudRepeatSpecialDraw.Value = 1
    End Sub
    ''' <summary>
    ''' Writes all ten presets back under the same value names readFilter reads, and makes the
    ''' preset on screen the active one, which frmMark6 reads before each generation.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The counter and prefix scheme match readFilter, so cur = 7 writes names starting "(07)".
        Dim cur As Byte
        ' Unlike readFilter, this does not create the key. OpenSubKey returns Nothing when the key
        ' is missing, so the Filters key must already exist, as readFilter ensures. Write access
        ' under HKEY_LOCAL_MACHINE is needed again.
        Dim RegSoftwareSmartMark6 As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\SmartMark6\Filters", True)
        For cur = 1 To 10
            ' Values come from filterSettings, not from the controls. All ten presets are
            ' rewritten each time, including ones not changed in this session.
            With filterSettings(cur)
                ' The on/off values are passed to SetValue as held, without CStr, unlike the
                ' numbers below.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSuccessive", .filterSuccessiveValue)
                ' Each name written here must be the same name readFilter reads, or the value is
                ' saved but never loaded.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterColor", .filterColorValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterColorRed", .filterColorRedValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterColorGreen", .filterColorGreenValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterColorBlue", .filterColorBlueValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterEvenOdd", .filterEvenOddValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterMultiple", .filterMultipleValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterEvenOddCount", .filterEvenOddCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterPrimeCount", .filterPrimeCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterLastDigit", .filterLastDigitValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterLastDigitCount", .filterLastDigitCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSecondDigitCount", .filterSecondDigitCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSecondDigit", .filterSecondDigitValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatLast", .filterRepeatLastValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatAllRecord", .filterRepeatAllRecordValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSum", .filterSumValue)
                ' CStr stores each number as text, so 21 becomes "21". That text is what
                ' readFilter's test against "None" and its CShort expect when loading.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSumMin", CStr(.filterSumMinValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSumMax", CStr(.filterSumMaxValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterHeadTail", .filterHeadTailValue)
                ' The head-and-tail bounds are also written as text, so 5 is stored as "5".
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterHeadTailMin", CStr(.filterHeadTailMinValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterHeadTailMax", CStr(.filterHeadTailMaxValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filter2PartSumDiff", .filter2PartSumDiffValue)
                ' The two-part bounds follow the same text form.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMin", CStr(.filter2PartSumDiffMinValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filter2PartSumDiffMax", CStr(.filter2PartSumDiffMaxValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterLargeSmall", .filterLargeSmallValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterDiffLastDigitCount", .filterDiffLastDigitCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterDiffSecondDigitCount", .filterDiffSecondDigitCountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSuccessiveColor", .filterSuccessiveColorValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSuccessiveTwo", .filterSuccessiveTwoValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSuccessiveThree", .filterSuccessiveThreeValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSuccessiveTwoThree", .filterSuccessiveTwoThreeValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSeparate", .filterSeparateValue)
                ' The separate bounds are written even when they equal the defaults, so a saved
                ' preset always has explicit Min and Max names.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSeparateMin", CStr(.filterSeparateMinValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSeparateMax", CStr(.filterSeparateMaxValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterDistribution", .filterDistributionValue)
                ' The mean is also written as text, so a negative mean such as -3 is stored as
                ' "-3".
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterDistributionMean", CStr(.filterDistributionMeanValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSumEvenOdd", .filterSumEvenOddValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSeparateMost", .filterSeparateMostValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatHeadTail", .filterRepeatHeadTailValue)
                ' Draw counts are written as text too, so 1 becomes "1".
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatHeadTailDraw", CStr(.filterRepeatHeadTailDrawValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeat2PartSumDiff", .filterRepeat2PartSumDiffValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeat2PartSumDiffDraw", CStr(.filterRepeat2PartSumDiffDrawValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSum", .filterRepeatSumValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSumDraw", CStr(.filterRepeatSumDrawValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterThreePartDiffSum", .filterThreePartDiffSumValue)
                ' The three-part bounds are written as text, matching their CShort load.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMin", CStr(.filterThreePartDiffSumMinValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterThreePartDiffSumMax", CStr(.filterThreePartDiffSumMaxValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatThreePartDiffSum", .filterRepeatThreePartDiffSumValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatThreePartDiffSumDraw", CStr(.filterRepeatThreePartDiffSumDrawValue))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterTeam12Count", .filterTeam12CountValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSumLastDigit", .filterRepeatSumLastDigitValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSumLastDigitDraw", CStr(.filterRepeatSumLastDigitDrawValue))
                ' The date-related choices are written as held, with no conversion.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterNextDrawMonth", .filterNextDrawMonthValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterNextDrawDay", .filterNextDrawDayValue)
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterNextDrawDate", .filterNextDrawDateValue)
                ' CStr of a Boolean gives "True" or "False", and that text is what readFilter
                ' later reads for each side-number flag.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount0", CStr(.filterSideNumberCount0))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount1", CStr(.filterSideNumberCount1))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount2", CStr(.filterSideNumberCount2))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount3", CStr(.filterSideNumberCount3))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount4", CStr(.filterSideNumberCount4))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount5", CStr(.filterSideNumberCount5))
                ' The seventh flag completes the set of side-number counts 0 to 6.
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterSideNumberCount6", CStr(.filterSideNumberCount6))
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSpecial", .filterRepeatSpecialValue)
                ' This is the last write for a preset. The With block ends next, so the following
                ' iteration binds to filterSettings(cur + 1).
                RegSoftwareSmartMark6.SetValue("(" & Format(cur, "00") & ")filterRepeatSpecialDraw", CStr(.filterRepeatSpecialDrawValue))
            End With
        Next
        ' This is written after all ten presets, so activeFilter changes only when every preset
        ' write succeeded. If currentFilter holds 4, this stores "4", which readFilter matches to
        ' optFilterSetting4.
        RegSoftwareSmartMark6.SetValue("activeFilter", CStr(currentFilter))
        ' This releases the Filters handle before the form closes.
        RegSoftwareSmartMark6.Close()
        ' This line is reached only when every SetValue above succeeded. An exception from any
        ' write leaves the form open.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only the controls change. filterSettings and the registry keep their values until
    ''' btnSave_Click writes filterSettings.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        resetFilter()
    End Sub
    ''' <summary>
    ''' Closes without writing, so the registry keeps the presets as they were.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing here writes, so the next readFilter loads the presets as they were last saved,
        ' whatever the controls or filterSettings held.
        Me.Close()
    End Sub
End Class
