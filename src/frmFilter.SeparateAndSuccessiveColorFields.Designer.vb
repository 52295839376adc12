Partial Class frmFilter
    Inherits System.Windows.Forms.Form

    Friend WithEvents grpRepeatSpecial As System.Windows.Forms.GroupBox
    Friend WithEvents optRepeatSpecial1 As System.Windows.Forms.RadioButton
    Friend WithEvents optRepeatSpecial0 As System.Windows.Forms.RadioButton
    Friend WithEvents nudRepeatSpecialDraw As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpSuccessiveColor As System.Windows.Forms.GroupBox
    Friend WithEvents optSuccessiveColor3 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessiveColor6 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessiveColor2 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessiveColor5 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessiveColor0 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessiveColor4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpSuccessiveColorStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnSuccessiveColorStatistic As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grpSeparateMostStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnSeparateMostStatistic As System.Windows.Forms.Button
    Friend WithEvents grpSeparateMost As System.Windows.Forms.GroupBox
    Friend WithEvents optSeparateMost1 As System.Windows.Forms.RadioButton
    Friend WithEvents optSeparateMost0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpSeparateStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents btnSeparateStatistic As System.Windows.Forms.Button
    Friend WithEvents grpSeparate As System.Windows.Forms.GroupBox
    Friend WithEvents optSeparate1 As System.Windows.Forms.RadioButton
    Friend WithEvents optSeparate0 As System.Windows.Forms.RadioButton
    Friend WithEvents nudSeparateMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudSeparateMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud2PartSumDiffMax As System.Windows.Forms.NumericUpDown
End Class
