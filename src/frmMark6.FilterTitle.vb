' Builds a Chinese summary of the active number-filter settings by appending one label for each
' enabled filter to the form-level string titleResultGen. Each setting is read from filterCurrent
' and matched by exact string comparison against code values such as "1" to "6". A matched value
' appends a fixed label. Range and lookback filters also append numbers, which are converted with
' CInt. Labels are added in a fixed order and each ends with two spaces, so the result reads as
' one space-separated line. Option Strict Off allows the implicit conversions and the late-bound
' And over the side-number counts in the final no-filter test.
Option Strict Off
Option Explicit On
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends to titleResultGen and never assigns it fresh, so the caller must reset it before
    ''' calling, or labels from an earlier call stay at the front and pile up. It takes no
    ''' parameters and returns nothing. Its only input is filterCurrent and its only effect is the
    ''' longer titleResultGen. It shares its name with the seven-argument overload it calls further
    ''' down, and the two are told apart by signature.
    ''' </summary>
    Private Sub filterTitle()
        ' Consecutive-run filter: the value is the run length to exclude, "2" to "6", and it is
        ' written as a Chinese numeral in the label. For example, "3" appends 無三連號碼 followed by
        ' two spaces. Any other value, including "None", "0" or "1", adds nothing here. Because
        ' the branches are ElseIf, each filter adds at most one label.
        If filterCurrent.filterSuccessiveValue = "2" Then
            titleResultGen = titleResultGen & "無二連號碼  "
        ElseIf filterCurrent.filterSuccessiveValue = "3" Then
            titleResultGen = titleResultGen & "無三連號碼  "
        ElseIf filterCurrent.filterSuccessiveValue = "4" Then
            titleResultGen = titleResultGen & "無四連號碼  "
        ElseIf filterCurrent.filterSuccessiveValue = "5" Then
            titleResultGen = titleResultGen & "無五連號碼  "
        ElseIf filterCurrent.filterSuccessiveValue = "6" Then
            titleResultGen = titleResultGen & "無六連號碼  "
        End If
        ' Same mapping for runs of multiples (倍數), with values "2" to "6".
        If filterCurrent.filterMultipleValue = "2" Then
            titleResultGen = titleResultGen & "無二連倍數號碼  "
        ElseIf filterCurrent.filterMultipleValue = "3" Then
            titleResultGen = titleResultGen & "無三連倍數號碼  "
        ElseIf filterCurrent.filterMultipleValue = "4" Then
            titleResultGen = titleResultGen & "無四連倍數號碼  "
        ElseIf filterCurrent.filterMultipleValue = "5" Then
            titleResultGen = titleResultGen & "無五連倍數號碼  "
        ElseIf filterCurrent.filterMultipleValue = "6" Then
            titleResultGen = titleResultGen & "無六連倍數號碼  "
        End If
        ' Same mapping for runs of alternating even/odd (雙單) numbers, with values "2" to "6".
        If filterCurrent.filterEvenOddValue = "2" Then
            titleResultGen = titleResultGen & "無二連雙單號碼  "
        ElseIf filterCurrent.filterEvenOddValue = "3" Then
            titleResultGen = titleResultGen & "無三連雙單號碼  "
        ElseIf filterCurrent.filterEvenOddValue = "4" Then
            titleResultGen = titleResultGen & "無四連雙單號碼  "
        ElseIf filterCurrent.filterEvenOddValue = "5" Then
            titleResultGen = titleResultGen & "無五連雙單號碼  "
        ElseIf filterCurrent.filterEvenOddValue = "6" Then
            titleResultGen = titleResultGen & "無六連雙單號碼  "
        End If
        ' The last-digit run filter handles only "2" to "5". A "6" adds no label here, yet it is
        ' neither "None" nor "0", so it still prevents the no-filter marker at the end.
        If filterCurrent.filterLastDigitValue = "2" Then
            titleResultGen = titleResultGen & "無二連相同個位  "
        ElseIf filterCurrent.filterLastDigitValue = "3" Then
            titleResultGen = titleResultGen & "無三連相同個位  "
        ElseIf filterCurrent.filterLastDigitValue = "4" Then
            titleResultGen = titleResultGen & "無四連相同個位  "
        ElseIf filterCurrent.filterLastDigitValue = "5" Then
            titleResultGen = titleResultGen & "無五連相同個位  "
        End If
        ' Tens-digit runs, values "2" to "6", with the same label shape as the last-digit runs
        ' above.
        If filterCurrent.filterSecondDigitValue = "2" Then
            titleResultGen = titleResultGen & "無二連相同十位  "
        ElseIf filterCurrent.filterSecondDigitValue = "3" Then
            titleResultGen = titleResultGen & "無三連相同十位  "
        ElseIf filterCurrent.filterSecondDigitValue = "4" Then
            titleResultGen = titleResultGen & "無四連相同十位  "
        ElseIf filterCurrent.filterSecondDigitValue = "5" Then
            titleResultGen = titleResultGen & "無五連相同十位  "
        ElseIf filterCurrent.filterSecondDigitValue = "6" Then
            titleResultGen = titleResultGen & "無六連相同十位  "
        End If
        ' The prime-count filter is the first that accepts "1". "1" appends 無質數號碼 with no numeral,
        ' while "2" to "6" put the count in front of 質數.
        If filterCurrent.filterPrimeCountValue = "1" Then
            titleResultGen = titleResultGen & "無質數號碼  "
        ElseIf filterCurrent.filterPrimeCountValue = "2" Then
            titleResultGen = titleResultGen & "無二質數號碼  "
        ElseIf filterCurrent.filterPrimeCountValue = "3" Then
            titleResultGen = titleResultGen & "無三質數號碼  "
        ElseIf filterCurrent.filterPrimeCountValue = "4" Then
            titleResultGen = titleResultGen & "無四質數號碼  "
        ElseIf filterCurrent.filterPrimeCountValue = "5" Then
            titleResultGen = titleResultGen & "無五質數號碼  "
        ElseIf filterCurrent.filterPrimeCountValue = "6" Then
            titleResultGen = titleResultGen & "無六質數號碼  "
        End If
        ' The even/odd count filter handles only "4" to "6"; "1" to "3" produce no label.
        If filterCurrent.filterEvenOddCountValue = "4" Then
            titleResultGen = titleResultGen & "無四雙單號碼  "
        ElseIf filterCurrent.filterEvenOddCountValue = "5" Then
            titleResultGen = titleResultGen & "無五雙單號碼  "
        ElseIf filterCurrent.filterEvenOddCountValue = "6" Then
            titleResultGen = titleResultGen & "無六雙單號碼  "
        End If
        ' Count of numbers sharing a last digit, values "2" to "5".
        If filterCurrent.filterLastDigitCountValue = "2" Then
            titleResultGen = titleResultGen & "無二相同個位  "
        ElseIf filterCurrent.filterLastDigitCountValue = "3" Then
            titleResultGen = titleResultGen & "無三相同個位  "
        ElseIf filterCurrent.filterLastDigitCountValue = "4" Then
            titleResultGen = titleResultGen & "無四相同個位  "
        ElseIf filterCurrent.filterLastDigitCountValue = "5" Then
            titleResultGen = titleResultGen & "無五相同個位  "
        End If
        ' Count of numbers sharing a tens digit, values "3" to "6"; "2" is not mapped and adds
        ' nothing.
        If filterCurrent.filterSecondDigitCountValue = "3" Then
            titleResultGen = titleResultGen & "無三相同十位  "
        ElseIf filterCurrent.filterSecondDigitCountValue = "4" Then
            titleResultGen = titleResultGen & "無四相同十位  "
        ElseIf filterCurrent.filterSecondDigitCountValue = "5" Then
            titleResultGen = titleResultGen & "無五相同十位  "
        ElseIf filterCurrent.filterSecondDigitCountValue = "6" Then
            titleResultGen = titleResultGen & "無六相同十位  "
        End If
        ' Unlike the 無 (no) labels around it, the colour filter is worded as a minimum. "2" or "3"
        ' appends 最少 (at least) with that number of colours.
        If filterCurrent.filterColorValue = "2" Then
            titleResultGen = titleResultGen & "最少二隻顏色波  "
        ElseIf filterCurrent.filterColorValue = "3" Then
            titleResultGen = titleResultGen & "最少三隻顏色波  "
        End If
        ' Per-colour count: "1" gives the bare 無紅色波, and "2" to "6" insert the count, for example
        ' "4" gives 無四紅色波. The green and blue blocks below use the same mapping with 綠 and 藍.
        If filterCurrent.filterColorRedValue = "1" Then
            titleResultGen = titleResultGen & "無紅色波  "
        ElseIf filterCurrent.filterColorRedValue = "2" Then
            titleResultGen = titleResultGen & "無二紅色波  "
        ElseIf filterCurrent.filterColorRedValue = "3" Then
            titleResultGen = titleResultGen & "無三紅色波  "
        ElseIf filterCurrent.filterColorRedValue = "4" Then
            titleResultGen = titleResultGen & "無四紅色波  "
        ElseIf filterCurrent.filterColorRedValue = "5" Then
            titleResultGen = titleResultGen & "無五紅色波  "
        ElseIf filterCurrent.filterColorRedValue = "6" Then
            titleResultGen = titleResultGen & "無六紅色波  "
        End If
        If filterCurrent.filterColorGreenValue = "1" Then
            titleResultGen = titleResultGen & "無綠色波  "
        ElseIf filterCurrent.filterColorGreenValue = "2" Then
            titleResultGen = titleResultGen & "無二綠色波  "
        ElseIf filterCurrent.filterColorGreenValue = "3" Then
            titleResultGen = titleResultGen & "無三綠色波  "
        ElseIf filterCurrent.filterColorGreenValue = "4" Then
            titleResultGen = titleResultGen & "無四綠色波  "
        ElseIf filterCurrent.filterColorGreenValue = "5" Then
            titleResultGen = titleResultGen & "無五綠色波  "
        ElseIf filterCurrent.filterColorGreenValue = "6" Then
            titleResultGen = titleResultGen & "無六綠色波  "
        End If
        If filterCurrent.filterColorBlueValue = "1" Then
            titleResultGen = titleResultGen & "無藍色波  "
        ElseIf filterCurrent.filterColorBlueValue = "2" Then
            titleResultGen = titleResultGen & "無二藍色波  "
        ElseIf filterCurrent.filterColorBlueValue = "3" Then
            titleResultGen = titleResultGen & "無三藍色波  "
        ElseIf filterCurrent.filterColorBlueValue = "4" Then
            titleResultGen = titleResultGen & "無四藍色波  "
        ElseIf filterCurrent.filterColorBlueValue = "5" Then
            titleResultGen = titleResultGen & "無五藍色波  "
        ElseIf filterCurrent.filterColorBlueValue = "6" Then
            titleResultGen = titleResultGen & "無六藍色波  "
        End If
        ' Repeats from the previous draw: "1" appends 無重複上期號碼, and "2" to "6" name how many
        ' numbers from the previous draw are excluded.
        If filterCurrent.filterRepeatLastValue = "1" Then
            titleResultGen = titleResultGen & "無重複上期號碼  "
        ElseIf filterCurrent.filterRepeatLastValue = "2" Then
            titleResultGen = titleResultGen & "無二上期號碼  "
        ElseIf filterCurrent.filterRepeatLastValue = "3" Then
            titleResultGen = titleResultGen & "無三上期號碼  "
        ElseIf filterCurrent.filterRepeatLastValue = "4" Then
            titleResultGen = titleResultGen & "無四上期號碼  "
        ElseIf filterCurrent.filterRepeatLastValue = "5" Then
            titleResultGen = titleResultGen & "無五上期號碼  "
        ElseIf filterCurrent.filterRepeatLastValue = "6" Then
            titleResultGen = titleResultGen & "無六上期號碼  "
        End If
        ' Same mapping as the previous-draw filter, but against all recorded draw results
        ' (所有攪珠結果).
        If filterCurrent.filterRepeatAllRecordValue = "1" Then
            titleResultGen = titleResultGen & "無重複所有攪珠結果  "
        ElseIf filterCurrent.filterRepeatAllRecordValue = "2" Then
            titleResultGen = titleResultGen & "無二所有攪珠結果  "
        ElseIf filterCurrent.filterRepeatAllRecordValue = "3" Then
            titleResultGen = titleResultGen & "無三所有攪珠結果  "
        ElseIf filterCurrent.filterRepeatAllRecordValue = "4" Then
            titleResultGen = titleResultGen & "無四所有攪珠結果  "
        ElseIf filterCurrent.filterRepeatAllRecordValue = "5" Then
            titleResultGen = titleResultGen & "無五所有攪珠結果  "
        ElseIf filterCurrent.filterRepeatAllRecordValue = "6" Then
            titleResultGen = titleResultGen & "無六所有攪珠結果  "
        End If
        ' Range filters use "1" as the on switch and print their bounds through CInt. For example,
        ' min "100" and max "180" give 總和限制在 100 至 180 之間. CInt rounds a fractional value to the
        ' nearest integer, sending halves to the even one. It throws InvalidCastException if a
        ' bound is text that cannot be read as a number, which ends the whole method with
        ' titleResultGen only partly built.
        If filterCurrent.filterSumValue = "1" Then
            titleResultGen = titleResultGen & "總和限制在 " & CInt(filterCurrent.filterSumMinValue) & " 至 " & CInt(filterCurrent.filterSumMaxValue) & " 之間  "
        End If
        ' Same range format for the distance between the first and last number (頭尾相距).
        If filterCurrent.filterHeadTailValue = "1" Then
            titleResultGen = titleResultGen & "頭尾相距限制在 " & CInt(filterCurrent.filterHeadTailMinValue) & " 至 " & CInt(filterCurrent.filterHeadTailMaxValue) & " 之間  "
        End If
        ' Same range format for the difference between the sums of the head and tail parts.
        If filterCurrent.filter2PartSumDiffValue = "1" Then
            titleResultGen = titleResultGen & "頭尾段總和相距限制在 " & CInt(filterCurrent.filter2PartSumDiffMinValue) & " 至 " & CInt(filterCurrent.filter2PartSumDiffMaxValue) & " 之間  "
        End If
        ' Two-way choice: "1" excludes small totals and "2" excludes large ones. No single value
        ' names both.
        If filterCurrent.filterLargeSmallValue = "1" Then
            titleResultGen = titleResultGen & "無總和小  "
        ElseIf filterCurrent.filterLargeSmallValue = "2" Then
            titleResultGen = titleResultGen & "無總和大  "
        End If
        ' These labels start with 有 (has) instead of 無. Values "2" to "6" are the count of
        ' distinct last digits, so "4" gives 有四不同個位.
        If filterCurrent.filterDiffLastDigitCountValue = "2" Then
            titleResultGen = titleResultGen & "有二不同個位  "
        ElseIf filterCurrent.filterDiffLastDigitCountValue = "3" Then
            titleResultGen = titleResultGen & "有三不同個位  "
        ElseIf filterCurrent.filterDiffLastDigitCountValue = "4" Then
            titleResultGen = titleResultGen & "有四不同個位  "
        ElseIf filterCurrent.filterDiffLastDigitCountValue = "5" Then
            titleResultGen = titleResultGen & "有五不同個位  "
        ElseIf filterCurrent.filterDiffLastDigitCountValue = "6" Then
            titleResultGen = titleResultGen & "有六不同個位  "
        End If
        ' Distinct tens digits, values "1" to "5". Unlike the prime and colour filters, "1" here
        ' keeps the numeral and gives 無一不同十位.
        If filterCurrent.filterDiffSecondDigitCountValue = "1" Then
            titleResultGen = titleResultGen & "無一不同十位  "
        ElseIf filterCurrent.filterDiffSecondDigitCountValue = "2" Then
            titleResultGen = titleResultGen & "無二不同十位  "
        ElseIf filterCurrent.filterDiffSecondDigitCountValue = "3" Then
            titleResultGen = titleResultGen & "無三不同十位  "
        ElseIf filterCurrent.filterDiffSecondDigitCountValue = "4" Then
            titleResultGen = titleResultGen & "無四不同十位  "
        ElseIf filterCurrent.filterDiffSecondDigitCountValue = "5" Then
            titleResultGen = titleResultGen & "無五不同十位  "
        End If
        ' Runs of the same colour, values "2" to "6".
        If filterCurrent.filterSuccessiveColorValue = "2" Then
            titleResultGen = titleResultGen & "無二連顏色  "
        ElseIf filterCurrent.filterSuccessiveColorValue = "3" Then
            titleResultGen = titleResultGen & "無三連顏色  "
        ElseIf filterCurrent.filterSuccessiveColorValue = "4" Then
            titleResultGen = titleResultGen & "無四連顏色  "
        ElseIf filterCurrent.filterSuccessiveColorValue = "5" Then
            titleResultGen = titleResultGen & "無五連顏色  "
        ElseIf filterCurrent.filterSuccessiveColorValue = "6" Then
            titleResultGen = titleResultGen & "無六連顏色  "
        End If
        ' Number of consecutive pairs to exclude, values "1" to "3". Here the numeral counts
        ' pairs, not run length.
        If filterCurrent.filterSuccessiveTwoValue = "1" Then
            titleResultGen = titleResultGen & "無一對二連  "
        ElseIf filterCurrent.filterSuccessiveTwoValue = "2" Then
            titleResultGen = titleResultGen & "無二對二連  "
        ElseIf filterCurrent.filterSuccessiveTwoValue = "3" Then
            titleResultGen = titleResultGen & "無三對二連  "
        End If
        ' Number of three-number runs to exclude; only "1" and "2" are mapped.
        If filterCurrent.filterSuccessiveThreeValue = "1" Then
            titleResultGen = titleResultGen & "無一對三連  "
        ElseIf filterCurrent.filterSuccessiveThreeValue = "2" Then
            titleResultGen = titleResultGen & "無二對三連  "
        End If
        ' A single switch that excludes a two-run and a three-run together.
        If filterCurrent.filterSuccessiveTwoThreeValue = "1" Then
            titleResultGen = titleResultGen & "無二連+三連  "
        End If
        ' Range of the gap in draws (相隔期數), using the same min/max format and CInt conversion as
        ' the sum range.
        If filterCurrent.filterSeparateValue = "1" Then
            titleResultGen = titleResultGen & "相隔期數限制在 " & CInt(filterCurrent.filterSeparateMinValue) & " 至 " & CInt(filterCurrent.filterSeparateMaxValue) & " 之間  "
        End If
        ' Combines the repeat count "4" to "6" with the split point from
        ' filterDistributionMeanValue, counted in draws. For example, "5" with a mean of "8" gives
        ' 無五重複相隔期數分佈 [分隔設定在 8 期].
        If filterCurrent.filterDistributionValue = "4" Then
            titleResultGen = titleResultGen & "無四重複相隔期數分佈 [分隔位設定在 " & CInt(filterCurrent.filterDistributionMeanValue) & " 期]  "
        ElseIf filterCurrent.filterDistributionValue = "5" Then
            titleResultGen = titleResultGen & "無五重複相隔期數分佈 [分隔設定在 " & CInt(filterCurrent.filterDistributionMeanValue) & " 期]  "
        ElseIf filterCurrent.filterDistributionValue = "6" Then
            titleResultGen = titleResultGen & "無六重複相隔期數分佈 [分隔設定在 " & CInt(filterCurrent.filterDistributionMeanValue) & " 期]  "
        End If
        ' Parity of the total: "1" excludes even totals and "2" excludes odd ones.
        If filterCurrent.filterSumEvenOddValue = "1" Then
            titleResultGen = titleResultGen & "無總和雙  "
        ElseIf filterCurrent.filterSumEvenOddValue = "2" Then
            titleResultGen = titleResultGen & "無總和單  "
        End If
        ' A single switch with no count attached.
        If filterCurrent.filterSeparateMostValue = "1" Then
            titleResultGen = titleResultGen & "無相隔最耐號碼  "
        End If
        ' Lookback filters put the window size, converted by CInt, between 無重複近 and 期. For
        ' example, a draw value of "10" gives 無重複近10期頭尾號碼相距. The same shape is used for the
        ' two-part difference, the sum, the three-part sum, the sum's last digit and the special
        ' number below.
        If filterCurrent.filterRepeatHeadTailValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeatHeadTailDrawValue) & "期頭尾號碼相距  "
        End If
        If filterCurrent.filterRepeat2PartSumDiffValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeat2PartSumDiffDrawValue) & "期頭尾段總和相距  "
        End If
        If filterCurrent.filterRepeatSumValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeatSumDrawValue) & "期總和  "
        End If
        ' Range of the three-part difference sum, in the same min/max format as the other ranges.
        If filterCurrent.filterThreePartDiffSumValue = "1" Then
            titleResultGen = titleResultGen & "三段相距總和限制在 " & CInt(filterCurrent.filterThreePartDiffSumMinValue) & " 至 " & CInt(filterCurrent.filterThreePartDiffSumMaxValue) & " 之間  "
        End If
        If filterCurrent.filterRepeatThreePartDiffSumValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeatThreePartDiffSumDrawValue) & "期三段相距總和  "
        End If
        ' Count of numbers sharing a zodiac sign (生肖), values "2" to "5".
        If filterCurrent.filterTeam12CountValue = "2" Then
            titleResultGen = titleResultGen & "無二相同生肖  "
        ElseIf filterCurrent.filterTeam12CountValue = "3" Then
            titleResultGen = titleResultGen & "無三相同生肖  "
        ElseIf filterCurrent.filterTeam12CountValue = "4" Then
            titleResultGen = titleResultGen & "無四相同生肖  "
        ElseIf filterCurrent.filterTeam12CountValue = "5" Then
            titleResultGen = titleResultGen & "無五相同生肖  "
        End If
        If filterCurrent.filterRepeatSumLastDigitValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeatSumLastDigitDrawValue) & "期總和尾數  "
        End If
        ' The next-draw month, day and combined month-and-date filters are independent "1"
        ' switches, so all three labels can appear together.
        If filterCurrent.filterNextDrawMonthValue = "1" Then
            titleResultGen = titleResultGen & "無下期開獎月份  "
        End If
        If filterCurrent.filterNextDrawDayValue = "1" Then
            titleResultGen = titleResultGen & "無下期開獎日期  "
        End If
        If filterCurrent.filterNextDrawDateValue = "1" Then
            titleResultGen = titleResultGen & "無下期開獎月份和日期  "
        End If
        ' The side-number part is delegated to the seven-argument filterTitle overload. It
        ' receives the label 邊緣號碼 and the seven side-number count settings, and its returned
        ' string is appended unchanged between the next-draw labels and the special-number label.
        titleResultGen = titleResultGen & filterTitle("邊緣號碼", filterCurrent.filterSideNumberCount0, filterCurrent.filterSideNumberCount1, filterCurrent.filterSideNumberCount2, filterCurrent.filterSideNumberCount3, filterCurrent.filterSideNumberCount4, filterCurrent.filterSideNumberCount5, filterCurrent.filterSideNumberCount6)
        If filterCurrent.filterRepeatSpecialValue = "1" Then
            titleResultGen = titleResultGen & "無重複近" & CInt(filterCurrent.filterRepeatSpecialDrawValue) & "期特別號碼  "
        End If

        ' The no-filter marker 冇過濾 is appended only when every string setting checked above is
        ' "None" or "0". A value the earlier blocks ignore, such as "1" for the even/odd count,
        ' adds no label but still blocks the marker. The side-number counts are not compared with
        ' anything. They are joined with And, so the marker also needs that combined value to
        ' convert to True. On two strings, + concatenates the same way as &.
        If (filterCurrent.filterSuccessiveValue = "None" Or filterCurrent.filterSuccessiveValue = "0") And (filterCurrent.filterColorValue = "None" Or filterCurrent.filterColorValue = "0") And (filterCurrent.filterColorRedValue = "None" Or filterCurrent.filterColorRedValue = "0") And (filterCurrent.filterColorGreenValue = "None" Or filterCurrent.filterColorGreenValue = "0") And (filterCurrent.filterColorBlueValue = "None" Or filterCurrent.filterColorBlueValue = "0") And (filterCurrent.filterEvenOddValue = "None" Or filterCurrent.filterEvenOddValue = "0") And (filterCurrent.filterMultipleValue = "None" Or filterCurrent.filterMultipleValue = "0") And (filterCurrent.filterEvenOddCountValue = "None" Or filterCurrent.filterEvenOddCountValue = "0") And (filterCurrent.filterPrimeCountValue = "None" Or filterCurrent.filterPrimeCountValue = "0") And (filterCurrent.filterLastDigitValue = "None" Or filterCurrent.filterLastDigitValue = "0") And (filterCurrent.filterLastDigitCountValue = "None" Or filterCurrent.filterLastDigitCountValue = "0") And (filterCurrent.filterSecondDigitCountValue = "None" Or filterCurrent.filterSecondDigitCountValue = "0") And (filterCurrent.filterSecondDigitValue = "None" Or filterCurrent.filterSecondDigitValue = "0") And (filterCurrent.filterRepeatLastValue = "None" Or filterCurrent.filterRepeatLastValue = "0") And (filterCurrent.filterRepeatAllRecordValue = "None" Or filterCurrent.filterRepeatAllRecordValue = "0") And (filterCurrent.filterSumValue = "None" Or filterCurrent.filterSumValue = "0") And (filterCurrent.filterHeadTailValue = "None" Or filterCurrent.filterHeadTailValue = "0") And (filterCurrent.filter2PartSumDiffValue = "None" Or filterCurrent.filter2PartSumDiffValue = "0") And (filterCurrent.filterLargeSmallValue = "None" Or filterCurrent.filterLargeSmallValue = "0") And (filterCurrent.filterDiffLastDigitCountValue = "None" Or filterCurrent.filterDiffLastDigitCountValue = "0") And (filterCurrent.filterDiffSecondDigitCountValue = "None" Or filterCurrent.filterDiffSecondDigitCountValue = "0") And (filterCurrent.filterSuccessiveColorValue = "None" Or filterCurrent.filterSuccessiveColorValue = "0") And (filterCurrent.filterSuccessiveTwoValue = "None" Or filterCurrent.filterSuccessiveTwoValue = "0") And (filterCurrent.filterSuccessiveThreeValue = "None" Or filterCurrent.filterSuccessiveThreeValue = "0") And (filterCurrent.filterSuccessiveTwoThreeValue = "None" Or filterCurrent.filterSuccessiveTwoThreeValue = "0") And (filterCurrent.filterSeparateValue = "None" Or filterCurrent.filterSeparateValue = "0") And (filterCurrent.filterSeparateMostValue = "None" Or filterCurrent.filterSeparateMostValue = "0") And (filterCurrent.filterDistributionValue = "None" Or filterCurrent.filterDistributionValue = "0") And (filterCurrent.filterSumEvenOddValue = "None" Or filterCurrent.filterSumEvenOddValue = "0") And (filterCurrent.filterRepeatHeadTailValue = "None" Or filterCurrent.filterRepeatHeadTailValue = "0") And (filterCurrent.filterRepeat2PartSumDiffValue = "None" Or filterCurrent.filterRepeat2PartSumDiffValue = "0") And (filterCurrent.filterRepeatSumValue = "None" Or filterCurrent.filterRepeatSumValue = "0") And (filterCurrent.filterRepeatSumLastDigitValue = "None" Or filterCurrent.filterRepeatSumLastDigitValue = "0") And (filterCurrent.filterThreePartDiffSumValue = "None" Or filterCurrent.filterThreePartDiffSumValue = "0") And (filterCurrent.filterRepeatThreePartDiffSumValue = "None" Or filterCurrent.filterRepeatThreePartDiffSumValue = "0") And (filterCurrent.filterTeam12CountValue = "None" Or filterCurrent.filterTeam12CountValue = "0") And (filterCurrent.filterNextDrawMonthValue = "None" Or filterCurrent.filterNextDrawMonthValue = "0") And (filterCurrent.filterNextDrawDayValue = "None" Or filterCurrent.filterNextDrawDayValue = "0") And (filterCurrent.filterNextDrawDateValue = "None" Or filterCurrent.filterNextDrawDateValue = "0") And (filterCurrent.filterSideNumberCount0 And filterCurrent.filterSideNumberCount1 And filterCurrent.filterSideNumberCount2 And filterCurrent.filterSideNumberCount3 And filterCurrent.filterSideNumberCount4 And filterCurrent.filterSideNumberCount5 And filterCurrent.filterSideNumberCount6) And (filterCurrent.filterRepeatSpecialValue = "None" Or filterCurrent.filterRepeatSpecialValue = "0") Then titleResultGen = titleResultGen + "冇過濾"
    End Sub

End Class
