Partial Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNextDrawPredition))
        Me.grpAnalysisSpecialResult = New System.Windows.Forms.GroupBox()
        Me.lblAnalysisSpecial47 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial48 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial49 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial46 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial38 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial39 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial40 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial41 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial42 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial43 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial44 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial45 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial37 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial29 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial30 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial31 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial32 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial33 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial34 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial35 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial36 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial28 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial20 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial21 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial22 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial23 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial24 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial25 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial26 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial27 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial19 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial11 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial12 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial13 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial14 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial15 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial16 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial17 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial18 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial10 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial2 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial3 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial4 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial5 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial6 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial7 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial8 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial9 = New System.Windows.Forms.Label()
        Me.lblAnalysisSpecial1 = New System.Windows.Forms.Label()
        Me.imgAnalysisSpecial49 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial48 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial46 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial47 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial44 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial43 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial45 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial41 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial40 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial42 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial39 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial37 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial38 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial17 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial16 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial18 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial14 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial13 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial15 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial12 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial10 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial11 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial35 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial34 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial36 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial32 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial31 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial33 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial30 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial28 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial29 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial26 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial25 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial27 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial23 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial22 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial24 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial21 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial19 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial20 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial8 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial7 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial9 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial5 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial4 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial6 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial3 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial1 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysisSpecial2 = New System.Windows.Forms.PictureBox()
        Me.grpPeriod = New System.Windows.Forms.GroupBox()
        Me.opt36_49 = New System.Windows.Forms.RadioButton()
        Me.opt49Only = New System.Windows.Forms.RadioButton()
        Me.grpMust = New System.Windows.Forms.GroupBox()
        Me.chkAnalysis1 = New System.Windows.Forms.CheckBox()
        Me.grpBelieve = New System.Windows.Forms.GroupBox()
        Me.chkAnalysis7 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis6 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis0 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis5 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis2 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis4 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis3 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis8 = New System.Windows.Forms.CheckBox()
        Me.chkAnalysis9 = New System.Windows.Forms.CheckBox()
        Me.grpAnalysisResult = New System.Windows.Forms.GroupBox()
        Me.lblAnalysis47 = New System.Windows.Forms.Label()
        Me.lblAnalysis48 = New System.Windows.Forms.Label()
        Me.lblAnalysis49 = New System.Windows.Forms.Label()
        Me.lblAnalysis46 = New System.Windows.Forms.Label()
        Me.lblAnalysis38 = New System.Windows.Forms.Label()
        Me.lblAnalysis39 = New System.Windows.Forms.Label()
        Me.lblAnalysis40 = New System.Windows.Forms.Label()
        Me.lblAnalysis41 = New System.Windows.Forms.Label()
        Me.lblAnalysis42 = New System.Windows.Forms.Label()
        Me.lblAnalysis43 = New System.Windows.Forms.Label()
        Me.lblAnalysis44 = New System.Windows.Forms.Label()
        Me.lblAnalysis45 = New System.Windows.Forms.Label()
        Me.lblAnalysis37 = New System.Windows.Forms.Label()
        Me.lblAnalysis29 = New System.Windows.Forms.Label()
        Me.lblAnalysis30 = New System.Windows.Forms.Label()
        Me.lblAnalysis31 = New System.Windows.Forms.Label()
        Me.lblAnalysis32 = New System.Windows.Forms.Label()
        Me.lblAnalysis33 = New System.Windows.Forms.Label()
        Me.lblAnalysis34 = New System.Windows.Forms.Label()
        Me.lblAnalysis35 = New System.Windows.Forms.Label()
        Me.lblAnalysis36 = New System.Windows.Forms.Label()
        Me.lblAnalysis28 = New System.Windows.Forms.Label()
        Me.lblAnalysis20 = New System.Windows.Forms.Label()
        Me.lblAnalysis21 = New System.Windows.Forms.Label()
        Me.lblAnalysis22 = New System.Windows.Forms.Label()
        Me.lblAnalysis23 = New System.Windows.Forms.Label()
        Me.lblAnalysis24 = New System.Windows.Forms.Label()
        Me.lblAnalysis25 = New System.Windows.Forms.Label()
        Me.lblAnalysis26 = New System.Windows.Forms.Label()
        Me.lblAnalysis27 = New System.Windows.Forms.Label()
        Me.lblAnalysis19 = New System.Windows.Forms.Label()
        Me.lblAnalysis11 = New System.Windows.Forms.Label()
        Me.lblAnalysis12 = New System.Windows.Forms.Label()
        Me.lblAnalysis13 = New System.Windows.Forms.Label()
        Me.lblAnalysis14 = New System.Windows.Forms.Label()
        Me.lblAnalysis15 = New System.Windows.Forms.Label()
        Me.lblAnalysis16 = New System.Windows.Forms.Label()
        Me.lblAnalysis17 = New System.Windows.Forms.Label()
        Me.lblAnalysis18 = New System.Windows.Forms.Label()
        Me.lblAnalysis10 = New System.Windows.Forms.Label()
        Me.lblAnalysis2 = New System.Windows.Forms.Label()
        Me.lblAnalysis3 = New System.Windows.Forms.Label()
        Me.lblAnalysis4 = New System.Windows.Forms.Label()
        Me.lblAnalysis5 = New System.Windows.Forms.Label()
        Me.lblAnalysis6 = New System.Windows.Forms.Label()
        Me.lblAnalysis7 = New System.Windows.Forms.Label()
        Me.lblAnalysis8 = New System.Windows.Forms.Label()
        Me.lblAnalysis9 = New System.Windows.Forms.Label()
        Me.lblAnalysis1 = New System.Windows.Forms.Label()
        Me.imgAnalysis49 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis48 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis46 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis47 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis44 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis43 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis45 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis41 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis40 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis42 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis39 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis37 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis38 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis17 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis16 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis18 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis14 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis13 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis15 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis12 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis10 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis11 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis35 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis34 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis36 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis32 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis31 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis33 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis30 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis28 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis29 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis26 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis25 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis27 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis23 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis22 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis24 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis21 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis19 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis20 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis8 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis7 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis9 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis5 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis4 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis6 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis3 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis1 = New System.Windows.Forms.PictureBox()
        Me.imgAnalysis2 = New System.Windows.Forms.PictureBox()
        Me.cmdResetCheck = New System.Windows.Forms.Button()
        Me.grpExit = New System.Windows.Forms.GroupBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdResetBall = New System.Windows.Forms.Button()
        Me.grpAnalysisSpecialResult.SuspendLayout()
        CType(Me.imgAnalysisSpecial49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysisSpecial2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPeriod.SuspendLayout()
        Me.grpMust.SuspendLayout()
        Me.grpBelieve.SuspendLayout()
        Me.grpAnalysisResult.SuspendLayout()
        CType(Me.imgAnalysis49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExit.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAnalysisSpecialResult
        '
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial47)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial48)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial49)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial46)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial38)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial39)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial40)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial41)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial42)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial43)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial44)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial45)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial37)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial29)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial30)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial31)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial32)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial33)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial34)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial35)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial36)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial28)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial20)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial21)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial22)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial23)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial24)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial25)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial26)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial27)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial19)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial11)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial12)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial13)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial14)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial15)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial16)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial17)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial18)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial10)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial2)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial3)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial4)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial5)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial6)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial7)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial8)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial9)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial1)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial49)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial48)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial46)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial47)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial44)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial43)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial45)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial41)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial40)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial42)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial39)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial37)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial38)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial17)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial16)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial18)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial14)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial13)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial15)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial12)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial10)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial11)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial35)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial34)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial36)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial32)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial31)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial33)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial30)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial28)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial29)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial26)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial25)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial27)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial23)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial22)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial24)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial21)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial19)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial20)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial8)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial7)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial9)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial5)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial4)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial6)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial3)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial1)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial2)
        Me.grpAnalysisSpecialResult.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpAnalysisSpecialResult.ForeColor = System.Drawing.Color.Blue
        Me.grpAnalysisSpecialResult.Location = New System.Drawing.Point(433, 154)
        Me.grpAnalysisSpecialResult.Name = "grpAnalysisSpecialResult"
        Me.grpAnalysisSpecialResult.Size = New System.Drawing.Size(412, 290)
        Me.grpAnalysisSpecialResult.TabIndex = 17
        Me.grpAnalysisSpecialResult.TabStop = False
        Me.grpAnalysisSpecialResult.Text = "特別號碼分析結果"
        '
        'lblAnalysisSpecial47
        '
        Me.lblAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial47.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial47.Location = New System.Drawing.Point(112, 256)
        Me.lblAnalysisSpecial47.Name = "lblAnalysisSpecial47"
        Me.lblAnalysisSpecial47.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial47.TabIndex = 113
        Me.lblAnalysisSpecial47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial48
        '
        Me.lblAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial48.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial48.Location = New System.Drawing.Point(192, 256)
        Me.lblAnalysisSpecial48.Name = "lblAnalysisSpecial48"
        Me.lblAnalysisSpecial48.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial48.TabIndex = 112
        Me.lblAnalysisSpecial48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial49
        '
        Me.lblAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial49.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial49.Location = New System.Drawing.Point(272, 256)
        Me.lblAnalysisSpecial49.Name = "lblAnalysisSpecial49"
        Me.lblAnalysisSpecial49.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial49.TabIndex = 111
        Me.lblAnalysisSpecial49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial46
        '
        Me.lblAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial46.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial46.Location = New System.Drawing.Point(32, 256)
        Me.lblAnalysisSpecial46.Name = "lblAnalysisSpecial46"
        Me.lblAnalysisSpecial46.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial46.TabIndex = 110
        Me.lblAnalysisSpecial46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial38
        '
        Me.lblAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial38.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial38.Location = New System.Drawing.Point(192, 204)
        Me.lblAnalysisSpecial38.Name = "lblAnalysisSpecial38"
        Me.lblAnalysisSpecial38.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial38.TabIndex = 109
        Me.lblAnalysisSpecial38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial39
        '
        Me.lblAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial39.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial39.Location = New System.Drawing.Point(272, 204)
        Me.lblAnalysisSpecial39.Name = "lblAnalysisSpecial39"
        Me.lblAnalysisSpecial39.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial39.TabIndex = 108
        Me.lblAnalysisSpecial39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial40
        '
        Me.lblAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial40.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial40.Location = New System.Drawing.Point(352, 204)
        Me.lblAnalysisSpecial40.Name = "lblAnalysisSpecial40"
        Me.lblAnalysisSpecial40.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial40.TabIndex = 107
        Me.lblAnalysisSpecial40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial41
        '
        Me.lblAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial41.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial41.Location = New System.Drawing.Point(32, 230)
        Me.lblAnalysisSpecial41.Name = "lblAnalysisSpecial41"
        Me.lblAnalysisSpecial41.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial41.TabIndex = 106
        Me.lblAnalysisSpecial41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial42
        '
        Me.lblAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial42.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial42.Location = New System.Drawing.Point(112, 230)
        Me.lblAnalysisSpecial42.Name = "lblAnalysisSpecial42"
        Me.lblAnalysisSpecial42.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial42.TabIndex = 105
        Me.lblAnalysisSpecial42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial43
        '
        Me.lblAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial43.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial43.Location = New System.Drawing.Point(192, 230)
        Me.lblAnalysisSpecial43.Name = "lblAnalysisSpecial43"
        Me.lblAnalysisSpecial43.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial43.TabIndex = 104
        Me.lblAnalysisSpecial43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial44
        '
        Me.lblAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial44.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial44.Location = New System.Drawing.Point(272, 230)
        Me.lblAnalysisSpecial44.Name = "lblAnalysisSpecial44"
        Me.lblAnalysisSpecial44.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial44.TabIndex = 103
        Me.lblAnalysisSpecial44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial45
        '
        Me.lblAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial45.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial45.Location = New System.Drawing.Point(352, 230)
        Me.lblAnalysisSpecial45.Name = "lblAnalysisSpecial45"
        Me.lblAnalysisSpecial45.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial45.TabIndex = 102
        Me.lblAnalysisSpecial45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial37
        '
        Me.lblAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial37.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial37.Location = New System.Drawing.Point(112, 204)
        Me.lblAnalysisSpecial37.Name = "lblAnalysisSpecial37"
        Me.lblAnalysisSpecial37.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial37.TabIndex = 101
        Me.lblAnalysisSpecial37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial29
        '
        Me.lblAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial29.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial29.Location = New System.Drawing.Point(272, 152)
        Me.lblAnalysisSpecial29.Name = "lblAnalysisSpecial29"
        Me.lblAnalysisSpecial29.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial29.TabIndex = 100
        Me.lblAnalysisSpecial29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial30
        '
        Me.lblAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial30.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial30.Location = New System.Drawing.Point(352, 152)
        Me.lblAnalysisSpecial30.Name = "lblAnalysisSpecial30"
        Me.lblAnalysisSpecial30.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial30.TabIndex = 99
        Me.lblAnalysisSpecial30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial31
        '
        Me.lblAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial31.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial31.Location = New System.Drawing.Point(32, 178)
        Me.lblAnalysisSpecial31.Name = "lblAnalysisSpecial31"
        Me.lblAnalysisSpecial31.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial31.TabIndex = 98
        Me.lblAnalysisSpecial31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial32
        '
        Me.lblAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial32.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial32.Location = New System.Drawing.Point(112, 178)
        Me.lblAnalysisSpecial32.Name = "lblAnalysisSpecial32"
        Me.lblAnalysisSpecial32.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial32.TabIndex = 97
        Me.lblAnalysisSpecial32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial33
        '
        Me.lblAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial33.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial33.Location = New System.Drawing.Point(192, 178)
        Me.lblAnalysisSpecial33.Name = "lblAnalysisSpecial33"
        Me.lblAnalysisSpecial33.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial33.TabIndex = 96
        Me.lblAnalysisSpecial33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial34
        '
        Me.lblAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial34.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial34.Location = New System.Drawing.Point(272, 178)
        Me.lblAnalysisSpecial34.Name = "lblAnalysisSpecial34"
        Me.lblAnalysisSpecial34.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial34.TabIndex = 95
        Me.lblAnalysisSpecial34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial35
        '
        Me.lblAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial35.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial35.Location = New System.Drawing.Point(352, 178)
        Me.lblAnalysisSpecial35.Name = "lblAnalysisSpecial35"
        Me.lblAnalysisSpecial35.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial35.TabIndex = 94
        Me.lblAnalysisSpecial35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial36
        '
        Me.lblAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial36.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial36.Location = New System.Drawing.Point(32, 204)
        Me.lblAnalysisSpecial36.Name = "lblAnalysisSpecial36"
        Me.lblAnalysisSpecial36.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial36.TabIndex = 93
        Me.lblAnalysisSpecial36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial28
        '
        Me.lblAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial28.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial28.Location = New System.Drawing.Point(192, 152)
        Me.lblAnalysisSpecial28.Name = "lblAnalysisSpecial28"
        Me.lblAnalysisSpecial28.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial28.TabIndex = 92
        Me.lblAnalysisSpecial28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial20
        '
        Me.lblAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial20.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial20.Location = New System.Drawing.Point(352, 101)
        Me.lblAnalysisSpecial20.Name = "lblAnalysisSpecial20"
        Me.lblAnalysisSpecial20.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial20.TabIndex = 91
        Me.lblAnalysisSpecial20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial21
        '
        Me.lblAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial21.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial21.Location = New System.Drawing.Point(32, 127)
        Me.lblAnalysisSpecial21.Name = "lblAnalysisSpecial21"
        Me.lblAnalysisSpecial21.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial21.TabIndex = 90
        Me.lblAnalysisSpecial21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial22
        '
        Me.lblAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial22.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial22.Location = New System.Drawing.Point(112, 127)
        Me.lblAnalysisSpecial22.Name = "lblAnalysisSpecial22"
        Me.lblAnalysisSpecial22.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial22.TabIndex = 89
        Me.lblAnalysisSpecial22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial23
        '
        Me.lblAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial23.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial23.Location = New System.Drawing.Point(192, 127)
        Me.lblAnalysisSpecial23.Name = "lblAnalysisSpecial23"
        Me.lblAnalysisSpecial23.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial23.TabIndex = 88
        Me.lblAnalysisSpecial23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial24
        '
        Me.lblAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial24.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial24.Location = New System.Drawing.Point(272, 127)
        Me.lblAnalysisSpecial24.Name = "lblAnalysisSpecial24"
        Me.lblAnalysisSpecial24.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial24.TabIndex = 87
        Me.lblAnalysisSpecial24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial25
        '
        Me.lblAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial25.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial25.Location = New System.Drawing.Point(352, 126)
        Me.lblAnalysisSpecial25.Name = "lblAnalysisSpecial25"
        Me.lblAnalysisSpecial25.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial25.TabIndex = 86
        Me.lblAnalysisSpecial25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial26
        '
        Me.lblAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial26.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial26.Location = New System.Drawing.Point(32, 151)
        Me.lblAnalysisSpecial26.Name = "lblAnalysisSpecial26"
        Me.lblAnalysisSpecial26.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial26.TabIndex = 85
        Me.lblAnalysisSpecial26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial27
        '
        Me.lblAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial27.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial27.Location = New System.Drawing.Point(112, 152)
        Me.lblAnalysisSpecial27.Name = "lblAnalysisSpecial27"
        Me.lblAnalysisSpecial27.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial27.TabIndex = 84
        Me.lblAnalysisSpecial27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial19
        '
        Me.lblAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial19.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial19.Location = New System.Drawing.Point(272, 101)
        Me.lblAnalysisSpecial19.Name = "lblAnalysisSpecial19"
        Me.lblAnalysisSpecial19.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial19.TabIndex = 83
        Me.lblAnalysisSpecial19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial11
        '
        Me.lblAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial11.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial11.Location = New System.Drawing.Point(32, 75)
        Me.lblAnalysisSpecial11.Name = "lblAnalysisSpecial11"
        Me.lblAnalysisSpecial11.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial11.TabIndex = 82
        Me.lblAnalysisSpecial11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial12
        '
        Me.lblAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial12.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial12.Location = New System.Drawing.Point(112, 75)
        Me.lblAnalysisSpecial12.Name = "lblAnalysisSpecial12"
        Me.lblAnalysisSpecial12.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial12.TabIndex = 81
        Me.lblAnalysisSpecial12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial13
        '
        Me.lblAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial13.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial13.Location = New System.Drawing.Point(192, 75)
        Me.lblAnalysisSpecial13.Name = "lblAnalysisSpecial13"
        Me.lblAnalysisSpecial13.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial13.TabIndex = 80
        Me.lblAnalysisSpecial13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial14
        '
        Me.lblAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial14.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial14.Location = New System.Drawing.Point(272, 75)
        Me.lblAnalysisSpecial14.Name = "lblAnalysisSpecial14"
        Me.lblAnalysisSpecial14.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial14.TabIndex = 79
        Me.lblAnalysisSpecial14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial15
        '
        Me.lblAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial15.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial15.Location = New System.Drawing.Point(352, 75)
        Me.lblAnalysisSpecial15.Name = "lblAnalysisSpecial15"
        Me.lblAnalysisSpecial15.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial15.TabIndex = 78
        Me.lblAnalysisSpecial15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial16
        '
        Me.lblAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial16.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial16.Location = New System.Drawing.Point(32, 101)
        Me.lblAnalysisSpecial16.Name = "lblAnalysisSpecial16"
        Me.lblAnalysisSpecial16.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial16.TabIndex = 77
        Me.lblAnalysisSpecial16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial17
        '
        Me.lblAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial17.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial17.Location = New System.Drawing.Point(112, 101)
        Me.lblAnalysisSpecial17.Name = "lblAnalysisSpecial17"
        Me.lblAnalysisSpecial17.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial17.TabIndex = 76
        Me.lblAnalysisSpecial17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial18
        '
        Me.lblAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial18.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial18.Location = New System.Drawing.Point(192, 101)
        Me.lblAnalysisSpecial18.Name = "lblAnalysisSpecial18"
        Me.lblAnalysisSpecial18.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial18.TabIndex = 75
        Me.lblAnalysisSpecial18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial10
        '
        Me.lblAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial10.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial10.Location = New System.Drawing.Point(352, 49)
        Me.lblAnalysisSpecial10.Name = "lblAnalysisSpecial10"
        Me.lblAnalysisSpecial10.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial10.TabIndex = 74
        Me.lblAnalysisSpecial10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial2
        '
        Me.lblAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial2.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial2.Location = New System.Drawing.Point(112, 23)
        Me.lblAnalysisSpecial2.Name = "lblAnalysisSpecial2"
        Me.lblAnalysisSpecial2.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial2.TabIndex = 73
        Me.lblAnalysisSpecial2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial3
        '
        Me.lblAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial3.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial3.Location = New System.Drawing.Point(192, 23)
        Me.lblAnalysisSpecial3.Name = "lblAnalysisSpecial3"
        Me.lblAnalysisSpecial3.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial3.TabIndex = 72
        Me.lblAnalysisSpecial3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial4
        '
        Me.lblAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial4.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial4.Location = New System.Drawing.Point(272, 23)
        Me.lblAnalysisSpecial4.Name = "lblAnalysisSpecial4"
        Me.lblAnalysisSpecial4.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial4.TabIndex = 71
        Me.lblAnalysisSpecial4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial5
        '
        Me.lblAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial5.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial5.Location = New System.Drawing.Point(352, 23)
        Me.lblAnalysisSpecial5.Name = "lblAnalysisSpecial5"
        Me.lblAnalysisSpecial5.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial5.TabIndex = 70
        Me.lblAnalysisSpecial5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial6
        '
        Me.lblAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial6.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial6.Location = New System.Drawing.Point(32, 49)
        Me.lblAnalysisSpecial6.Name = "lblAnalysisSpecial6"
        Me.lblAnalysisSpecial6.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial6.TabIndex = 69
        Me.lblAnalysisSpecial6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial7
        '
        Me.lblAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial7.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial7.Location = New System.Drawing.Point(112, 49)
        Me.lblAnalysisSpecial7.Name = "lblAnalysisSpecial7"
        Me.lblAnalysisSpecial7.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial7.TabIndex = 68
        Me.lblAnalysisSpecial7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial8
        '
        Me.lblAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial8.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial8.Location = New System.Drawing.Point(192, 49)
        Me.lblAnalysisSpecial8.Name = "lblAnalysisSpecial8"
        Me.lblAnalysisSpecial8.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial8.TabIndex = 67
        Me.lblAnalysisSpecial8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial9
        '
        Me.lblAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial9.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial9.Location = New System.Drawing.Point(272, 49)
        Me.lblAnalysisSpecial9.Name = "lblAnalysisSpecial9"
        Me.lblAnalysisSpecial9.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial9.TabIndex = 66
        Me.lblAnalysisSpecial9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial1
        '
        Me.lblAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysisSpecial1.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial1.Location = New System.Drawing.Point(32, 23)
        Me.lblAnalysisSpecial1.Name = "lblAnalysisSpecial1"
        Me.lblAnalysisSpecial1.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysisSpecial1.TabIndex = 65
        Me.lblAnalysisSpecial1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgAnalysisSpecial49
        '
        Me.imgAnalysisSpecial49.Image = CType(resources.GetObject("imgAnalysisSpecial49.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial49.Location = New System.Drawing.Point(246, 256)
        Me.imgAnalysisSpecial49.Name = "imgAnalysisSpecial49"
        Me.imgAnalysisSpecial49.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial49.TabIndex = 64
        Me.imgAnalysisSpecial49.TabStop = False
        '
        'imgAnalysisSpecial48
        '
        Me.imgAnalysisSpecial48.Image = CType(resources.GetObject("imgAnalysisSpecial48.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial48.Location = New System.Drawing.Point(166, 256)
        Me.imgAnalysisSpecial48.Name = "imgAnalysisSpecial48"
        Me.imgAnalysisSpecial48.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial48.TabIndex = 62
        Me.imgAnalysisSpecial48.TabStop = False
        '
        'imgAnalysisSpecial46
        '
        Me.imgAnalysisSpecial46.Image = CType(resources.GetObject("imgAnalysisSpecial46.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial46.Location = New System.Drawing.Point(6, 256)
        Me.imgAnalysisSpecial46.Name = "imgAnalysisSpecial46"
        Me.imgAnalysisSpecial46.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial46.TabIndex = 61
        Me.imgAnalysisSpecial46.TabStop = False
        '
        'imgAnalysisSpecial47
        '
        Me.imgAnalysisSpecial47.Image = CType(resources.GetObject("imgAnalysisSpecial47.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial47.Location = New System.Drawing.Point(86, 256)
        Me.imgAnalysisSpecial47.Name = "imgAnalysisSpecial47"
        Me.imgAnalysisSpecial47.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial47.TabIndex = 60
        Me.imgAnalysisSpecial47.TabStop = False
        '
        'imgAnalysisSpecial44
        '
        Me.imgAnalysisSpecial44.Image = CType(resources.GetObject("imgAnalysisSpecial44.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial44.Location = New System.Drawing.Point(246, 230)
        Me.imgAnalysisSpecial44.Name = "imgAnalysisSpecial44"
        Me.imgAnalysisSpecial44.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial44.TabIndex = 59
        Me.imgAnalysisSpecial44.TabStop = False
        '
        'imgAnalysisSpecial43
        '
        Me.imgAnalysisSpecial43.Image = CType(resources.GetObject("imgAnalysisSpecial43.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial43.Location = New System.Drawing.Point(166, 230)
        Me.imgAnalysisSpecial43.Name = "imgAnalysisSpecial43"
        Me.imgAnalysisSpecial43.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial43.TabIndex = 57
        Me.imgAnalysisSpecial43.TabStop = False
        '
        'imgAnalysisSpecial45
        '
        Me.imgAnalysisSpecial45.Image = CType(resources.GetObject("imgAnalysisSpecial45.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial45.Location = New System.Drawing.Point(326, 230)
        Me.imgAnalysisSpecial45.Name = "imgAnalysisSpecial45"
        Me.imgAnalysisSpecial45.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial45.TabIndex = 58
        Me.imgAnalysisSpecial45.TabStop = False
        '
        'imgAnalysisSpecial41
        '
        Me.imgAnalysisSpecial41.Image = CType(resources.GetObject("imgAnalysisSpecial41.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial41.Location = New System.Drawing.Point(6, 230)
        Me.imgAnalysisSpecial41.Name = "imgAnalysisSpecial41"
        Me.imgAnalysisSpecial41.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial41.TabIndex = 56
        Me.imgAnalysisSpecial41.TabStop = False
        '
        'imgAnalysisSpecial40
        '
        Me.imgAnalysisSpecial40.Image = CType(resources.GetObject("imgAnalysisSpecial40.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial40.Location = New System.Drawing.Point(326, 204)
        Me.imgAnalysisSpecial40.Name = "imgAnalysisSpecial40"
        Me.imgAnalysisSpecial40.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial40.TabIndex = 54
        Me.imgAnalysisSpecial40.TabStop = False
        '
        'imgAnalysisSpecial42
        '
        Me.imgAnalysisSpecial42.Image = CType(resources.GetObject("imgAnalysisSpecial42.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial42.Location = New System.Drawing.Point(86, 230)
        Me.imgAnalysisSpecial42.Name = "imgAnalysisSpecial42"
        Me.imgAnalysisSpecial42.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial42.TabIndex = 55
        Me.imgAnalysisSpecial42.TabStop = False
        '
        'imgAnalysisSpecial39
        '
        Me.imgAnalysisSpecial39.Image = CType(resources.GetObject("imgAnalysisSpecial39.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial39.Location = New System.Drawing.Point(246, 204)
        Me.imgAnalysisSpecial39.Name = "imgAnalysisSpecial39"
        Me.imgAnalysisSpecial39.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial39.TabIndex = 52
        Me.imgAnalysisSpecial39.TabStop = False
        '
        'imgAnalysisSpecial37
        '
        Me.imgAnalysisSpecial37.Image = CType(resources.GetObject("imgAnalysisSpecial37.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial37.Location = New System.Drawing.Point(86, 204)
        Me.imgAnalysisSpecial37.Name = "imgAnalysisSpecial37"
        Me.imgAnalysisSpecial37.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial37.TabIndex = 51
        Me.imgAnalysisSpecial37.TabStop = False
        '
        'imgAnalysisSpecial38
        '
        Me.imgAnalysisSpecial38.Image = CType(resources.GetObject("imgAnalysisSpecial38.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial38.Location = New System.Drawing.Point(166, 204)
        Me.imgAnalysisSpecial38.Name = "imgAnalysisSpecial38"
        Me.imgAnalysisSpecial38.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial38.TabIndex = 53
        Me.imgAnalysisSpecial38.TabStop = False
        '
        'imgAnalysisSpecial17
        '
        Me.imgAnalysisSpecial17.Image = CType(resources.GetObject("imgAnalysisSpecial17.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial17.Location = New System.Drawing.Point(86, 101)
        Me.imgAnalysisSpecial17.Name = "imgAnalysisSpecial17"
        Me.imgAnalysisSpecial17.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial17.TabIndex = 50
        Me.imgAnalysisSpecial17.TabStop = False
        '
        'imgAnalysisSpecial16
        '
        Me.imgAnalysisSpecial16.Image = CType(resources.GetObject("imgAnalysisSpecial16.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial16.Location = New System.Drawing.Point(6, 101)
        Me.imgAnalysisSpecial16.Name = "imgAnalysisSpecial16"
        Me.imgAnalysisSpecial16.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial16.TabIndex = 48
        Me.imgAnalysisSpecial16.TabStop = False
        '
        'imgAnalysisSpecial18
        '
        Me.imgAnalysisSpecial18.Image = CType(resources.GetObject("imgAnalysisSpecial18.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial18.Location = New System.Drawing.Point(166, 101)
        Me.imgAnalysisSpecial18.Name = "imgAnalysisSpecial18"
        Me.imgAnalysisSpecial18.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial18.TabIndex = 49
        Me.imgAnalysisSpecial18.TabStop = False
        '
        'imgAnalysisSpecial14
        '
        Me.imgAnalysisSpecial14.Image = CType(resources.GetObject("imgAnalysisSpecial14.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial14.Location = New System.Drawing.Point(246, 75)
        Me.imgAnalysisSpecial14.Name = "imgAnalysisSpecial14"
        Me.imgAnalysisSpecial14.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial14.TabIndex = 47
        Me.imgAnalysisSpecial14.TabStop = False
        '
        'imgAnalysisSpecial13
        '
        Me.imgAnalysisSpecial13.Image = CType(resources.GetObject("imgAnalysisSpecial13.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial13.Location = New System.Drawing.Point(166, 75)
        Me.imgAnalysisSpecial13.Name = "imgAnalysisSpecial13"
        Me.imgAnalysisSpecial13.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial13.TabIndex = 45
        Me.imgAnalysisSpecial13.TabStop = False
        '
        'imgAnalysisSpecial15
        '
        Me.imgAnalysisSpecial15.Image = CType(resources.GetObject("imgAnalysisSpecial15.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial15.Location = New System.Drawing.Point(326, 75)
        Me.imgAnalysisSpecial15.Name = "imgAnalysisSpecial15"
        Me.imgAnalysisSpecial15.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial15.TabIndex = 46
        Me.imgAnalysisSpecial15.TabStop = False
        '
        'imgAnalysisSpecial12
        '
        Me.imgAnalysisSpecial12.Image = CType(resources.GetObject("imgAnalysisSpecial12.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial12.Location = New System.Drawing.Point(86, 75)
        Me.imgAnalysisSpecial12.Name = "imgAnalysisSpecial12"
        Me.imgAnalysisSpecial12.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial12.TabIndex = 43
        Me.imgAnalysisSpecial12.TabStop = False
        '
        'imgAnalysisSpecial10
        '
        Me.imgAnalysisSpecial10.Image = CType(resources.GetObject("imgAnalysisSpecial10.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial10.Location = New System.Drawing.Point(326, 49)
        Me.imgAnalysisSpecial10.Name = "imgAnalysisSpecial10"
        Me.imgAnalysisSpecial10.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial10.TabIndex = 42
        Me.imgAnalysisSpecial10.TabStop = False
        '
        'imgAnalysisSpecial11
        '
        Me.imgAnalysisSpecial11.Image = CType(resources.GetObject("imgAnalysisSpecial11.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial11.Location = New System.Drawing.Point(6, 75)
        Me.imgAnalysisSpecial11.Name = "imgAnalysisSpecial11"
        Me.imgAnalysisSpecial11.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial11.TabIndex = 44
        Me.imgAnalysisSpecial11.TabStop = False
        '
        'imgAnalysisSpecial35
        '
        Me.imgAnalysisSpecial35.Image = CType(resources.GetObject("imgAnalysisSpecial35.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial35.Location = New System.Drawing.Point(326, 178)
        Me.imgAnalysisSpecial35.Name = "imgAnalysisSpecial35"
        Me.imgAnalysisSpecial35.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial35.TabIndex = 41
        Me.imgAnalysisSpecial35.TabStop = False
        '
        'imgAnalysisSpecial34
        '
        Me.imgAnalysisSpecial34.Image = CType(resources.GetObject("imgAnalysisSpecial34.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial34.Location = New System.Drawing.Point(246, 178)
        Me.imgAnalysisSpecial34.Name = "imgAnalysisSpecial34"
        Me.imgAnalysisSpecial34.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial34.TabIndex = 39
        Me.imgAnalysisSpecial34.TabStop = False
        '
        'imgAnalysisSpecial36
        '
        Me.imgAnalysisSpecial36.Image = CType(resources.GetObject("imgAnalysisSpecial36.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial36.Location = New System.Drawing.Point(6, 204)
        Me.imgAnalysisSpecial36.Name = "imgAnalysisSpecial36"
        Me.imgAnalysisSpecial36.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial36.TabIndex = 40
        Me.imgAnalysisSpecial36.TabStop = False
        '
        'imgAnalysisSpecial32
        '
        Me.imgAnalysisSpecial32.Image = CType(resources.GetObject("imgAnalysisSpecial32.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial32.Location = New System.Drawing.Point(86, 178)
        Me.imgAnalysisSpecial32.Name = "imgAnalysisSpecial32"
        Me.imgAnalysisSpecial32.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial32.TabIndex = 38
        Me.imgAnalysisSpecial32.TabStop = False
        '
        'imgAnalysisSpecial31
        '
        Me.imgAnalysisSpecial31.Image = CType(resources.GetObject("imgAnalysisSpecial31.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial31.Location = New System.Drawing.Point(6, 178)
        Me.imgAnalysisSpecial31.Name = "imgAnalysisSpecial31"
        Me.imgAnalysisSpecial31.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial31.TabIndex = 36
        Me.imgAnalysisSpecial31.TabStop = False
        '
        'imgAnalysisSpecial33
        '
        Me.imgAnalysisSpecial33.Image = CType(resources.GetObject("imgAnalysisSpecial33.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial33.Location = New System.Drawing.Point(166, 178)
        Me.imgAnalysisSpecial33.Name = "imgAnalysisSpecial33"
        Me.imgAnalysisSpecial33.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial33.TabIndex = 37
        Me.imgAnalysisSpecial33.TabStop = False
        '
        'imgAnalysisSpecial30
        '
        Me.imgAnalysisSpecial30.Image = CType(resources.GetObject("imgAnalysisSpecial30.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial30.Location = New System.Drawing.Point(326, 152)
        Me.imgAnalysisSpecial30.Name = "imgAnalysisSpecial30"
        Me.imgAnalysisSpecial30.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial30.TabIndex = 34
        Me.imgAnalysisSpecial30.TabStop = False
        '
        'imgAnalysisSpecial28
        '
        Me.imgAnalysisSpecial28.Image = CType(resources.GetObject("imgAnalysisSpecial28.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial28.Location = New System.Drawing.Point(166, 152)
        Me.imgAnalysisSpecial28.Name = "imgAnalysisSpecial28"
        Me.imgAnalysisSpecial28.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial28.TabIndex = 33
        Me.imgAnalysisSpecial28.TabStop = False
        '
        'imgAnalysisSpecial29
        '
        Me.imgAnalysisSpecial29.Image = CType(resources.GetObject("imgAnalysisSpecial29.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial29.Location = New System.Drawing.Point(246, 152)
        Me.imgAnalysisSpecial29.Name = "imgAnalysisSpecial29"
        Me.imgAnalysisSpecial29.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial29.TabIndex = 35
        Me.imgAnalysisSpecial29.TabStop = False
        '
        'imgAnalysisSpecial26
        '
        Me.imgAnalysisSpecial26.Image = CType(resources.GetObject("imgAnalysisSpecial26.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial26.Location = New System.Drawing.Point(6, 152)
        Me.imgAnalysisSpecial26.Name = "imgAnalysisSpecial26"
        Me.imgAnalysisSpecial26.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial26.TabIndex = 32
        Me.imgAnalysisSpecial26.TabStop = False
        '
        'imgAnalysisSpecial25
        '
        Me.imgAnalysisSpecial25.Image = CType(resources.GetObject("imgAnalysisSpecial25.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial25.Location = New System.Drawing.Point(326, 127)
        Me.imgAnalysisSpecial25.Name = "imgAnalysisSpecial25"
        Me.imgAnalysisSpecial25.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial25.TabIndex = 30
        Me.imgAnalysisSpecial25.TabStop = False
        '
        'imgAnalysisSpecial27
        '
        Me.imgAnalysisSpecial27.Image = CType(resources.GetObject("imgAnalysisSpecial27.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial27.Location = New System.Drawing.Point(86, 151)
        Me.imgAnalysisSpecial27.Name = "imgAnalysisSpecial27"
        Me.imgAnalysisSpecial27.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial27.TabIndex = 31
        Me.imgAnalysisSpecial27.TabStop = False
        '
        'imgAnalysisSpecial23
        '
        Me.imgAnalysisSpecial23.Image = CType(resources.GetObject("imgAnalysisSpecial23.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial23.Location = New System.Drawing.Point(166, 127)
        Me.imgAnalysisSpecial23.Name = "imgAnalysisSpecial23"
        Me.imgAnalysisSpecial23.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial23.TabIndex = 29
        Me.imgAnalysisSpecial23.TabStop = False
        '
        'imgAnalysisSpecial22
        '
        Me.imgAnalysisSpecial22.Image = CType(resources.GetObject("imgAnalysisSpecial22.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial22.Location = New System.Drawing.Point(86, 127)
        Me.imgAnalysisSpecial22.Name = "imgAnalysisSpecial22"
        Me.imgAnalysisSpecial22.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial22.TabIndex = 27
        Me.imgAnalysisSpecial22.TabStop = False
        '
        'imgAnalysisSpecial24
        '
        Me.imgAnalysisSpecial24.Image = CType(resources.GetObject("imgAnalysisSpecial24.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial24.Location = New System.Drawing.Point(246, 127)
        Me.imgAnalysisSpecial24.Name = "imgAnalysisSpecial24"
        Me.imgAnalysisSpecial24.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial24.TabIndex = 28
        Me.imgAnalysisSpecial24.TabStop = False
        '
        'imgAnalysisSpecial21
        '
        Me.imgAnalysisSpecial21.Image = CType(resources.GetObject("imgAnalysisSpecial21.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial21.Location = New System.Drawing.Point(6, 127)
        Me.imgAnalysisSpecial21.Name = "imgAnalysisSpecial21"
        Me.imgAnalysisSpecial21.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial21.TabIndex = 25
        Me.imgAnalysisSpecial21.TabStop = False
        '
        'imgAnalysisSpecial19
        '
        Me.imgAnalysisSpecial19.Image = CType(resources.GetObject("imgAnalysisSpecial19.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial19.Location = New System.Drawing.Point(246, 101)
        Me.imgAnalysisSpecial19.Name = "imgAnalysisSpecial19"
        Me.imgAnalysisSpecial19.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial19.TabIndex = 24
        Me.imgAnalysisSpecial19.TabStop = False
        '
        'imgAnalysisSpecial20
        '
        Me.imgAnalysisSpecial20.Image = CType(resources.GetObject("imgAnalysisSpecial20.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial20.Location = New System.Drawing.Point(326, 101)
        Me.imgAnalysisSpecial20.Name = "imgAnalysisSpecial20"
        Me.imgAnalysisSpecial20.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial20.TabIndex = 26
        Me.imgAnalysisSpecial20.TabStop = False
        '
        'imgAnalysisSpecial8
        '
        Me.imgAnalysisSpecial8.Image = CType(resources.GetObject("imgAnalysisSpecial8.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial8.Location = New System.Drawing.Point(166, 49)
        Me.imgAnalysisSpecial8.Name = "imgAnalysisSpecial8"
        Me.imgAnalysisSpecial8.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial8.TabIndex = 14
        Me.imgAnalysisSpecial8.TabStop = False
        '
        'imgAnalysisSpecial7
        '
        Me.imgAnalysisSpecial7.Image = CType(resources.GetObject("imgAnalysisSpecial7.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial7.Location = New System.Drawing.Point(86, 49)
        Me.imgAnalysisSpecial7.Name = "imgAnalysisSpecial7"
        Me.imgAnalysisSpecial7.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial7.TabIndex = 12
        Me.imgAnalysisSpecial7.TabStop = False
        '
        'imgAnalysisSpecial9
        '
        Me.imgAnalysisSpecial9.Image = CType(resources.GetObject("imgAnalysisSpecial9.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial9.Location = New System.Drawing.Point(246, 49)
        Me.imgAnalysisSpecial9.Name = "imgAnalysisSpecial9"
        Me.imgAnalysisSpecial9.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial9.TabIndex = 13
        Me.imgAnalysisSpecial9.TabStop = False
        '
        'imgAnalysisSpecial5
        '
        Me.imgAnalysisSpecial5.Image = CType(resources.GetObject("imgAnalysisSpecial5.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial5.Location = New System.Drawing.Point(326, 23)
        Me.imgAnalysisSpecial5.Name = "imgAnalysisSpecial5"
        Me.imgAnalysisSpecial5.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial5.TabIndex = 11
        Me.imgAnalysisSpecial5.TabStop = False
        '
        'imgAnalysisSpecial4
        '
        Me.imgAnalysisSpecial4.Image = CType(resources.GetObject("imgAnalysisSpecial4.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial4.Location = New System.Drawing.Point(246, 23)
        Me.imgAnalysisSpecial4.Name = "imgAnalysisSpecial4"
        Me.imgAnalysisSpecial4.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial4.TabIndex = 9
        Me.imgAnalysisSpecial4.TabStop = False
        '
        'imgAnalysisSpecial6
        '
        Me.imgAnalysisSpecial6.Image = CType(resources.GetObject("imgAnalysisSpecial6.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial6.Location = New System.Drawing.Point(6, 49)
        Me.imgAnalysisSpecial6.Name = "imgAnalysisSpecial6"
        Me.imgAnalysisSpecial6.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial6.TabIndex = 10
        Me.imgAnalysisSpecial6.TabStop = False
        '
        'imgAnalysisSpecial3
        '
        Me.imgAnalysisSpecial3.Image = CType(resources.GetObject("imgAnalysisSpecial3.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial3.Location = New System.Drawing.Point(166, 23)
        Me.imgAnalysisSpecial3.Name = "imgAnalysisSpecial3"
        Me.imgAnalysisSpecial3.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial3.TabIndex = 8
        Me.imgAnalysisSpecial3.TabStop = False
        '
        'imgAnalysisSpecial1
        '
        Me.imgAnalysisSpecial1.Image = CType(resources.GetObject("imgAnalysisSpecial1.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial1.Location = New System.Drawing.Point(6, 23)
        Me.imgAnalysisSpecial1.Name = "imgAnalysisSpecial1"
        Me.imgAnalysisSpecial1.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial1.TabIndex = 7
        Me.imgAnalysisSpecial1.TabStop = False
        '
        'imgAnalysisSpecial2
        '
        Me.imgAnalysisSpecial2.Image = CType(resources.GetObject("imgAnalysisSpecial2.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial2.Location = New System.Drawing.Point(86, 23)
        Me.imgAnalysisSpecial2.Name = "imgAnalysisSpecial2"
        Me.imgAnalysisSpecial2.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysisSpecial2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial2.TabIndex = 8
        Me.imgAnalysisSpecial2.TabStop = False
        '
        'grpPeriod
        '
        Me.grpPeriod.Controls.Add(Me.opt36_49)
        Me.grpPeriod.Controls.Add(Me.opt49Only)
        Me.grpPeriod.Enabled = False
        Me.grpPeriod.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpPeriod.ForeColor = System.Drawing.Color.Blue
        Me.grpPeriod.Location = New System.Drawing.Point(681, 8)
        Me.grpPeriod.Name = "grpPeriod"
        Me.grpPeriod.Size = New System.Drawing.Size(164, 44)
        Me.grpPeriod.TabIndex = 16
        Me.grpPeriod.TabStop = False
        Me.grpPeriod.Text = "時期選擇 ( 2 至 7 用)"
        '
        'opt36_49
        '
        Me.opt36_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt36_49.ForeColor = System.Drawing.Color.Black
        Me.opt36_49.Location = New System.Drawing.Point(88, 15)
        Me.opt36_49.Name = "opt36_49"
        Me.opt36_49.Size = New System.Drawing.Size(70, 23)
        Me.opt36_49.TabIndex = 0
        Me.opt36_49.Text = "全時期"
        '
        'opt49Only
        '
        Me.opt49Only.Checked = True
        Me.opt49Only.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt49Only.ForeColor = System.Drawing.Color.Black
        Me.opt49Only.Location = New System.Drawing.Point(17, 15)
        Me.opt49Only.Name = "opt49Only"
        Me.opt49Only.Size = New System.Drawing.Size(67, 23)
        Me.opt49Only.TabIndex = 0
        Me.opt49Only.TabStop = True
        Me.opt49Only.Text = "49時期"
        '
        'grpMust
        '
        Me.grpMust.Controls.Add(Me.chkAnalysis1)
        Me.grpMust.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpMust.ForeColor = System.Drawing.Color.Blue
        Me.grpMust.Location = New System.Drawing.Point(12, 8)
        Me.grpMust.Name = "grpMust"
        Me.grpMust.Size = New System.Drawing.Size(663, 44)
        Me.grpMust.TabIndex = 15
        Me.grpMust.TabStop = False
        Me.grpMust.Text = "必要條件"
        '
        'chkAnalysis1
        '
        Me.chkAnalysis1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis1.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis1.Location = New System.Drawing.Point(18, 15)
        Me.chkAnalysis1.Name = "chkAnalysis1"
        Me.chkAnalysis1.Size = New System.Drawing.Size(355, 23)
        Me.chkAnalysis1.TabIndex = 1
        Me.chkAnalysis1.Text = "1. 我相信下期六合彩結果可以憑過往所有的攪珠結果去推測!"
        '
        'grpBelieve
        '
        Me.grpBelieve.Controls.Add(Me.chkAnalysis7)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis6)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis0)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis5)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis2)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis4)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis3)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis8)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis9)
        Me.grpBelieve.Enabled = False
        Me.grpBelieve.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpBelieve.ForeColor = System.Drawing.Color.Blue
        Me.grpBelieve.Location = New System.Drawing.Point(12, 58)
        Me.grpBelieve.Name = "grpBelieve"
        Me.grpBelieve.Size = New System.Drawing.Size(833, 90)
        Me.grpBelieve.TabIndex = 14
        Me.grpBelieve.TabStop = False
        Me.grpBelieve.Text = "你的信念"
        '
        'chkAnalysis7
        '
        Me.chkAnalysis7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis7.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis7.Location = New System.Drawing.Point(507, 15)
        Me.chkAnalysis7.Name = "chkAnalysis7"
        Me.chkAnalysis7.Size = New System.Drawing.Size(318, 22)
        Me.chkAnalysis7.TabIndex = 13
        Me.chkAnalysis7.Text = "8. 我相信個別號碼連期開出號碼統計! (49個號碼時期)"
        '
        'chkAnalysis6
        '
        Me.chkAnalysis6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis6.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis6.Location = New System.Drawing.Point(18, 38)
        Me.chkAnalysis6.Name = "chkAnalysis6"
        Me.chkAnalysis6.Size = New System.Drawing.Size(191, 22)
        Me.chkAnalysis6.TabIndex = 12
        Me.chkAnalysis6.Text = "3. 我相信開獎號碼尾數統計!"
        '
        'chkAnalysis0
        '
        Me.chkAnalysis0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis0.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis0.Location = New System.Drawing.Point(507, 37)
        Me.chkAnalysis0.Name = "chkAnalysis0"
        Me.chkAnalysis0.Size = New System.Drawing.Size(320, 23)
        Me.chkAnalysis0.TabIndex = 11
        Me.chkAnalysis0.Text = "9. 我覺得上一期的開獎號碼不會在下一期出現!"
        '
        'chkAnalysis5
        '
        Me.chkAnalysis5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis5.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis5.Location = New System.Drawing.Point(268, 16)
        Me.chkAnalysis5.Name = "chkAnalysis5"
        Me.chkAnalysis5.Size = New System.Drawing.Size(163, 22)
        Me.chkAnalysis5.TabIndex = 10
        Me.chkAnalysis5.Text = "5. 我相信雙單數號碼統計!"
        '
        'chkAnalysis2
        '
        Me.chkAnalysis2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis2.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis2.Location = New System.Drawing.Point(18, 15)
        Me.chkAnalysis2.Name = "chkAnalysis2"
        Me.chkAnalysis2.Size = New System.Drawing.Size(244, 23)
        Me.chkAnalysis2.TabIndex = 9
        Me.chkAnalysis2.Text = "2. 我相信有一些號碼出現的機會比較高!"
        '
        'chkAnalysis4
        '
        Me.chkAnalysis4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis4.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis4.Location = New System.Drawing.Point(18, 60)
        Me.chkAnalysis4.Name = "chkAnalysis4"
        Me.chkAnalysis4.Size = New System.Drawing.Size(182, 23)
        Me.chkAnalysis4.TabIndex = 8
        Me.chkAnalysis4.Text = "4. 我相信號碼波顏色統計!"
        '
        'chkAnalysis3
        '
        Me.chkAnalysis3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis3.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis3.Location = New System.Drawing.Point(268, 39)
        Me.chkAnalysis3.Name = "chkAnalysis3"
        Me.chkAnalysis3.Size = New System.Drawing.Size(207, 23)
        Me.chkAnalysis3.TabIndex = 2
        Me.chkAnalysis3.Text = "6. 我相信個別號碼相隔期數週期統計!"
        '
        'chkAnalysis8
        '
        Me.chkAnalysis8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis8.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis8.Location = New System.Drawing.Point(268, 61)
        Me.chkAnalysis8.Name = "chkAnalysis8"
        Me.chkAnalysis8.Size = New System.Drawing.Size(233, 23)
        Me.chkAnalysis8.TabIndex = 2
        Me.chkAnalysis8.Text = "7. 我相信整體號碼相隔期數週期統計!"
        '
        'chkAnalysis9
        '
        Me.chkAnalysis9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkAnalysis9.ForeColor = System.Drawing.Color.IndianRed
        Me.chkAnalysis9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis9.Location = New System.Drawing.Point(507, 60)
        Me.chkAnalysis9.Name = "chkAnalysis9"
        Me.chkAnalysis9.Size = New System.Drawing.Size(320, 22)
        Me.chkAnalysis9.TabIndex = 13
        Me.chkAnalysis9.Text = "請加入新的信念"
        Me.chkAnalysis9.Visible = False
        '
        'grpAnalysisResult
        '
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis47)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis48)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis49)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis46)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis38)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis39)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis40)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis41)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis42)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis43)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis44)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis45)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis37)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis29)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis30)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis31)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis32)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis33)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis34)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis35)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis36)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis28)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis20)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis21)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis22)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis23)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis24)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis25)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis26)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis27)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis19)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis11)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis12)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis13)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis14)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis15)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis16)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis17)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis18)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis10)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis2)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis3)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis4)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis5)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis6)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis7)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis8)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis9)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis1)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis49)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis48)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis46)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis47)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis44)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis43)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis45)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis41)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis40)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis42)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis39)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis37)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis38)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis17)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis16)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis18)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis14)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis13)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis15)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis12)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis10)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis11)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis35)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis34)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis36)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis32)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis31)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis33)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis30)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis28)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis29)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis26)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis25)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis27)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis23)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis22)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis24)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis21)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis19)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis20)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis8)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis7)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis9)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis5)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis4)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis6)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis3)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis1)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis2)
        Me.grpAnalysisResult.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpAnalysisResult.ForeColor = System.Drawing.Color.Blue
        Me.grpAnalysisResult.Location = New System.Drawing.Point(12, 154)
        Me.grpAnalysisResult.Name = "grpAnalysisResult"
        Me.grpAnalysisResult.Size = New System.Drawing.Size(412, 290)
        Me.grpAnalysisResult.TabIndex = 12
        Me.grpAnalysisResult.TabStop = False
        Me.grpAnalysisResult.Text = "頭獎分析結果"
        '
        'lblAnalysis47
        '
        Me.lblAnalysis47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis47.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis47.Location = New System.Drawing.Point(112, 256)
        Me.lblAnalysis47.Name = "lblAnalysis47"
        Me.lblAnalysis47.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis47.TabIndex = 113
        Me.lblAnalysis47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis48
        '
        Me.lblAnalysis48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis48.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis48.Location = New System.Drawing.Point(192, 256)
        Me.lblAnalysis48.Name = "lblAnalysis48"
        Me.lblAnalysis48.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis48.TabIndex = 112
        Me.lblAnalysis48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis49
        '
        Me.lblAnalysis49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis49.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis49.Location = New System.Drawing.Point(272, 256)
        Me.lblAnalysis49.Name = "lblAnalysis49"
        Me.lblAnalysis49.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis49.TabIndex = 111
        Me.lblAnalysis49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis46
        '
        Me.lblAnalysis46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis46.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis46.Location = New System.Drawing.Point(32, 256)
        Me.lblAnalysis46.Name = "lblAnalysis46"
        Me.lblAnalysis46.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis46.TabIndex = 110
        Me.lblAnalysis46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis38
        '
        Me.lblAnalysis38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis38.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis38.Location = New System.Drawing.Point(192, 204)
        Me.lblAnalysis38.Name = "lblAnalysis38"
        Me.lblAnalysis38.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis38.TabIndex = 109
        Me.lblAnalysis38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis39
        '
        Me.lblAnalysis39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis39.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis39.Location = New System.Drawing.Point(272, 204)
        Me.lblAnalysis39.Name = "lblAnalysis39"
        Me.lblAnalysis39.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis39.TabIndex = 108
        Me.lblAnalysis39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis40
        '
        Me.lblAnalysis40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis40.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis40.Location = New System.Drawing.Point(352, 204)
        Me.lblAnalysis40.Name = "lblAnalysis40"
        Me.lblAnalysis40.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis40.TabIndex = 107
        Me.lblAnalysis40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis41
        '
        Me.lblAnalysis41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis41.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis41.Location = New System.Drawing.Point(32, 230)
        Me.lblAnalysis41.Name = "lblAnalysis41"
        Me.lblAnalysis41.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis41.TabIndex = 106
        Me.lblAnalysis41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis42
        '
        Me.lblAnalysis42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis42.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis42.Location = New System.Drawing.Point(112, 230)
        Me.lblAnalysis42.Name = "lblAnalysis42"
        Me.lblAnalysis42.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis42.TabIndex = 105
        Me.lblAnalysis42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis43
        '
        Me.lblAnalysis43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis43.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis43.Location = New System.Drawing.Point(192, 230)
        Me.lblAnalysis43.Name = "lblAnalysis43"
        Me.lblAnalysis43.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis43.TabIndex = 104
        Me.lblAnalysis43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis44
        '
        Me.lblAnalysis44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis44.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis44.Location = New System.Drawing.Point(272, 230)
        Me.lblAnalysis44.Name = "lblAnalysis44"
        Me.lblAnalysis44.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis44.TabIndex = 103
        Me.lblAnalysis44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis45
        '
        Me.lblAnalysis45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis45.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis45.Location = New System.Drawing.Point(352, 230)
        Me.lblAnalysis45.Name = "lblAnalysis45"
        Me.lblAnalysis45.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis45.TabIndex = 102
        Me.lblAnalysis45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis37
        '
        Me.lblAnalysis37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis37.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis37.Location = New System.Drawing.Point(112, 204)
        Me.lblAnalysis37.Name = "lblAnalysis37"
        Me.lblAnalysis37.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis37.TabIndex = 101
        Me.lblAnalysis37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis29
        '
        Me.lblAnalysis29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis29.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis29.Location = New System.Drawing.Point(272, 152)
        Me.lblAnalysis29.Name = "lblAnalysis29"
        Me.lblAnalysis29.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis29.TabIndex = 100
        Me.lblAnalysis29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis30
        '
        Me.lblAnalysis30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis30.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis30.Location = New System.Drawing.Point(352, 152)
        Me.lblAnalysis30.Name = "lblAnalysis30"
        Me.lblAnalysis30.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis30.TabIndex = 99
        Me.lblAnalysis30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis31
        '
        Me.lblAnalysis31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis31.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis31.Location = New System.Drawing.Point(32, 178)
        Me.lblAnalysis31.Name = "lblAnalysis31"
        Me.lblAnalysis31.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis31.TabIndex = 98
        Me.lblAnalysis31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis32
        '
        Me.lblAnalysis32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis32.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis32.Location = New System.Drawing.Point(112, 178)
        Me.lblAnalysis32.Name = "lblAnalysis32"
        Me.lblAnalysis32.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis32.TabIndex = 97
        Me.lblAnalysis32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis33
        '
        Me.lblAnalysis33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis33.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis33.Location = New System.Drawing.Point(192, 178)
        Me.lblAnalysis33.Name = "lblAnalysis33"
        Me.lblAnalysis33.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis33.TabIndex = 96
        Me.lblAnalysis33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis34
        '
        Me.lblAnalysis34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis34.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis34.Location = New System.Drawing.Point(272, 178)
        Me.lblAnalysis34.Name = "lblAnalysis34"
        Me.lblAnalysis34.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis34.TabIndex = 95
        Me.lblAnalysis34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis35
        '
        Me.lblAnalysis35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis35.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis35.Location = New System.Drawing.Point(352, 178)
        Me.lblAnalysis35.Name = "lblAnalysis35"
        Me.lblAnalysis35.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis35.TabIndex = 94
        Me.lblAnalysis35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis36
        '
        Me.lblAnalysis36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis36.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis36.Location = New System.Drawing.Point(32, 204)
        Me.lblAnalysis36.Name = "lblAnalysis36"
        Me.lblAnalysis36.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis36.TabIndex = 93
        Me.lblAnalysis36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis28
        '
        Me.lblAnalysis28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis28.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis28.Location = New System.Drawing.Point(192, 152)
        Me.lblAnalysis28.Name = "lblAnalysis28"
        Me.lblAnalysis28.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis28.TabIndex = 92
        Me.lblAnalysis28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis20
        '
        Me.lblAnalysis20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis20.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis20.Location = New System.Drawing.Point(352, 101)
        Me.lblAnalysis20.Name = "lblAnalysis20"
        Me.lblAnalysis20.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis20.TabIndex = 91
        Me.lblAnalysis20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis21
        '
        Me.lblAnalysis21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis21.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis21.Location = New System.Drawing.Point(32, 127)
        Me.lblAnalysis21.Name = "lblAnalysis21"
        Me.lblAnalysis21.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis21.TabIndex = 90
        Me.lblAnalysis21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis22
        '
        Me.lblAnalysis22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis22.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis22.Location = New System.Drawing.Point(112, 127)
        Me.lblAnalysis22.Name = "lblAnalysis22"
        Me.lblAnalysis22.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis22.TabIndex = 89
        Me.lblAnalysis22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis23
        '
        Me.lblAnalysis23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis23.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis23.Location = New System.Drawing.Point(192, 127)
        Me.lblAnalysis23.Name = "lblAnalysis23"
        Me.lblAnalysis23.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis23.TabIndex = 88
        Me.lblAnalysis23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis24
        '
        Me.lblAnalysis24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis24.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis24.Location = New System.Drawing.Point(272, 127)
        Me.lblAnalysis24.Name = "lblAnalysis24"
        Me.lblAnalysis24.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis24.TabIndex = 87
        Me.lblAnalysis24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis25
        '
        Me.lblAnalysis25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis25.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis25.Location = New System.Drawing.Point(352, 126)
        Me.lblAnalysis25.Name = "lblAnalysis25"
        Me.lblAnalysis25.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis25.TabIndex = 86
        Me.lblAnalysis25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis26
        '
        Me.lblAnalysis26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis26.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis26.Location = New System.Drawing.Point(32, 151)
        Me.lblAnalysis26.Name = "lblAnalysis26"
        Me.lblAnalysis26.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis26.TabIndex = 85
        Me.lblAnalysis26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis27
        '
        Me.lblAnalysis27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis27.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis27.Location = New System.Drawing.Point(112, 152)
        Me.lblAnalysis27.Name = "lblAnalysis27"
        Me.lblAnalysis27.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis27.TabIndex = 84
        Me.lblAnalysis27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis19
        '
        Me.lblAnalysis19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis19.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis19.Location = New System.Drawing.Point(272, 101)
        Me.lblAnalysis19.Name = "lblAnalysis19"
        Me.lblAnalysis19.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis19.TabIndex = 83
        Me.lblAnalysis19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis11
        '
        Me.lblAnalysis11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis11.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis11.Location = New System.Drawing.Point(32, 75)
        Me.lblAnalysis11.Name = "lblAnalysis11"
        Me.lblAnalysis11.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis11.TabIndex = 82
        Me.lblAnalysis11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis12
        '
        Me.lblAnalysis12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis12.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis12.Location = New System.Drawing.Point(112, 75)
        Me.lblAnalysis12.Name = "lblAnalysis12"
        Me.lblAnalysis12.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis12.TabIndex = 81
        Me.lblAnalysis12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis13
        '
        Me.lblAnalysis13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis13.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis13.Location = New System.Drawing.Point(192, 75)
        Me.lblAnalysis13.Name = "lblAnalysis13"
        Me.lblAnalysis13.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis13.TabIndex = 80
        Me.lblAnalysis13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis14
        '
        Me.lblAnalysis14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis14.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis14.Location = New System.Drawing.Point(272, 75)
        Me.lblAnalysis14.Name = "lblAnalysis14"
        Me.lblAnalysis14.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis14.TabIndex = 79
        Me.lblAnalysis14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis15
        '
        Me.lblAnalysis15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis15.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis15.Location = New System.Drawing.Point(352, 75)
        Me.lblAnalysis15.Name = "lblAnalysis15"
        Me.lblAnalysis15.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis15.TabIndex = 78
        Me.lblAnalysis15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis16
        '
        Me.lblAnalysis16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis16.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis16.Location = New System.Drawing.Point(32, 101)
        Me.lblAnalysis16.Name = "lblAnalysis16"
        Me.lblAnalysis16.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis16.TabIndex = 77
        Me.lblAnalysis16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis17
        '
        Me.lblAnalysis17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis17.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis17.Location = New System.Drawing.Point(112, 101)
        Me.lblAnalysis17.Name = "lblAnalysis17"
        Me.lblAnalysis17.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis17.TabIndex = 76
        Me.lblAnalysis17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis18
        '
        Me.lblAnalysis18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis18.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis18.Location = New System.Drawing.Point(192, 101)
        Me.lblAnalysis18.Name = "lblAnalysis18"
        Me.lblAnalysis18.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis18.TabIndex = 75
        Me.lblAnalysis18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis10
        '
        Me.lblAnalysis10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis10.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis10.Location = New System.Drawing.Point(352, 49)
        Me.lblAnalysis10.Name = "lblAnalysis10"
        Me.lblAnalysis10.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis10.TabIndex = 74
        Me.lblAnalysis10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis2
        '
        Me.lblAnalysis2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis2.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis2.Location = New System.Drawing.Point(112, 23)
        Me.lblAnalysis2.Name = "lblAnalysis2"
        Me.lblAnalysis2.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis2.TabIndex = 73
        Me.lblAnalysis2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis3
        '
        Me.lblAnalysis3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis3.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis3.Location = New System.Drawing.Point(192, 23)
        Me.lblAnalysis3.Name = "lblAnalysis3"
        Me.lblAnalysis3.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis3.TabIndex = 72
        Me.lblAnalysis3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis4
        '
        Me.lblAnalysis4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis4.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis4.Location = New System.Drawing.Point(272, 23)
        Me.lblAnalysis4.Name = "lblAnalysis4"
        Me.lblAnalysis4.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis4.TabIndex = 71
        Me.lblAnalysis4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis5
        '
        Me.lblAnalysis5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis5.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis5.Location = New System.Drawing.Point(352, 23)
        Me.lblAnalysis5.Name = "lblAnalysis5"
        Me.lblAnalysis5.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis5.TabIndex = 70
        Me.lblAnalysis5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis6
        '
        Me.lblAnalysis6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis6.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis6.Location = New System.Drawing.Point(32, 49)
        Me.lblAnalysis6.Name = "lblAnalysis6"
        Me.lblAnalysis6.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis6.TabIndex = 69
        Me.lblAnalysis6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis7
        '
        Me.lblAnalysis7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis7.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis7.Location = New System.Drawing.Point(112, 49)
        Me.lblAnalysis7.Name = "lblAnalysis7"
        Me.lblAnalysis7.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis7.TabIndex = 68
        Me.lblAnalysis7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis8
        '
        Me.lblAnalysis8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis8.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis8.Location = New System.Drawing.Point(192, 49)
        Me.lblAnalysis8.Name = "lblAnalysis8"
        Me.lblAnalysis8.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis8.TabIndex = 67
        Me.lblAnalysis8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis9
        '
        Me.lblAnalysis9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis9.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis9.Location = New System.Drawing.Point(272, 49)
        Me.lblAnalysis9.Name = "lblAnalysis9"
        Me.lblAnalysis9.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis9.TabIndex = 66
        Me.lblAnalysis9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis1
        '
        Me.lblAnalysis1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAnalysis1.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis1.Location = New System.Drawing.Point(32, 23)
        Me.lblAnalysis1.Name = "lblAnalysis1"
        Me.lblAnalysis1.Size = New System.Drawing.Size(52, 25)
        Me.lblAnalysis1.TabIndex = 65
        Me.lblAnalysis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgAnalysis49
        '
        Me.imgAnalysis49.Image = CType(resources.GetObject("imgAnalysis49.Image"), System.Drawing.Image)
        Me.imgAnalysis49.Location = New System.Drawing.Point(246, 256)
        Me.imgAnalysis49.Name = "imgAnalysis49"
        Me.imgAnalysis49.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis49.TabIndex = 64
        Me.imgAnalysis49.TabStop = False
        '
        'imgAnalysis48
        '
        Me.imgAnalysis48.Image = CType(resources.GetObject("imgAnalysis48.Image"), System.Drawing.Image)
        Me.imgAnalysis48.Location = New System.Drawing.Point(166, 256)
        Me.imgAnalysis48.Name = "imgAnalysis48"
        Me.imgAnalysis48.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis48.TabIndex = 62
        Me.imgAnalysis48.TabStop = False
        '
        'imgAnalysis46
        '
        Me.imgAnalysis46.Image = CType(resources.GetObject("imgAnalysis46.Image"), System.Drawing.Image)
        Me.imgAnalysis46.Location = New System.Drawing.Point(6, 256)
        Me.imgAnalysis46.Name = "imgAnalysis46"
        Me.imgAnalysis46.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis46.TabIndex = 61
        Me.imgAnalysis46.TabStop = False
        '
        'imgAnalysis47
        '
        Me.imgAnalysis47.Image = CType(resources.GetObject("imgAnalysis47.Image"), System.Drawing.Image)
        Me.imgAnalysis47.Location = New System.Drawing.Point(86, 256)
        Me.imgAnalysis47.Name = "imgAnalysis47"
        Me.imgAnalysis47.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis47.TabIndex = 60
        Me.imgAnalysis47.TabStop = False
        '
        'imgAnalysis44
        '
        Me.imgAnalysis44.Image = CType(resources.GetObject("imgAnalysis44.Image"), System.Drawing.Image)
        Me.imgAnalysis44.Location = New System.Drawing.Point(246, 230)
        Me.imgAnalysis44.Name = "imgAnalysis44"
        Me.imgAnalysis44.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis44.TabIndex = 59
        Me.imgAnalysis44.TabStop = False
        '
        'imgAnalysis43
        '
        Me.imgAnalysis43.Image = CType(resources.GetObject("imgAnalysis43.Image"), System.Drawing.Image)
        Me.imgAnalysis43.Location = New System.Drawing.Point(166, 230)
        Me.imgAnalysis43.Name = "imgAnalysis43"
        Me.imgAnalysis43.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis43.TabIndex = 57
        Me.imgAnalysis43.TabStop = False
        '
        'imgAnalysis45
        '
        Me.imgAnalysis45.Image = CType(resources.GetObject("imgAnalysis45.Image"), System.Drawing.Image)
        Me.imgAnalysis45.Location = New System.Drawing.Point(326, 230)
        Me.imgAnalysis45.Name = "imgAnalysis45"
        Me.imgAnalysis45.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis45.TabIndex = 58
        Me.imgAnalysis45.TabStop = False
        '
        'imgAnalysis41
        '
        Me.imgAnalysis41.Image = CType(resources.GetObject("imgAnalysis41.Image"), System.Drawing.Image)
        Me.imgAnalysis41.Location = New System.Drawing.Point(6, 230)
        Me.imgAnalysis41.Name = "imgAnalysis41"
        Me.imgAnalysis41.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis41.TabIndex = 56
        Me.imgAnalysis41.TabStop = False
        '
        'imgAnalysis40
        '
        Me.imgAnalysis40.Image = CType(resources.GetObject("imgAnalysis40.Image"), System.Drawing.Image)
        Me.imgAnalysis40.Location = New System.Drawing.Point(326, 204)
        Me.imgAnalysis40.Name = "imgAnalysis40"
        Me.imgAnalysis40.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis40.TabIndex = 54
        Me.imgAnalysis40.TabStop = False
        '
        'imgAnalysis42
        '
        Me.imgAnalysis42.Image = CType(resources.GetObject("imgAnalysis42.Image"), System.Drawing.Image)
        Me.imgAnalysis42.Location = New System.Drawing.Point(86, 230)
        Me.imgAnalysis42.Name = "imgAnalysis42"
        Me.imgAnalysis42.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis42.TabIndex = 55
        Me.imgAnalysis42.TabStop = False
        '
        'imgAnalysis39
        '
        Me.imgAnalysis39.Image = CType(resources.GetObject("imgAnalysis39.Image"), System.Drawing.Image)
        Me.imgAnalysis39.Location = New System.Drawing.Point(246, 204)
        Me.imgAnalysis39.Name = "imgAnalysis39"
        Me.imgAnalysis39.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis39.TabIndex = 52
        Me.imgAnalysis39.TabStop = False
        '
        'imgAnalysis37
        '
        Me.imgAnalysis37.Image = CType(resources.GetObject("imgAnalysis37.Image"), System.Drawing.Image)
        Me.imgAnalysis37.Location = New System.Drawing.Point(86, 204)
        Me.imgAnalysis37.Name = "imgAnalysis37"
        Me.imgAnalysis37.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis37.TabIndex = 51
        Me.imgAnalysis37.TabStop = False
        '
        'imgAnalysis38
        '
        Me.imgAnalysis38.Image = CType(resources.GetObject("imgAnalysis38.Image"), System.Drawing.Image)
        Me.imgAnalysis38.Location = New System.Drawing.Point(166, 204)
        Me.imgAnalysis38.Name = "imgAnalysis38"
        Me.imgAnalysis38.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis38.TabIndex = 53
        Me.imgAnalysis38.TabStop = False
        '
        'imgAnalysis17
        '
        Me.imgAnalysis17.Image = CType(resources.GetObject("imgAnalysis17.Image"), System.Drawing.Image)
        Me.imgAnalysis17.Location = New System.Drawing.Point(86, 101)
        Me.imgAnalysis17.Name = "imgAnalysis17"
        Me.imgAnalysis17.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis17.TabIndex = 50
        Me.imgAnalysis17.TabStop = False
        '
        'imgAnalysis16
        '
        Me.imgAnalysis16.Image = CType(resources.GetObject("imgAnalysis16.Image"), System.Drawing.Image)
        Me.imgAnalysis16.Location = New System.Drawing.Point(6, 101)
        Me.imgAnalysis16.Name = "imgAnalysis16"
        Me.imgAnalysis16.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis16.TabIndex = 48
        Me.imgAnalysis16.TabStop = False
        '
        'imgAnalysis18
        '
        Me.imgAnalysis18.Image = CType(resources.GetObject("imgAnalysis18.Image"), System.Drawing.Image)
        Me.imgAnalysis18.Location = New System.Drawing.Point(166, 101)
        Me.imgAnalysis18.Name = "imgAnalysis18"
        Me.imgAnalysis18.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis18.TabIndex = 49
        Me.imgAnalysis18.TabStop = False
        '
        'imgAnalysis14
        '
        Me.imgAnalysis14.Image = CType(resources.GetObject("imgAnalysis14.Image"), System.Drawing.Image)
        Me.imgAnalysis14.Location = New System.Drawing.Point(246, 75)
        Me.imgAnalysis14.Name = "imgAnalysis14"
        Me.imgAnalysis14.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis14.TabIndex = 47
        Me.imgAnalysis14.TabStop = False
        '
        'imgAnalysis13
        '
        Me.imgAnalysis13.Image = CType(resources.GetObject("imgAnalysis13.Image"), System.Drawing.Image)
        Me.imgAnalysis13.Location = New System.Drawing.Point(166, 75)
        Me.imgAnalysis13.Name = "imgAnalysis13"
        Me.imgAnalysis13.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis13.TabIndex = 45
        Me.imgAnalysis13.TabStop = False
        '
        'imgAnalysis15
        '
        Me.imgAnalysis15.Image = CType(resources.GetObject("imgAnalysis15.Image"), System.Drawing.Image)
        Me.imgAnalysis15.Location = New System.Drawing.Point(326, 75)
        Me.imgAnalysis15.Name = "imgAnalysis15"
        Me.imgAnalysis15.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis15.TabIndex = 46
        Me.imgAnalysis15.TabStop = False
        '
        'imgAnalysis12
        '
        Me.imgAnalysis12.Image = CType(resources.GetObject("imgAnalysis12.Image"), System.Drawing.Image)
        Me.imgAnalysis12.Location = New System.Drawing.Point(86, 75)
        Me.imgAnalysis12.Name = "imgAnalysis12"
        Me.imgAnalysis12.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis12.TabIndex = 43
        Me.imgAnalysis12.TabStop = False
        '
        'imgAnalysis10
        '
        Me.imgAnalysis10.Image = CType(resources.GetObject("imgAnalysis10.Image"), System.Drawing.Image)
        Me.imgAnalysis10.Location = New System.Drawing.Point(326, 49)
        Me.imgAnalysis10.Name = "imgAnalysis10"
        Me.imgAnalysis10.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis10.TabIndex = 42
        Me.imgAnalysis10.TabStop = False
        '
        'imgAnalysis11
        '
        Me.imgAnalysis11.Image = CType(resources.GetObject("imgAnalysis11.Image"), System.Drawing.Image)
        Me.imgAnalysis11.Location = New System.Drawing.Point(6, 75)
        Me.imgAnalysis11.Name = "imgAnalysis11"
        Me.imgAnalysis11.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis11.TabIndex = 44
        Me.imgAnalysis11.TabStop = False
        '
        'imgAnalysis35
        '
        Me.imgAnalysis35.Image = CType(resources.GetObject("imgAnalysis35.Image"), System.Drawing.Image)
        Me.imgAnalysis35.Location = New System.Drawing.Point(326, 178)
        Me.imgAnalysis35.Name = "imgAnalysis35"
        Me.imgAnalysis35.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis35.TabIndex = 41
        Me.imgAnalysis35.TabStop = False
        '
        'imgAnalysis34
        '
        Me.imgAnalysis34.Image = CType(resources.GetObject("imgAnalysis34.Image"), System.Drawing.Image)
        Me.imgAnalysis34.Location = New System.Drawing.Point(246, 178)
        Me.imgAnalysis34.Name = "imgAnalysis34"
        Me.imgAnalysis34.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis34.TabIndex = 39
        Me.imgAnalysis34.TabStop = False
        '
        'imgAnalysis36
        '
        Me.imgAnalysis36.Image = CType(resources.GetObject("imgAnalysis36.Image"), System.Drawing.Image)
        Me.imgAnalysis36.Location = New System.Drawing.Point(6, 204)
        Me.imgAnalysis36.Name = "imgAnalysis36"
        Me.imgAnalysis36.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis36.TabIndex = 40
        Me.imgAnalysis36.TabStop = False
        '
        'imgAnalysis32
        '
        Me.imgAnalysis32.Image = CType(resources.GetObject("imgAnalysis32.Image"), System.Drawing.Image)
        Me.imgAnalysis32.Location = New System.Drawing.Point(86, 178)
        Me.imgAnalysis32.Name = "imgAnalysis32"
        Me.imgAnalysis32.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis32.TabIndex = 38
        Me.imgAnalysis32.TabStop = False
        '
        'imgAnalysis31
        '
        Me.imgAnalysis31.Image = CType(resources.GetObject("imgAnalysis31.Image"), System.Drawing.Image)
        Me.imgAnalysis31.Location = New System.Drawing.Point(6, 178)
        Me.imgAnalysis31.Name = "imgAnalysis31"
        Me.imgAnalysis31.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis31.TabIndex = 36
        Me.imgAnalysis31.TabStop = False
        '
        'imgAnalysis33
        '
        Me.imgAnalysis33.Image = CType(resources.GetObject("imgAnalysis33.Image"), System.Drawing.Image)
        Me.imgAnalysis33.Location = New System.Drawing.Point(166, 178)
        Me.imgAnalysis33.Name = "imgAnalysis33"
        Me.imgAnalysis33.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis33.TabIndex = 37
        Me.imgAnalysis33.TabStop = False
        '
        'imgAnalysis30
        '
        Me.imgAnalysis30.Image = CType(resources.GetObject("imgAnalysis30.Image"), System.Drawing.Image)
        Me.imgAnalysis30.Location = New System.Drawing.Point(326, 152)
        Me.imgAnalysis30.Name = "imgAnalysis30"
        Me.imgAnalysis30.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis30.TabIndex = 34
        Me.imgAnalysis30.TabStop = False
        '
        'imgAnalysis28
        '
        Me.imgAnalysis28.Image = CType(resources.GetObject("imgAnalysis28.Image"), System.Drawing.Image)
        Me.imgAnalysis28.Location = New System.Drawing.Point(166, 152)
        Me.imgAnalysis28.Name = "imgAnalysis28"
        Me.imgAnalysis28.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis28.TabIndex = 33
        Me.imgAnalysis28.TabStop = False
        '
        'imgAnalysis29
        '
        Me.imgAnalysis29.Image = CType(resources.GetObject("imgAnalysis29.Image"), System.Drawing.Image)
        Me.imgAnalysis29.Location = New System.Drawing.Point(246, 152)
        Me.imgAnalysis29.Name = "imgAnalysis29"
        Me.imgAnalysis29.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis29.TabIndex = 35
        Me.imgAnalysis29.TabStop = False
        '
        'imgAnalysis26
        '
        Me.imgAnalysis26.Image = CType(resources.GetObject("imgAnalysis26.Image"), System.Drawing.Image)
        Me.imgAnalysis26.Location = New System.Drawing.Point(6, 152)
        Me.imgAnalysis26.Name = "imgAnalysis26"
        Me.imgAnalysis26.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis26.TabIndex = 32
        Me.imgAnalysis26.TabStop = False
        '
        'imgAnalysis25
        '
        Me.imgAnalysis25.Image = CType(resources.GetObject("imgAnalysis25.Image"), System.Drawing.Image)
        Me.imgAnalysis25.Location = New System.Drawing.Point(326, 127)
        Me.imgAnalysis25.Name = "imgAnalysis25"
        Me.imgAnalysis25.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis25.TabIndex = 30
        Me.imgAnalysis25.TabStop = False
        '
        'imgAnalysis27
        '
        Me.imgAnalysis27.Image = CType(resources.GetObject("imgAnalysis27.Image"), System.Drawing.Image)
        Me.imgAnalysis27.Location = New System.Drawing.Point(86, 151)
        Me.imgAnalysis27.Name = "imgAnalysis27"
        Me.imgAnalysis27.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis27.TabIndex = 31
        Me.imgAnalysis27.TabStop = False
        '
        'imgAnalysis23
        '
        Me.imgAnalysis23.Image = CType(resources.GetObject("imgAnalysis23.Image"), System.Drawing.Image)
        Me.imgAnalysis23.Location = New System.Drawing.Point(166, 127)
        Me.imgAnalysis23.Name = "imgAnalysis23"
        Me.imgAnalysis23.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis23.TabIndex = 29
        Me.imgAnalysis23.TabStop = False
        '
        'imgAnalysis22
        '
        Me.imgAnalysis22.Image = CType(resources.GetObject("imgAnalysis22.Image"), System.Drawing.Image)
        Me.imgAnalysis22.Location = New System.Drawing.Point(86, 127)
        Me.imgAnalysis22.Name = "imgAnalysis22"
        Me.imgAnalysis22.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis22.TabIndex = 27
        Me.imgAnalysis22.TabStop = False
        '
        'imgAnalysis24
        '
        Me.imgAnalysis24.Image = CType(resources.GetObject("imgAnalysis24.Image"), System.Drawing.Image)
        Me.imgAnalysis24.Location = New System.Drawing.Point(246, 127)
        Me.imgAnalysis24.Name = "imgAnalysis24"
        Me.imgAnalysis24.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis24.TabIndex = 28
        Me.imgAnalysis24.TabStop = False
        '
        'imgAnalysis21
        '
        Me.imgAnalysis21.Image = CType(resources.GetObject("imgAnalysis21.Image"), System.Drawing.Image)
        Me.imgAnalysis21.Location = New System.Drawing.Point(6, 127)
        Me.imgAnalysis21.Name = "imgAnalysis21"
        Me.imgAnalysis21.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis21.TabIndex = 25
        Me.imgAnalysis21.TabStop = False
        '
        'imgAnalysis19
        '
        Me.imgAnalysis19.Image = CType(resources.GetObject("imgAnalysis19.Image"), System.Drawing.Image)
        Me.imgAnalysis19.Location = New System.Drawing.Point(246, 101)
        Me.imgAnalysis19.Name = "imgAnalysis19"
        Me.imgAnalysis19.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis19.TabIndex = 24
        Me.imgAnalysis19.TabStop = False
        '
        'imgAnalysis20
        '
        Me.imgAnalysis20.Image = CType(resources.GetObject("imgAnalysis20.Image"), System.Drawing.Image)
        Me.imgAnalysis20.Location = New System.Drawing.Point(326, 101)
        Me.imgAnalysis20.Name = "imgAnalysis20"
        Me.imgAnalysis20.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis20.TabIndex = 26
        Me.imgAnalysis20.TabStop = False
        '
        'imgAnalysis8
        '
        Me.imgAnalysis8.Image = CType(resources.GetObject("imgAnalysis8.Image"), System.Drawing.Image)
        Me.imgAnalysis8.Location = New System.Drawing.Point(166, 49)
        Me.imgAnalysis8.Name = "imgAnalysis8"
        Me.imgAnalysis8.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis8.TabIndex = 14
        Me.imgAnalysis8.TabStop = False
        '
        'imgAnalysis7
        '
        Me.imgAnalysis7.Image = CType(resources.GetObject("imgAnalysis7.Image"), System.Drawing.Image)
        Me.imgAnalysis7.Location = New System.Drawing.Point(86, 49)
        Me.imgAnalysis7.Name = "imgAnalysis7"
        Me.imgAnalysis7.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis7.TabIndex = 12
        Me.imgAnalysis7.TabStop = False
        '
        'imgAnalysis9
        '
        Me.imgAnalysis9.Image = CType(resources.GetObject("imgAnalysis9.Image"), System.Drawing.Image)
        Me.imgAnalysis9.Location = New System.Drawing.Point(246, 49)
        Me.imgAnalysis9.Name = "imgAnalysis9"
        Me.imgAnalysis9.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis9.TabIndex = 13
        Me.imgAnalysis9.TabStop = False
        '
        'imgAnalysis5
        '
        Me.imgAnalysis5.Image = CType(resources.GetObject("imgAnalysis5.Image"), System.Drawing.Image)
        Me.imgAnalysis5.Location = New System.Drawing.Point(326, 23)
        Me.imgAnalysis5.Name = "imgAnalysis5"
        Me.imgAnalysis5.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis5.TabIndex = 11
        Me.imgAnalysis5.TabStop = False
        '
        'imgAnalysis4
        '
        Me.imgAnalysis4.Image = CType(resources.GetObject("imgAnalysis4.Image"), System.Drawing.Image)
        Me.imgAnalysis4.Location = New System.Drawing.Point(246, 23)
        Me.imgAnalysis4.Name = "imgAnalysis4"
        Me.imgAnalysis4.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis4.TabIndex = 9
        Me.imgAnalysis4.TabStop = False
        '
        'imgAnalysis6
        '
        Me.imgAnalysis6.Image = CType(resources.GetObject("imgAnalysis6.Image"), System.Drawing.Image)
        Me.imgAnalysis6.Location = New System.Drawing.Point(6, 49)
        Me.imgAnalysis6.Name = "imgAnalysis6"
        Me.imgAnalysis6.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis6.TabIndex = 10
        Me.imgAnalysis6.TabStop = False
        '
        'imgAnalysis3
        '
        Me.imgAnalysis3.Image = CType(resources.GetObject("imgAnalysis3.Image"), System.Drawing.Image)
        Me.imgAnalysis3.Location = New System.Drawing.Point(166, 23)
        Me.imgAnalysis3.Name = "imgAnalysis3"
        Me.imgAnalysis3.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis3.TabIndex = 8
        Me.imgAnalysis3.TabStop = False
        '
        'imgAnalysis1
        '
        Me.imgAnalysis1.Image = CType(resources.GetObject("imgAnalysis1.Image"), System.Drawing.Image)
        Me.imgAnalysis1.Location = New System.Drawing.Point(6, 23)
        Me.imgAnalysis1.Name = "imgAnalysis1"
        Me.imgAnalysis1.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis1.TabIndex = 7
        Me.imgAnalysis1.TabStop = False
        '
        'imgAnalysis2
        '
        Me.imgAnalysis2.Image = CType(resources.GetObject("imgAnalysis2.Image"), System.Drawing.Image)
        Me.imgAnalysis2.Location = New System.Drawing.Point(86, 23)
        Me.imgAnalysis2.Name = "imgAnalysis2"
        Me.imgAnalysis2.Size = New System.Drawing.Size(25, 25)
        Me.imgAnalysis2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis2.TabIndex = 8
        Me.imgAnalysis2.TabStop = False
        '
        'cmdResetCheck
        '
        Me.cmdResetCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetCheck.Enabled = False
        Me.cmdResetCheck.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdResetCheck.ForeColor = System.Drawing.Color.Black
        Me.cmdResetCheck.Image = CType(resources.GetObject("cmdResetCheck.Image"), System.Drawing.Image)
        Me.cmdResetCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdResetCheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdResetCheck.Location = New System.Drawing.Point(4, 12)
        Me.cmdResetCheck.Name = "cmdResetCheck"
        Me.cmdResetCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetCheck.Size = New System.Drawing.Size(90, 36)
        Me.cmdResetCheck.TabIndex = 29
        Me.cmdResetCheck.Text = "重設信念"
        Me.cmdResetCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdResetCheck.UseVisualStyleBackColor = True
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.cmdResetBall)
        Me.grpExit.Controls.Add(Me.cmdResetCheck)
        Me.grpExit.Controls.Add(Me.cmdExit)
        Me.grpExit.ForeColor = System.Drawing.Color.Blue
        Me.grpExit.Location = New System.Drawing.Point(574, 447)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(271, 53)
        Me.grpExit.TabIndex = 217
        Me.grpExit.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(196, 12)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 36)
        Me.cmdExit.TabIndex = 216
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdResetBall
        '
        Me.cmdResetBall.BackColor = System.Drawing.SystemColors.Control
        Me.cmdResetBall.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdResetBall.Enabled = False
        Me.cmdResetBall.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdResetBall.ForeColor = System.Drawing.Color.Black
        Me.cmdResetBall.Image = CType(resources.GetObject("cmdResetBall.Image"), System.Drawing.Image)
        Me.cmdResetBall.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdResetBall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdResetBall.Location = New System.Drawing.Point(100, 12)
        Me.cmdResetBall.Name = "cmdResetBall"
        Me.cmdResetBall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdResetBall.Size = New System.Drawing.Size(90, 36)
        Me.cmdResetBall.TabIndex = 217
        Me.cmdResetBall.Text = "清除選波"
        Me.cmdResetBall.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdResetBall.UseVisualStyleBackColor = True
        '
        'frmNextDrawPredition
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(856, 506)
        Me.Controls.Add(Me.grpExit)
        Me.Controls.Add(Me.grpAnalysisSpecialResult)
        Me.Controls.Add(Me.grpPeriod)
        Me.Controls.Add(Me.grpMust)
        Me.Controls.Add(Me.grpBelieve)
        Me.Controls.Add(Me.grpAnalysisResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmNextDrawPredition"
        Me.Text = "下期推測"
        Me.grpAnalysisSpecialResult.ResumeLayout(False)
        CType(Me.imgAnalysisSpecial49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPeriod.ResumeLayout(False)
        Me.grpMust.ResumeLayout(False)
        Me.grpBelieve.ResumeLayout(False)
        Me.grpAnalysisResult.ResumeLayout(False)
        CType(Me.imgAnalysis49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
