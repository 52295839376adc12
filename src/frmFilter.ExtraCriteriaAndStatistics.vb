' Keeps the current filter's entry in filterSettings in step with the extra-criteria controls, and
' opens the statistic windows that answer questions about past draws. Each radio-button handler
' writes a short string code into filterSettings(currentFilter) when its option becomes checked.
' Check boxes go through filterButtonClick, and numeric spinners store a Short and rewrite the
' captions that show their value. Statistic buttons lead to showStatistic, either directly or
' through calculateStatistic, calculateABStatistic and calculate50Statistic; these pick the window
' type, pass the question text and the button, and disable that button. Every handler reads
' currentFilter at the moment it runs, so that index decides which entry a change lands in,
' including changes made when code sets these controls.
Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every value change, whether typed, spun or set by code. Both the group caption and
    ''' the button caption embed the current Value, and the same number is stored as a Short. CShort
    ''' rounds any fractional part to the nearest even whole number and raises OverflowException
    ''' outside the Short range, so the spinner's Minimum and Maximum must stay within that range.
    ''' </summary>
    Private Sub nudDistributionMean_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudDistributionMean.ValueChanged
        grpDistribution.Text = "相隔期數分佈 (分隔位設定在 " & nudDistributionMean.Value & " 期)"
        filterSettings(currentFilter).filterDistributionMeanValue = CShort(nudDistributionMean.Value)
        btnDistributionStatistic.Text = "相隔 " & nudDistributionMean.Value & " 期或以上中過6個號碼嗎?"
    End Sub
    ''' <summary>
    ''' A radio button raises CheckedChanged both when it becomes checked and when it is cleared, so
    ''' the If guard lets only the newly checked option write. When optSuccessiveColor3 is picked
    ''' while optSuccessiveColor0 was selected, both raise the event, but only optSuccessiveColor3
    ''' stores a value.
    ''' </summary>
    Private Sub optSuccessiveColor0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor0.CheckedChanged
        ' The stored code is a string equal to the option's name suffix. This group has no option
        ' 1, so the only codes are "0" and "2" through "6", and anything reading the setting must
        ' compare against these exact strings.
        If optSuccessiveColor0.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "0"
    End Sub
    Private Sub optSuccessiveColor2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor2.CheckedChanged
        If optSuccessiveColor2.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "2"
    End Sub
    Private Sub optSuccessiveColor3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor3.CheckedChanged
        If optSuccessiveColor3.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "3"
    End Sub
    Private Sub optSuccessiveColor4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor4.CheckedChanged
        If optSuccessiveColor4.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "4"
    End Sub
    Private Sub optSuccessiveColor5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor5.CheckedChanged
        If optSuccessiveColor5.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "5"
    End Sub
    Private Sub optSuccessiveColor6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveColor6.CheckedChanged
        If optSuccessiveColor6.Checked Then filterSettings(currentFilter).filterSuccessiveColorValue = "6"
    End Sub
    ''' <summary>
    ''' Same guarded pattern, with codes "0" to "3" written to filterSuccessiveTwoValue.
    ''' </summary>
    Private Sub optSuccessiveTwo0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwo0.CheckedChanged
        If optSuccessiveTwo0.Checked Then filterSettings(currentFilter).filterSuccessiveTwoValue = "0"
    End Sub
    Private Sub optSuccessiveTwo1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwo1.CheckedChanged
        If optSuccessiveTwo1.Checked Then filterSettings(currentFilter).filterSuccessiveTwoValue = "1"
    End Sub
    Private Sub optSuccessiveTwo2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwo2.CheckedChanged
        If optSuccessiveTwo2.Checked Then filterSettings(currentFilter).filterSuccessiveTwoValue = "2"
    End Sub
    Private Sub optSuccessiveTwo3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwo3.CheckedChanged
        If optSuccessiveTwo3.Checked Then filterSettings(currentFilter).filterSuccessiveTwoValue = "3"
    End Sub
    ''' <summary>
    ''' Codes "0" to "2" for filterSuccessiveThreeValue.
    ''' </summary>
    Private Sub optSuccessiveThree0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveThree0.CheckedChanged
        If optSuccessiveThree0.Checked Then filterSettings(currentFilter).filterSuccessiveThreeValue = "0"
    End Sub
    Private Sub optSuccessiveThree1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveThree1.CheckedChanged
        If optSuccessiveThree1.Checked Then filterSettings(currentFilter).filterSuccessiveThreeValue = "1"
    End Sub
    Private Sub optSuccessiveThree2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveThree2.CheckedChanged
        If optSuccessiveThree2.Checked Then filterSettings(currentFilter).filterSuccessiveThreeValue = "2"
    End Sub
    ''' <summary>
    ''' Only "0" and "1" exist for filterSuccessiveTwoThreeValue.
    ''' </summary>
    Private Sub optSuccessiveTwoThree0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwoThree0.CheckedChanged
        If optSuccessiveTwoThree0.Checked Then filterSettings(currentFilter).filterSuccessiveTwoThreeValue = "0"
    End Sub
    Private Sub optSuccessiveTwoThree1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSuccessiveTwoThree1.CheckedChanged
        If optSuccessiveTwoThree1.Checked Then filterSettings(currentFilter).filterSuccessiveTwoThreeValue = "1"
    End Sub

    ''' <summary>
    ''' Two-way choices such as this one store only "0" or "1"; neither code is interpreted in these
    ''' handlers.
    ''' </summary>
    Private Sub optSeparate0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSeparate0.CheckedChanged
        If optSeparate0.Checked Then filterSettings(currentFilter).filterSeparateValue = "0"
    End Sub
    Private Sub optSeparate1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSeparate1.CheckedChanged
        If optSeparate1.Checked Then filterSettings(currentFilter).filterSeparateValue = "1"
    End Sub

    ''' <summary>
    ''' Distribution codes skip 1 to 3, so only "0", "4", "5" and "6" can be stored, each matching
    ''' its option's suffix.
    ''' </summary>
    Private Sub optDistribution0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDistribution0.CheckedChanged
        If optDistribution0.Checked Then filterSettings(currentFilter).filterDistributionValue = "0"
    End Sub
    Private Sub optDistribution4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDistribution4.CheckedChanged
        If optDistribution4.Checked Then filterSettings(currentFilter).filterDistributionValue = "4"
    End Sub
    Private Sub optDistribution5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDistribution5.CheckedChanged
        If optDistribution5.Checked Then filterSettings(currentFilter).filterDistributionValue = "5"
    End Sub
    Private Sub optDistribution6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDistribution6.CheckedChanged
        If optDistribution6.Checked Then filterSettings(currentFilter).filterDistributionValue = "6"
    End Sub

    ''' <summary>
    ''' Three-way choice storing "0", "1" or "2" in filterSumEvenOddValue.
    ''' </summary>
    Private Sub optSumEvenOdd0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSumEvenOdd0.CheckedChanged
        If optSumEvenOdd0.Checked Then filterSettings(currentFilter).filterSumEvenOddValue = "0"
    End Sub
    Private Sub optSumEvenOdd1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSumEvenOdd1.CheckedChanged
        If optSumEvenOdd1.Checked Then filterSettings(currentFilter).filterSumEvenOddValue = "1"
    End Sub
    Private Sub optSumEvenOdd2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSumEvenOdd2.CheckedChanged
        If optSumEvenOdd2.Checked Then filterSettings(currentFilter).filterSumEvenOddValue = "2"
    End Sub

    ''' <summary>
    ''' Two-way choice stored as "0" or "1" in filterSeparateMostValue.
    ''' </summary>
    Private Sub optSeparateMost0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSeparateMost0.CheckedChanged
        If optSeparateMost0.Checked Then filterSettings(currentFilter).filterSeparateMostValue = "0"
    End Sub
    Private Sub optSeparateMost1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSeparateMost1.CheckedChanged
        If optSeparateMost1.Checked Then filterSettings(currentFilter).filterSeparateMostValue = "1"
    End Sub

    ''' <summary>
    ''' Yes/no pair for the head-tail repeat rule; the draw count it applies to is kept separately
    ''' by nudRepeatHeadTailDraw.
    ''' </summary>
    Private Sub optRepeatHeadTail0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatHeadTail0.CheckedChanged
        If optRepeatHeadTail0.Checked Then filterSettings(currentFilter).filterRepeatHeadTailValue = "0"
    End Sub
    Private Sub optRepeatHeadTail1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatHeadTail1.CheckedChanged
        If optRepeatHeadTail1.Checked Then filterSettings(currentFilter).filterRepeatHeadTailValue = "1"
    End Sub
    ''' <summary>
    ''' Draw-count spinner for the head-tail repeat rule: it updates the option caption, the stored
    ''' count and the button caption, all from the same Value.
    ''' </summary>
    Private Sub nudRepeatHeadTailDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatHeadTailDraw.ValueChanged
        ' showStatistic disabled this button when its window opened. Changing the count enables it
        ' again even if that window is still showing, so another window can be opened after a new
        ' count is chosen.
        btnRepeatHeadTailStatistic.Enabled = True

        ' important to update panel text first
        optRepeatHeadTail1.Text = "無重複近 " & nudRepeatHeadTailDraw.Value & " 期頭尾號碼相距"
        ' The question passed on click carries no count. In this handler the count is kept only in
        ' this setting and in the two captions.
        filterSettings(currentFilter).filterRepeatHeadTailDrawValue = CShort(nudRepeatHeadTailDraw.Value)
        btnRepeatHeadTailStatistic.Text = "近 " & nudRepeatHeadTailDraw.Value & " 期內有重複頭尾號碼相距嗎?"
    End Sub
    ''' <summary>
    ''' The fixed question here differs from the button caption built in
    ''' nudRepeatHeadTailDraw_ValueChanged: the caption shows the count, the question does not.
    ''' </summary>
    Private Sub btnRepeatHeadTailStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatHeadTailStatistic.Click
        Me.calculateABStatistic("這期數內有重複頭尾號碼相距嗎?", btnRepeatHeadTailStatistic)
    End Sub

    ''' <summary>
    ''' Yes/no pair for repeats of the two-part sum difference, stored as "0" or "1".
    ''' </summary>
    Private Sub optRepeat2PartSumDiff0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeat2PartSumDiff0.CheckedChanged
        If optRepeat2PartSumDiff0.Checked Then filterSettings(currentFilter).filterRepeat2PartSumDiffValue = "0"
    End Sub
    Private Sub optRepeat2PartSumDiff1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeat2PartSumDiff1.CheckedChanged
        If optRepeat2PartSumDiff1.Checked Then filterSettings(currentFilter).filterRepeat2PartSumDiffValue = "1"
    End Sub
    ''' <summary>
    ''' Same four steps as the head-tail spinner, for the two-part sum difference: enable the
    ''' button, rewrite the option caption, store the count as a Short, rewrite the button caption.
    ''' </summary>
    Private Sub nudRepeat2PartSumDiffDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeat2PartSumDiffDraw.ValueChanged
        btnRepeat2PartSumDiffStatistic.Enabled = True
        optRepeat2PartSumDiff1.Text = "無重複近 " & nudRepeat2PartSumDiffDraw.Value & " 期頭尾段總和相距"
        filterSettings(currentFilter).filterRepeat2PartSumDiffDrawValue = CShort(nudRepeat2PartSumDiffDraw.Value)
        btnRepeat2PartSumDiffStatistic.Text = "近 " & nudRepeat2PartSumDiffDraw.Value & " 期有重複頭尾段總和相距嗎?"
    End Sub
    ''' <summary>
    ''' Opens a frmYesNoStatistic window with a fixed question; the spinner count is not part of it.
    ''' </summary>
    Private Sub btnRepeat2PartSumDiffStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeat2PartSumDiffStatistic.Click
        Me.calculateABStatistic("這期數內有重複頭尾段總和相距嗎?", btnRepeat2PartSumDiffStatistic)
    End Sub

    ''' <summary>
    ''' Yes/no pair for repeated sums, stored as "0" or "1" in filterRepeatSumValue.
    ''' </summary>
    Private Sub optRepeatSum0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSum0.CheckedChanged
        If optRepeatSum0.Checked Then filterSettings(currentFilter).filterRepeatSumValue = "0"
    End Sub
    Private Sub optRepeatSum1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSum1.CheckedChanged
        If optRepeatSum1.Checked Then filterSettings(currentFilter).filterRepeatSumValue = "1"
    End Sub

    ''' <summary>
    ''' Count spinner for repeated sums. It follows the same sequence as the other repeat spinners,
    ''' and CShort limits the value to the Short range.
    ''' </summary>
    Private Sub nudRepeatSumDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatSumDraw.ValueChanged
        btnRepeatSumStatistic.Enabled = True

        ' important to update panel text first
        optRepeatSum1.Text = "無重複近 " & nudRepeatSumDraw.Value & " 期總和"
        filterSettings(currentFilter).filterRepeatSumDrawValue = CShort(nudRepeatSumDraw.Value)
        btnRepeatSumStatistic.Text = "近 " & nudRepeatSumDraw.Value & " 期有重複總和嗎?"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic; only the question and this button differ from the other
    ''' calculateABStatistic callers.
    ''' </summary>
    Private Sub btnRepeatSumStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatSumStatistic.Click
        Me.calculateABStatistic("這期數內有重複總和嗎?", btnRepeatSumStatistic)
    End Sub

    ''' <summary>
    ''' Choice between no limit ("0") and the Min..Max range shown in optThreePartDiffSum1's caption
    ''' ("1").
    ''' </summary>
    Private Sub optThreePartDiffSum0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optThreePartDiffSum0.CheckedChanged
        If optThreePartDiffSum0.Checked Then filterSettings(currentFilter).filterThreePartDiffSumValue = "0"
    End Sub
    Private Sub optThreePartDiffSum1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optThreePartDiffSum1.CheckedChanged
        If optThreePartDiffSum1.Checked Then filterSettings(currentFilter).filterThreePartDiffSumValue = "1"
    End Sub
    ''' <summary>
    ''' Keeps Min no greater than Max. Assigning Value inside its own ValueChanged handler raises
    ''' the event again, so the handler re-enters: the inner run finds Min equal to Max, rewrites
    ''' the caption and stores the value, and then the outer run repeats the same writes. Example:
    ''' with Max at 20, entering 25 sets Min back to 20, and 20 is stored twice.
    ''' </summary>
    Private Sub nudThreePartDiffSumMin_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudThreePartDiffSumMin.ValueChanged
        If nudThreePartDiffSumMin.Value > nudThreePartDiffSumMax.Value Then nudThreePartDiffSumMin.Value = nudThreePartDiffSumMax.Value
        ' Both range handlers build the same caption from both spinners, so it stays correct
        ' whichever end changes.
        optThreePartDiffSum1.Text = "三段相距總和限制在 " & nudThreePartDiffSumMin.Value & " 至 " & nudThreePartDiffSumMax.Value & " 之間"
        filterSettings(currentFilter).filterThreePartDiffSumMinValue = CShort(nudThreePartDiffSumMin.Value)
    End Sub
    ''' <summary>
    ''' Mirror of the Min handler: Max is raised to Min when it drops below it, with the same
    ''' re-entrant second run. With Min at 8 and Max lowered to 5, Max becomes 8 and 8 is stored.
    ''' </summary>
    Private Sub nudThreePartDiffSumMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudThreePartDiffSumMax.ValueChanged
        If nudThreePartDiffSumMax.Value < nudThreePartDiffSumMin.Value Then nudThreePartDiffSumMax.Value = nudThreePartDiffSumMin.Value
        optThreePartDiffSum1.Text = "三段相距總和限制在 " & nudThreePartDiffSumMin.Value & " 至 " & nudThreePartDiffSumMax.Value & " 之間"
        ' Only the changed end is stored; the other end keeps the value its own handler last
        ' wrote.
        filterSettings(currentFilter).filterThreePartDiffSumMaxValue = CShort(nudThreePartDiffSumMax.Value)
    End Sub
    ''' <summary>
    ''' Opens a frmHeadTail window through calculate50Statistic; the Min..Max range is not part of
    ''' the question text.
    ''' </summary>
    Private Sub btnThreePartDiffSumStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnThreePartDiffSumStatistic.Click
        Me.calculate50Statistic("有三段相距總和3出現過嗎?", btnThreePartDiffSumStatistic)
    End Sub

    ''' <summary>
    ''' Yes/no pair for repeats of the three-part difference sum, stored as "0" or "1".
    ''' </summary>
    Private Sub optRepeatThreePartDiffSum0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatThreePartDiffSum0.CheckedChanged
        If optRepeatThreePartDiffSum0.Checked Then filterSettings(currentFilter).filterRepeatThreePartDiffSumValue = "0"
    End Sub
    Private Sub optRepeatThreePartDiffSum1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatThreePartDiffSum1.CheckedChanged
        If optRepeatThreePartDiffSum1.Checked Then filterSettings(currentFilter).filterRepeatThreePartDiffSumValue = "1"
    End Sub
    ''' <summary>
    ''' Count spinner for repeated three-part difference sums, following the same steps and Short
    ''' conversion as the other repeat spinners.
    ''' </summary>
    Private Sub nudRepeatThreePartDiffSumDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatThreePartDiffSumDraw.ValueChanged
        btnRepeatThreePartDiffSumStatistic.Enabled = True
        optRepeatThreePartDiffSum1.Text = "無重複近 " & nudRepeatThreePartDiffSumDraw.Value & " 期三段相距總和"
        filterSettings(currentFilter).filterRepeatThreePartDiffSumDrawValue = CShort(nudRepeatThreePartDiffSumDraw.Value)
        btnRepeatThreePartDiffSumStatistic.Text = "近 " & nudRepeatThreePartDiffSumDraw.Value & " 期有重複三段相距總和嗎?"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic with a fixed question that carries no count.
    ''' </summary>
    Private Sub btnRepeatThreePartDiffSumStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatThreePartDiffSumStatistic.Click
        Me.calculateABStatistic("這期數內有重複三段相距總和嗎?", btnRepeatThreePartDiffSumStatistic)
    End Sub

    ''' <summary>
    ''' Team12 codes are "0" and "2" through "5", with no "1". Comparing Checked to True behaves
    ''' exactly like testing Checked alone.
    ''' </summary>
    Private Sub optTeam12Count0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTeam12Count0.CheckedChanged
        If optTeam12Count0.Checked = True Then filterSettings(currentFilter).filterTeam12CountValue = "0"
    End Sub
    Private Sub optTeam12Count2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTeam12Count2.CheckedChanged
        If optTeam12Count2.Checked = True Then filterSettings(currentFilter).filterTeam12CountValue = "2"
    End Sub
    Private Sub optTeam12Count3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTeam12Count3.CheckedChanged
        If optTeam12Count3.Checked = True Then filterSettings(currentFilter).filterTeam12CountValue = "3"
    End Sub
    Private Sub optTeam12Count4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTeam12Count4.CheckedChanged
        If optTeam12Count4.Checked = True Then filterSettings(currentFilter).filterTeam12CountValue = "4"
    End Sub
    Private Sub optTeam12Count5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTeam12Count5.CheckedChanged
        If optTeam12Count5.Checked = True Then filterSettings(currentFilter).filterTeam12CountValue = "5"
    End Sub
    ''' <summary>
    ''' Opens a frmRepeat window through calculateStatistic.
    ''' </summary>
    Private Sub btnTeam12CountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTeam12CountStatistic.Click
        Me.calculateStatistic("有5個相同生肖同時出現過嗎?", btnTeam12CountStatistic)
    End Sub

    ''' <summary>
    ''' Yes/no pair for repeated last digits of the sum, stored as "0" or "1".
    ''' </summary>
    Private Sub optRepeatSumLastDigit0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSumLastDigit0.CheckedChanged
        If optRepeatSumLastDigit0.Checked Then filterSettings(currentFilter).filterRepeatSumLastDigitValue = "0"
    End Sub
    Private Sub optRepeatSumLastDigit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSumLastDigit1.CheckedChanged
        If optRepeatSumLastDigit1.Checked Then filterSettings(currentFilter).filterRepeatSumLastDigitValue = "1"
    End Sub
    ''' <summary>
    ''' Count spinner for repeated sum last digits; like the others, it re-enables its statistic
    ''' button and stores the count as a Short.
    ''' </summary>
    Private Sub nudRepeatSumLastDigitDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatSumLastDigitDraw.ValueChanged
        btnRepeatSumLastDigitStatistic.Enabled = True

        ' important to update panel text first
        optRepeatSumLastDigit1.Text = "無重複近 " & nudRepeatSumLastDigitDraw.Value & " 期總和尾數"
        filterSettings(currentFilter).filterRepeatSumLastDigitDrawValue = CShort(nudRepeatSumLastDigitDraw.Value)
        btnRepeatSumLastDigitStatistic.Text = "近 " & nudRepeatSumLastDigitDraw.Value & " 期有重複總和尾數嗎?"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic with a fixed question.
    ''' </summary>
    Private Sub btnRepeatSumLastDigitStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatSumLastDigitStatistic.Click
        Me.calculateABStatistic("這期數內有重複總和尾數嗎?", btnRepeatSumLastDigitStatistic)
    End Sub

    ''' <summary>
    ''' Month, day and date each have their own yes/no pair storing "0" or "1", and each has its own
    ''' statistic button opening frmYesNoStatistic.
    ''' </summary>
    Private Sub optNextDrawMonth0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawMonth0.CheckedChanged
        If optNextDrawMonth0.Checked = True Then filterSettings(currentFilter).filterNextDrawMonthValue = "0"
    End Sub
    Private Sub optNextDrawMonth1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawMonth1.CheckedChanged
        If optNextDrawMonth1.Checked = True Then filterSettings(currentFilter).filterNextDrawMonthValue = "1"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic for the month statistic; no spinner value goes with it.
    ''' </summary>
    Private Sub btnNextDrawMonthStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextDrawMonthStatistic.Click
        Me.calculateABStatistic("開獎月份開出統計", btnNextDrawMonthStatistic)
    End Sub
    Private Sub optNextDrawDay0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawDay0.CheckedChanged
        If optNextDrawDay0.Checked = True Then filterSettings(currentFilter).filterNextDrawDayValue = "0"
    End Sub
    Private Sub optNextDrawDay1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawDay1.CheckedChanged
        If optNextDrawDay1.Checked = True Then filterSettings(currentFilter).filterNextDrawDayValue = "1"
    End Sub
    ''' <summary>
    ''' The button is named btnNextDrawMDayStatistic, and the Handles clause uses that same name.
    ''' </summary>
    Private Sub btnNextDrawMDayStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextDrawMDayStatistic.Click
        Me.calculateABStatistic("開獎日期開出統計", btnNextDrawMDayStatistic)
    End Sub

    Private Sub optNextDrawDate0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawDate0.CheckedChanged
        If optNextDrawDate0.Checked = True Then filterSettings(currentFilter).filterNextDrawDateValue = "0"
    End Sub
    Private Sub optNextDrawDate1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNextDrawDate1.CheckedChanged
        If optNextDrawDate1.Checked = True Then filterSettings(currentFilter).filterNextDrawDateValue = "1"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic for the combined month-and-date statistic.
    ''' </summary>
    Private Sub btnNextDrawDateStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNextDrawDateStatistic.Click
        Me.calculateABStatistic("開獎月份和日期同時開出統計", btnNextDrawDateStatistic)
    End Sub

    ''' <summary>
    ''' Shared by the side-number check boxes. It rewrites the box caption as one of two fixed
    ''' one-character prefixes followed by t, and copies the checked state into b. Because b is
    ''' ByRef, the caller's filterSettings(currentFilter) field receives the value, while cb is only
    ''' read and relabelled. Example: unchecking chkSideNumberCount2 gives the second prefix
    ''' followed by "2" and stores False.
    ''' </summary>
    Private Sub filterButtonClick(ByRef cb As CheckBox, ByRef b As Boolean, ByVal t As String)
        If cb.Checked Then
            cb.Text = "有" & t
            b = True
        Else
            cb.Text = "冇" & t
            b = False
        End If
    End Sub
    ''' <summary>
    ''' Toggles all seven boxes as a group: if any is unchecked, all become checked, and only when
    ''' all seven are already checked are they all cleared. Each change to Checked raises that box's
    ''' CheckedChanged handler, so captions and settings follow through filterButtonClick; a box
    ''' whose value does not change raises no event. Example: with boxes 0 and 3 unchecked, all
    ''' seven end up checked and only boxes 0 and 3 fire.
    ''' </summary>
    Private Sub filterButtonAllClick(ByRef b0 As CheckBox, ByRef b1 As CheckBox, ByRef b2 As CheckBox, ByRef b3 As CheckBox, ByRef b4 As CheckBox, ByRef b5 As CheckBox, ByRef b6 As CheckBox)
        If Not b0.Checked Or Not b1.Checked Or Not b2.Checked Or Not b3.Checked Or Not b4.Checked Or Not b5.Checked Or Not b6.Checked Then
            b0.Checked = True
            b1.Checked = True
            b2.Checked = True
            b3.Checked = True
            b4.Checked = True
            b5.Checked = True
            b6.Checked = True
        ElseIf b0.Checked And b1.Checked And b2.Checked And b3.Checked And b4.Checked And b5.Checked And b6.Checked Then
            b0.Checked = False
            b1.Checked = False
            b2.Checked = False
            b3.Checked = False
            b4.Checked = False
            b5.Checked = False
            b6.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Each side-number box passes its own setting field and its digit for the caption; the digit
    ''' and the field suffix must match for caption and setting to agree.
    ''' </summary>
    Private Sub chkSideNumberCount0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount0.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount0, filterSettings(currentFilter).filterSideNumberCount0, "0")
    End Sub
    Private Sub chkSideNumberCount1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount1.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount1, filterSettings(currentFilter).filterSideNumberCount1, "1")
    End Sub
    Private Sub chkSideNumberCount2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount2.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount2, filterSettings(currentFilter).filterSideNumberCount2, "2")
    End Sub
    Private Sub chkSideNumberCount3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount3.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount3, filterSettings(currentFilter).filterSideNumberCount3, "3")
    End Sub
    Private Sub chkSideNumberCount4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount4.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount4, filterSettings(currentFilter).filterSideNumberCount4, "4")
    End Sub
    Private Sub chkSideNumberCount5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount5.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount5, filterSettings(currentFilter).filterSideNumberCount5, "5")
    End Sub
    Private Sub chkSideNumberCount6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSideNumberCount6.CheckedChanged
        Me.filterButtonClick(chkSideNumberCount6, filterSettings(currentFilter).filterSideNumberCount6, "6")
    End Sub
    ''' <summary>
    ''' One click either fills the whole set or clears it, as decided in filterButtonAllClick.
    ''' </summary>
    Private Sub btnSideNumberCountAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSideNumberCountAll.Click
        Me.filterButtonAllClick(chkSideNumberCount0, chkSideNumberCount1, chkSideNumberCount2, chkSideNumberCount3, chkSideNumberCount4, chkSideNumberCount5, chkSideNumberCount6)
    End Sub
    ''' <summary>
    ''' Opens frmRepeat through calculateStatistic; the checked side-number counts are not part of
    ''' the question.
    ''' </summary>
    Private Sub btnSideNumberCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSideNumberCountStatistic.Click
        Me.calculateStatistic("有6個邊緣號碼同時出現過嗎?", btnSideNumberCountStatistic)
    End Sub

    ''' <summary>
    ''' Named nudRepeatSpecial_ValueChanged but bound through Handles to nudRepeatSpecialDraw. It
    ''' performs the same enable, caption, Short-store and caption steps as the other repeat
    ''' spinners.
    ''' </summary>
    Private Sub nudRepeatSpecial_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatSpecialDraw.ValueChanged
        btnRepeatSpecialStatistic.Enabled = True

        ' important to update panel text first
        optRepeatSpecial1.Text = "無重複近 " & nudRepeatSpecialDraw.Value & " 期特別號碼"
        filterSettings(currentFilter).filterRepeatSpecialDrawValue = CShort(nudRepeatSpecialDraw.Value)
        btnRepeatSpecialStatistic.Text = "近 " & nudRepeatSpecialDraw.Value & " 期有重複特別號碼嗎?"
    End Sub
    ''' <summary>
    ''' Yes/no pair for repeated special numbers, stored as "0" or "1".
    ''' </summary>
    Private Sub optRepeatSpecial0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSpecial0.CheckedChanged
        If optRepeatSpecial0.Checked Then filterSettings(currentFilter).filterRepeatSpecialValue = "0"
    End Sub
    Private Sub optRepeatSpecial1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optRepeatSpecial1.CheckedChanged
        If optRepeatSpecial1.Checked Then filterSettings(currentFilter).filterRepeatSpecialValue = "1"
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic with a fixed question that carries no count.
    ''' </summary>
    Private Sub btnRepeatSpecialStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatSpecialStatistic.Click
        Me.calculateABStatistic("這期數內有重複特別號碼嗎?", btnRepeatSpecialStatistic)
    End Sub

    ''' <summary>
    ''' The three statistic windows below take the question as compareType and the button to
    ''' enable again when they close. calculateStatistic opens frmRepeat, calculateABStatistic
    ''' frmYesNoStatistic and calculate50Statistic frmHeadTail.
    ''' </summary>
    Private Sub calculateStatistic(ByVal s As String, ByVal b As Button)
        ' A new frmRepeat is created on every call, so each click opens its own window instead of
        ' reusing one.
        showStatistic(New frmRepeat, s, b)
    End Sub
    ''' <summary>
    ''' frmYesNoStatistic serves the yes/no repeat rules, the draw month, day and date statistics,
    ''' and the first-chance, large-small, sum parity and longest-gap buttons.
    ''' </summary>
    Private Sub calculateABStatistic(ByVal s As String, ByVal b As Button)
        showStatistic(New frmYesNoStatistic, s, b)
    End Sub
    ''' <summary>
    ''' frmHeadTail serves the head-tail and three-part difference sum buttons.
    ''' </summary>
    Private Sub calculate50Statistic(ByVal s As String, ByVal b As Button)
        showStatistic(New frmHeadTail, s, b)
    End Sub
    ''' <summary>
    ''' Shows a statistic window (frmRepeat, frmYesNoStatistic, frmHeadTail or frm15Statistic, which
    ''' share these members) on question s, with b disabled until the window hands it back.
    ''' </summary>
    Private Sub showStatistic(ByVal frmStatisticObj As Object, ByVal s As String, ByVal b As Button)
        ' Because the parameter is typed Object, every member access is late bound: compareType,
        ' buttonToResume, Instance1, Instance2 and Show are looked up at run time, which needs
        ' Option Strict Off. A form missing one of them fails with MissingMemberException only
        ' when this line runs. The button is disabled first so that a second click cannot open
        ' another window from it.
        b.Enabled = False
        ' Both properties are set before Show, and Show raises the form's Load event the first
        ' time it runs, so these values are already in place while the form loads.
        frmStatisticObj.compareType = s
        frmStatisticObj.buttonToResume = b
        ' Frm1 and then this form are handed over before Show, in the same order for every window
        ' type.
        frmStatisticObj.Instance1(Frm1)
        frmStatisticObj.Instance2(Me)
        ' Show is modeless and returns at once, so this form stays usable and windows from
        ' different buttons can be open together; only the clicked button is held disabled.
        frmStatisticObj.Show()
    End Sub
    ''' <summary>
    ''' The buttons from here through btnColorBlueStatistic all open frmRepeat, and the question
    ''' string and the button are the only arguments that differ between them.
    ''' </summary>
    Private Sub btnSuccessiveStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuccessiveStatistic.Click
        Me.calculateStatistic("有6個連續號碼出現過嗎?", btnSuccessiveStatistic)
    End Sub
    Private Sub btnMultipleStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMultipleStatistic.Click
        Me.calculateStatistic("有6個連續倍數出現過嗎?", btnMultipleStatistic)
    End Sub
    Private Sub btnEvenOddStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEvenOddStatistic.Click
        Me.calculateStatistic("有6個連續雙或單出現過嗎?", btnEvenOddStatistic)
    End Sub
    Private Sub btnLastDigitStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLastDigitStatistic.Click
        Me.calculateStatistic("有5個連續相同個位出現過嗎?", btnLastDigitStatistic)
    End Sub
    Private Sub btnSecondDigitStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSecondDigitStatistic.Click
        Me.calculateStatistic("有6個連續相同十位出現過嗎?", btnSecondDigitStatistic)
    End Sub
    Private Sub btnSuccessiveColorStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuccessiveColorStatistic.Click
        Me.calculateStatistic("有6個連續相同顏色出現過嗎?", btnSuccessiveColorStatistic)
    End Sub
    Private Sub btnSuccessiveTwoStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuccessiveTwoStatistic.Click
        Me.calculateStatistic("有3對二連出現過嗎?", btnSuccessiveTwoStatistic)
    End Sub
    Private Sub btnSuccessiveThreeStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuccessiveThreeStatistic.Click
        Me.calculateStatistic("有2對三連出現過嗎?", btnSuccessiveThreeStatistic)
    End Sub
    Private Sub btnSuccessiveTwoThreeStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSuccessiveTwoThreeStatistic.Click
        Me.calculateStatistic("有1對二連+三連出現過嗎?", btnSuccessiveTwoThreeStatistic)
    End Sub
    Private Sub btnPrimeCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrimeCountStatistic.Click
        Me.calculateStatistic("有6個質數同時出現過嗎?", btnPrimeCountStatistic)
    End Sub
    Private Sub btnEvenOddCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEvenOddCountStatistic.Click
        Me.calculateStatistic("有6個雙或單同時出現過嗎?", btnEvenOddCountStatistic)
    End Sub
    Private Sub btnLastDigitCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLastDigitCountStatistic.Click
        Me.calculateStatistic("有5個相同個位同時出現過嗎?", btnLastDigitCountStatistic)
    End Sub
    Private Sub btnSecondDigitCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSecondDigitCountStatistic.Click
        Me.calculateStatistic("有6個相同十位同時出現過嗎?", btnSecondDigitCountStatistic)
    End Sub
    Private Sub btnDiffLastDigitCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDiffLastDigitCountStatistic.Click
        Me.calculateStatistic("有6個不同個位同時出現過嗎?", btnDiffLastDigitCountStatistic)
    End Sub
    Private Sub btnDiffSecondDigitCountStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDiffSecondDigitCountStatistic.Click
        Me.calculateStatistic("有5個不同十位同時出現過嗎?", btnDiffSecondDigitCountStatistic)
    End Sub
    Private Sub btnColorStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorStatistic.Click
        Me.calculateStatistic("有1隻顏色波出現過嗎?", btnColorStatistic)
    End Sub
    Private Sub btnColorRedStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorRedStatistic.Click
        Me.calculateStatistic("有6個紅色波出現過嗎?", btnColorRedStatistic)
    End Sub
    Private Sub btnColorGreenStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorGreenStatistic.Click
        Me.calculateStatistic("有6個綠色波出現過嗎?", btnColorGreenStatistic)
    End Sub
    Private Sub btnColorBlueStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnColorBlueStatistic.Click
        Me.calculateStatistic("有6個藍色波出現過嗎?", btnColorBlueStatistic)
    End Sub
    ''' <summary>
    ''' The question carries the draw count at character 6, where frmRepeat reads it back.
    ''' </summary>
    Private Sub nudRepeatLastStatistic_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudRepeatLastStatistic.ValueChanged
        ' The fixed text ahead of the count is exactly six characters long, so the count begins
        ' right after it. Changing that wording moves the count away from where frmRepeat reads
        ' it, and this caption only mirrors the question built on click.
        btnRepeatLastStatistic.Text = "有重複6個近" & nudRepeatLastStatistic.Value & "期號碼嗎?"
    End Sub
    Private Sub btnRepeatLastStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatLastStatistic.Click
        ' The question is rebuilt from the spinner at click time, not read from the button
        ' caption. Example: with the spinner at 10, the question is the six-character prefix, then
        ' "10", then the fixed ending.
        Me.calculateStatistic("有重複6個近" & nudRepeatLastStatistic.Value & "期號碼嗎?", btnRepeatLastStatistic)
    End Sub
    ''' <summary>
    ''' A fixed question with no count, handled by frmRepeat like the questions above.
    ''' </summary>
    Private Sub btnRepeatAllRecordStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRepeatAllRecordStatistic.Click
        Me.calculateStatistic("頭獎結果有重複過嗎?", btnRepeatAllRecordStatistic)
    End Sub
    ''' <summary>
    ''' The threshold set through nudDistributionMean appears in this button's caption but not in
    ''' the question passed here.
    ''' </summary>
    Private Sub btnDistributionStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDistributionStatistic.Click
        Me.calculateStatistic("相隔期數大過分隔位中過6個號碼嗎?", btnDistributionStatistic)
    End Sub
    Private Sub btnSeparateStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeparateStatistic.Click
        Me.calculateStatistic("這相隔期數內中過6個號碼嗎?", btnSeparateStatistic)
    End Sub
    Private Sub btnHeadTailStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHeadTailStatistic.Click
        Me.calculate50Statistic("有頭尾號碼相距5出現過嗎?", btnHeadTailStatistic)
    End Sub
    ''' <summary>
    ''' Opens frmYesNoStatistic; apart from the question and this button, it receives only Frm1 and
    ''' this form through showStatistic.
    ''' </summary>
    Private Sub btnFirstChance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirstChance.Click
        Me.calculateABStatistic("這個過濾器設定以往中頭獎的機會?", btnFirstChance)
    End Sub
    Private Sub btnLargeSmallStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLargeSmallStatistic.Click
        Me.calculateABStatistic("總和大小統計", btnLargeSmallStatistic)
    End Sub
    Private Sub btnSumEvenOddStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSumEvenOddStatistic.Click
        Me.calculateABStatistic("總和雙單統計", btnSumEvenOddStatistic)
    End Sub
    Private Sub btnSeparateMostStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeparateMostStatistic.Click
        Me.calculateABStatistic("相隔最耐的號碼開出統計", btnSeparateMostStatistic)
    End Sub
    ''' <summary>
    ''' The run statistics of sums open frm15Statistic, which also hands the button back on close.
    ''' </summary>
    Private Sub btnLargeSmallStatistic2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLargeSmallStatistic2.Click
        ' These buttons skip the three helpers and call showStatistic directly, so frm15Statistic
        ' must expose the same late-bound members; each click creates a new window.
        showStatistic(New frm15Statistic, "連續總和大小統計", btnLargeSmallStatistic2)
    End Sub
    Private Sub btnSumEvenOddStatistic2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSumEvenOddStatistic2.Click
        ' Same window type as the previous button, with its own question and its own button to
        ' hand back.
        showStatistic(New frm15Statistic, "連續總和雙單統計", btnSumEvenOddStatistic2)
    End Sub
    ''' <summary>
    ''' frmSumStatistic and frm2PartSumDiff enable these two buttons again themselves on close.
    ''' </summary>
    Private Sub btnSumStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSumStatistic.Click
        ' A typed variable is used here, so Instance1, Instance2 and Show are checked at compile
        ' time. No question or button is passed, and the button is disabled after the form object
        ' is created but before it is shown.
        Dim frmSumStatisticObj As New frmSumStatistic
        btnSumStatistic.Enabled = False
        frmSumStatisticObj.Instance1(Frm1)
        frmSumStatisticObj.Instance2(Me)
        frmSumStatisticObj.Show()
    End Sub
    ''' <summary>
    ''' Same create, disable, hand over and show sequence as btnSumStatistic_Click, for
    ''' frm2PartSumDiff.
    ''' </summary>
    Private Sub btn2PartSumDiffStatistic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2PartSumDiffStatistic.Click
        Dim frm2PartSumDiffObj As New frm2PartSumDiff
        btn2PartSumDiffStatistic.Enabled = False
        frm2PartSumDiffObj.Instance1(Frm1)
        frm2PartSumDiffObj.Instance2(Me)
        frm2PartSumDiffObj.Show()
    End Sub
End Class
