Partial Class frmFilter
    Inherits System.Windows.Forms.Form

    Friend WithEvents nudRepeatThreePartDiffSumDraw As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpThreePartDiffSumStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnThreePartDiffSumStatistic As System.Windows.Forms.Button
    Friend WithEvents grpThreePartDiffSum As System.Windows.Forms.GroupBox
    Friend WithEvents optThreePartDiffSum1 As System.Windows.Forms.RadioButton
    Friend WithEvents optThreePartDiffSum0 As System.Windows.Forms.RadioButton
    Friend WithEvents nudThreePartDiffSumMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudThreePartDiffSumMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpTeam12CountStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnTeam12CountStatistic As System.Windows.Forms.Button
    Friend WithEvents grpTeam12Count As System.Windows.Forms.GroupBox
    Friend WithEvents optTeam12Count3 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam12Count2 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam12Count5 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam12Count0 As System.Windows.Forms.RadioButton
    Friend WithEvents optTeam12Count4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpRepeatSumLastDigitStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnRepeatSumLastDigitStatistic As System.Windows.Forms.Button
    Friend WithEvents grpRepeatSumLastDigit As System.Windows.Forms.GroupBox
    Friend WithEvents optRepeatSumLastDigit1 As System.Windows.Forms.RadioButton
    Friend WithEvents optRepeatSumLastDigit0 As System.Windows.Forms.RadioButton
    Friend WithEvents nudRepeatSumLastDigitDraw As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents grpDate As System.Windows.Forms.GroupBox
    Friend WithEvents grpNextDrawMonthStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnNextDrawMonthStatistic As System.Windows.Forms.Button
    Friend WithEvents grpNextDrawMonth As System.Windows.Forms.GroupBox
    Friend WithEvents optNextDrawMonth1 As System.Windows.Forms.RadioButton
    Friend WithEvents optNextDrawMonth0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpNextDrawDayStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnNextDrawMDayStatistic As System.Windows.Forms.Button
    Friend WithEvents grpNextDrawDay As System.Windows.Forms.GroupBox
    Friend WithEvents optNextDrawDay1 As System.Windows.Forms.RadioButton
    Friend WithEvents optNextDrawDay0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpNextDrawDateStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnNextDrawDateStatistic As System.Windows.Forms.Button
    Friend WithEvents grpNextDrawDate As System.Windows.Forms.GroupBox
    Friend WithEvents optNextDrawDate1 As System.Windows.Forms.RadioButton
    Friend WithEvents optNextDrawDate0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpSideNumberCountStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnSideNumberCountStatistic As System.Windows.Forms.Button
    Friend WithEvents grpSideNumberCount As System.Windows.Forms.GroupBox
    Friend WithEvents chkSideNumberCount1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnSideNumberCountAll As System.Windows.Forms.Button
    Friend WithEvents chkSideNumberCount6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSideNumberCount5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSideNumberCount4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSideNumberCount2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSideNumberCount3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSideNumberCount0 As System.Windows.Forms.CheckBox
    Friend WithEvents grpRepeatSpecialStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnRepeatSpecialStatistic As System.Windows.Forms.Button

End Class
