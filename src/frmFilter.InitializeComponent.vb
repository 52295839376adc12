Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilter))
        Me.grpButton = New System.Windows.Forms.GroupBox
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.grpSuccessive = New System.Windows.Forms.GroupBox
        Me.optSuccessive3 = New System.Windows.Forms.RadioButton
        Me.optSuccessive6 = New System.Windows.Forms.RadioButton
        Me.optSuccessive2 = New System.Windows.Forms.RadioButton
        Me.optSuccessive5 = New System.Windows.Forms.RadioButton
        Me.optSuccessive0 = New System.Windows.Forms.RadioButton
        Me.optSuccessive4 = New System.Windows.Forms.RadioButton
        Me.grpColor = New System.Windows.Forms.GroupBox
        Me.optColor0 = New System.Windows.Forms.RadioButton
        Me.optColor2 = New System.Windows.Forms.RadioButton
        Me.optColor3 = New System.Windows.Forms.RadioButton
        Me.grpEvenOdd = New System.Windows.Forms.GroupBox
        Me.optEvenOdd3 = New System.Windows.Forms.RadioButton
        Me.optEvenOdd6 = New System.Windows.Forms.RadioButton
        Me.optEvenOdd2 = New System.Windows.Forms.RadioButton
        Me.optEvenOdd5 = New System.Windows.Forms.RadioButton
        Me.optEvenOdd0 = New System.Windows.Forms.RadioButton
        Me.optEvenOdd4 = New System.Windows.Forms.RadioButton
        Me.grpMultiple = New System.Windows.Forms.GroupBox
        Me.optMultiple3 = New System.Windows.Forms.RadioButton
        Me.optMultiple6 = New System.Windows.Forms.RadioButton
        Me.optMultiple2 = New System.Windows.Forms.RadioButton
        Me.optMultiple5 = New System.Windows.Forms.RadioButton
        Me.optMultiple0 = New System.Windows.Forms.RadioButton
        Me.optMultiple4 = New System.Windows.Forms.RadioButton
        Me.grpEvenOddCount = New System.Windows.Forms.GroupBox
        Me.optEvenOddCount5 = New System.Windows.Forms.RadioButton
        Me.optEvenOddCount6 = New System.Windows.Forms.RadioButton
        Me.optEvenOddCount0 = New System.Windows.Forms.RadioButton
        Me.optEvenOddCount4 = New System.Windows.Forms.RadioButton
        Me.grpPrimeCount = New System.Windows.Forms.GroupBox
        Me.optPrimeCount3 = New System.Windows.Forms.RadioButton
        Me.optPrimeCount6 = New System.Windows.Forms.RadioButton
        Me.optPrimeCount2 = New System.Windows.Forms.RadioButton
        Me.optPrimeCount5 = New System.Windows.Forms.RadioButton
        Me.optPrimeCount0 = New System.Windows.Forms.RadioButton
        Me.optPrimeCount4 = New System.Windows.Forms.RadioButton
        Me.grpInSequence = New System.Windows.Forms.GroupBox
        Me.grpSuccessiveTwoThreeStatistic = New System.Windows.Forms.GroupBox
        Me.btnSuccessiveTwoThreeStatistic = New System.Windows.Forms.Button
        Me.grpSuccessiveTwoThree = New System.Windows.Forms.GroupBox
        Me.optSuccessiveTwoThree1 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveTwoThree0 = New System.Windows.Forms.RadioButton
        Me.grpSuccessiveThreeStatistic = New System.Windows.Forms.GroupBox
        Me.btnSuccessiveThreeStatistic = New System.Windows.Forms.Button
        Me.grpSuccessiveThree = New System.Windows.Forms.GroupBox
        Me.optSuccessiveThree1 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveThree2 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveThree0 = New System.Windows.Forms.RadioButton
        Me.grpSuccessiveTwoStatistic = New System.Windows.Forms.GroupBox
        Me.btnSuccessiveTwoStatistic = New System.Windows.Forms.Button
        Me.grpSuccessiveTwo = New System.Windows.Forms.GroupBox
        Me.optSuccessiveTwo3 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveTwo1 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveTwo2 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveTwo0 = New System.Windows.Forms.RadioButton
        Me.grpSuccessiveStatistic = New System.Windows.Forms.GroupBox
        Me.btnSuccessiveStatistic = New System.Windows.Forms.Button
        Me.grpLastDigit = New System.Windows.Forms.GroupBox
        Me.optLastDigit3 = New System.Windows.Forms.RadioButton
        Me.optLastDigit2 = New System.Windows.Forms.RadioButton
        Me.optLastDigit5 = New System.Windows.Forms.RadioButton
        Me.optLastDigit0 = New System.Windows.Forms.RadioButton
        Me.optLastDigit4 = New System.Windows.Forms.RadioButton
        Me.grpSecondDigit = New System.Windows.Forms.GroupBox
        Me.optSecondDigit3 = New System.Windows.Forms.RadioButton
        Me.optSecondDigit6 = New System.Windows.Forms.RadioButton
        Me.optSecondDigit2 = New System.Windows.Forms.RadioButton
        Me.optSecondDigit5 = New System.Windows.Forms.RadioButton
        Me.optSecondDigit0 = New System.Windows.Forms.RadioButton
        Me.optSecondDigit4 = New System.Windows.Forms.RadioButton
        Me.grpMultipleStatistic = New System.Windows.Forms.GroupBox
        Me.btnMultipleStatistic = New System.Windows.Forms.Button
        Me.grpEvenOddStatistic = New System.Windows.Forms.GroupBox
        Me.btnEvenOddStatistic = New System.Windows.Forms.Button
        Me.grpLastDigitStatistic = New System.Windows.Forms.GroupBox
        Me.btnLastDigitStatistic = New System.Windows.Forms.Button
        Me.grpSecondDigitStatistic = New System.Windows.Forms.GroupBox
        Me.btnSecondDigitStatistic = New System.Windows.Forms.Button
        Me.grpCount = New System.Windows.Forms.GroupBox
        Me.grpSideNumberCount = New System.Windows.Forms.GroupBox
        Me.chkSideNumberCount0 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount6 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount5 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount4 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount2 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount3 = New System.Windows.Forms.CheckBox
        Me.chkSideNumberCount1 = New System.Windows.Forms.CheckBox
        Me.btnSideNumberCountAll = New System.Windows.Forms.Button
        Me.grpSideNumberCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnSideNumberCountStatistic = New System.Windows.Forms.Button
        Me.grpTeam12CountStatistic = New System.Windows.Forms.GroupBox
        Me.btnTeam12CountStatistic = New System.Windows.Forms.Button
        Me.grpTeam12Count = New System.Windows.Forms.GroupBox
        Me.optTeam12Count3 = New System.Windows.Forms.RadioButton
        Me.optTeam12Count2 = New System.Windows.Forms.RadioButton
        Me.optTeam12Count5 = New System.Windows.Forms.RadioButton
        Me.optTeam12Count0 = New System.Windows.Forms.RadioButton
        Me.optTeam12Count4 = New System.Windows.Forms.RadioButton
        Me.grpDiffSecondDigitCount = New System.Windows.Forms.GroupBox
        Me.optDiffSecondDigitCount3 = New System.Windows.Forms.RadioButton
        Me.optDiffSecondDigitCount2 = New System.Windows.Forms.RadioButton
        Me.optDiffSecondDigitCount5 = New System.Windows.Forms.RadioButton
        Me.optDiffSecondDigitCount0 = New System.Windows.Forms.RadioButton
        Me.optDiffSecondDigitCount4 = New System.Windows.Forms.RadioButton
        Me.grpDiffSecondDigitCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnDiffSecondDigitCountStatistic = New System.Windows.Forms.Button
        Me.grpDiffLastDigitCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnDiffLastDigitCountStatistic = New System.Windows.Forms.Button
        Me.grpDiffLastDigitCount = New System.Windows.Forms.GroupBox
        Me.optDiffLastDigitCount3 = New System.Windows.Forms.RadioButton
        Me.optDiffLastDigitCount6 = New System.Windows.Forms.RadioButton
        Me.optDiffLastDigitCount5 = New System.Windows.Forms.RadioButton
        Me.optDiffLastDigitCount0 = New System.Windows.Forms.RadioButton
        Me.optDiffLastDigitCount4 = New System.Windows.Forms.RadioButton
        Me.grpPrimeCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnPrimeCountStatistic = New System.Windows.Forms.Button
        Me.grpLastDigitCount = New System.Windows.Forms.GroupBox
        Me.optLastDigitCount3 = New System.Windows.Forms.RadioButton
        Me.optLastDigitCount2 = New System.Windows.Forms.RadioButton
        Me.optLastDigitCount5 = New System.Windows.Forms.RadioButton
        Me.optLastDigitCount0 = New System.Windows.Forms.RadioButton
        Me.optLastDigitCount4 = New System.Windows.Forms.RadioButton
        Me.grpSecondDigitCount = New System.Windows.Forms.GroupBox
        Me.optSecondDigitCount4 = New System.Windows.Forms.RadioButton
        Me.optSecondDigitCount3 = New System.Windows.Forms.RadioButton
        Me.optSecondDigitCount6 = New System.Windows.Forms.RadioButton
        Me.optSecondDigitCount0 = New System.Windows.Forms.RadioButton
        Me.optSecondDigitCount5 = New System.Windows.Forms.RadioButton
        Me.grpEvenOddCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnEvenOddCountStatistic = New System.Windows.Forms.Button
        Me.grpLastDigitCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnLastDigitCountStatistic = New System.Windows.Forms.Button
        Me.grpSecondDigitCountStatistic = New System.Windows.Forms.GroupBox
        Me.btnSecondDigitCountStatistic = New System.Windows.Forms.Button
        Me.grpSum = New System.Windows.Forms.GroupBox
        Me.grpRepeatSumLastDigitStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatSumLastDigitStatistic = New System.Windows.Forms.Button
        Me.grpRepeatSumLastDigit = New System.Windows.Forms.GroupBox
        Me.optRepeatSumLastDigit1 = New System.Windows.Forms.RadioButton
        Me.optRepeatSumLastDigit0 = New System.Windows.Forms.RadioButton
        Me.nudRepeatSumLastDigitDraw = New System.Windows.Forms.NumericUpDown
        Me.grpRepeatSumStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatSumStatistic = New System.Windows.Forms.Button
        Me.grpRepeatSum = New System.Windows.Forms.GroupBox
        Me.optRepeatSum1 = New System.Windows.Forms.RadioButton
        Me.optRepeatSum0 = New System.Windows.Forms.RadioButton
        Me.nudRepeatSumDraw = New System.Windows.Forms.NumericUpDown
        Me.grpSumEvenOddStatistic = New System.Windows.Forms.GroupBox
        Me.btnSumEvenOddStatistic2 = New System.Windows.Forms.Button
        Me.btnSumEvenOddStatistic = New System.Windows.Forms.Button
        Me.grpSumEvenOdd = New System.Windows.Forms.GroupBox
        Me.optSumEvenOdd2 = New System.Windows.Forms.RadioButton
        Me.optSumEvenOdd1 = New System.Windows.Forms.RadioButton
        Me.optSumEvenOdd0 = New System.Windows.Forms.RadioButton
        Me.grpLargeSmallStatistic = New System.Windows.Forms.GroupBox
        Me.btnLargeSmallStatistic2 = New System.Windows.Forms.Button
        Me.btnLargeSmallStatistic = New System.Windows.Forms.Button
        Me.grpSumStatistic = New System.Windows.Forms.GroupBox
        Me.btnSumStatistic = New System.Windows.Forms.Button
        Me.grpLargeSmall = New System.Windows.Forms.GroupBox
        Me.optLargeSmall2 = New System.Windows.Forms.RadioButton
        Me.optLargeSmall1 = New System.Windows.Forms.RadioButton
        Me.optLargeSmall0 = New System.Windows.Forms.RadioButton
        Me.grpSum6 = New System.Windows.Forms.GroupBox
        Me.optSum1 = New System.Windows.Forms.RadioButton
        Me.nudSumMin = New System.Windows.Forms.NumericUpDown
        Me.optSum0 = New System.Windows.Forms.RadioButton
        Me.nudSumMax = New System.Windows.Forms.NumericUpDown
        Me.grpColorAll = New System.Windows.Forms.GroupBox
        Me.grpSuccessiveColorStatistic = New System.Windows.Forms.GroupBox
        Me.btnSuccessiveColorStatistic = New System.Windows.Forms.Button
        Me.grpSuccessiveColor = New System.Windows.Forms.GroupBox
        Me.optSuccessiveColor3 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveColor6 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveColor2 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveColor5 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveColor0 = New System.Windows.Forms.RadioButton
        Me.optSuccessiveColor4 = New System.Windows.Forms.RadioButton
        Me.grpColorStatistic = New System.Windows.Forms.GroupBox
        Me.btnColorStatistic = New System.Windows.Forms.Button
        Me.grpColorRed = New System.Windows.Forms.GroupBox
        Me.optColorRed3 = New System.Windows.Forms.RadioButton
        Me.optColorRed6 = New System.Windows.Forms.RadioButton
        Me.optColorRed2 = New System.Windows.Forms.RadioButton
        Me.optColorRed5 = New System.Windows.Forms.RadioButton
        Me.optColorRed0 = New System.Windows.Forms.RadioButton
        Me.optColorRed4 = New System.Windows.Forms.RadioButton
        Me.optColorRed1 = New System.Windows.Forms.RadioButton
        Me.grpColorGreen = New System.Windows.Forms.GroupBox
        Me.optColorGreen3 = New System.Windows.Forms.RadioButton
        Me.optColorGreen6 = New System.Windows.Forms.RadioButton
        Me.optColorGreen2 = New System.Windows.Forms.RadioButton
        Me.optColorGreen5 = New System.Windows.Forms.RadioButton
        Me.optColorGreen0 = New System.Windows.Forms.RadioButton
        Me.optColorGreen4 = New System.Windows.Forms.RadioButton
        Me.optColorGreen1 = New System.Windows.Forms.RadioButton
        Me.grpColorBlue = New System.Windows.Forms.GroupBox
        Me.optColorBlue3 = New System.Windows.Forms.RadioButton
        Me.optColorBlue6 = New System.Windows.Forms.RadioButton
        Me.optColorBlue2 = New System.Windows.Forms.RadioButton
        Me.optColorBlue5 = New System.Windows.Forms.RadioButton
        Me.optColorBlue0 = New System.Windows.Forms.RadioButton
        Me.optColorBlue4 = New System.Windows.Forms.RadioButton
        Me.optColorBlue1 = New System.Windows.Forms.RadioButton
        Me.grpColorRedStatistic = New System.Windows.Forms.GroupBox
        Me.btnColorRedStatistic = New System.Windows.Forms.Button
        Me.grpColorGreenStatistic = New System.Windows.Forms.GroupBox
        Me.btnColorGreenStatistic = New System.Windows.Forms.Button
        Me.grpColorBlueStatistic = New System.Windows.Forms.GroupBox
        Me.btnColorBlueStatistic = New System.Windows.Forms.Button
        Me.grpRepeat = New System.Windows.Forms.GroupBox
        Me.grpRepeatSpecialStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatSpecialStatistic = New System.Windows.Forms.Button
        Me.grpRepeatSpecial = New System.Windows.Forms.GroupBox
        Me.optRepeatSpecial1 = New System.Windows.Forms.RadioButton
        Me.optRepeatSpecial0 = New System.Windows.Forms.RadioButton
        Me.nudRepeatSpecialDraw = New System.Windows.Forms.NumericUpDown
        Me.grpDistributionStatistic = New System.Windows.Forms.GroupBox
        Me.btnDistributionStatistic = New System.Windows.Forms.Button
        Me.grpDistribution = New System.Windows.Forms.GroupBox
        Me.optDistribution4 = New System.Windows.Forms.RadioButton
        Me.optDistribution6 = New System.Windows.Forms.RadioButton
        Me.optDistribution5 = New System.Windows.Forms.RadioButton
        Me.optDistribution0 = New System.Windows.Forms.RadioButton
        Me.nudDistributionMean = New System.Windows.Forms.NumericUpDown
        Me.grpRepeatLastStatistc = New System.Windows.Forms.GroupBox
        Me.btnRepeatLastStatistic = New System.Windows.Forms.Button
        Me.nudRepeatLastStatistic = New System.Windows.Forms.NumericUpDown
        Me.grpRepeatLast = New System.Windows.Forms.GroupBox
        Me.optRepeatLast3 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast6 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast2 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast5 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast0 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast4 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.optRepeatLast1 = New System.Windows.Forms.RadioButton
        Me.grpRepeatAllRecord = New System.Windows.Forms.GroupBox
        Me.optRepeatAllRecord3 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord6 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord2 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord5 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord0 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord4 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.optRepeatAllRecord1 = New System.Windows.Forms.RadioButton
        Me.grpRepeatAllRecordStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatAllRecordStatistic = New System.Windows.Forms.Button
        Me.TabFilter = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.grpDistance = New System.Windows.Forms.GroupBox
        Me.grpRepeatThreePartDiffSumStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatThreePartDiffSumStatistic = New System.Windows.Forms.Button
        Me.grpRepeatThreePartDiffSum = New System.Windows.Forms.GroupBox
        Me.optRepeatThreePartDiffSum1 = New System.Windows.Forms.RadioButton
        Me.optRepeatThreePartDiffSum0 = New System.Windows.Forms.RadioButton
        Me.nudRepeatThreePartDiffSumDraw = New System.Windows.Forms.NumericUpDown
        Me.grpThreePartDiffSumStatistic = New System.Windows.Forms.GroupBox
        Me.btnThreePartDiffSumStatistic = New System.Windows.Forms.Button
        Me.grpThreePartDiffSum = New System.Windows.Forms.GroupBox
        Me.optThreePartDiffSum1 = New System.Windows.Forms.RadioButton
        Me.optThreePartDiffSum0 = New System.Windows.Forms.RadioButton
        Me.nudThreePartDiffSumMin = New System.Windows.Forms.NumericUpDown
        Me.nudThreePartDiffSumMax = New System.Windows.Forms.NumericUpDown
        Me.grpRepeat2PartSumDiffStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeat2PartSumDiffStatistic = New System.Windows.Forms.Button
        Me.grpRepeatHeadTailStatistic = New System.Windows.Forms.GroupBox
        Me.btnRepeatHeadTailStatistic = New System.Windows.Forms.Button
        Me.grpRepeatHeadTail = New System.Windows.Forms.GroupBox
        Me.optRepeatHeadTail1 = New System.Windows.Forms.RadioButton
        Me.optRepeatHeadTail0 = New System.Windows.Forms.RadioButton
        Me.nudRepeatHeadTailDraw = New System.Windows.Forms.NumericUpDown
        Me.grpHeadTail = New System.Windows.Forms.GroupBox
        Me.optHeadTail1 = New System.Windows.Forms.RadioButton
        Me.nudHeadTailMin = New System.Windows.Forms.NumericUpDown
        Me.optHeadTail0 = New System.Windows.Forms.RadioButton
        Me.nudHeadTailMax = New System.Windows.Forms.NumericUpDown
        Me.grpHeadTailStatistic = New System.Windows.Forms.GroupBox
        Me.btnHeadTailStatistic = New System.Windows.Forms.Button
        Me.grpRepeat2PartSumDiff = New System.Windows.Forms.GroupBox
        Me.optRepeat2PartSumDiff1 = New System.Windows.Forms.RadioButton
        Me.optRepeat2PartSumDiff0 = New System.Windows.Forms.RadioButton
        Me.nudRepeat2PartSumDiffDraw = New System.Windows.Forms.NumericUpDown
        Me.grp2PartSumDiffStatistic = New System.Windows.Forms.GroupBox
        Me.btn2PartSumDiffStatistic = New System.Windows.Forms.Button
        Me.grp2PartSumDiff = New System.Windows.Forms.GroupBox
        Me.opt2PartSumDiff1 = New System.Windows.Forms.RadioButton
        Me.opt2PartSumDiff0 = New System.Windows.Forms.RadioButton
        Me.nud2PartSumDiffMin = New System.Windows.Forms.NumericUpDown
        Me.nud2PartSumDiffMax = New System.Windows.Forms.NumericUpDown
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.grpSeparateMostStatistic = New System.Windows.Forms.GroupBox
        Me.btnSeparateMostStatistic = New System.Windows.Forms.Button
        Me.grpSeparateMost = New System.Windows.Forms.GroupBox
        Me.optSeparateMost1 = New System.Windows.Forms.RadioButton
        Me.optSeparateMost0 = New System.Windows.Forms.RadioButton
        Me.grpSeparateStatistic = New System.Windows.Forms.GroupBox
        Me.btnSeparateStatistic = New System.Windows.Forms.Button
        Me.grpSeparate = New System.Windows.Forms.GroupBox
        Me.optSeparate1 = New System.Windows.Forms.RadioButton
        Me.optSeparate0 = New System.Windows.Forms.RadioButton
        Me.nudSeparateMin = New System.Windows.Forms.NumericUpDown
        Me.nudSeparateMax = New System.Windows.Forms.NumericUpDown
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.grpDate = New System.Windows.Forms.GroupBox
        Me.grpNextDrawDateStatistic = New System.Windows.Forms.GroupBox
        Me.btnNextDrawDateStatistic = New System.Windows.Forms.Button
        Me.grpNextDrawDayStatistic = New System.Windows.Forms.GroupBox
        Me.btnNextDrawMDayStatistic = New System.Windows.Forms.Button
        Me.grpNextDrawDay = New System.Windows.Forms.GroupBox
        Me.optNextDrawDay1 = New System.Windows.Forms.RadioButton
        Me.optNextDrawDay0 = New System.Windows.Forms.RadioButton
        Me.grpNextDrawDate = New System.Windows.Forms.GroupBox
        Me.optNextDrawDate1 = New System.Windows.Forms.RadioButton
        Me.optNextDrawDate0 = New System.Windows.Forms.RadioButton
        Me.grpNextDrawMonthStatistic = New System.Windows.Forms.GroupBox
        Me.btnNextDrawMonthStatistic = New System.Windows.Forms.Button
        Me.grpNextDrawMonth = New System.Windows.Forms.GroupBox
        Me.optNextDrawMonth1 = New System.Windows.Forms.RadioButton
        Me.optNextDrawMonth0 = New System.Windows.Forms.RadioButton
        Me.btnFirstChance = New System.Windows.Forms.Button
        Me.grpFirstChance = New System.Windows.Forms.GroupBox
        Me.grpFilterSetting = New System.Windows.Forms.GroupBox
        Me.optFilterSetting7 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting10 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting3 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting6 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting9 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting2 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting5 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting8 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting1 = New System.Windows.Forms.RadioButton
        Me.optFilterSetting4 = New System.Windows.Forms.RadioButton
        Me.grpButton.SuspendLayout()
        Me.grpSuccessive.SuspendLayout()
        Me.grpColor.SuspendLayout()
        Me.grpEvenOdd.SuspendLayout()
        Me.grpMultiple.SuspendLayout()
        Me.grpEvenOddCount.SuspendLayout()
        Me.grpPrimeCount.SuspendLayout()
        Me.grpInSequence.SuspendLayout()
        Me.grpSuccessiveTwoThreeStatistic.SuspendLayout()
        Me.grpSuccessiveTwoThree.SuspendLayout()
        Me.grpSuccessiveThreeStatistic.SuspendLayout()
        Me.grpSuccessiveThree.SuspendLayout()
        Me.grpSuccessiveTwoStatistic.SuspendLayout()
        Me.grpSuccessiveTwo.SuspendLayout()
        Me.grpSuccessiveStatistic.SuspendLayout()
        Me.grpLastDigit.SuspendLayout()
        Me.grpSecondDigit.SuspendLayout()
        Me.grpMultipleStatistic.SuspendLayout()
        Me.grpEvenOddStatistic.SuspendLayout()
        Me.grpLastDigitStatistic.SuspendLayout()
        Me.grpSecondDigitStatistic.SuspendLayout()
        Me.grpCount.SuspendLayout()
        Me.grpSideNumberCount.SuspendLayout()
        Me.grpSideNumberCountStatistic.SuspendLayout()
        Me.grpTeam12CountStatistic.SuspendLayout()
        Me.grpTeam12Count.SuspendLayout()
        Me.grpDiffSecondDigitCount.SuspendLayout()
        Me.grpDiffSecondDigitCountStatistic.SuspendLayout()
        Me.grpDiffLastDigitCountStatistic.SuspendLayout()
        Me.grpDiffLastDigitCount.SuspendLayout()
        Me.grpPrimeCountStatistic.SuspendLayout()
        Me.grpLastDigitCount.SuspendLayout()
        Me.grpSecondDigitCount.SuspendLayout()
        Me.grpEvenOddCountStatistic.SuspendLayout()
        Me.grpLastDigitCountStatistic.SuspendLayout()
        Me.grpSecondDigitCountStatistic.SuspendLayout()
        Me.grpSum.SuspendLayout()
        Me.grpRepeatSumLastDigitStatistic.SuspendLayout()
        Me.grpRepeatSumLastDigit.SuspendLayout()
        CType(Me.nudRepeatSumLastDigitDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRepeatSumStatistic.SuspendLayout()
        Me.grpRepeatSum.SuspendLayout()
        CType(Me.nudRepeatSumDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSumEvenOddStatistic.SuspendLayout()
        Me.grpSumEvenOdd.SuspendLayout()
        Me.grpLargeSmallStatistic.SuspendLayout()
        Me.grpSumStatistic.SuspendLayout()
        Me.grpLargeSmall.SuspendLayout()
        Me.grpSum6.SuspendLayout()
        CType(Me.nudSumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpColorAll.SuspendLayout()
        Me.grpSuccessiveColorStatistic.SuspendLayout()
        Me.grpSuccessiveColor.SuspendLayout()
        Me.grpColorStatistic.SuspendLayout()
        Me.grpColorRed.SuspendLayout()
        Me.grpColorGreen.SuspendLayout()
        Me.grpColorBlue.SuspendLayout()
        Me.grpColorRedStatistic.SuspendLayout()
        Me.grpColorGreenStatistic.SuspendLayout()
        Me.grpColorBlueStatistic.SuspendLayout()
        Me.grpRepeat.SuspendLayout()
        Me.grpRepeatSpecialStatistic.SuspendLayout()
        Me.grpRepeatSpecial.SuspendLayout()
        CType(Me.nudRepeatSpecialDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDistributionStatistic.SuspendLayout()
        Me.grpDistribution.SuspendLayout()
        CType(Me.nudDistributionMean, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRepeatLastStatistc.SuspendLayout()
        CType(Me.nudRepeatLastStatistic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRepeatLast.SuspendLayout()
        Me.grpRepeatAllRecord.SuspendLayout()
        Me.grpRepeatAllRecordStatistic.SuspendLayout()
        Me.TabFilter.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.grpDistance.SuspendLayout()
        Me.grpRepeatThreePartDiffSumStatistic.SuspendLayout()
        Me.grpRepeatThreePartDiffSum.SuspendLayout()
        CType(Me.nudRepeatThreePartDiffSumDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpThreePartDiffSumStatistic.SuspendLayout()
        Me.grpThreePartDiffSum.SuspendLayout()
        CType(Me.nudThreePartDiffSumMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThreePartDiffSumMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRepeat2PartSumDiffStatistic.SuspendLayout()
        Me.grpRepeatHeadTailStatistic.SuspendLayout()
        Me.grpRepeatHeadTail.SuspendLayout()
        CType(Me.nudRepeatHeadTailDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHeadTail.SuspendLayout()
        CType(Me.nudHeadTailMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHeadTailMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHeadTailStatistic.SuspendLayout()
        Me.grpRepeat2PartSumDiff.SuspendLayout()
        CType(Me.nudRepeat2PartSumDiffDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp2PartSumDiffStatistic.SuspendLayout()
        Me.grp2PartSumDiff.SuspendLayout()
        CType(Me.nud2PartSumDiffMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud2PartSumDiffMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpSeparateMostStatistic.SuspendLayout()
        Me.grpSeparateMost.SuspendLayout()
        Me.grpSeparateStatistic.SuspendLayout()
        Me.grpSeparate.SuspendLayout()
        CType(Me.nudSeparateMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSeparateMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.grpDate.SuspendLayout()
        Me.grpNextDrawDateStatistic.SuspendLayout()
        Me.grpNextDrawDayStatistic.SuspendLayout()
        Me.grpNextDrawDay.SuspendLayout()
        Me.grpNextDrawDate.SuspendLayout()
        Me.grpNextDrawMonthStatistic.SuspendLayout()
        Me.grpNextDrawMonth.SuspendLayout()
        Me.grpFirstChance.SuspendLayout()
        Me.grpFilterSetting.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpButton
        '
        Me.grpButton.Controls.Add(Me.btnReset)
        Me.grpButton.Controls.Add(Me.btnSave)
        Me.grpButton.Controls.Add(Me.btnCancel)
        Me.grpButton.Location = New System.Drawing.Point(380, 480)
        Me.grpButton.Name = "grpButton"
        Me.grpButton.Size = New System.Drawing.Size(231, 42)
        Me.grpButton.TabIndex = 3
        Me.grpButton.TabStop = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.SystemColors.Control
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnReset.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnReset.Location = New System.Drawing.Point(146, 10)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnReset.Size = New System.Drawing.Size(80, 28)
        Me.btnReset.TabIndex = 29
        Me.btnReset.Text = "   預設值"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(4, 10)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 28)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "儲存"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(75, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(70, 28)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "取消"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpSuccessive
        '
        Me.grpSuccessive.Controls.Add(Me.optSuccessive3)
        Me.grpSuccessive.Controls.Add(Me.optSuccessive6)
        Me.grpSuccessive.Controls.Add(Me.optSuccessive2)
        Me.grpSuccessive.Controls.Add(Me.optSuccessive5)
        Me.grpSuccessive.Controls.Add(Me.optSuccessive0)
        Me.grpSuccessive.Controls.Add(Me.optSuccessive4)
        Me.grpSuccessive.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSuccessive.ForeColor = System.Drawing.Color.Blue
        Me.grpSuccessive.Location = New System.Drawing.Point(8, 14)
        Me.grpSuccessive.Name = "grpSuccessive"
        Me.grpSuccessive.Size = New System.Drawing.Size(352, 42)
        Me.grpSuccessive.TabIndex = 24
        Me.grpSuccessive.TabStop = False
        Me.grpSuccessive.Text = "連續號碼選擇 例如 : (1, 2, 3, 4, 5, 6)"
        '
        'optSuccessive3
        '
        Me.optSuccessive3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive3.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive3.Location = New System.Drawing.Point(120, 14)
        Me.optSuccessive3.Name = "optSuccessive3"
        Me.optSuccessive3.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive3.TabIndex = 2
        Me.optSuccessive3.Text = "無三連"
        Me.optSuccessive3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive3.UseVisualStyleBackColor = True
        '
        'optSuccessive6
        '
        Me.optSuccessive6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive6.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive6.Location = New System.Drawing.Point(288, 14)
        Me.optSuccessive6.Name = "optSuccessive6"
        Me.optSuccessive6.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive6.TabIndex = 5
        Me.optSuccessive6.Text = "無六連"
        Me.optSuccessive6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive6.UseVisualStyleBackColor = True
        '
        'optSuccessive2
        '
        Me.optSuccessive2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive2.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive2.Location = New System.Drawing.Point(64, 14)
        Me.optSuccessive2.Name = "optSuccessive2"
        Me.optSuccessive2.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive2.TabIndex = 1
        Me.optSuccessive2.Text = "無二連"
        Me.optSuccessive2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive2.UseVisualStyleBackColor = True
        '
        'optSuccessive5
        '
        Me.optSuccessive5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive5.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive5.Location = New System.Drawing.Point(232, 14)
        Me.optSuccessive5.Name = "optSuccessive5"
        Me.optSuccessive5.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive5.TabIndex = 4
        Me.optSuccessive5.Text = "無五連"
        Me.optSuccessive5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive5.UseVisualStyleBackColor = True
        '
        'optSuccessive0
        '
        Me.optSuccessive0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive0.BackColor = System.Drawing.SystemColors.Control
        Me.optSuccessive0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive0.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive0.Location = New System.Drawing.Point(8, 14)
        Me.optSuccessive0.Name = "optSuccessive0"
        Me.optSuccessive0.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive0.TabIndex = 0
        Me.optSuccessive0.Text = "無限制"
        Me.optSuccessive0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive0.UseVisualStyleBackColor = True
        '
        'optSuccessive4
        '
        Me.optSuccessive4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessive4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSuccessive4.ForeColor = System.Drawing.Color.Black
        Me.optSuccessive4.Location = New System.Drawing.Point(176, 14)
        Me.optSuccessive4.Name = "optSuccessive4"
        Me.optSuccessive4.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessive4.TabIndex = 3
        Me.optSuccessive4.Text = "無四連"
        Me.optSuccessive4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessive4.UseVisualStyleBackColor = True
        '
        'grpColor
        '
        Me.grpColor.Controls.Add(Me.optColor0)
        Me.grpColor.Controls.Add(Me.optColor2)
        Me.grpColor.Controls.Add(Me.optColor3)
        Me.grpColor.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpColor.ForeColor = System.Drawing.Color.Blue
        Me.grpColor.Location = New System.Drawing.Point(8, 14)
        Me.grpColor.Name = "grpColor"
        Me.grpColor.Size = New System.Drawing.Size(352, 42)
        Me.grpColor.TabIndex = 31
        Me.grpColor.TabStop = False
        Me.grpColor.Text = "最少顏色波數量選擇"
        '
        'optColor0
        '
        Me.optColor0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColor0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColor0.ForeColor = System.Drawing.Color.Black
        Me.optColor0.Location = New System.Drawing.Point(8, 14)
        Me.optColor0.Name = "optColor0"
        Me.optColor0.Size = New System.Drawing.Size(128, 21)
        Me.optColor0.TabIndex = 0
        Me.optColor0.Text = "無限制"
        Me.optColor0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColor0.UseVisualStyleBackColor = True
        '
        'optColor2
        '
        Me.optColor2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColor2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColor2.ForeColor = System.Drawing.Color.Black
        Me.optColor2.Location = New System.Drawing.Point(136, 14)
        Me.optColor2.Name = "optColor2"
        Me.optColor2.Size = New System.Drawing.Size(104, 21)
        Me.optColor2.TabIndex = 0
        Me.optColor2.Text = "最少二隻"
        Me.optColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColor2.UseVisualStyleBackColor = True
        '
        'optColor3
        '
        Me.optColor3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColor3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColor3.ForeColor = System.Drawing.Color.Black
        Me.optColor3.Location = New System.Drawing.Point(240, 14)
        Me.optColor3.Name = "optColor3"
        Me.optColor3.Size = New System.Drawing.Size(104, 21)
        Me.optColor3.TabIndex = 0
        Me.optColor3.Text = "最少三隻"
        Me.optColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColor3.UseVisualStyleBackColor = True
        '
        'grpEvenOdd
        '
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd3)
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd6)
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd2)
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd5)
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd0)
        Me.grpEvenOdd.Controls.Add(Me.optEvenOdd4)
        Me.grpEvenOdd.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEvenOdd.ForeColor = System.Drawing.Color.Blue
        Me.grpEvenOdd.Location = New System.Drawing.Point(8, 98)
        Me.grpEvenOdd.Name = "grpEvenOdd"
        Me.grpEvenOdd.Size = New System.Drawing.Size(352, 42)
        Me.grpEvenOdd.TabIndex = 24
        Me.grpEvenOdd.TabStop = False
        Me.grpEvenOdd.Text = "連續雙或單號碼選擇 例如 : (2, 4, 6, 8, 10, 12)"
        '
        'optEvenOdd3
        '
        Me.optEvenOdd3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd3.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd3.Location = New System.Drawing.Point(120, 14)
        Me.optEvenOdd3.Name = "optEvenOdd3"
        Me.optEvenOdd3.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd3.TabIndex = 2
        Me.optEvenOdd3.Text = "無三連"
        Me.optEvenOdd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd3.UseVisualStyleBackColor = True
        '
        'optEvenOdd6
        '
        Me.optEvenOdd6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd6.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd6.Location = New System.Drawing.Point(288, 14)
        Me.optEvenOdd6.Name = "optEvenOdd6"
        Me.optEvenOdd6.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd6.TabIndex = 5
        Me.optEvenOdd6.Text = "無六連"
        Me.optEvenOdd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd6.UseVisualStyleBackColor = True
        '
        'optEvenOdd2
        '
        Me.optEvenOdd2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd2.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd2.Location = New System.Drawing.Point(64, 14)
        Me.optEvenOdd2.Name = "optEvenOdd2"
        Me.optEvenOdd2.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd2.TabIndex = 1
        Me.optEvenOdd2.Text = "無二連"
        Me.optEvenOdd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd2.UseVisualStyleBackColor = True
        '
        'optEvenOdd5
        '
        Me.optEvenOdd5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd5.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd5.Location = New System.Drawing.Point(232, 14)
        Me.optEvenOdd5.Name = "optEvenOdd5"
        Me.optEvenOdd5.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd5.TabIndex = 4
        Me.optEvenOdd5.Text = "無五連"
        Me.optEvenOdd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd5.UseVisualStyleBackColor = True
        '
        'optEvenOdd0
        '
        Me.optEvenOdd0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd0.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd0.Location = New System.Drawing.Point(8, 14)
        Me.optEvenOdd0.Name = "optEvenOdd0"
        Me.optEvenOdd0.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd0.TabIndex = 0
        Me.optEvenOdd0.Text = "無限制"
        Me.optEvenOdd0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd0.UseVisualStyleBackColor = True
        '
        'optEvenOdd4
        '
        Me.optEvenOdd4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOdd4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOdd4.ForeColor = System.Drawing.Color.Black
        Me.optEvenOdd4.Location = New System.Drawing.Point(176, 14)
        Me.optEvenOdd4.Name = "optEvenOdd4"
        Me.optEvenOdd4.Size = New System.Drawing.Size(56, 21)
        Me.optEvenOdd4.TabIndex = 3
        Me.optEvenOdd4.Text = "無四連"
        Me.optEvenOdd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOdd4.UseVisualStyleBackColor = True
        '
        'grpMultiple
        '
        Me.grpMultiple.Controls.Add(Me.optMultiple3)
        Me.grpMultiple.Controls.Add(Me.optMultiple6)
        Me.grpMultiple.Controls.Add(Me.optMultiple2)
        Me.grpMultiple.Controls.Add(Me.optMultiple5)
        Me.grpMultiple.Controls.Add(Me.optMultiple0)
        Me.grpMultiple.Controls.Add(Me.optMultiple4)
        Me.grpMultiple.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpMultiple.ForeColor = System.Drawing.Color.Blue
        Me.grpMultiple.Location = New System.Drawing.Point(8, 56)
        Me.grpMultiple.Name = "grpMultiple"
        Me.grpMultiple.Size = New System.Drawing.Size(352, 42)
        Me.grpMultiple.TabIndex = 24
        Me.grpMultiple.TabStop = False
        Me.grpMultiple.Text = "連續倍數號碼選擇 例如 : (5, 10, 15, 20, 25, 30)"
        '
        'optMultiple3
        '
        Me.optMultiple3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple3.ForeColor = System.Drawing.Color.Black
        Me.optMultiple3.Location = New System.Drawing.Point(120, 14)
        Me.optMultiple3.Name = "optMultiple3"
        Me.optMultiple3.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple3.TabIndex = 2
        Me.optMultiple3.Text = "無三連"
        Me.optMultiple3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple3.UseVisualStyleBackColor = True
        '
        'optMultiple6
        '
        Me.optMultiple6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple6.ForeColor = System.Drawing.Color.Black
        Me.optMultiple6.Location = New System.Drawing.Point(288, 14)
        Me.optMultiple6.Name = "optMultiple6"
        Me.optMultiple6.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple6.TabIndex = 5
        Me.optMultiple6.Text = "無六連"
        Me.optMultiple6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple6.UseVisualStyleBackColor = True
        '
        'optMultiple2
        '
        Me.optMultiple2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple2.ForeColor = System.Drawing.Color.Black
        Me.optMultiple2.Location = New System.Drawing.Point(64, 14)
        Me.optMultiple2.Name = "optMultiple2"
        Me.optMultiple2.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple2.TabIndex = 1
        Me.optMultiple2.Text = "無二連"
        Me.optMultiple2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple2.UseVisualStyleBackColor = True
        '
        'optMultiple5
        '
        Me.optMultiple5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple5.ForeColor = System.Drawing.Color.Black
        Me.optMultiple5.Location = New System.Drawing.Point(232, 14)
        Me.optMultiple5.Name = "optMultiple5"
        Me.optMultiple5.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple5.TabIndex = 4
        Me.optMultiple5.Text = "無五連"
        Me.optMultiple5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple5.UseVisualStyleBackColor = True
        '
        'optMultiple0
        '
        Me.optMultiple0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple0.ForeColor = System.Drawing.Color.Black
        Me.optMultiple0.Location = New System.Drawing.Point(8, 14)
        Me.optMultiple0.Name = "optMultiple0"
        Me.optMultiple0.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple0.TabIndex = 0
        Me.optMultiple0.Text = "無限制"
        Me.optMultiple0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple0.UseVisualStyleBackColor = True
        '
        'optMultiple4
        '
        Me.optMultiple4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMultiple4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optMultiple4.ForeColor = System.Drawing.Color.Black
        Me.optMultiple4.Location = New System.Drawing.Point(176, 14)
        Me.optMultiple4.Name = "optMultiple4"
        Me.optMultiple4.Size = New System.Drawing.Size(56, 21)
        Me.optMultiple4.TabIndex = 3
        Me.optMultiple4.Text = "無四連"
        Me.optMultiple4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMultiple4.UseVisualStyleBackColor = True
        '
        'grpEvenOddCount
        '
        Me.grpEvenOddCount.Controls.Add(Me.optEvenOddCount5)
        Me.grpEvenOddCount.Controls.Add(Me.optEvenOddCount6)
        Me.grpEvenOddCount.Controls.Add(Me.optEvenOddCount0)
        Me.grpEvenOddCount.Controls.Add(Me.optEvenOddCount4)
        Me.grpEvenOddCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEvenOddCount.ForeColor = System.Drawing.Color.Blue
        Me.grpEvenOddCount.Location = New System.Drawing.Point(8, 56)
        Me.grpEvenOddCount.Name = "grpEvenOddCount"
        Me.grpEvenOddCount.Size = New System.Drawing.Size(352, 42)
        Me.grpEvenOddCount.TabIndex = 24
        Me.grpEvenOddCount.TabStop = False
        Me.grpEvenOddCount.Text = "雙或單號碼數量選擇"
        '
        'optEvenOddCount5
        '
        Me.optEvenOddCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOddCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOddCount5.ForeColor = System.Drawing.Color.Black
        Me.optEvenOddCount5.Location = New System.Drawing.Point(168, 14)
        Me.optEvenOddCount5.Name = "optEvenOddCount5"
        Me.optEvenOddCount5.Size = New System.Drawing.Size(88, 21)
        Me.optEvenOddCount5.TabIndex = 2
        Me.optEvenOddCount5.Text = "無五個雙或單"
        Me.optEvenOddCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOddCount5.UseVisualStyleBackColor = True
        '
        'optEvenOddCount6
        '
        Me.optEvenOddCount6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOddCount6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOddCount6.ForeColor = System.Drawing.Color.Black
        Me.optEvenOddCount6.Location = New System.Drawing.Point(256, 14)
        Me.optEvenOddCount6.Name = "optEvenOddCount6"
        Me.optEvenOddCount6.Size = New System.Drawing.Size(88, 21)
        Me.optEvenOddCount6.TabIndex = 1
        Me.optEvenOddCount6.Text = "無六個雙或單"
        Me.optEvenOddCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOddCount6.UseVisualStyleBackColor = True
        '
        'optEvenOddCount0
        '
        Me.optEvenOddCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOddCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOddCount0.ForeColor = System.Drawing.Color.Black
        Me.optEvenOddCount0.Location = New System.Drawing.Point(8, 14)
        Me.optEvenOddCount0.Name = "optEvenOddCount0"
        Me.optEvenOddCount0.Size = New System.Drawing.Size(72, 21)
        Me.optEvenOddCount0.TabIndex = 0
        Me.optEvenOddCount0.Text = "無限制"
        Me.optEvenOddCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOddCount0.UseVisualStyleBackColor = True
        '
        'optEvenOddCount4
        '
        Me.optEvenOddCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optEvenOddCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optEvenOddCount4.ForeColor = System.Drawing.Color.Black
        Me.optEvenOddCount4.Location = New System.Drawing.Point(80, 14)
        Me.optEvenOddCount4.Name = "optEvenOddCount4"
        Me.optEvenOddCount4.Size = New System.Drawing.Size(88, 21)
        Me.optEvenOddCount4.TabIndex = 3
        Me.optEvenOddCount4.Text = "無四個雙或單"
        Me.optEvenOddCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optEvenOddCount4.UseVisualStyleBackColor = True
        '
        'grpPrimeCount
        '
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount3)
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount6)
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount2)
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount5)
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount0)
        Me.grpPrimeCount.Controls.Add(Me.optPrimeCount4)
        Me.grpPrimeCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPrimeCount.ForeColor = System.Drawing.Color.Blue
        Me.grpPrimeCount.Location = New System.Drawing.Point(8, 14)
        Me.grpPrimeCount.Name = "grpPrimeCount"
        Me.grpPrimeCount.Size = New System.Drawing.Size(352, 42)
        Me.grpPrimeCount.TabIndex = 24
        Me.grpPrimeCount.TabStop = False
        Me.grpPrimeCount.Text = "質數號碼數量選擇 例如 : (2, 3, 5, 7, 11, 13, 17, 19, 23, 29.... )"
        '
        'optPrimeCount3
        '
        Me.optPrimeCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount3.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount3.Location = New System.Drawing.Point(120, 14)
        Me.optPrimeCount3.Name = "optPrimeCount3"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region

End Class
