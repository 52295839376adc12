Partial Class frmMark6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        'Required by the Windows Form Designer
        components = New System.ComponentModel.Container
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.txtResult1 = New System.Windows.Forms.TextBox
        Me.txtResult2 = New System.Windows.Forms.TextBox
        Me.txtResult3 = New System.Windows.Forms.TextBox
        Me.txtResult4 = New System.Windows.Forms.TextBox
        Me.txtResult5 = New System.Windows.Forms.TextBox
        Me.txtResult6 = New System.Windows.Forms.TextBox
        Me.txtResult7 = New System.Windows.Forms.TextBox
        Me.ImageListButton24 = New System.Windows.Forms.ImageList(Me.components)
        Me.tabMark6 = New System.Windows.Forms.TabControl
        Me._tabMark6_TabPage0 = New System.Windows.Forms.TabPage
        Me.grpFilter = New System.Windows.Forms.GroupBox
        Me.chkFilter = New System.Windows.Forms.CheckBox
        Me.btnFilterSetting = New System.Windows.Forms.Button
        Me.grpStyle = New System.Windows.Forms.GroupBox
        Me.optStyle1 = New System.Windows.Forms.RadioButton
        Me.optFull = New System.Windows.Forms.RadioButton
        Me.optStyle9 = New System.Windows.Forms.RadioButton
        Me.optStyle8 = New System.Windows.Forms.RadioButton
        Me.optStyle7 = New System.Windows.Forms.RadioButton
        Me.optStyle6 = New System.Windows.Forms.RadioButton
        Me.optStyle5 = New System.Windows.Forms.RadioButton
        Me.optStyle4 = New System.Windows.Forms.RadioButton
        Me.optStyle3 = New System.Windows.Forms.RadioButton
        Me.optStyle2 = New System.Windows.Forms.RadioButton
        Me.lblLess = New System.Windows.Forms.Label
        Me.lblMore = New System.Windows.Forms.Label
        Me.optBanker = New System.Windows.Forms.RadioButton
        Me.grpComputerGen = New System.Windows.Forms.GroupBox
        Me.optProfessor17 = New System.Windows.Forms.RadioButton
        Me.cboTotal = New System.Windows.Forms.ComboBox
        Me.optCompGenNoLast = New System.Windows.Forms.RadioButton
        Me.nudLast = New System.Windows.Forms.NumericUpDown
        Me.optCompGenNoRepeat = New System.Windows.Forms.RadioButton
        Me.cboGreen = New System.Windows.Forms.ComboBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.imgCompGreen = New System.Windows.Forms.PictureBox
        Me.imgCompRed = New System.Windows.Forms.PictureBox
        Me.cboBlue = New System.Windows.Forms.ComboBox
        Me.imgCompBlue = New System.Windows.Forms.PictureBox
        Me.nudCompGenNoRepeat = New System.Windows.Forms.NumericUpDown
        Me.optCompGenSmart = New System.Windows.Forms.RadioButton
        Me.nudCompGenNoLast = New System.Windows.Forms.NumericUpDown
        Me.cboRed = New System.Windows.Forms.ComboBox
        Me.grpNews = New System.Windows.Forms.GroupBox
        Me.lblNews = New System.Windows.Forms.Label
        Me.grpButton = New System.Windows.Forms.GroupBox
        Me.cmdPrintGen = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.btnSetting = New System.Windows.Forms.Button
        Me.grpBalls = New System.Windows.Forms.GroupBox
        Me.btnClearBalls = New System.Windows.Forms.Button
        Me.btnOpposite = New System.Windows.Forms.Button
        Me.btnAllBlue = New System.Windows.Forms.Button
        Me.btnAllGreen = New System.Windows.Forms.Button
        Me.btnAllRed = New System.Windows.Forms.Button
        Me.btnAllOdd = New System.Windows.Forms.Button
        Me.btnAllEven = New System.Windows.Forms.Button
        Me.chkBall41 = New System.Windows.Forms.CheckBox
        Me.ImageStyle1Off = New System.Windows.Forms.ImageList(Me.components)
        Me.chkBall31 = New System.Windows.Forms.CheckBox
        Me.chkBall21 = New System.Windows.Forms.CheckBox
        Me.chkBall11 = New System.Windows.Forms.CheckBox
        Me.chkBall1 = New System.Windows.Forms.CheckBox
        Me.btnGroup1 = New System.Windows.Forms.Button
        Me.chkBall42 = New System.Windows.Forms.CheckBox
        Me.chkBall32 = New System.Windows.Forms.CheckBox
        Me.chkBall22 = New System.Windows.Forms.CheckBox
        Me.chkBall12 = New System.Windows.Forms.CheckBox
        Me.chkBall2 = New System.Windows.Forms.CheckBox
        Me.btnGroup2 = New System.Windows.Forms.Button
        Me.chkBall43 = New System.Windows.Forms.CheckBox
        Me.chkBall33 = New System.Windows.Forms.CheckBox
        Me.chkBall23 = New System.Windows.Forms.CheckBox
        Me.chkBall13 = New System.Windows.Forms.CheckBox
        Me.chkBall3 = New System.Windows.Forms.CheckBox
        Me.btnGroup3 = New System.Windows.Forms.Button
        Me.chkBall44 = New System.Windows.Forms.CheckBox
        Me.chkBall34 = New System.Windows.Forms.CheckBox
        Me.chkBall24 = New System.Windows.Forms.CheckBox
        Me.chkBall14 = New System.Windows.Forms.CheckBox
        Me.chkBall4 = New System.Windows.Forms.CheckBox
        Me.btnGroup4 = New System.Windows.Forms.Button
        Me.chkBall45 = New System.Windows.Forms.CheckBox
        Me.chkBall35 = New System.Windows.Forms.CheckBox
        Me.chkBall25 = New System.Windows.Forms.CheckBox
        Me.chkBall15 = New System.Windows.Forms.CheckBox
        Me.chkBall5 = New System.Windows.Forms.CheckBox
        Me.btnGroup5 = New System.Windows.Forms.Button
        Me.chkBall46 = New System.Windows.Forms.CheckBox
        Me.chkBall36 = New System.Windows.Forms.CheckBox
        Me.chkBall26 = New System.Windows.Forms.CheckBox
        Me.chkBall16 = New System.Windows.Forms.CheckBox
        Me.chkBall6 = New System.Windows.Forms.CheckBox
        Me.btnGroup6 = New System.Windows.Forms.Button
        Me.chkBall47 = New System.Windows.Forms.CheckBox
        Me.chkBall37 = New System.Windows.Forms.CheckBox
        Me.chkBall27 = New System.Windows.Forms.CheckBox
        Me.chkBall17 = New System.Windows.Forms.CheckBox
        Me.chkBall7 = New System.Windows.Forms.CheckBox
        Me.btnGroup7 = New System.Windows.Forms.Button
        Me.chkBall48 = New System.Windows.Forms.CheckBox
        Me.chkBall38 = New System.Windows.Forms.CheckBox
        Me.chkBall28 = New System.Windows.Forms.CheckBox
        Me.chkBall18 = New System.Windows.Forms.CheckBox
        Me.chkBall8 = New System.Windows.Forms.CheckBox
        Me.btnGroup8 = New System.Windows.Forms.Button
        Me.chkBall49 = New System.Windows.Forms.CheckBox
        Me.chkBall39 = New System.Windows.Forms.CheckBox
        Me.chkBall29 = New System.Windows.Forms.CheckBox
        Me.chkBall19 = New System.Windows.Forms.CheckBox
        Me.chkBall9 = New System.Windows.Forms.CheckBox
        Me.btnGroup9 = New System.Windows.Forms.Button
        Me.cmdFull = New System.Windows.Forms.Button
        Me.chkBall40 = New System.Windows.Forms.CheckBox
        Me.chkBall30 = New System.Windows.Forms.CheckBox
        Me.chkBall20 = New System.Windows.Forms.CheckBox
        Me.chkBall10 = New System.Windows.Forms.CheckBox
        Me.btnGroup0 = New System.Windows.Forms.Button
        Me.btnGroup10 = New System.Windows.Forms.Button
        Me.btnGroup20 = New System.Windows.Forms.Button
        Me.btnGroup30 = New System.Windows.Forms.Button
        Me.btnGroup40 = New System.Windows.Forms.Button
        Me.btnGroup50 = New System.Windows.Forms.Button
        Me.btnNone = New System.Windows.Forms.Button
        Me.grpTotalBalls = New System.Windows.Forms.GroupBox
        Me.lblTotalBalls = New System.Windows.Forms.Label
        Me.grpGenResult = New System.Windows.Forms.GroupBox
        Me.chkShowOther = New System.Windows.Forms.CheckBox
        Me.chkSmartColor = New System.Windows.Forms.CheckBox
        Me.chkShowSum = New System.Windows.Forms.CheckBox
        Me.rtbResult = New System.Windows.Forms.RichTextBox
        Me.lblPage = New System.Windows.Forms.Label
        Me.txtPage = New System.Windows.Forms.TextBox
        Me.btnPageMax = New System.Windows.Forms.Button
        Me.btnPageMin = New System.Windows.Forms.Button
        Me.btnNextPage = New System.Windows.Forms.Button
        Me.btnPreviousPage = New System.Windows.Forms.Button
        Me.grlOrder = New System.Windows.Forms.GroupBox
        Me.optInSequence = New System.Windows.Forms.RadioButton
        Me.optRandom = New System.Windows.Forms.RadioButton
        Me._tabMark6_TabPage1 = New System.Windows.Forms.TabPage
        Me.lblTicketPrize1stValue = New System.Windows.Forms.Label
        Me.lblTicketPrize2ndValue = New System.Windows.Forms.Label
        Me.lblTicketPrize2nd = New System.Windows.Forms.Label
        Me.lblTicketPrize3rd = New System.Windows.Forms.Label
        Me.lblTicketPrize3rdValue = New System.Windows.Forms.Label
        Me.lblTicketPrize = New System.Windows.Forms.Label
        Me.lblTicketPrizeValue = New System.Windows.Forms.Label
        Me.lblTicketPrize1st = New System.Windows.Forms.Label
        Me.grpCheckResult = New System.Windows.Forms.GroupBox
        Me.chkColorWinTickets = New System.Windows.Forms.CheckBox
        Me.optShowWinLose = New System.Windows.Forms.RadioButton
        Me.optWinTickets = New System.Windows.Forms.RadioButton
        Me.optLoseTickets = New System.Windows.Forms.RadioButton
        Me.rtbCheckResult = New System.Windows.Forms.RichTextBox
        Me.lblCheckPage = New System.Windows.Forms.Label
        Me.btnCheckPageMax = New System.Windows.Forms.Button
        Me.btnCheckPageMin = New System.Windows.Forms.Button
        Me.btnNextCheckPage = New System.Windows.Forms.Button
        Me.btnPreviousCheckPage = New System.Windows.Forms.Button
        Me.txtCheckPage = New System.Windows.Forms.TextBox
        Me.grpCheck = New System.Windows.Forms.GroupBox
        Me.cmdManyCheck = New System.Windows.Forms.Button
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.cmdCheckPeriod = New System.Windows.Forms.Button
        Me.nudManyCheck = New System.Windows.Forms.NumericUpDown
        Me.grpCheckYear = New System.Windows.Forms.GroupBox
        Me.cmdPass2040 = New System.Windows.Forms.Button
        Me.cmdPass2039 = New System.Windows.Forms.Button
        Me.cmdPass2038 = New System.Windows.Forms.Button
        Me.cmdPass2037 = New System.Windows.Forms.Button
        Me.cmdPass2036 = New System.Windows.Forms.Button
        Me.cmdPass2035 = New System.Windows.Forms.Button
        Me.cmdPass2034 = New System.Windows.Forms.Button
        Me.cmdPass2030 = New System.Windows.Forms.Button
        Me.cmdPass2029 = New System.Windows.Forms.Button
        Me.cmdPass2028 = New System.Windows.Forms.Button
        Me.cmdPass2031 = New System.Windows.Forms.Button
        Me.cmdPass2032 = New System.Windows.Forms.Button
        Me.cmdPass2033 = New System.Windows.Forms.Button
        Me.cmdPass2027 = New System.Windows.Forms.Button
        Me.cmdPass2026 = New System.Windows.Forms.Button
        Me.cmdPass2025 = New System.Windows.Forms.Button
        Me.cmdPass2024 = New System.Windows.Forms.Button
        Me.cmdPass2023 = New System.Windows.Forms.Button
        Me.cmdPass2022 = New System.Windows.Forms.Button
        Me.cmdPass2021 = New System.Windows.Forms.Button
        Me.cmdPass2017 = New System.Windows.Forms.Button
        Me.cmdPass2016 = New System.Windows.Forms.Button
        Me.cmdPass2015 = New System.Windows.Forms.Button
        Me.cmdPass2014 = New System.Windows.Forms.Button
        Me.cmdPass2013 = New System.Windows.Forms.Button
        Me.cmdPass2012 = New System.Windows.Forms.Button
        Me.cmdPass2018 = New System.Windows.Forms.Button
        Me.cmdPass2019 = New System.Windows.Forms.Button
        Me.cmdPass2020 = New System.Windows.Forms.Button
        Me.cmdPass2011 = New System.Windows.Forms.Button
        Me.cmdPass2010 = New System.Windows.Forms.Button
        Me.cmdPass2009 = New System.Windows.Forms.Button
        Me.cmdPass1983 = New System.Windows.Forms.Button
        Me.cmdPass1988 = New System.Windows.Forms.Button
        Me.cmdPass1987 = New System.Windows.Forms.Button
        Me.cmdPass1986 = New System.Windows.Forms.Button
        Me.cmdPass1985 = New System.Windows.Forms.Button
        Me.cmdPass1984 = New System.Windows.Forms.Button
        Me.cmdPass1982 = New System.Windows.Forms.Button
        Me.cmdPass1981 = New System.Windows.Forms.Button
        Me.cmdPass1980 = New System.Windows.Forms.Button
        Me.cmdPass1979 = New System.Windows.Forms.Button
        Me.cmdPass1978 = New System.Windows.Forms.Button
        Me.cmdPass1977 = New System.Windows.Forms.Button
        Me.cmdPass1976 = New System.Windows.Forms.Button
        Me.cmdPass2005 = New System.Windows.Forms.Button
        Me.cmdPass1999 = New System.Windows.Forms.Button
        Me.cmdPass1998 = New System.Windows.Forms.Button
        Me.cmdPass1997 = New System.Windows.Forms.Button
        Me.cmdPass1996 = New System.Windows.Forms.Button
        Me.cmdPass1995 = New System.Windows.Forms.Button
        Me.cmdPass1994 = New System.Windows.Forms.Button
        Me.cmdPass1993 = New System.Windows.Forms.Button
        Me.cmdPass1992 = New System.Windows.Forms.Button
        Me.cmdPass1991 = New System.Windows.Forms.Button
        Me.cmdPass2004 = New System.Windows.Forms.Button
        Me.cmdPass2003 = New System.Windows.Forms.Button
        Me.cmdPass2002 = New System.Windows.Forms.Button
        Me.cmdPass2001 = New System.Windows.Forms.Button
        Me.cmdPass1990 = New System.Windows.Forms.Button
        Me.cmdPass2000 = New System.Windows.Forms.Button
        Me.cmdPass1989 = New System.Windows.Forms.Button
        Me.cmdPass2006 = New System.Windows.Forms.Button
        Me.cmdPass2007 = New System.Windows.Forms.Button
        Me.cmdPass2008 = New System.Windows.Forms.Button
        Me.grpResult = New System.Windows.Forms.GroupBox
        Me.cmdCompGen = New System.Windows.Forms.Button
        Me.lblDraw = New System.Windows.Forms.Label
        Me.lblCheckYear = New System.Windows.Forms.Label
        Me.cboCheckDraw = New System.Windows.Forms.ComboBox
        Me.cboCheckYear = New System.Windows.Forms.ComboBox
        Me.lblPlus = New System.Windows.Forms.Label
        Me.cboStartYear = New System.Windows.Forms.ComboBox
        Me.lblCheckPeriod = New System.Windows.Forms.Label
        Me.lblTo = New System.Windows.Forms.Label
        Me.cboEndYear = New System.Windows.Forms.ComboBox
        Me.cboStartDraw = New System.Windows.Forms.ComboBox
        Me.cboEndDraw = New System.Windows.Forms.ComboBox
        Me.btnLastDraw = New System.Windows.Forms.Button
        Me.picCalculator = New System.Windows.Forms.PictureBox
        Me.grpWin = New System.Windows.Forms.GroupBox
        Me.lblWin = New System.Windows.Forms.Label
        Me.lbl1st = New System.Windows.Forms.Label
        Me.lbl2nd = New System.Windows.Forms.Label
        Me.lbl3rd = New System.Windows.Forms.Label
        Me.lbl4th = New System.Windows.Forms.Label
        Me.lbl5th = New System.Windows.Forms.Label
        Me.lbl6th = New System.Windows.Forms.Label
        Me.lbl7th = New System.Windows.Forms.Label
        Me.lblPrincipal = New System.Windows.Forms.Label
        Me.lblWinLose = New System.Windows.Forms.Label
        Me._tabMark6_TabPage3 = New System.Windows.Forms.TabPage
        Me.grpLastDraw = New System.Windows.Forms.GroupBox
        Me.imgLastDraw2 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw1 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw3 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw4 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw5 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw6 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw7 = New System.Windows.Forms.PictureBox
        Me.imgLastDrawPlus = New System.Windows.Forms.Label
        Me.grpRefrence = New System.Windows.Forms.GroupBox
        Me.img12Animals = New System.Windows.Forms.PictureBox
        Me.btnSameWeekday = New System.Windows.Forms.Button
        Me.nudPassWeekdayYear = New System.Windows.Forms.NumericUpDown
        Me.nudPassWeekday = New System.Windows.Forms.NumericUpDown
        Me.btnSameLastDigit = New System.Windows.Forms.Button
        Me.nudPassYear = New System.Windows.Forms.NumericUpDown
        Me.btnSameDrawNumber = New System.Windows.Forms.Button
        Me.nudPassResult = New System.Windows.Forms.NumericUpDown
        Me.nudPassDigit = New System.Windows.Forms.NumericUpDown
        Me.grpUpdate = New System.Windows.Forms.GroupBox
        Me.cmdSavePass = New System.Windows.Forms.Button
        Me.btnLiveUpdate = New System.Windows.Forms.Button
        Me.grpGraph1 = New System.Windows.Forms.GroupBox
        Me.btnSeperateGraph = New System.Windows.Forms.Button
        Me.btnLast20Draws = New System.Windows.Forms.Button
        Me.btnTwoInSameDraw = New System.Windows.Forms.Button
        Me.grpPassResult = New System.Windows.Forms.GroupBox
        Me.rtbPassResult = New System.Windows.Forms.RichTextBox
        Me.grpOrder = New System.Windows.Forms.GroupBox
        Me.optPrize = New System.Windows.Forms.RadioButton
        Me.optOrder = New System.Windows.Forms.RadioButton
        Me.chkPassColor = New System.Windows.Forms.CheckBox
        Me.optSort = New System.Windows.Forms.RadioButton
        Me.optOther = New System.Windows.Forms.RadioButton
        Me.grpSum = New System.Windows.Forms.GroupBox
        Me.optSum6 = New System.Windows.Forms.RadioButton
        Me.optSum7 = New System.Windows.Forms.RadioButton
        Me.imgSmall = New System.Windows.Forms.PictureBox
        Me.imgLarge = New System.Windows.Forms.PictureBox
        Me.lblSmall = New System.Windows.Forms.Label
        Me.lblLarge = New System.Windows.Forms.Label
        Me.grpYear = New System.Windows.Forms.GroupBox
        Me.cmd2040 = New System.Windows.Forms.Button
        Me.cmd2039 = New System.Windows.Forms.Button
        Me.cmd2038 = New System.Windows.Forms.Button
        Me.cmd2037 = New System.Windows.Forms.Button
        Me.cmd2036 = New System.Windows.Forms.Button
        Me.cmd2035 = New System.Windows.Forms.Button
        Me.cmd2031 = New System.Windows.Forms.Button
        Me.cmd2030 = New System.Windows.Forms.Button
        Me.cmd2029 = New System.Windows.Forms.Button
        Me.cmd2032 = New System.Windows.Forms.Button
        Me.cmd2033 = New System.Windows.Forms.Button
        Me.cmd2034 = New System.Windows.Forms.Button
        Me.cmd2028 = New System.Windows.Forms.Button
        Me.cmd2027 = New System.Windows.Forms.Button
        Me.cmd2026 = New System.Windows.Forms.Button
        Me.cmd2025 = New System.Windows.Forms.Button
        Me.cmd2024 = New System.Windows.Forms.Button
        Me.cmd2023 = New System.Windows.Forms.Button
        Me.cmd2022 = New System.Windows.Forms.Button
        Me.cmd2018 = New System.Windows.Forms.Button
        Me.cmd2017 = New System.Windows.Forms.Button
        Me.cmd2016 = New System.Windows.Forms.Button
        Me.cmd2019 = New System.Windows.Forms.Button
        Me.cmd2020 = New System.Windows.Forms.Button
        Me.cmd2021 = New System.Windows.Forms.Button
        Me.cmd2015 = New System.Windows.Forms.Button
        Me.cmd2014 = New System.Windows.Forms.Button
        Me.cmd2013 = New System.Windows.Forms.Button
        Me.cmd2012 = New System.Windows.Forms.Button
        Me.cmd2011 = New System.Windows.Forms.Button
        Me.cmd2010 = New System.Windows.Forms.Button
        Me.cmd2009 = New System.Windows.Forms.Button
        Me.cmd1988 = New System.Windows.Forms.Button
        Me.cmd1987 = New System.Windows.Forms.Button
        Me.cmd1986 = New System.Windows.Forms.Button
        Me.cmd1985 = New System.Windows.Forms.Button
        Me.cmd1984 = New System.Windows.Forms.Button
        Me.cmd1983 = New System.Windows.Forms.Button
        Me.cmd1982 = New System.Windows.Forms.Button
        Me.cmd1981 = New System.Windows.Forms.Button
        Me.cmd1980 = New System.Windows.Forms.Button
        Me.cmd1979 = New System.Windows.Forms.Button
        Me.cmd1978 = New System.Windows.Forms.Button
        Me.cmd1977 = New System.Windows.Forms.Button
        Me.cmd1976 = New System.Windows.Forms.Button
        Me.cmd2005 = New System.Windows.Forms.Button
        Me.cmd1990 = New System.Windows.Forms.Button
        Me.cmd1989 = New System.Windows.Forms.Button
        Me.cmd1991 = New System.Windows.Forms.Button
        Me.cmd2000 = New System.Windows.Forms.Button
        Me.cmd2001 = New System.Windows.Forms.Button
        Me.cmd2002 = New System.Windows.Forms.Button
        Me.cmd2004 = New System.Windows.Forms.Button
        Me.cmd2003 = New System.Windows.Forms.Button
        Me.cmd1992 = New System.Windows.Forms.Button
        Me.cmd1993 = New System.Windows.Forms.Button
        Me.cmd1994 = New System.Windows.Forms.Button
        Me.cmd1995 = New System.Windows.Forms.Button
        Me.cmd1996 = New System.Windows.Forms.Button
        Me.cmd1997 = New System.Windows.Forms.Button
        Me.cmd1998 = New System.Windows.Forms.Button
        Me.cmd1999 = New System.Windows.Forms.Button
        Me.cmd2006 = New System.Windows.Forms.Button
        Me.cmd2007 = New System.Windows.Forms.Button
        Me.cmd2008 = New System.Windows.Forms.Button
        Me._tabMark6_TabPage4 = New System.Windows.Forms.TabPage
        Me.grpSort = New System.Windows.Forms.GroupBox
        Me.optSortTotal = New System.Windows.Forms.RadioButton
        Me.optSortSpecial = New System.Windows.Forms.RadioButton
        Me.optSortSeparate = New System.Windows.Forms.RadioButton
        Me.optSortNumber = New System.Windows.Forms.RadioButton
        Me.grpMatchRecords = New System.Windows.Forms.GroupBox
        Me.rtbTotal = New System.Windows.Forms.RichTextBox
        Me.grpTotal = New System.Windows.Forms.GroupBox
        Me.btnLastSomething = New System.Windows.Forms.RadioButton
        Me.optLastSomething = New System.Windows.Forms.RadioButton
        Me.btnOneYear = New System.Windows.Forms.RadioButton
        Me.optOneYear = New System.Windows.Forms.RadioButton
        Me.nudCountTotal = New System.Windows.Forms.NumericUpDown
        Me.optAllYear = New System.Windows.Forms.RadioButton
        Me.opt49 = New System.Windows.Forms.RadioButton
        Me.opt47 = New System.Windows.Forms.RadioButton
        Me.opt45 = New System.Windows.Forms.RadioButton
        Me.opt42 = New System.Windows.Forms.RadioButton
        Me.opt40 = New System.Windows.Forms.RadioButton
        Me.opt36 = New System.Windows.Forms.RadioButton
        Me.lblOdd = New System.Windows.Forms.Label
        Me.imgOdd = New System.Windows.Forms.PictureBox
        Me.lblEven = New System.Windows.Forms.Label
        Me.imgEven = New System.Windows.Forms.PictureBox
        Me.lblRed = New System.Windows.Forms.Label
        Me.lblBlue = New System.Windows.Forms.Label
        Me.lblGreen = New System.Windows.Forms.Label
        Me.imgRed = New System.Windows.Forms.PictureBox
        Me.imgBlue = New System.Windows.Forms.PictureBox
        Me.imgGreen = New System.Windows.Forms.PictureBox
        Me.imgBall1 = New System.Windows.Forms.PictureBox
        Me.lblTotal49 = New System.Windows.Forms.Label
        Me.lblTotal48 = New System.Windows.Forms.Label
        Me.lblTotal47 = New System.Windows.Forms.Label
        Me.lblTotal46 = New System.Windows.Forms.Label
        Me.lblTotal45 = New System.Windows.Forms.Label
        Me.lblTotal44 = New System.Windows.Forms.Label
        Me.lblTotal43 = New System.Windows.Forms.Label
        Me.lblTotal42 = New System.Windows.Forms.Label
        Me.lblTotal41 = New System.Windows.Forms.Label
        Me.lblTotal40 = New System.Windows.Forms.Label
        Me.lblTotal39 = New System.Windows.Forms.Label
        Me.lblTotal38 = New System.Windows.Forms.Label
        Me.lblTotal37 = New System.Windows.Forms.Label
        Me.lblTotal36 = New System.Windows.Forms.Label
        Me.lblTotal35 = New System.Windows.Forms.Label
        Me.lblTotal34 = New System.Windows.Forms.Label
        Me.lblTotal33 = New System.Windows.Forms.Label
        Me.lblTotal32 = New System.Windows.Forms.Label
        Me.lblTotal31 = New System.Windows.Forms.Label
        Me.lblTotal30 = New System.Windows.Forms.Label
        Me.lblTotal29 = New System.Windows.Forms.Label
        Me.lblTotal28 = New System.Windows.Forms.Label
        Me.lblTotal27 = New System.Windows.Forms.Label
        Me.lblTotal26 = New System.Windows.Forms.Label
        Me.lblTotal25 = New System.Windows.Forms.Label
        Me.lblTotal24 = New System.Windows.Forms.Label
        Me.lblTotal23 = New System.Windows.Forms.Label
        Me.lblTotal22 = New System.Windows.Forms.Label
        Me.lblTotal21 = New System.Windows.Forms.Label
        Me.lblTotal20 = New System.Windows.Forms.Label
        Me.lblTotal19 = New System.Windows.Forms.Label
        Me.lblTotal18 = New System.Windows.Forms.Label
        Me.lblTotal17 = New System.Windows.Forms.Label
        Me.lblTotal16 = New System.Windows.Forms.Label
        Me.lblTotal15 = New System.Windows.Forms.Label
        Me.lblTotal14 = New System.Windows.Forms.Label
        Me.lblTotal13 = New System.Windows.Forms.Label
        Me.lblTotal12 = New System.Windows.Forms.Label
        Me.lblTotal11 = New System.Windows.Forms.Label
        Me.lblTotal10 = New System.Windows.Forms.Label
        Me.lblTotal9 = New System.Windows.Forms.Label
        Me.lblTotal8 = New System.Windows.Forms.Label
        Me.lblTotal7 = New System.Windows.Forms.Label
        Me.lblTotal6 = New System.Windows.Forms.Label
        Me.lblTotal5 = New System.Windows.Forms.Label
        Me.lblTotal4 = New System.Windows.Forms.Label
        Me.lblTotal3 = New System.Windows.Forms.Label
        Me.lblTotal2 = New System.Windows.Forms.Label
        Me.lblTotal1 = New System.Windows.Forms.Label
        Me.imgBall48 = New System.Windows.Forms.PictureBox
        Me.imgBall49 = New System.Windows.Forms.PictureBox
        Me.imgBall47 = New System.Windows.Forms.PictureBox
        Me.imgBall44 = New System.Windows.Forms.PictureBox
        Me.imgBall45 = New System.Windows.Forms.PictureBox
        Me.imgBall46 = New System.Windows.Forms.PictureBox
        Me.imgBall42 = New System.Windows.Forms.PictureBox
        Me.imgBall43 = New System.Windows.Forms.PictureBox
        Me.imgBall41 = New System.Windows.Forms.PictureBox
        Me.imgBall38 = New System.Windows.Forms.PictureBox
        Me.imgBall39 = New System.Windows.Forms.PictureBox
        Me.imgBall40 = New System.Windows.Forms.PictureBox
        Me.imgBall37 = New System.Windows.Forms.PictureBox
        Me.imgBall34 = New System.Windows.Forms.PictureBox
        Me.imgBall35 = New System.Windows.Forms.PictureBox
        Me.imgBall36 = New System.Windows.Forms.PictureBox
        Me.imgBall32 = New System.Windows.Forms.PictureBox
        Me.imgBall33 = New System.Windows.Forms.PictureBox
        Me.imgBall31 = New System.Windows.Forms.PictureBox
        Me.imgBall28 = New System.Windows.Forms.PictureBox
        Me.imgBall29 = New System.Windows.Forms.PictureBox
        Me.imgBall30 = New System.Windows.Forms.PictureBox
        Me.imgBall27 = New System.Windows.Forms.PictureBox
        Me.imgBall24 = New System.Windows.Forms.PictureBox
        Me.imgBall25 = New System.Windows.Forms.PictureBox
        Me.imgBall26 = New System.Windows.Forms.PictureBox
        Me.imgBall22 = New System.Windows.Forms.PictureBox
        Me.imgBall23 = New System.Windows.Forms.PictureBox
        Me.imgBall21 = New System.Windows.Forms.PictureBox
        Me.imgBall18 = New System.Windows.Forms.PictureBox
        Me.imgBall19 = New System.Windows.Forms.PictureBox
        Me.imgBall20 = New System.Windows.Forms.PictureBox
        Me.imgBall17 = New System.Windows.Forms.PictureBox
        Me.imgBall14 = New System.Windows.Forms.PictureBox
        Me.imgBall15 = New System.Windows.Forms.PictureBox
        Me.imgBall16 = New System.Windows.Forms.PictureBox
        Me.imgBall12 = New System.Windows.Forms.PictureBox
        Me.imgBall13 = New System.Windows.Forms.PictureBox
        Me.imgBall11 = New System.Windows.Forms.PictureBox
        Me.imgBall8 = New System.Windows.Forms.PictureBox
        Me.imgBall9 = New System.Windows.Forms.PictureBox
        Me.imgBall10 = New System.Windows.Forms.PictureBox
        Me.imgBall7 = New System.Windows.Forms.PictureBox
        Me.imgBall4 = New System.Windows.Forms.PictureBox
        Me.imgBall5 = New System.Windows.Forms.PictureBox
        Me.imgBall6 = New System.Windows.Forms.PictureBox
        Me.imgBall2 = New System.Windows.Forms.PictureBox
        Me.imgBall3 = New System.Windows.Forms.PictureBox
        Me.btnClearTotalBalls = New System.Windows.Forms.Button
        Me.lblHot = New System.Windows.Forms.Label
        Me.lblCold = New System.Windows.Forms.Label
        Me.nudLastSomething = New System.Windows.Forms.NumericUpDown
        Me._tabMark6_TabPage5 = New System.Windows.Forms.TabPage
        Me.grpAnalysisSpecialResult = New System.Windows.Forms.GroupBox
        Me.lblAnalysisSpecial47 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial48 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial49 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial46 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial38 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial39 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial40 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial41 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial42 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial43 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial44 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial45 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial37 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial29 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial30 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial31 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial32 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial33 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial34 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial35 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial36 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial28 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial20 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial21 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial22 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial23 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial24 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial25 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial26 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial27 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial19 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial11 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial12 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial13 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial14 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial15 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial16 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial17 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial18 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial10 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial2 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial3 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial4 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial5 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial6 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial7 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial8 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial9 = New System.Windows.Forms.Label
        Me.lblAnalysisSpecial1 = New System.Windows.Forms.Label
        Me.imgAnalysisSpecial49 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial48 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial46 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial47 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial44 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial43 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial45 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial41 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial40 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial42 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial39 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial37 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial38 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial17 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial16 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial18 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial14 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial13 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial15 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial12 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial10 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial11 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial35 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial34 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial36 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial32 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial31 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial33 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial30 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial28 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial29 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial26 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial25 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial27 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial23 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial22 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial24 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial21 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial19 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial20 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial8 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial7 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial9 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial5 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial4 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial6 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial3 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial1 = New System.Windows.Forms.PictureBox
        Me.imgAnalysisSpecial2 = New System.Windows.Forms.PictureBox
        Me.grpPeriod = New System.Windows.Forms.GroupBox
        Me.opt36_49 = New System.Windows.Forms.RadioButton
        Me.opt49Only = New System.Windows.Forms.RadioButton
        Me.grpMust = New System.Windows.Forms.GroupBox
        Me.chkAnalysis1 = New System.Windows.Forms.CheckBox
        Me.grpBelieve = New System.Windows.Forms.GroupBox
        Me.chkAnalysis11 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis7 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis6 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis0 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis5 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis2 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis4 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis3 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis8 = New System.Windows.Forms.CheckBox
        Me.chkAnalysis10 = New System.Windows.Forms.CheckBox
        Me.imgTips = New System.Windows.Forms.PictureBox
        Me.grpAnalysisResult = New System.Windows.Forms.GroupBox
        Me.lblAnalysis47 = New System.Windows.Forms.Label
        Me.lblAnalysis48 = New System.Windows.Forms.Label
        Me.lblAnalysis49 = New System.Windows.Forms.Label
        Me.lblAnalysis46 = New System.Windows.Forms.Label
        Me.lblAnalysis38 = New System.Windows.Forms.Label
        Me.lblAnalysis39 = New System.Windows.Forms.Label
        Me.lblAnalysis40 = New System.Windows.Forms.Label
        Me.lblAnalysis41 = New System.Windows.Forms.Label
        Me.lblAnalysis42 = New System.Windows.Forms.Label
        Me.lblAnalysis43 = New System.Windows.Forms.Label
        Me.lblAnalysis44 = New System.Windows.Forms.Label
        Me.lblAnalysis45 = New System.Windows.Forms.Label
        Me.lblAnalysis37 = New System.Windows.Forms.Label
        Me.lblAnalysis29 = New System.Windows.Forms.Label
        Me.lblAnalysis30 = New System.Windows.Forms.Label
        Me.lblAnalysis31 = New System.Windows.Forms.Label
        Me.lblAnalysis32 = New System.Windows.Forms.Label
        Me.lblAnalysis33 = New System.Windows.Forms.Label
        Me.lblAnalysis34 = New System.Windows.Forms.Label
        Me.lblAnalysis35 = New System.Windows.Forms.Label
        Me.lblAnalysis36 = New System.Windows.Forms.Label
        Me.lblAnalysis28 = New System.Windows.Forms.Label
        Me.lblAnalysis20 = New System.Windows.Forms.Label
        Me.lblAnalysis21 = New System.Windows.Forms.Label
        Me.lblAnalysis22 = New System.Windows.Forms.Label
        Me.lblAnalysis23 = New System.Windows.Forms.Label
        Me.lblAnalysis24 = New System.Windows.Forms.Label
        Me.lblAnalysis25 = New System.Windows.Forms.Label
        Me.lblAnalysis26 = New System.Windows.Forms.Label
        Me.lblAnalysis27 = New System.Windows.Forms.Label
        Me.lblAnalysis19 = New System.Windows.Forms.Label
        Me.lblAnalysis11 = New System.Windows.Forms.Label
        Me.lblAnalysis12 = New System.Windows.Forms.Label
        Me.lblAnalysis13 = New System.Windows.Forms.Label
        Me.lblAnalysis14 = New System.Windows.Forms.Label
        Me.lblAnalysis15 = New System.Windows.Forms.Label
        Me.lblAnalysis16 = New System.Windows.Forms.Label
        Me.lblAnalysis17 = New System.Windows.Forms.Label
        Me.lblAnalysis18 = New System.Windows.Forms.Label
        Me.lblAnalysis10 = New System.Windows.Forms.Label
        Me.lblAnalysis2 = New System.Windows.Forms.Label
        Me.lblAnalysis3 = New System.Windows.Forms.Label
        Me.lblAnalysis4 = New System.Windows.Forms.Label
        Me.lblAnalysis5 = New System.Windows.Forms.Label
        Me.lblAnalysis6 = New System.Windows.Forms.Label
        Me.lblAnalysis7 = New System.Windows.Forms.Label
        Me.lblAnalysis8 = New System.Windows.Forms.Label
        Me.lblAnalysis9 = New System.Windows.Forms.Label
        Me.lblAnalysis1 = New System.Windows.Forms.Label
        Me.imgAnalysis49 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis48 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis46 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis47 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis44 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis43 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis45 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis41 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis40 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis42 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis39 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis37 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis38 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis17 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis16 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis18 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis14 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis13 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis15 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis12 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis10 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis11 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis35 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis34 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis36 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis32 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis31 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis33 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis30 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis28 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis29 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis26 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis25 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis27 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis23 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis22 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis24 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis21 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis19 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis20 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis8 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis7 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis9 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis5 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis4 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis6 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis3 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis1 = New System.Windows.Forms.PictureBox
        Me.imgAnalysis2 = New System.Windows.Forms.PictureBox
        Me._tabMark6_TabPage7 = New System.Windows.Forms.TabPage
        Me.grpPrizeDiv = New System.Windows.Forms.GroupBox
        Me.lblPrizeDiv = New System.Windows.Forms.Label
        Me.txtPrizeDiv = New System.Windows.Forms.TextBox
        Me.grpHistory = New System.Windows.Forms.GroupBox
        Me.lblHistory = New System.Windows.Forms.Label
        Me.txtHistory = New System.Windows.Forms.TextBox
        Me.grpTelephone = New System.Windows.Forms.GroupBox
        Me.lblHotline = New System.Windows.Forms.Label
        Me.txtHotline = New System.Windows.Forms.TextBox
        Me.grpTime = New System.Windows.Forms.GroupBox
        Me.lblTime = New System.Windows.Forms.Label
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.grpProbability = New System.Windows.Forms.GroupBox
        Me.lblWinPrize = New System.Windows.Forms.Label
        Me.txtWinPrize = New System.Windows.Forms.TextBox
        Me._tabMark6_TabPage8 = New System.Windows.Forms.TabPage
        Me.grpLink = New System.Windows.Forms.GroupBox
        Me.lnkEmail = New System.Windows.Forms.LinkLabel
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lnkHomepage = New System.Windows.Forms.LinkLabel
        Me.lnkNewsgroup2 = New System.Windows.Forms.LinkLabel
        Me.lblNewsgroup = New System.Windows.Forms.Label
        Me.lblHomapage = New System.Windows.Forms.Label
        Me.grpReadme = New System.Windows.Forms.GroupBox
        Me.txtReadme = New System.Windows.Forms.TextBox
        Me.imgBalls = New System.Windows.Forms.PictureBox
        Me.ImageStyle4Off = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.lblFace = New System.Windows.Forms.Label
        Me.lblProgress = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ImageStyle1On = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListOrange = New System.Windows.Forms.ImageList(Me.components)
        Me.imgPaypal = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageStyle2On = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageStyle2Off = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrNews = New System.Windows.Forms.Timer(Me.components)
        Me.ImageStyle3On = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageStyle3Off = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.ImageListButton22 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListButton20 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListButton18 = New System.Windows.Forms.ImageList(Me.components)
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageStyle4On = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList12Animals = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdPause = New System.Windows.Forms.Button
        Me.grpExit = New System.Windows.Forms.GroupBox
        Me.grpDonation = New System.Windows.Forms.GroupBox
        Me.lnkNewsgroup1 = New System.Windows.Forms.LinkLabel
        Me.lblBlog = New System.Windows.Forms.Label
        Me.tabMark6.SuspendLayout()
        Me._tabMark6_TabPage0.SuspendLayout()
        Me.grpFilter.SuspendLayout()
        Me.grpStyle.SuspendLayout()
        Me.grpComputerGen.SuspendLayout()
        CType(Me.nudLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCompGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCompRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCompBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCompGenNoRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCompGenNoLast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNews.SuspendLayout()
        Me.grpButton.SuspendLayout()
        Me.grpBalls.SuspendLayout()
        Me.grpTotalBalls.SuspendLayout()
        Me.grpGenResult.SuspendLayout()
        Me.grlOrder.SuspendLayout()
        Me._tabMark6_TabPage1.SuspendLayout()
        Me.grpCheckResult.SuspendLayout()
        Me.grpCheck.SuspendLayout()
        CType(Me.nudManyCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCheckYear.SuspendLayout()
        Me.grpResult.SuspendLayout()
        CType(Me.picCalculator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWin.SuspendLayout()
        Me._tabMark6_TabPage3.SuspendLayout()
        Me.grpLastDraw.SuspendLayout()
        CType(Me.imgLastDraw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRefrence.SuspendLayout()
        CType(Me.img12Animals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassWeekdayYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassWeekday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPassDigit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUpdate.SuspendLayout()
        Me.grpGraph1.SuspendLayout()
        Me.grpPassResult.SuspendLayout()
        Me.grpOrder.SuspendLayout()
        Me.grpSum.SuspendLayout()
        CType(Me.imgSmall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpYear.SuspendLayout()
        Me._tabMark6_TabPage4.SuspendLayout()
        Me.grpSort.SuspendLayout()
        Me.grpMatchRecords.SuspendLayout()
        Me.grpTotal.SuspendLayout()
        CType(Me.nudCountTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgEven, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgBall3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLastSomething, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabMark6_TabPage5.SuspendLayout()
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
        CType(Me.imgTips, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAnalysisResult.SuspendLayout()
        CType(Me.imgAnalysis49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub

End Class
