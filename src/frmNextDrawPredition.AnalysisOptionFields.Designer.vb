Partial Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    Friend WithEvents imgAnalysisSpecial15 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial3 As System.Windows.Forms.PictureBox
    Public WithEvents imgAnalysisSpecial1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial2 As System.Windows.Forms.PictureBox
    Friend WithEvents grpPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents opt36_49 As System.Windows.Forms.RadioButton
    Friend WithEvents opt49Only As System.Windows.Forms.RadioButton
    Friend WithEvents grpMust As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnalysis1 As System.Windows.Forms.CheckBox
    Friend WithEvents grpBelieve As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnalysis7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis9 As System.Windows.Forms.CheckBox
    Friend WithEvents grpAnalysisResult As System.Windows.Forms.GroupBox
    Friend WithEvents lblAnalysis47 As System.Windows.Forms.Label

End Class
