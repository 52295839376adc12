Partial Class frmSmart
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSmart))
        Me.cboTotal = New System.Windows.Forms.ComboBox
        Me.optCompGenNoLast = New System.Windows.Forms.RadioButton
        Me.nudLast = New System.Windows.Forms.NumericUpDown
        Me.cboGreen = New System.Windows.Forms.ComboBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.cboBlue = New System.Windows.Forms.ComboBox
        Me.optCompGenSmart = New System.Windows.Forms.RadioButton
        Me.nudCompGenNoLast = New System.Windows.Forms.NumericUpDown
        Me.cboRed = New System.Windows.Forms.ComboBox
        Me.grpButton = New System.Windows.Forms.GroupBox
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.cmdPrintGen = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.grpBalls = New System.Windows.Forms.GroupBox
        Me.btnAllBlue = New System.Windows.Forms.Button
        Me.chkBall48 = New System.Windows.Forms.CheckBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.btnOpposite = New System.Windows.Forms.Button
        Me.btnClearBalls = New System.Windows.Forms.Button
        Me.btnAllGreen = New System.Windows.Forms.Button
        Me.btnAllRed = New System.Windows.Forms.Button
        Me.btnAllOdd = New System.Windows.Forms.Button
        Me.btnAllEven = New System.Windows.Forms.Button
        Me.chkBall41 = New System.Windows.Forms.CheckBox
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
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.lblTicketPrize1stValue = New System.Windows.Forms.Label
        Me.lblTicketPrize2ndValue = New System.Windows.Forms.Label
        Me.lblTicketPrize2nd = New System.Windows.Forms.Label
        Me.lblTicketPrize3rd = New System.Windows.Forms.Label
        Me.lblTicketPrize3rdValue = New System.Windows.Forms.Label
        Me.lblPrizeOthers = New System.Windows.Forms.Label
        Me.lblTicketPrize = New System.Windows.Forms.Label
        Me.lblTicketPrizeValue = New System.Windows.Forms.Label
        Me.lblTicketPrize1st = New System.Windows.Forms.Label
        Me.grpComputerGen = New System.Windows.Forms.GroupBox
        Me.optCompGenNoRepeat = New System.Windows.Forms.RadioButton
        Me.nudCompGenNoRepeat = New System.Windows.Forms.NumericUpDown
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
        Me.grlOrder = New System.Windows.Forms.GroupBox
        Me.optInSequence = New System.Windows.Forms.RadioButton
        Me.optRandom = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabSmart = New System.Windows.Forms.TabPage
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
        Me.TabCheck = New System.Windows.Forms.TabPage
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
        Me.grpResult = New System.Windows.Forms.GroupBox
        Me.txtResult1 = New System.Windows.Forms.TextBox
        Me.txtResult2 = New System.Windows.Forms.TextBox
        Me.txtResult3 = New System.Windows.Forms.TextBox
        Me.txtResult4 = New System.Windows.Forms.TextBox
        Me.txtResult5 = New System.Windows.Forms.TextBox
        Me.txtResult6 = New System.Windows.Forms.TextBox
        Me.txtResult7 = New System.Windows.Forms.TextBox
        Me.lblPlus = New System.Windows.Forms.Label
        Me.cboEndYear = New System.Windows.Forms.ComboBox
        Me.cboStartYear = New System.Windows.Forms.ComboBox
        Me.cboCheckYear = New System.Windows.Forms.ComboBox
        Me.cboCheckDraw = New System.Windows.Forms.ComboBox
        Me.cmdCompGen = New System.Windows.Forms.Button
        Me.lblDraw = New System.Windows.Forms.Label
        Me.lblCheckYear = New System.Windows.Forms.Label
        Me.lblCheckPeriod = New System.Windows.Forms.Label
        Me.lblTo = New System.Windows.Forms.Label
        Me.cboStartDraw = New System.Windows.Forms.ComboBox
        Me.cboEndDraw = New System.Windows.Forms.ComboBox
        Me.btnLastDraw = New System.Windows.Forms.Button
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
        Me.lblAssume = New System.Windows.Forms.Label
        CType(Me.nudLast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCompGenNoLast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpButton.SuspendLayout()
        Me.grpBalls.SuspendLayout()
        Me.grpTotalBalls.SuspendLayout()
        Me.grpComputerGen.SuspendLayout()
        CType(Me.nudCompGenNoRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilter.SuspendLayout()
        Me.grpStyle.SuspendLayout()
        Me.grlOrder.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabSmart.SuspendLayout()
        Me.grpGenResult.SuspendLayout()
        Me.TabCheck.SuspendLayout()
        Me.grpCheckResult.SuspendLayout()
        Me.grpCheck.SuspendLayout()
        CType(Me.nudManyCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpResult.SuspendLayout()
        Me.grpWin.SuspendLayout()
        Me.SuspendLayout()
        'cboTotal
        Me.cboTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboTotal.ForeColor = System.Drawing.Color.Black
        Me.cboTotal.Items.AddRange(New Object() {"隨機", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49"})
        Me.cboTotal.Location = New System.Drawing.Point(32, 366)
        Me.cboTotal.MaxDropDownItems = 20
        Me.cboTotal.Name = "cboTotal"
        Me.cboTotal.Size = New System.Drawing.Size(45, 23)
        Me.cboTotal.TabIndex = 254
        Me.cboTotal.Text = "隨機"
        'optCompGenNoLast
        Me.optCompGenNoLast.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenNoLast.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenNoLast.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenNoLast.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenNoLast.ForeColor = System.Drawing.Color.Black
        Me.optCompGenNoLast.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenNoLast.Location = New System.Drawing.Point(118, 366)
        Me.optCompGenNoLast.Name = "optCompGenNoLast"
        Me.optCompGenNoLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenNoLast.Size = New System.Drawing.Size(75, 22)
        Me.optCompGenNoLast.TabIndex = 11
        Me.optCompGenNoLast.TabStop = True
        Me.optCompGenNoLast.Text = "絕無近1期"
        Me.optCompGenNoLast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenNoLast.UseVisualStyleBackColor = True
        'nudLast
        Me.nudLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudLast.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLast.Location = New System.Drawing.Point(174, 365)
        Me.nudLast.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudLast.Name = "nudLast"
        Me.nudLast.Size = New System.Drawing.Size(35, 23)
        Me.nudLast.TabIndex = 261
        'cboGreen
        Me.cboGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboGreen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboGreen.ForeColor = System.Drawing.Color.Black
        Me.cboGreen.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cboGreen.Location = New System.Drawing.Point(106, 343)
        Me.cboGreen.MaxDropDownItems = 18
        Me.cboGreen.Name = "cboGreen"
        Me.cboGreen.Size = New System.Drawing.Size(46, 23)
        Me.cboGreen.TabIndex = 250
        Me.cboGreen.Text = "隨機"
        'lblTotal
        Me.lblTotal.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(3, 369)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(35, 15)
        Me.lblTotal.TabIndex = 253
        Me.lblTotal.Text = "總數"
        'cboBlue
        Me.cboBlue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboBlue.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboBlue.ForeColor = System.Drawing.Color.Black
        Me.cboBlue.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cboBlue.Location = New System.Drawing.Point(180, 343)
        Me.cboBlue.MaxDropDownItems = 18
        Me.cboBlue.Name = "cboBlue"
        Me.cboBlue.Size = New System.Drawing.Size(46, 23)
        Me.cboBlue.TabIndex = 252
        Me.cboBlue.Text = "隨機"
        'optCompGenSmart
        Me.optCompGenSmart.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenSmart.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenSmart.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenSmart.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenSmart.ForeColor = System.Drawing.Color.Black
        Me.optCompGenSmart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenSmart.Location = New System.Drawing.Point(78, 366)
        Me.optCompGenSmart.Name = "optCompGenSmart"
        Me.optCompGenSmart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenSmart.Size = New System.Drawing.Size(40, 22)
        Me.optCompGenSmart.TabIndex = 11
        Me.optCompGenSmart.TabStop = True
        Me.optCompGenSmart.Text = "電腦"
        Me.optCompGenSmart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenSmart.UseVisualStyleBackColor = True
        'nudCompGenNoLast
        Me.nudCompGenNoLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudCompGenNoLast.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCompGenNoLast.Location = New System.Drawing.Point(191, 365)
        Me.nudCompGenNoLast.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudCompGenNoLast.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCompGenNoLast.Name = "nudCompGenNoLast"
        Me.nudCompGenNoLast.Size = New System.Drawing.Size(35, 23)
        Me.nudCompGenNoLast.TabIndex = 261
        Me.nudCompGenNoLast.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'cboRed
        Me.cboRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboRed.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboRed.ForeColor = System.Drawing.Color.Black
        Me.cboRed.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17"})
        Me.cboRed.Location = New System.Drawing.Point(32, 343)
        Me.cboRed.MaxDropDownItems = 19
        Me.cboRed.Name = "cboRed"
        Me.cboRed.Size = New System.Drawing.Size(46, 23)
        Me.cboRed.TabIndex = 249
        Me.cboRed.Text = "隨機"
        'grpButton
        Me.grpButton.Controls.Add(Me.cmdOpen)
        Me.grpButton.Controls.Add(Me.cmdPrintGen)
        Me.grpButton.Controls.Add(Me.cmdSave)
        Me.grpButton.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpButton.ForeColor = System.Drawing.Color.Blue
        Me.grpButton.Location = New System.Drawing.Point(1, 480)
        Me.grpButton.Name = "grpButton"
        Me.grpButton.Size = New System.Drawing.Size(233, 51)
        Me.grpButton.TabIndex = 38
        Me.grpButton.TabStop = False
        Me.grpButton.Text = "計算結果功能"
        'cmdOpen
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOpen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdOpen.ForeColor = System.Drawing.Color.Black
        Me.cmdOpen.Image = CType(resources.GetObject("cmdOpen.Image"), System.Drawing.Image)
        Me.cmdOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOpen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdOpen.Location = New System.Drawing.Point(6, 15)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(65, 30)
        Me.cmdOpen.TabIndex = 28
        Me.cmdOpen.Text = "       開啟"
        Me.cmdOpen.UseVisualStyleBackColor = True
        'cmdPrintGen
        Me.cmdPrintGen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintGen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrintGen.Enabled = False
        Me.cmdPrintGen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPrintGen.ForeColor = System.Drawing.Color.Black
        Me.cmdPrintGen.Image = CType(resources.GetObject("cmdPrintGen.Image"), System.Drawing.Image)
        Me.cmdPrintGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrintGen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPrintGen.Location = New System.Drawing.Point(138, 15)
        Me.cmdPrintGen.Name = "cmdPrintGen"
        Me.cmdPrintGen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrintGen.Size = New System.Drawing.Size(90, 30)
        Me.cmdPrintGen.TabIndex = 27
        Me.cmdPrintGen.Text = "        列印本頁"
        Me.cmdPrintGen.UseVisualStyleBackColor = True
        'cmdSave
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Black
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSave.Location = New System.Drawing.Point(72, 15)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(65, 30)
        Me.cmdSave.TabIndex = 26
        Me.cmdSave.Text = "        儲存"
        Me.cmdSave.UseVisualStyleBackColor = True
        'grpBalls
        Me.grpBalls.BackColor = System.Drawing.SystemColors.Control
        Me.grpBalls.Controls.Add(Me.btnAllBlue)
        Me.grpBalls.Controls.Add(Me.cboBlue)
        Me.grpBalls.Controls.Add(Me.chkBall48)
        Me.grpBalls.Controls.Add(Me.RadioButton1)
        Me.grpBalls.Controls.Add(Me.optCompGenNoLast)
        Me.grpBalls.Controls.Add(Me.nudLast)
        Me.grpBalls.Controls.Add(Me.cboTotal)
        Me.grpBalls.Controls.Add(Me.nudCompGenNoLast)
        Me.grpBalls.Controls.Add(Me.btnOpposite)
        Me.grpBalls.Controls.Add(Me.lblTotal)
        Me.grpBalls.Controls.Add(Me.btnClearBalls)
        Me.grpBalls.Controls.Add(Me.cboGreen)
        Me.grpBalls.Controls.Add(Me.btnAllGreen)
        Me.grpBalls.Controls.Add(Me.btnAllRed)
        Me.grpBalls.Controls.Add(Me.btnAllOdd)
        Me.grpBalls.Controls.Add(Me.optCompGenSmart)
        Me.grpBalls.Controls.Add(Me.btnAllEven)
        Me.grpBalls.Controls.Add(Me.chkBall41)
        Me.grpBalls.Controls.Add(Me.chkBall31)
        Me.grpBalls.Controls.Add(Me.chkBall21)
        Me.grpBalls.Controls.Add(Me.chkBall11)
        Me.grpBalls.Controls.Add(Me.cboRed)
        Me.grpBalls.Controls.Add(Me.chkBall1)
        Me.grpBalls.Controls.Add(Me.btnGroup1)
        Me.grpBalls.Controls.Add(Me.chkBall42)
        Me.grpBalls.Controls.Add(Me.chkBall32)
        Me.grpBalls.Controls.Add(Me.chkBall22)
        Me.grpBalls.Controls.Add(Me.chkBall12)
        Me.grpBalls.Controls.Add(Me.chkBall2)
        Me.grpBalls.Controls.Add(Me.btnGroup2)
        Me.grpBalls.Controls.Add(Me.chkBall43)
        Me.grpBalls.Controls.Add(Me.chkBall33)
        Me.grpBalls.Controls.Add(Me.chkBall23)
        Me.grpBalls.Controls.Add(Me.chkBall13)
        Me.grpBalls.Controls.Add(Me.chkBall3)
        Me.grpBalls.Controls.Add(Me.btnGroup3)
        Me.grpBalls.Controls.Add(Me.chkBall44)
        Me.grpBalls.Controls.Add(Me.chkBall34)
        Me.grpBalls.Controls.Add(Me.chkBall24)
        Me.grpBalls.Controls.Add(Me.chkBall14)
        Me.grpBalls.Controls.Add(Me.chkBall4)
        Me.grpBalls.Controls.Add(Me.btnGroup4)
        Me.grpBalls.Controls.Add(Me.chkBall45)
        Me.grpBalls.Controls.Add(Me.chkBall35)
        Me.grpBalls.Controls.Add(Me.chkBall25)
        Me.grpBalls.Controls.Add(Me.chkBall15)
        Me.grpBalls.Controls.Add(Me.chkBall5)
        Me.grpBalls.Controls.Add(Me.btnGroup5)
        Me.grpBalls.Controls.Add(Me.chkBall46)
        Me.grpBalls.Controls.Add(Me.chkBall36)
        Me.grpBalls.Controls.Add(Me.chkBall26)
        Me.grpBalls.Controls.Add(Me.chkBall16)
        Me.grpBalls.Controls.Add(Me.chkBall6)
        Me.grpBalls.Controls.Add(Me.btnGroup6)
        Me.grpBalls.Controls.Add(Me.chkBall47)
        Me.grpBalls.Controls.Add(Me.chkBall37)
        Me.grpBalls.Controls.Add(Me.chkBall27)
        Me.grpBalls.Controls.Add(Me.chkBall17)
        Me.grpBalls.Controls.Add(Me.chkBall7)
        Me.grpBalls.Controls.Add(Me.btnGroup7)
        Me.grpBalls.Controls.Add(Me.chkBall38)
        Me.grpBalls.Controls.Add(Me.chkBall28)
        Me.grpBalls.Controls.Add(Me.chkBall18)
        Me.grpBalls.Controls.Add(Me.chkBall8)
        Me.grpBalls.Controls.Add(Me.btnGroup8)
        Me.grpBalls.Controls.Add(Me.chkBall49)
        Me.grpBalls.Controls.Add(Me.chkBall39)
        Me.grpBalls.Controls.Add(Me.chkBall29)
        Me.grpBalls.Controls.Add(Me.chkBall19)
        Me.grpBalls.Controls.Add(Me.chkBall9)
        Me.grpBalls.Controls.Add(Me.btnGroup9)
        Me.grpBalls.Controls.Add(Me.cmdFull)
        Me.grpBalls.Controls.Add(Me.chkBall40)
        Me.grpBalls.Controls.Add(Me.chkBall30)
        Me.grpBalls.Controls.Add(Me.chkBall20)
        Me.grpBalls.Controls.Add(Me.chkBall10)
        Me.grpBalls.Controls.Add(Me.btnGroup0)
        Me.grpBalls.Controls.Add(Me.btnGroup10)
        Me.grpBalls.Controls.Add(Me.btnGroup20)
        Me.grpBalls.Controls.Add(Me.btnGroup30)
        Me.grpBalls.Controls.Add(Me.btnGroup40)
        Me.grpBalls.Controls.Add(Me.btnGroup50)
        Me.grpBalls.Controls.Add(Me.btnNone)
        Me.grpBalls.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpBalls.ForeColor = System.Drawing.Color.Blue
        Me.grpBalls.Location = New System.Drawing.Point(651, 117)
        Me.grpBalls.Name = "grpBalls"
        Me.grpBalls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpBalls.Size = New System.Drawing.Size(232, 414)
        Me.grpBalls.TabIndex = 35
        Me.grpBalls.TabStop = False
        Me.grpBalls.Text = "號碼波"
        'btnAllBlue
        Me.btnAllBlue.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllBlue.ForeColor = System.Drawing.Color.Blue
        Me.btnAllBlue.Image = CType(resources.GetObject("btnAllBlue.Image"), System.Drawing.Image)
        Me.btnAllBlue.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnAllBlue.Location = New System.Drawing.Point(154, 343)
        Me.btnAllBlue.Name = "btnAllBlue"
        Me.btnAllBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllBlue.Size = New System.Drawing.Size(25, 22)
        Me.btnAllBlue.TabIndex = 75
        Me.btnAllBlue.Text = "藍"
        Me.btnAllBlue.UseVisualStyleBackColor = True
        'chkBall48
        Me.chkBall48.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall48.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall48.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall48.Image = CType(resources.GetObject("chkBall48.Image"), System.Drawing.Image)
        Me.chkBall48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall48.Location = New System.Drawing.Point(185, 94)
        Me.chkBall48.Name = "chkBall48"
        Me.chkBall48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall48.Size = New System.Drawing.Size(41, 32)
        Me.chkBall48.TabIndex = 70
        Me.chkBall48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall48.UseVisualStyleBackColor = False
        'RadioButton1
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(56, 389)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(40, 22)
        Me.RadioButton1.TabIndex = 262
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "邊緣"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        'btnOpposite
        Me.btnOpposite.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOpposite.ForeColor = System.Drawing.Color.Black
        Me.btnOpposite.Location = New System.Drawing.Point(96, 389)
        Me.btnOpposite.Name = "btnOpposite"
        Me.btnOpposite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOpposite.Size = New System.Drawing.Size(40, 22)
        Me.btnOpposite.TabIndex = 75
        Me.btnOpposite.Text = "相反"
        Me.btnOpposite.UseVisualStyleBackColor = True
        'btnClearBalls
        Me.btnClearBalls.Enabled = False
        Me.btnClearBalls.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnClearBalls.ForeColor = System.Drawing.Color.Black
        Me.btnClearBalls.Location = New System.Drawing.Point(135, 389)
        Me.btnClearBalls.Name = "btnClearBalls"
        Me.btnClearBalls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBalls.Size = New System.Drawing.Size(91, 22)
        Me.btnClearBalls.TabIndex = 75
        Me.btnClearBalls.Text = "清除"
        Me.btnClearBalls.UseVisualStyleBackColor = True
        'btnAllGreen
        Me.btnAllGreen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllGreen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAllGreen.Image = CType(resources.GetObject("btnAllGreen.Image"), System.Drawing.Image)
        Me.btnAllGreen.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnAllGreen.Location = New System.Drawing.Point(80, 343)
        Me.btnAllGreen.Name = "btnAllGreen"
        Me.btnAllGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllGreen.Size = New System.Drawing.Size(25, 22)
        Me.btnAllGreen.TabIndex = 75
        Me.btnAllGreen.Text = "綠"
        Me.btnAllGreen.UseVisualStyleBackColor = True
        'btnAllRed
        Me.btnAllRed.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllRed.ForeColor = System.Drawing.Color.Red
        Me.btnAllRed.Image = CType(resources.GetObject("btnAllRed.Image"), System.Drawing.Image)
        Me.btnAllRed.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnAllRed.Location = New System.Drawing.Point(6, 343)
        Me.btnAllRed.Name = "btnAllRed"
        Me.btnAllRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllRed.Size = New System.Drawing.Size(25, 22)
        Me.btnAllRed.TabIndex = 75
        Me.btnAllRed.Text = "紅"
        Me.btnAllRed.UseVisualStyleBackColor = True
        'btnAllOdd
        Me.btnAllOdd.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllOdd.ForeColor = System.Drawing.Color.Black
        Me.btnAllOdd.Location = New System.Drawing.Point(6, 389)
        Me.btnAllOdd.Name = "btnAllOdd"
        Me.btnAllOdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllOdd.Size = New System.Drawing.Size(25, 22)
        Me.btnAllOdd.TabIndex = 75
        Me.btnAllOdd.Text = "單"
        Me.btnAllOdd.UseVisualStyleBackColor = True
        'btnAllEven
        Me.btnAllEven.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllEven.ForeColor = System.Drawing.Color.Black
        Me.btnAllEven.Location = New System.Drawing.Point(31, 389)
        Me.btnAllEven.Name = "btnAllEven"
        Me.btnAllEven.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllEven.Size = New System.Drawing.Size(25, 22)
        Me.btnAllEven.TabIndex = 75
        Me.btnAllEven.Text = "雙"
        Me.btnAllEven.UseVisualStyleBackColor = True
        'chkBall41
        Me.chkBall41.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall41.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall41.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall41.Image = CType(resources.GetObject("chkBall41.Image"), System.Drawing.Image)
        Me.chkBall41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall41.Location = New System.Drawing.Point(185, 311)
        Me.chkBall41.Name = "chkBall41"
        Me.chkBall41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall41.Size = New System.Drawing.Size(41, 32)
        Me.chkBall41.TabIndex = 63
        Me.chkBall41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall41.UseVisualStyleBackColor = False
        'chkBall31
        Me.chkBall31.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall31.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall31.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall31.Image = CType(resources.GetObject("chkBall31.Image"), System.Drawing.Image)
        Me.chkBall31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall31.Location = New System.Drawing.Point(145, 311)
        Me.chkBall31.Name = "chkBall31"
        Me.chkBall31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall31.Size = New System.Drawing.Size(41, 32)
        Me.chkBall31.TabIndex = 53
        Me.chkBall31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall31.UseVisualStyleBackColor = False
        'chkBall21
        Me.chkBall21.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall21.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall21.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall21.Image = CType(resources.GetObject("chkBall21.Image"), System.Drawing.Image)
        Me.chkBall21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall21.Location = New System.Drawing.Point(105, 311)
        Me.chkBall21.Name = "chkBall21"
        Me.chkBall21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall21.Size = New System.Drawing.Size(41, 32)
        Me.chkBall21.TabIndex = 43
        Me.chkBall21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall21.UseVisualStyleBackColor = False
        'chkBall11
        Me.chkBall11.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall11.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall11.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall11.Image = CType(resources.GetObject("chkBall11.Image"), System.Drawing.Image)
        Me.chkBall11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall11.Location = New System.Drawing.Point(65, 311)
        Me.chkBall11.Name = "chkBall11"
        Me.chkBall11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall11.Size = New System.Drawing.Size(41, 32)
        Me.chkBall11.TabIndex = 33
        Me.chkBall11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall11.UseVisualStyleBackColor = False
        'chkBall1
        Me.chkBall1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall1.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall1.Image = CType(resources.GetObject("chkBall1.Image"), System.Drawing.Image)
        Me.chkBall1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall1.Location = New System.Drawing.Point(25, 311)
        Me.chkBall1.Name = "chkBall1"
        Me.chkBall1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall1.Size = New System.Drawing.Size(41, 32)
        Me.chkBall1.TabIndex = 23
        Me.chkBall1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall1.UseVisualStyleBackColor = False
        'btnGroup1
        Me.btnGroup1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup1.ForeColor = System.Drawing.Color.Black
        Me.btnGroup1.Location = New System.Drawing.Point(6, 311)
        Me.btnGroup1.Name = "btnGroup1"
        Me.btnGroup1.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup1.TabIndex = 74
        Me.btnGroup1.Text = "1"
        Me.btnGroup1.UseVisualStyleBackColor = True
        'chkBall42
        Me.chkBall42.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall42.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall42.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall42.Image = CType(resources.GetObject("chkBall42.Image"), System.Drawing.Image)
        Me.chkBall42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall42.Location = New System.Drawing.Point(185, 280)
        Me.chkBall42.Name = "chkBall42"
        Me.chkBall42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall42.Size = New System.Drawing.Size(41, 32)
        Me.chkBall42.TabIndex = 64
        Me.chkBall42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall42.UseVisualStyleBackColor = False
        'chkBall32
        Me.chkBall32.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall32.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall32.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall32.Image = CType(resources.GetObject("chkBall32.Image"), System.Drawing.Image)
        Me.chkBall32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall32.Location = New System.Drawing.Point(145, 280)
        Me.chkBall32.Name = "chkBall32"
        Me.chkBall32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall32.Size = New System.Drawing.Size(41, 32)
        Me.chkBall32.TabIndex = 54
        Me.chkBall32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall32.UseVisualStyleBackColor = False
        'chkBall22
        Me.chkBall22.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall22.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall22.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall22.Image = CType(resources.GetObject("chkBall22.Image"), System.Drawing.Image)
        Me.chkBall22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall22.Location = New System.Drawing.Point(105, 280)
        Me.chkBall22.Name = "chkBall22"
        Me.chkBall22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall22.Size = New System.Drawing.Size(41, 32)
        Me.chkBall22.TabIndex = 44
        Me.chkBall22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall22.UseVisualStyleBackColor = False
        'chkBall12
        Me.chkBall12.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall12.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall12.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall12.Image = CType(resources.GetObject("chkBall12.Image"), System.Drawing.Image)
        Me.chkBall12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall12.Location = New System.Drawing.Point(65, 280)
        Me.chkBall12.Name = "chkBall12"
        Me.chkBall12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall12.Size = New System.Drawing.Size(41, 32)
        Me.chkBall12.TabIndex = 34
        Me.chkBall12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall12.UseVisualStyleBackColor = False
        'chkBall2
        Me.chkBall2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall2.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall2.Image = CType(resources.GetObject("chkBall2.Image"), System.Drawing.Image)
        Me.chkBall2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall2.Location = New System.Drawing.Point(25, 280)
        Me.chkBall2.Name = "chkBall2"
        Me.chkBall2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall2.Size = New System.Drawing.Size(41, 32)
        Me.chkBall2.TabIndex = 24
        Me.chkBall2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall2.UseVisualStyleBackColor = False
        'btnGroup2
        Me.btnGroup2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup2.Location = New System.Drawing.Point(6, 280)
        Me.btnGroup2.Name = "btnGroup2"
        Me.btnGroup2.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup2.TabIndex = 74
        Me.btnGroup2.Text = "2"
        Me.btnGroup2.UseVisualStyleBackColor = True
        'chkBall43
        Me.chkBall43.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall43.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall43.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall43.Image = CType(resources.GetObject("chkBall43.Image"), System.Drawing.Image)
        Me.chkBall43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall43.Location = New System.Drawing.Point(185, 249)
        Me.chkBall43.Name = "chkBall43"
        Me.chkBall43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall43.Size = New System.Drawing.Size(41, 32)
        Me.chkBall43.TabIndex = 65
        Me.chkBall43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall43.UseVisualStyleBackColor = False
        'chkBall33
        Me.chkBall33.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall33.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall33.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall33.Image = CType(resources.GetObject("chkBall33.Image"), System.Drawing.Image)
        Me.chkBall33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall33.Location = New System.Drawing.Point(145, 249)
        Me.chkBall33.Name = "chkBall33"
        Me.chkBall33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall33.Size = New System.Drawing.Size(41, 32)
        Me.chkBall33.TabIndex = 55
        Me.chkBall33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall33.UseVisualStyleBackColor = False
        'chkBall23
        Me.chkBall23.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall23.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall23.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall23.Image = CType(resources.GetObject("chkBall23.Image"), System.Drawing.Image)
        Me.chkBall23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall23.Location = New System.Drawing.Point(105, 249)
        Me.chkBall23.Name = "chkBall23"
        Me.chkBall23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall23.Size = New System.Drawing.Size(41, 32)
        Me.chkBall23.TabIndex = 45
        Me.chkBall23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall23.UseVisualStyleBackColor = False
        'chkBall13
        Me.chkBall13.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall13.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall13.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall13.Image = CType(resources.GetObject("chkBall13.Image"), System.Drawing.Image)
        Me.chkBall13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall13.Location = New System.Drawing.Point(65, 249)
        Me.chkBall13.Name = "chkBall13"
        Me.chkBall13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall13.Size = New System.Drawing.Size(41, 32)
        Me.chkBall13.TabIndex = 35
        Me.chkBall13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall13.UseVisualStyleBackColor = False
        'chkBall3
        Me.chkBall3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall3.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall3.Image = CType(resources.GetObject("chkBall3.Image"), System.Drawing.Image)
        Me.chkBall3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall3.Location = New System.Drawing.Point(25, 249)
        Me.chkBall3.Name = "chkBall3"
        Me.chkBall3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall3.Size = New System.Drawing.Size(41, 32)
        Me.chkBall3.TabIndex = 25
        Me.chkBall3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall3.UseVisualStyleBackColor = False
        'btnGroup3
        Me.btnGroup3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup3.ForeColor = System.Drawing.Color.Black
        Me.btnGroup3.Location = New System.Drawing.Point(6, 249)
        Me.btnGroup3.Name = "btnGroup3"
        Me.btnGroup3.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup3.TabIndex = 74
        Me.btnGroup3.Text = "3"
        Me.btnGroup3.UseVisualStyleBackColor = True
        'chkBall44
        Me.chkBall44.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall44.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall44.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall44.Image = CType(resources.GetObject("chkBall44.Image"), System.Drawing.Image)
        Me.chkBall44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall44.Location = New System.Drawing.Point(185, 218)
        Me.chkBall44.Name = "chkBall44"
        Me.chkBall44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall44.Size = New System.Drawing.Size(41, 32)
        Me.chkBall44.TabIndex = 66
        Me.chkBall44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall44.UseVisualStyleBackColor = False
        'chkBall34
        Me.chkBall34.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall34.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall34.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall34.Image = CType(resources.GetObject("chkBall34.Image"), System.Drawing.Image)
        Me.chkBall34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall34.Location = New System.Drawing.Point(145, 218)
        Me.chkBall34.Name = "chkBall34"
        Me.chkBall34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall34.Size = New System.Drawing.Size(41, 32)
        Me.chkBall34.TabIndex = 56
        Me.chkBall34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall34.UseVisualStyleBackColor = False
        'chkBall24
        Me.chkBall24.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall24.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall24.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall24.Image = CType(resources.GetObject("chkBall24.Image"), System.Drawing.Image)
        Me.chkBall24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall24.Location = New System.Drawing.Point(105, 218)
        Me.chkBall24.Name = "chkBall24"
        Me.chkBall24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall24.Size = New System.Drawing.Size(41, 32)
        Me.chkBall24.TabIndex = 76
        Me.chkBall24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall24.UseVisualStyleBackColor = False
        'chkBall14
        Me.chkBall14.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall14.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall14.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall14.Image = CType(resources.GetObject("chkBall14.Image"), System.Drawing.Image)
        Me.chkBall14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall14.Location = New System.Drawing.Point(65, 218)
        Me.chkBall14.Name = "chkBall14"
        Me.chkBall14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall14.Size = New System.Drawing.Size(41, 32)
        Me.chkBall14.TabIndex = 36
        Me.chkBall14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall14.UseVisualStyleBackColor = False
        'chkBall4
        Me.chkBall4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall4.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall4.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall4.Image = CType(resources.GetObject("chkBall4.Image"), System.Drawing.Image)
        Me.chkBall4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall4.Location = New System.Drawing.Point(25, 218)
        Me.chkBall4.Name = "chkBall4"
        Me.chkBall4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall4.Size = New System.Drawing.Size(41, 32)
        Me.chkBall4.TabIndex = 26
        Me.chkBall4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall4.UseVisualStyleBackColor = False
        'btnGroup4
        Me.btnGroup4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup4.ForeColor = System.Drawing.Color.Black
        Me.btnGroup4.Location = New System.Drawing.Point(6, 218)
        Me.btnGroup4.Name = "btnGroup4"
        Me.btnGroup4.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup4.TabIndex = 74
        Me.btnGroup4.Text = "4"
        Me.btnGroup4.UseVisualStyleBackColor = True
        'chkBall45
        Me.chkBall45.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall45.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall45.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall45.Image = CType(resources.GetObject("chkBall45.Image"), System.Drawing.Image)
        Me.chkBall45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall45.Location = New System.Drawing.Point(185, 187)
        Me.chkBall45.Name = "chkBall45"
        Me.chkBall45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall45.Size = New System.Drawing.Size(41, 32)
        Me.chkBall45.TabIndex = 67
        Me.chkBall45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall45.UseVisualStyleBackColor = False
        'chkBall35
        Me.chkBall35.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall35.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall35.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall35.Image = CType(resources.GetObject("chkBall35.Image"), System.Drawing.Image)
        Me.chkBall35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall35.Location = New System.Drawing.Point(145, 187)
        Me.chkBall35.Name = "chkBall35"
        Me.chkBall35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall35.Size = New System.Drawing.Size(41, 32)
        Me.chkBall35.TabIndex = 57
        Me.chkBall35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall35.UseVisualStyleBackColor = False
        'chkBall25
        Me.chkBall25.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall25.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall25.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall25.Image = CType(resources.GetObject("chkBall25.Image"), System.Drawing.Image)
        Me.chkBall25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall25.Location = New System.Drawing.Point(105, 187)
        Me.chkBall25.Name = "chkBall25"
        Me.chkBall25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall25.Size = New System.Drawing.Size(41, 32)
        Me.chkBall25.TabIndex = 47
        Me.chkBall25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall25.UseVisualStyleBackColor = False
        'chkBall15
        Me.chkBall15.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall15.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall15.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall15.Image = CType(resources.GetObject("chkBall15.Image"), System.Drawing.Image)
        Me.chkBall15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall15.Location = New System.Drawing.Point(65, 187)
        Me.chkBall15.Name = "chkBall15"
        Me.chkBall15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall15.Size = New System.Drawing.Size(41, 32)
        Me.chkBall15.TabIndex = 37
        Me.chkBall15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall15.UseVisualStyleBackColor = False
        'chkBall5
        Me.chkBall5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall5.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall5.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall5.Image = CType(resources.GetObject("chkBall5.Image"), System.Drawing.Image)
        Me.chkBall5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall5.Location = New System.Drawing.Point(25, 187)
        Me.chkBall5.Name = "chkBall5"
        Me.chkBall5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall5.Size = New System.Drawing.Size(41, 32)
        Me.chkBall5.TabIndex = 27
        Me.chkBall5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall5.UseVisualStyleBackColor = False
        'btnGroup5
        Me.btnGroup5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup5.ForeColor = System.Drawing.Color.Black
        Me.btnGroup5.Location = New System.Drawing.Point(6, 187)
        Me.btnGroup5.Name = "btnGroup5"
        Me.btnGroup5.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup5.TabIndex = 74
        Me.btnGroup5.Text = "5"
        Me.btnGroup5.UseVisualStyleBackColor = True
        'chkBall46
        Me.chkBall46.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall46.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall46.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall46.Image = CType(resources.GetObject("chkBall46.Image"), System.Drawing.Image)
        Me.chkBall46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall46.Location = New System.Drawing.Point(185, 156)
        Me.chkBall46.Name = "chkBall46"
        Me.chkBall46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall46.Size = New System.Drawing.Size(41, 32)
        Me.chkBall46.TabIndex = 68
        Me.chkBall46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall46.UseVisualStyleBackColor = False
        'chkBall36
        Me.chkBall36.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall36.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall36.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall36.Image = CType(resources.GetObject("chkBall36.Image"), System.Drawing.Image)
        Me.chkBall36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall36.Location = New System.Drawing.Point(145, 156)
        Me.chkBall36.Name = "chkBall36"
        Me.chkBall36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall36.Size = New System.Drawing.Size(41, 32)
        Me.chkBall36.TabIndex = 58
        Me.chkBall36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall36.UseVisualStyleBackColor = False
        'chkBall26
        Me.chkBall26.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall26.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall26.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall26.Image = CType(resources.GetObject("chkBall26.Image"), System.Drawing.Image)
        Me.chkBall26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall26.Location = New System.Drawing.Point(105, 156)
        Me.chkBall26.Name = "chkBall26"
        Me.chkBall26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall26.Size = New System.Drawing.Size(41, 32)
        Me.chkBall26.TabIndex = 48
        Me.chkBall26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall26.UseVisualStyleBackColor = False
        'chkBall16
        Me.chkBall16.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall16.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall16.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall16.Image = CType(resources.GetObject("chkBall16.Image"), System.Drawing.Image)
        Me.chkBall16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall16.Location = New System.Drawing.Point(65, 156)
        Me.chkBall16.Name = "chkBall16"
        Me.chkBall16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall16.Size = New System.Drawing.Size(41, 32)
        Me.chkBall16.TabIndex = 38
        Me.chkBall16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall16.UseVisualStyleBackColor = False
        'chkBall6
        Me.chkBall6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall6.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall6.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall6.Image = CType(resources.GetObject("chkBall6.Image"), System.Drawing.Image)
        Me.chkBall6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall6.Location = New System.Drawing.Point(25, 156)
        Me.chkBall6.Name = "chkBall6"
        Me.chkBall6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall6.Size = New System.Drawing.Size(41, 32)
        Me.chkBall6.TabIndex = 28
        Me.chkBall6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall6.UseVisualStyleBackColor = False
        'btnGroup6
        Me.btnGroup6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup6.ForeColor = System.Drawing.Color.Black
        Me.btnGroup6.Location = New System.Drawing.Point(6, 156)
        Me.btnGroup6.Name = "btnGroup6"
        Me.btnGroup6.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup6.TabIndex = 74
        Me.btnGroup6.Text = "6"
        Me.btnGroup6.UseVisualStyleBackColor = True
        'chkBall47
        Me.chkBall47.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall47.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall47.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall47.Image = CType(resources.GetObject("chkBall47.Image"), System.Drawing.Image)
        Me.chkBall47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall47.Location = New System.Drawing.Point(185, 125)
        Me.chkBall47.Name = "chkBall47"
        Me.chkBall47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall47.Size = New System.Drawing.Size(41, 32)
        Me.chkBall47.TabIndex = 69
        Me.chkBall47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall47.UseVisualStyleBackColor = False
        'chkBall37
        Me.chkBall37.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall37.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall37.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall37.Image = CType(resources.GetObject("chkBall37.Image"), System.Drawing.Image)
        Me.chkBall37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall37.Location = New System.Drawing.Point(145, 125)
        Me.chkBall37.Name = "chkBall37"
        Me.chkBall37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall37.Size = New System.Drawing.Size(41, 32)
        Me.chkBall37.TabIndex = 59
        Me.chkBall37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall37.UseVisualStyleBackColor = False
        'chkBall27
        Me.chkBall27.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall27.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall27.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall27.Image = CType(resources.GetObject("chkBall27.Image"), System.Drawing.Image)
        Me.chkBall27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall27.Location = New System.Drawing.Point(105, 125)
        Me.chkBall27.Name = "chkBall27"
        Me.chkBall27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall27.Size = New System.Drawing.Size(41, 32)
        Me.chkBall27.TabIndex = 49
        Me.chkBall27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall27.UseVisualStyleBackColor = False
        'chkBall17
        Me.chkBall17.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall17.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall17.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall17.Image = CType(resources.GetObject("chkBall17.Image"), System.Drawing.Image)
        Me.chkBall17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall17.Location = New System.Drawing.Point(65, 125)
        Me.chkBall17.Name = "chkBall17"
        Me.chkBall17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall17.Size = New System.Drawing.Size(41, 32)
        Me.chkBall17.TabIndex = 39
        Me.chkBall17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall17.UseVisualStyleBackColor = False
        'chkBall7
        Me.chkBall7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall7.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall7.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall7.Image = CType(resources.GetObject("chkBall7.Image"), System.Drawing.Image)
        Me.chkBall7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall7.Location = New System.Drawing.Point(25, 125)
        Me.chkBall7.Name = "chkBall7"
        Me.chkBall7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall7.Size = New System.Drawing.Size(41, 32)
        Me.chkBall7.TabIndex = 29
        Me.chkBall7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall7.UseVisualStyleBackColor = False
        'btnGroup7
        Me.btnGroup7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup7.ForeColor = System.Drawing.Color.Black
        Me.btnGroup7.Location = New System.Drawing.Point(6, 125)
        Me.btnGroup7.Name = "btnGroup7"
        Me.btnGroup7.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup7.TabIndex = 74
        Me.btnGroup7.Text = "7"
        Me.btnGroup7.UseVisualStyleBackColor = True
        'chkBall38
        Me.chkBall38.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall38.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall38.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall38.Image = CType(resources.GetObject("chkBall38.Image"), System.Drawing.Image)
        Me.chkBall38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall38.Location = New System.Drawing.Point(145, 94)
        Me.chkBall38.Name = "chkBall38"
        Me.chkBall38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall38.Size = New System.Drawing.Size(41, 32)
        Me.chkBall38.TabIndex = 60
        Me.chkBall38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall38.UseVisualStyleBackColor = False
        'chkBall28
        Me.chkBall28.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall28.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall28.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall28.Image = CType(resources.GetObject("chkBall28.Image"), System.Drawing.Image)
        Me.chkBall28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall28.Location = New System.Drawing.Point(105, 94)
        Me.chkBall28.Name = "chkBall28"
        Me.chkBall28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall28.Size = New System.Drawing.Size(41, 32)
        Me.chkBall28.TabIndex = 50
        Me.chkBall28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall28.UseVisualStyleBackColor = False
        'chkBall18
        Me.chkBall18.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall18.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall18.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall18.Image = CType(resources.GetObject("chkBall18.Image"), System.Drawing.Image)
        Me.chkBall18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall18.Location = New System.Drawing.Point(65, 94)
        Me.chkBall18.Name = "chkBall18"
        Me.chkBall18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall18.Size = New System.Drawing.Size(41, 32)
        Me.chkBall18.TabIndex = 40
        Me.chkBall18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall18.UseVisualStyleBackColor = False
        'chkBall8
        Me.chkBall8.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall8.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall8.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall8.Image = CType(resources.GetObject("chkBall8.Image"), System.Drawing.Image)
        Me.chkBall8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall8.Location = New System.Drawing.Point(25, 94)
        Me.chkBall8.Name = "chkBall8"
        Me.chkBall8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall8.Size = New System.Drawing.Size(41, 32)
        Me.chkBall8.TabIndex = 30
        Me.chkBall8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall8.UseVisualStyleBackColor = False
        'btnGroup8
        Me.btnGroup8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup8.ForeColor = System.Drawing.Color.Black
        Me.btnGroup8.Location = New System.Drawing.Point(6, 94)
        Me.btnGroup8.Name = "btnGroup8"
        Me.btnGroup8.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup8.TabIndex = 74
        Me.btnGroup8.Text = "8"
        Me.btnGroup8.UseVisualStyleBackColor = True
        'chkBall49
        Me.chkBall49.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall49.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall49.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall49.Image = CType(resources.GetObject("chkBall49.Image"), System.Drawing.Image)
        Me.chkBall49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall49.Location = New System.Drawing.Point(185, 63)
        Me.chkBall49.Name = "chkBall49"
        Me.chkBall49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall49.Size = New System.Drawing.Size(41, 32)
        Me.chkBall49.TabIndex = 71
        Me.chkBall49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall49.UseVisualStyleBackColor = False
        'chkBall39
        Me.chkBall39.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall39.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall39.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall39.Image = CType(resources.GetObject("chkBall39.Image"), System.Drawing.Image)
        Me.chkBall39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall39.Location = New System.Drawing.Point(145, 63)
        Me.chkBall39.Name = "chkBall39"
        Me.chkBall39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall39.Size = New System.Drawing.Size(41, 32)
        Me.chkBall39.TabIndex = 61
        Me.chkBall39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall39.UseVisualStyleBackColor = False
        'chkBall29
        Me.chkBall29.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall29.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall29.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall29.Image = CType(resources.GetObject("chkBall29.Image"), System.Drawing.Image)
        Me.chkBall29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall29.Location = New System.Drawing.Point(105, 63)
        Me.chkBall29.Name = "chkBall29"
        Me.chkBall29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall29.Size = New System.Drawing.Size(41, 32)
        Me.chkBall29.TabIndex = 51
        Me.chkBall29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall29.UseVisualStyleBackColor = False
        'chkBall19
        Me.chkBall19.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall19.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall19.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall19.Image = CType(resources.GetObject("chkBall19.Image"), System.Drawing.Image)
        Me.chkBall19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall19.Location = New System.Drawing.Point(65, 63)
        Me.chkBall19.Name = "chkBall19"
        Me.chkBall19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall19.Size = New System.Drawing.Size(41, 32)
        Me.chkBall19.TabIndex = 41
        Me.chkBall19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall19.UseVisualStyleBackColor = False
        'chkBall9
        Me.chkBall9.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall9.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall9.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall9.Image = CType(resources.GetObject("chkBall9.Image"), System.Drawing.Image)
        Me.chkBall9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall9.Location = New System.Drawing.Point(25, 63)
        Me.chkBall9.Name = "chkBall9"
        Me.chkBall9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall9.Size = New System.Drawing.Size(41, 32)
        Me.chkBall9.TabIndex = 31
        Me.chkBall9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall9.UseVisualStyleBackColor = False
        'btnGroup9
        Me.btnGroup9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup9.ForeColor = System.Drawing.Color.Black
        Me.btnGroup9.Location = New System.Drawing.Point(6, 63)
        Me.btnGroup9.Name = "btnGroup9"
        Me.btnGroup9.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup9.TabIndex = 74
        Me.btnGroup9.Text = "9"
        Me.btnGroup9.UseVisualStyleBackColor = True
        'cmdFull
        Me.cmdFull.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFull.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdFull.ForeColor = System.Drawing.Color.Black
        Me.cmdFull.Image = CType(resources.GetObject("cmdFull.Image"), System.Drawing.Image)
        Me.cmdFull.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdFull.Location = New System.Drawing.Point(185, 32)
        Me.cmdFull.Name = "cmdFull"
        Me.cmdFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFull.Size = New System.Drawing.Size(41, 32)
        Me.cmdFull.TabIndex = 72
        Me.cmdFull.UseVisualStyleBackColor = False
        'chkBall40
        Me.chkBall40.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall40.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall40.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall40.Image = CType(resources.GetObject("chkBall40.Image"), System.Drawing.Image)
        Me.chkBall40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall40.Location = New System.Drawing.Point(145, 32)
        Me.chkBall40.Name = "chkBall40"
        Me.chkBall40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall40.Size = New System.Drawing.Size(41, 32)
        Me.chkBall40.TabIndex = 62
        Me.chkBall40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall40.UseVisualStyleBackColor = False
        'chkBall30
        Me.chkBall30.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall30.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall30.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall30.Image = CType(resources.GetObject("chkBall30.Image"), System.Drawing.Image)
        Me.chkBall30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall30.Location = New System.Drawing.Point(105, 32)
        Me.chkBall30.Name = "chkBall30"
        Me.chkBall30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall30.Size = New System.Drawing.Size(41, 32)
        Me.chkBall30.TabIndex = 52
        Me.chkBall30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall30.UseVisualStyleBackColor = False
        'chkBall20
        Me.chkBall20.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall20.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall20.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall20.Image = CType(resources.GetObject("chkBall20.Image"), System.Drawing.Image)
        Me.chkBall20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall20.Location = New System.Drawing.Point(65, 32)
        Me.chkBall20.Name = "chkBall20"
        Me.chkBall20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall20.Size = New System.Drawing.Size(41, 32)
        Me.chkBall20.TabIndex = 42
        Me.chkBall20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBall20.UseVisualStyleBackColor = False
        'chkBall10
        Me.chkBall10.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall10.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall10.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall10.Image = CType(resources.GetObject("chkBall10.Image"), System.Drawing.Image)
        Me.chkBall10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall10.Location = New System.Drawing.Point(25, 32)
        Me.chkBall10.Name = "chkBall10"
        Me.chkBall10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall10.Size = New System.Drawing.Size(41, 32)
        Me.chkBall10.TabIndex = 77
        Me.chkBall10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall10.UseVisualStyleBackColor = False
        'btnGroup0
        Me.btnGroup0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup0.ForeColor = System.Drawing.Color.Black
        Me.btnGroup0.Location = New System.Drawing.Point(6, 32)
        Me.btnGroup0.Name = "btnGroup0"
        Me.btnGroup0.Size = New System.Drawing.Size(19, 32)
        Me.btnGroup0.TabIndex = 74
        Me.btnGroup0.Text = "0"
        Me.btnGroup0.UseVisualStyleBackColor = True
        'btnGroup10
        Me.btnGroup10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup10.ForeColor = System.Drawing.Color.Black
        Me.btnGroup10.Location = New System.Drawing.Point(25, 16)
        Me.btnGroup10.Name = "btnGroup10"
        Me.btnGroup10.Size = New System.Drawing.Size(41, 16)
        Me.btnGroup10.TabIndex = 74
        Me.btnGroup10.Text = "1-10"
        Me.btnGroup10.UseVisualStyleBackColor = True
        'btnGroup20
        Me.btnGroup20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup20.ForeColor = System.Drawing.Color.Black
        Me.btnGroup20.Location = New System.Drawing.Point(65, 16)
        Me.btnGroup20.Name = "btnGroup20"
        Me.btnGroup20.Size = New System.Drawing.Size(41, 16)
        Me.btnGroup20.TabIndex = 74
        Me.btnGroup20.Text = "11-20"
        Me.btnGroup20.UseVisualStyleBackColor = True
        'btnGroup30
        Me.btnGroup30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup30.ForeColor = System.Drawing.Color.Black
        Me.btnGroup30.Location = New System.Drawing.Point(105, 16)
        Me.btnGroup30.Name = "btnGroup30"
        Me.btnGroup30.Size = New System.Drawing.Size(41, 16)
        Me.btnGroup30.TabIndex = 74
        Me.btnGroup30.Text = "21-30"
        Me.btnGroup30.UseVisualStyleBackColor = True
        'btnGroup40
        Me.btnGroup40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup40.ForeColor = System.Drawing.Color.Black
        Me.btnGroup40.Location = New System.Drawing.Point(145, 16)
        Me.btnGroup40.Name = "btnGroup40"
        Me.btnGroup40.Size = New System.Drawing.Size(41, 16)
        Me.btnGroup40.TabIndex = 74
        Me.btnGroup40.Text = "31-40"
        Me.btnGroup40.UseVisualStyleBackColor = True
        'btnGroup50
        Me.btnGroup50.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup50.ForeColor = System.Drawing.Color.Black
        Me.btnGroup50.Location = New System.Drawing.Point(185, 16)
        Me.btnGroup50.Name = "btnGroup50"
        Me.btnGroup50.Size = New System.Drawing.Size(41, 16)
        Me.btnGroup50.TabIndex = 74
        Me.btnGroup50.Text = "41-49"
        Me.btnGroup50.UseVisualStyleBackColor = True
        'btnNone
        Me.btnNone.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNone.ForeColor = System.Drawing.Color.Black
        Me.btnNone.Location = New System.Drawing.Point(6, 16)
        Me.btnNone.Name = "btnNone"
        Me.btnNone.Size = New System.Drawing.Size(19, 16)
        Me.btnNone.TabIndex = 74
        Me.btnNone.UseVisualStyleBackColor = True
        'grpTotalBalls
        Me.grpTotalBalls.Controls.Add(Me.lblTotalBalls)
        Me.grpTotalBalls.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpTotalBalls.ForeColor = System.Drawing.Color.Blue
        Me.grpTotalBalls.Location = New System.Drawing.Point(821, 1)
        Me.grpTotalBalls.Name = "grpTotalBalls"
        Me.grpTotalBalls.Size = New System.Drawing.Size(62, 45)
        Me.grpTotalBalls.TabIndex = 287
        Me.grpTotalBalls.TabStop = False
        Me.grpTotalBalls.Text = "總數"
        'lblTotalBalls
        Me.lblTotalBalls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotalBalls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalBalls.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotalBalls.ForeColor = System.Drawing.Color.Black
        Me.lblTotalBalls.Location = New System.Drawing.Point(9, 15)
        Me.lblTotalBalls.Name = "lblTotalBalls"
        Me.lblTotalBalls.Size = New System.Drawing.Size(40, 23)
        Me.lblTotalBalls.TabIndex = 15
        Me.lblTotalBalls.Text = "12"
        Me.lblTotalBalls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ProgressBar
        Me.ProgressBar.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(1, 534)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProgressBar.Size = New System.Drawing.Size(743, 10)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 202
        'chkShowUpdateStatus
        Me.chkShowUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowUpdateStatus.BackColor = System.Drawing.SystemColors.Control
        Me.chkShowUpdateStatus.Checked = True
        Me.chkShowUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowUpdateStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkShowUpdateStatus.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowUpdateStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(709, 549)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(36, 15)
        Me.chkShowUpdateStatus.TabIndex = 206
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        'cmdPause
        Me.cmdPause.Enabled = False
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(744, 534)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(70, 32)
        Me.cmdPause.TabIndex = 205
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        'cmdCancel
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(813, 534)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(70, 32)
        Me.cmdCancel.TabIndex = 204
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        'lblProgress
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Image = CType(resources.GetObject("lblProgress.Image"), System.Drawing.Image)
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(1, 544)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(706, 25)
        Me.lblProgress.TabIndex = 203
        'lblTicketPrize1stValue
        Me.lblTicketPrize1stValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize1stValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize1stValue.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize1stValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize1stValue.Location = New System.Drawing.Point(251, 94)
        Me.lblTicketPrize1stValue.Name = "lblTicketPrize1stValue"
        Me.lblTicketPrize1stValue.Size = New System.Drawing.Size(113, 22)
        Me.lblTicketPrize1stValue.TabIndex = 284
        Me.lblTicketPrize1stValue.Text = "$99,999,999"
        Me.lblTicketPrize1stValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize2ndValue
        Me.lblTicketPrize2ndValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize2ndValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize2ndValue.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize2ndValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize2ndValue.Location = New System.Drawing.Point(425, 94)
        Me.lblTicketPrize2ndValue.Name = "lblTicketPrize2ndValue"
        Me.lblTicketPrize2ndValue.Size = New System.Drawing.Size(104, 22)
        Me.lblTicketPrize2ndValue.TabIndex = 285
        Me.lblTicketPrize2ndValue.Text = "$9,999,999"
        Me.lblTicketPrize2ndValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize2nd
        Me.lblTicketPrize2nd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize2nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize2nd.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize2nd.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize2nd.Image = CType(resources.GetObject("lblTicketPrize2nd.Image"), System.Drawing.Image)
        Me.lblTicketPrize2nd.Location = New System.Drawing.Point(373, 94)
        Me.lblTicketPrize2nd.Name = "lblTicketPrize2nd"
        Me.lblTicketPrize2nd.Size = New System.Drawing.Size(52, 22)
        Me.lblTicketPrize2nd.TabIndex = 283
        Me.lblTicketPrize2nd.Text = "二獎"
        Me.lblTicketPrize2nd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize3rd
        Me.lblTicketPrize3rd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize3rd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize3rd.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize3rd.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize3rd.Image = CType(resources.GetObject("lblTicketPrize3rd.Image"), System.Drawing.Image)
        Me.lblTicketPrize3rd.Location = New System.Drawing.Point(537, 94)
        Me.lblTicketPrize3rd.Name = "lblTicketPrize3rd"
        Me.lblTicketPrize3rd.Size = New System.Drawing.Size(52, 22)
        Me.lblTicketPrize3rd.TabIndex = 281
        Me.lblTicketPrize3rd.Text = "三獎"
        Me.lblTicketPrize3rd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize3rdValue
        Me.lblTicketPrize3rdValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize3rdValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize3rdValue.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize3rdValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize3rdValue.Location = New System.Drawing.Point(589, 94)
        Me.lblTicketPrize3rdValue.Name = "lblTicketPrize3rdValue"
        Me.lblTicketPrize3rdValue.Size = New System.Drawing.Size(78, 22)
        Me.lblTicketPrize3rdValue.TabIndex = 282
        Me.lblTicketPrize3rdValue.Text = "$99,999"
        Me.lblTicketPrize3rdValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblPrizeOthers
        Me.lblPrizeOthers.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPrizeOthers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrizeOthers.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPrizeOthers.ForeColor = System.Drawing.Color.White
        Me.lblPrizeOthers.Image = CType(resources.GetObject("lblPrizeOthers.Image"), System.Drawing.Image)
        Me.lblPrizeOthers.Location = New System.Drawing.Point(676, 94)
        Me.lblPrizeOthers.Name = "lblPrizeOthers"
        Me.lblPrizeOthers.Size = New System.Drawing.Size(207, 22)
        Me.lblPrizeOthers.TabIndex = 280
        Me.lblPrizeOthers.Text = "( 其他以當年獎金為準 )"
        Me.lblPrizeOthers.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize
        Me.lblTicketPrize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize.Image = CType(resources.GetObject("lblTicketPrize.Image"), System.Drawing.Image)
        Me.lblTicketPrize.Location = New System.Drawing.Point(87, 94)
        Me.lblTicketPrize.Name = "lblTicketPrize"
        Me.lblTicketPrize.Size = New System.Drawing.Size(52, 22)
        Me.lblTicketPrize.TabIndex = 279
        Me.lblTicketPrize.Text = "每注"
        Me.lblTicketPrize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrizeValue
        Me.lblTicketPrizeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrizeValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrizeValue.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrizeValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrizeValue.Location = New System.Drawing.Point(139, 94)
        Me.lblTicketPrizeValue.Name = "lblTicketPrizeValue"
        Me.lblTicketPrizeValue.Size = New System.Drawing.Size(52, 22)
        Me.lblTicketPrizeValue.TabIndex = 278
        Me.lblTicketPrizeValue.Text = "$99"
        Me.lblTicketPrizeValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblTicketPrize1st
        Me.lblTicketPrize1st.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize1st.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize1st.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize1st.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize1st.Image = CType(resources.GetObject("lblTicketPrize1st.Image"), System.Drawing.Image)
        Me.lblTicketPrize1st.Location = New System.Drawing.Point(199, 94)
        Me.lblTicketPrize1st.Name = "lblTicketPrize1st"
        Me.lblTicketPrize1st.Size = New System.Drawing.Size(52, 22)
        Me.lblTicketPrize1st.TabIndex = 277
        Me.lblTicketPrize1st.Text = "頭獎"
        Me.lblTicketPrize1st.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'grpComputerGen
        Me.grpComputerGen.Controls.Add(Me.optCompGenNoRepeat)
        Me.grpComputerGen.Controls.Add(Me.nudCompGenNoRepeat)
        Me.grpComputerGen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpComputerGen.ForeColor = System.Drawing.Color.Blue
        Me.grpComputerGen.Location = New System.Drawing.Point(515, 46)
        Me.grpComputerGen.Name = "grpComputerGen"
        Me.grpComputerGen.Size = New System.Drawing.Size(130, 45)
        Me.grpComputerGen.TabIndex = 290
        Me.grpComputerGen.TabStop = False
        Me.grpComputerGen.Text = "電腦選波"
        'optCompGenNoRepeat
        Me.optCompGenNoRepeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenNoRepeat.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenNoRepeat.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenNoRepeat.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenNoRepeat.ForeColor = System.Drawing.Color.Black
        Me.optCompGenNoRepeat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenNoRepeat.Location = New System.Drawing.Point(6, 16)
        Me.optCompGenNoRepeat.Name = "optCompGenNoRepeat"
        Me.optCompGenNoRepeat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenNoRepeat.Size = New System.Drawing.Size(101, 22)
        Me.optCompGenNoRepeat.TabIndex = 11
        Me.optCompGenNoRepeat.TabStop = True
        Me.optCompGenNoRepeat.Text = "無重複號碼1注"
        Me.optCompGenNoRepeat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenNoRepeat.UseVisualStyleBackColor = True
        'nudCompGenNoRepeat
        Me.nudCompGenNoRepeat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudCompGenNoRepeat.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudCompGenNoRepeat.Location = New System.Drawing.Point(89, 16)
        Me.nudCompGenNoRepeat.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.nudCompGenNoRepeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCompGenNoRepeat.Name = "nudCompGenNoRepeat"
        Me.nudCompGenNoRepeat.Size = New System.Drawing.Size(35, 22)
        Me.nudCompGenNoRepeat.TabIndex = 261
        Me.nudCompGenNoRepeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'grpFilter
        Me.grpFilter.Controls.Add(Me.chkFilter)
        Me.grpFilter.Controls.Add(Me.btnFilterSetting)
        Me.grpFilter.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpFilter.ForeColor = System.Drawing.Color.Blue
        Me.grpFilter.Location = New System.Drawing.Point(647, 46)
        Me.grpFilter.Name = "grpFilter"
        Me.grpFilter.Size = New System.Drawing.Size(104, 45)
        Me.grpFilter.TabIndex = 289
        Me.grpFilter.TabStop = False
        Me.grpFilter.Text = "過濾器 ( 關 )"
        'chkFilter
        Me.chkFilter.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkFilter.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkFilter.ForeColor = System.Drawing.Color.Black
        Me.chkFilter.Location = New System.Drawing.Point(9, 15)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.Size = New System.Drawing.Size(43, 22)
        Me.chkFilter.TabIndex = 25
        Me.chkFilter.Text = "過濾"
        Me.chkFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFilter.UseVisualStyleBackColor = True
        'btnFilterSetting
        Me.btnFilterSetting.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnFilterSetting.ForeColor = System.Drawing.Color.Black
        Me.btnFilterSetting.Location = New System.Drawing.Point(52, 15)
        Me.btnFilterSetting.Name = "btnFilterSetting"
        Me.btnFilterSetting.Size = New System.Drawing.Size(43, 22)
        Me.btnFilterSetting.TabIndex = 24
        Me.btnFilterSetting.Text = "設定"
        Me.btnFilterSetting.UseVisualStyleBackColor = True
        'grpStyle
        Me.grpStyle.BackColor = System.Drawing.SystemColors.Control
        Me.grpStyle.Controls.Add(Me.optStyle1)
        Me.grpStyle.Controls.Add(Me.optFull)
        Me.grpStyle.Controls.Add(Me.optStyle9)
        Me.grpStyle.Controls.Add(Me.optStyle8)
        Me.grpStyle.Controls.Add(Me.optStyle7)
        Me.grpStyle.Controls.Add(Me.optStyle6)
        Me.grpStyle.Controls.Add(Me.optStyle5)
        Me.grpStyle.Controls.Add(Me.optStyle4)
        Me.grpStyle.Controls.Add(Me.optStyle3)
        Me.grpStyle.Controls.Add(Me.optStyle2)
        Me.grpStyle.Controls.Add(Me.lblLess)
        Me.grpStyle.Controls.Add(Me.lblMore)
        Me.grpStyle.Controls.Add(Me.optBanker)
        Me.grpStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpStyle.ForeColor = System.Drawing.Color.Blue
        Me.grpStyle.Location = New System.Drawing.Point(354, 1)
        Me.grpStyle.Name = "grpStyle"
        Me.grpStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpStyle.Size = New System.Drawing.Size(465, 45)
        Me.grpStyle.TabIndex = 286
        Me.grpStyle.TabStop = False
        Me.grpStyle.Text = "組合選擇"
        'optStyle1
        Me.optStyle1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle1.Enabled = False
        Me.optStyle1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle1.ForeColor = System.Drawing.Color.Black
        Me.optStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle1.Location = New System.Drawing.Point(34, 15)
        Me.optStyle1.Name = "optStyle1"
        Me.optStyle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle1.Size = New System.Drawing.Size(35, 22)
        Me.optStyle1.TabIndex = 3
        Me.optStyle1.TabStop = True
        Me.optStyle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle1.UseVisualStyleBackColor = True
        'optFull
        Me.optFull.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFull.BackColor = System.Drawing.SystemColors.Control
        Me.optFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFull.Enabled = False
        Me.optFull.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFull.ForeColor = System.Drawing.Color.Black
        Me.optFull.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optFull.Location = New System.Drawing.Point(389, 15)
        Me.optFull.Name = "optFull"
        Me.optFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFull.Size = New System.Drawing.Size(40, 22)
        Me.optFull.TabIndex = 13
        Me.optFull.TabStop = True
        Me.optFull.Text = "複式"
        Me.optFull.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFull.UseVisualStyleBackColor = True
        'optStyle9
        Me.optStyle9.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle9.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle9.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle9.Enabled = False
        Me.optStyle9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle9.ForeColor = System.Drawing.Color.Black
        Me.optStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle9.Location = New System.Drawing.Point(314, 15)
        Me.optStyle9.Name = "optStyle9"
        Me.optStyle9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle9.Size = New System.Drawing.Size(35, 22)
        Me.optStyle9.TabIndex = 11
        Me.optStyle9.TabStop = True
        Me.optStyle9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle9.UseVisualStyleBackColor = True
        'optStyle8
        Me.optStyle8.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle8.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle8.Enabled = False
        Me.optStyle8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle8.ForeColor = System.Drawing.Color.Black
        Me.optStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle8.Location = New System.Drawing.Point(279, 15)
        Me.optStyle8.Name = "optStyle8"
        Me.optStyle8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle8.Size = New System.Drawing.Size(35, 22)
        Me.optStyle8.TabIndex = 10
        Me.optStyle8.TabStop = True
        Me.optStyle8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle8.UseVisualStyleBackColor = True
        'optStyle7
        Me.optStyle7.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle7.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle7.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle7.Enabled = False
        Me.optStyle7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle7.ForeColor = System.Drawing.Color.Black
        Me.optStyle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle7.Location = New System.Drawing.Point(244, 15)
        Me.optStyle7.Name = "optStyle7"
        Me.optStyle7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle7.Size = New System.Drawing.Size(35, 22)
        Me.optStyle7.TabIndex = 9
        Me.optStyle7.TabStop = True
        Me.optStyle7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle7.UseVisualStyleBackColor = True
        'optStyle6
        Me.optStyle6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle6.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle6.Enabled = False
        Me.optStyle6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle6.ForeColor = System.Drawing.Color.Black
        Me.optStyle6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle6.Location = New System.Drawing.Point(209, 15)
        Me.optStyle6.Name = "optStyle6"
        Me.optStyle6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle6.Size = New System.Drawing.Size(35, 22)
        Me.optStyle6.TabIndex = 8
        Me.optStyle6.TabStop = True
        Me.optStyle6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle6.UseVisualStyleBackColor = True
        'optStyle5
        Me.optStyle5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle5.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle5.Enabled = False
        Me.optStyle5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle5.ForeColor = System.Drawing.Color.Black
        Me.optStyle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle5.Location = New System.Drawing.Point(174, 15)
        Me.optStyle5.Name = "optStyle5"
        Me.optStyle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle5.Size = New System.Drawing.Size(35, 22)
        Me.optStyle5.TabIndex = 7
        Me.optStyle5.TabStop = True
        Me.optStyle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle5.UseVisualStyleBackColor = True
        'optStyle4
        Me.optStyle4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle4.Enabled = False
        Me.optStyle4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle4.ForeColor = System.Drawing.Color.Black
        Me.optStyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle4.Location = New System.Drawing.Point(139, 15)
        Me.optStyle4.Name = "optStyle4"
        Me.optStyle4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle4.Size = New System.Drawing.Size(35, 22)
        Me.optStyle4.TabIndex = 6
        Me.optStyle4.TabStop = True
        Me.optStyle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle4.UseVisualStyleBackColor = True
        'optStyle3
        Me.optStyle3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle3.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle3.Enabled = False
        Me.optStyle3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle3.ForeColor = System.Drawing.Color.Black
        Me.optStyle3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle3.Location = New System.Drawing.Point(104, 15)
        Me.optStyle3.Name = "optStyle3"
        Me.optStyle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle3.Size = New System.Drawing.Size(35, 22)
        Me.optStyle3.TabIndex = 5
        Me.optStyle3.TabStop = True
        Me.optStyle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle3.UseVisualStyleBackColor = True
        'optStyle2
        Me.optStyle2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle2.Enabled = False
        Me.optStyle2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle2.ForeColor = System.Drawing.Color.Black
        Me.optStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle2.Location = New System.Drawing.Point(69, 15)
        Me.optStyle2.Name = "optStyle2"
        Me.optStyle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle2.Size = New System.Drawing.Size(35, 22)
        Me.optStyle2.TabIndex = 4
        Me.optStyle2.TabStop = True
        Me.optStyle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle2.UseVisualStyleBackColor = True
        'lblLess
        Me.lblLess.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblLess.ForeColor = System.Drawing.Color.Black
        Me.lblLess.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLess.Location = New System.Drawing.Point(7, 15)
        Me.lblLess.Name = "lblLess"
        Me.lblLess.Size = New System.Drawing.Size(29, 23)
        Me.lblLess.TabIndex = 2
        Me.lblLess.Text = "少<"
        Me.lblLess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblMore
        Me.lblMore.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMore.ForeColor = System.Drawing.Color.Black
        Me.lblMore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMore.Location = New System.Drawing.Point(429, 15)
        Me.lblMore.Name = "lblMore"
        Me.lblMore.Size = New System.Drawing.Size(29, 23)
        Me.lblMore.TabIndex = 12
        Me.lblMore.Text = ">多"
        Me.lblMore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'optBanker
        Me.optBanker.Appearance = System.Windows.Forms.Appearance.Button
        Me.optBanker.BackColor = System.Drawing.SystemColors.Control
        Me.optBanker.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBanker.Enabled = False
        Me.optBanker.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optBanker.ForeColor = System.Drawing.Color.Black
        Me.optBanker.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optBanker.Location = New System.Drawing.Point(349, 15)
        Me.optBanker.Name = "optBanker"
        Me.optBanker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBanker.Size = New System.Drawing.Size(40, 22)
        Me.optBanker.TabIndex = 11
        Me.optBanker.TabStop = True
        Me.optBanker.Text = "膽拖"
        Me.optBanker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optBanker.UseVisualStyleBackColor = True
        'grlOrder
        Me.grlOrder.Controls.Add(Me.optInSequence)
        Me.grlOrder.Controls.Add(Me.optRandom)
        Me.grlOrder.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grlOrder.ForeColor = System.Drawing.Color.Blue
        Me.grlOrder.Location = New System.Drawing.Point(354, 46)
        Me.grlOrder.Name = "grlOrder"
        Me.grlOrder.Size = New System.Drawing.Size(159, 45)
        Me.grlOrder.TabIndex = 288
        Me.grlOrder.TabStop = False
        Me.grlOrder.Text = "次序選擇(聰明組合)"
        'optInSequence
        Me.optInSequence.Appearance = System.Windows.Forms.Appearance.Button
        Me.optInSequence.BackColor = System.Drawing.SystemColors.Control
        Me.optInSequence.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInSequence.Enabled = False
        Me.optInSequence.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optInSequence.ForeColor = System.Drawing.Color.Black
        Me.optInSequence.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optInSequence.Location = New System.Drawing.Point(9, 15)
        Me.optInSequence.Name = "optInSequence"
        Me.optInSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInSequence.Size = New System.Drawing.Size(70, 22)
        Me.optInSequence.TabIndex = 3
        Me.optInSequence.TabStop = True
        Me.optInSequence.Text = "順次序"
        Me.optInSequence.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optInSequence.UseVisualStyleBackColor = True
        'optRandom
        Me.optRandom.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRandom.BackColor = System.Drawing.SystemColors.Control
        Me.optRandom.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRandom.Enabled = False
        Me.optRandom.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optRandom.ForeColor = System.Drawing.Color.Black
        Me.optRandom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optRandom.Location = New System.Drawing.Point(83, 15)
        Me.optRandom.Name = "optRandom"
        Me.optRandom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRandom.Size = New System.Drawing.Size(70, 22)
        Me.optRandom.TabIndex = 3
        Me.optRandom.TabStop = True
        Me.optRandom.Text = "大兜亂"
        Me.optRandom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRandom.UseVisualStyleBackColor = True
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabSmart)
        Me.TabControl1.Controls.Add(Me.TabCheck)
        Me.TabControl1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(187, 117)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(462, 365)
        Me.TabControl1.TabIndex = 293
        'TabSmart
        Me.TabSmart.BackColor = System.Drawing.SystemColors.Control
        Me.TabSmart.Controls.Add(Me.grpGenResult)
        Me.TabSmart.Location = New System.Drawing.Point(4, 25)
        Me.TabSmart.Name = "TabSmart"
        Me.TabSmart.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSmart.Size = New System.Drawing.Size(454, 336)
        Me.TabSmart.TabIndex = 0
        Me.TabSmart.Text = "計算結果"
        'grpGenResult
        Me.grpGenResult.BackColor = System.Drawing.SystemColors.Control
        Me.grpGenResult.Controls.Add(Me.chkShowOther)
        Me.grpGenResult.Controls.Add(Me.chkSmartColor)
        Me.grpGenResult.Controls.Add(Me.chkShowSum)
        Me.grpGenResult.Controls.Add(Me.rtbResult)
        Me.grpGenResult.Controls.Add(Me.lblPage)
        Me.grpGenResult.Controls.Add(Me.txtPage)
        Me.grpGenResult.Controls.Add(Me.btnPageMax)
        Me.grpGenResult.Controls.Add(Me.btnPageMin)
        Me.grpGenResult.Controls.Add(Me.btnNextPage)
        Me.grpGenResult.Controls.Add(Me.btnPreviousPage)
        Me.grpGenResult.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpGenResult.ForeColor = System.Drawing.Color.Blue
        Me.grpGenResult.Location = New System.Drawing.Point(6, 0)
        Me.grpGenResult.Name = "grpGenResult"
        Me.grpGenResult.Size = New System.Drawing.Size(444, 330)
        Me.grpGenResult.TabIndex = 39
        Me.grpGenResult.TabStop = False
        'chkShowOther
        Me.chkShowOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowOther.BackColor = System.Drawing.Color.Silver
        Me.chkShowOther.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowOther.ForeColor = System.Drawing.Color.Black
        Me.chkShowOther.Location = New System.Drawing.Point(199, 304)
        Me.chkShowOther.Name = "chkShowOther"
        Me.chkShowOther.Size = New System.Drawing.Size(194, 22)
        Me.chkShowOther.TabIndex = 208
        Me.chkShowOther.Text = "其他"
        Me.chkShowOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowOther.UseVisualStyleBackColor = True
        'chkSmartColor
        Me.chkSmartColor.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSmartColor.BackColor = System.Drawing.Color.Silver
        Me.chkSmartColor.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkSmartColor.ForeColor = System.Drawing.Color.Black
        Me.chkSmartColor.Location = New System.Drawing.Point(392, 304)
        Me.chkSmartColor.Name = "chkSmartColor"
        Me.chkSmartColor.Size = New System.Drawing.Size(44, 22)
        Me.chkSmartColor.TabIndex = 25
        Me.chkSmartColor.Text = "顏色"
        Me.chkSmartColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSmartColor.UseVisualStyleBackColor = True
        'chkShowSum
        Me.chkShowSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowSum.BackColor = System.Drawing.Color.Silver
        Me.chkShowSum.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowSum.ForeColor = System.Drawing.Color.Black
        Me.chkShowSum.Location = New System.Drawing.Point(6, 304)
        Me.chkShowSum.Name = "chkShowSum"
        Me.chkShowSum.Size = New System.Drawing.Size(194, 22)
        Me.chkShowSum.TabIndex = 204
        Me.chkShowSum.Text = "總和, 大小, 雙單"
        Me.chkShowSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowSum.UseVisualStyleBackColor = True
        'rtbResult
        Me.rtbResult.AcceptsTab = True
        Me.rtbResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbResult.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbResult.Location = New System.Drawing.Point(6, 14)
        Me.rtbResult.Name = "rtbResult"
        Me.rtbResult.ReadOnly = True
        Me.rtbResult.Size = New System.Drawing.Size(431, 271)
        Me.rtbResult.TabIndex = 207
        Me.rtbResult.Text = ""
        Me.rtbResult.WordWrap = False
        'lblPage
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPage.ForeColor = System.Drawing.Color.Black
        Me.lblPage.Location = New System.Drawing.Point(221, 288)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(137, 15)
        Me.lblPage.TabIndex = 129
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'txtPage
        Me.txtPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtPage.Location = New System.Drawing.Point(84, 288)
        Me.txtPage.MaxLength = 5
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Size = New System.Drawing.Size(137, 23)
        Me.txtPage.TabIndex = 130
        Me.txtPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'btnPageMax
        Me.btnPageMax.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnPageMax.ForeColor = System.Drawing.Color.Black
        Me.btnPageMax.Image = CType(resources.GetObject("btnPageMax.Image"), System.Drawing.Image)
        Me.btnPageMax.Location = New System.Drawing.Point(401, 287)
        Me.btnPageMax.Name = "btnPageMax"
        Me.btnPageMax.Size = New System.Drawing.Size(35, 18)
        Me.btnPageMax.TabIndex = 126
        Me.btnPageMax.Text = "|"
        Me.btnPageMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPageMax.UseVisualStyleBackColor = False
        'btnPageMin
        Me.btnPageMin.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnPageMin.ForeColor = System.Drawing.Color.Black
        Me.btnPageMin.Image = CType(resources.GetObject("btnPageMin.Image"), System.Drawing.Image)
        Me.btnPageMin.Location = New System.Drawing.Point(6, 287)
        Me.btnPageMin.Name = "btnPageMin"
        Me.btnPageMin.Size = New System.Drawing.Size(34, 18)
        Me.btnPageMin.TabIndex = 126
        Me.btnPageMin.Text = "|"
        Me.btnPageMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPageMin.UseVisualStyleBackColor = False
        'btnNextPage
        Me.btnNextPage.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNextPage.ForeColor = System.Drawing.Color.Black
        Me.btnNextPage.Image = CType(resources.GetObject("btnNextPage.Image"), System.Drawing.Image)
        Me.btnNextPage.Location = New System.Drawing.Point(358, 287)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(43, 18)
        Me.btnNextPage.TabIndex = 126
        Me.btnNextPage.UseVisualStyleBackColor = False
        'btnPreviousPage
        Me.btnPreviousPage.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnPreviousPage.ForeColor = System.Drawing.Color.Black
        Me.btnPreviousPage.Image = CType(resources.GetObject("btnPreviousPage.Image"), System.Drawing.Image)
        Me.btnPreviousPage.Location = New System.Drawing.Point(40, 287)
        Me.btnPreviousPage.Name = "btnPreviousPage"
        Me.btnPreviousPage.Size = New System.Drawing.Size(44, 18)
        Me.btnPreviousPage.TabIndex = 126
        Me.btnPreviousPage.UseVisualStyleBackColor = False
        'TabCheck
        Me.TabCheck.BackColor = System.Drawing.SystemColors.Control
        Me.TabCheck.Controls.Add(Me.grpCheckResult)
        Me.TabCheck.ForeColor = System.Drawing.Color.Black
        Me.TabCheck.Location = New System.Drawing.Point(4, 25)
        Me.TabCheck.Name = "TabCheck"
        Me.TabCheck.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCheck.Size = New System.Drawing.Size(454, 336)
        Me.TabCheck.TabIndex = 1
        Me.TabCheck.Text = "對獎結果"
        'grpCheckResult
        Me.grpCheckResult.Controls.Add(Me.chkColorWinTickets)
        Me.grpCheckResult.Controls.Add(Me.optShowWinLose)
        Me.grpCheckResult.Controls.Add(Me.optWinTickets)
        Me.grpCheckResult.Controls.Add(Me.optLoseTickets)
        Me.grpCheckResult.Controls.Add(Me.rtbCheckResult)
        Me.grpCheckResult.Controls.Add(Me.lblCheckPage)
        Me.grpCheckResult.Controls.Add(Me.btnCheckPageMax)
        Me.grpCheckResult.Controls.Add(Me.btnCheckPageMin)
        Me.grpCheckResult.Controls.Add(Me.btnNextCheckPage)
        Me.grpCheckResult.Controls.Add(Me.btnPreviousCheckPage)
        Me.grpCheckResult.Controls.Add(Me.txtCheckPage)
        Me.grpCheckResult.ForeColor = System.Drawing.Color.Blue
        Me.grpCheckResult.Location = New System.Drawing.Point(6, 0)
        Me.grpCheckResult.Name = "grpCheckResult"
        Me.grpCheckResult.Size = New System.Drawing.Size(444, 330)
        Me.grpCheckResult.TabIndex = 150
        Me.grpCheckResult.TabStop = False
        'chkColorWinTickets
        Me.chkColorWinTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkColorWinTickets.BackColor = System.Drawing.Color.Silver
        Me.chkColorWinTickets.Enabled = False
        Me.chkColorWinTickets.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkColorWinTickets.ForeColor = System.Drawing.Color.Black
        Me.chkColorWinTickets.Location = New System.Drawing.Point(217, 304)
        Me.chkColorWinTickets.Name = "chkColorWinTickets"
        Me.chkColorWinTickets.Size = New System.Drawing.Size(219, 22)
        Me.chkColorWinTickets.TabIndex = 202
        Me.chkColorWinTickets.Text = "單一期中獎號碼顏色"
        Me.chkColorWinTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkColorWinTickets.UseVisualStyleBackColor = True
        'optShowWinLose
        Me.optShowWinLose.Appearance = System.Windows.Forms.Appearance.Button
        Me.optShowWinLose.BackColor = System.Drawing.Color.Silver
        Me.optShowWinLose.Checked = True
        Me.optShowWinLose.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optShowWinLose.ForeColor = System.Drawing.Color.Black
        Me.optShowWinLose.Location = New System.Drawing.Point(6, 304)
        Me.optShowWinLose.Name = "optShowWinLose"
        Me.optShowWinLose.Size = New System.Drawing.Size(68, 22)
        Me.optShowWinLose.TabIndex = 201
        Me.optShowWinLose.TabStop = True
        Me.optShowWinLose.Text = "所有飛"
        Me.optShowWinLose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optShowWinLose.UseVisualStyleBackColor = True
        'optWinTickets
        Me.optWinTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.optWinTickets.BackColor = System.Drawing.Color.Silver
        Me.optWinTickets.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optWinTickets.ForeColor = System.Drawing.Color.Black
        Me.optWinTickets.Location = New System.Drawing.Point(73, 304)
        Me.optWinTickets.Name = "optWinTickets"
        Me.optWinTickets.Size = New System.Drawing.Size(68, 22)
        Me.optWinTickets.TabIndex = 201
        Me.optWinTickets.Text = "中獎飛"
        Me.optWinTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optWinTickets.UseVisualStyleBackColor = True
        'optLoseTickets
        Me.optLoseTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLoseTickets.BackColor = System.Drawing.Color.Silver
        Me.optLoseTickets.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optLoseTickets.ForeColor = System.Drawing.Color.Black
        Me.optLoseTickets.Location = New System.Drawing.Point(140, 304)
        Me.optLoseTickets.Name = "optLoseTickets"
        Me.optLoseTickets.Size = New System.Drawing.Size(78, 22)
        Me.optLoseTickets.TabIndex = 201
        Me.optLoseTickets.Text = "不中獎飛"
        Me.optLoseTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLoseTickets.UseVisualStyleBackColor = True
        'rtbCheckResult
        Me.rtbCheckResult.AcceptsTab = True
        Me.rtbCheckResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbCheckResult.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbCheckResult.Location = New System.Drawing.Point(6, 14)
        Me.rtbCheckResult.Name = "rtbCheckResult"
        Me.rtbCheckResult.ReadOnly = True
        Me.rtbCheckResult.Size = New System.Drawing.Size(431, 271)
        Me.rtbCheckResult.TabIndex = 126
        Me.rtbCheckResult.Text = ""
        Me.rtbCheckResult.WordWrap = False
        'lblCheckPage
        Me.lblCheckPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCheckPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCheckPage.ForeColor = System.Drawing.Color.Black
        Me.lblCheckPage.Location = New System.Drawing.Point(221, 288)
        Me.lblCheckPage.Name = "lblCheckPage"
        Me.lblCheckPage.Size = New System.Drawing.Size(137, 15)
        Me.lblCheckPage.TabIndex = 132
        Me.lblCheckPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'btnCheckPageMax
        Me.btnCheckPageMax.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCheckPageMax.ForeColor = System.Drawing.Color.Black
        Me.btnCheckPageMax.Image = CType(resources.GetObject("btnCheckPageMax.Image"), System.Drawing.Image)
        Me.btnCheckPageMax.Location = New System.Drawing.Point(401, 287)
        Me.btnCheckPageMax.Name = "btnCheckPageMax"
        Me.btnCheckPageMax.Size = New System.Drawing.Size(35, 18)
        Me.btnCheckPageMax.TabIndex = 131
        Me.btnCheckPageMax.Text = "|"
        Me.btnCheckPageMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheckPageMax.UseVisualStyleBackColor = False
        'btnCheckPageMin
        Me.btnCheckPageMin.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCheckPageMin.ForeColor = System.Drawing.Color.Black
        Me.btnCheckPageMin.Image = CType(resources.GetObject("btnCheckPageMin.Image"), System.Drawing.Image)
        Me.btnCheckPageMin.Location = New System.Drawing.Point(6, 287)
        Me.btnCheckPageMin.Name = "btnCheckPageMin"
        Me.btnCheckPageMin.Size = New System.Drawing.Size(34, 18)
        Me.btnCheckPageMin.TabIndex = 130
        Me.btnCheckPageMin.Text = "|"
        Me.btnCheckPageMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCheckPageMin.UseVisualStyleBackColor = False
        'btnNextCheckPage
        Me.btnNextCheckPage.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNextCheckPage.ForeColor = System.Drawing.Color.Black
        Me.btnNextCheckPage.Image = CType(resources.GetObject("btnNextCheckPage.Image"), System.Drawing.Image)
        Me.btnNextCheckPage.Location = New System.Drawing.Point(358, 287)
        Me.btnNextCheckPage.Name = "btnNextCheckPage"
        Me.btnNextCheckPage.Size = New System.Drawing.Size(43, 18)
        Me.btnNextCheckPage.TabIndex = 131
        Me.btnNextCheckPage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNextCheckPage.UseVisualStyleBackColor = False
        'btnPreviousCheckPage
        Me.btnPreviousCheckPage.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnPreviousCheckPage.ForeColor = System.Drawing.Color.Black
        Me.btnPreviousCheckPage.Image = CType(resources.GetObject("btnPreviousCheckPage.Image"), System.Drawing.Image)
        Me.btnPreviousCheckPage.Location = New System.Drawing.Point(40, 287)
        Me.btnPreviousCheckPage.Name = "btnPreviousCheckPage"
        Me.btnPreviousCheckPage.Size = New System.Drawing.Size(44, 18)
        Me.btnPreviousCheckPage.TabIndex = 130
        Me.btnPreviousCheckPage.UseVisualStyleBackColor = False
        'txtCheckPage
        Me.txtCheckPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtCheckPage.Location = New System.Drawing.Point(84, 288)
        Me.txtCheckPage.MaxLength = 5
        Me.txtCheckPage.Name = "txtCheckPage"
        Me.txtCheckPage.Size = New System.Drawing.Size(137, 23)
        Me.txtCheckPage.TabIndex = 133
        Me.txtCheckPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'grpCheck
        Me.grpCheck.Controls.Add(Me.cmdManyCheck)
        Me.grpCheck.Controls.Add(Me.cmdCheck)
        Me.grpCheck.Controls.Add(Me.cmdCheckPeriod)
        Me.grpCheck.Controls.Add(Me.nudManyCheck)
        Me.grpCheck.ForeColor = System.Drawing.Color.Blue
        Me.grpCheck.Location = New System.Drawing.Point(239, 481)
        Me.grpCheck.Name = "grpCheck"
        Me.grpCheck.Size = New System.Drawing.Size(410, 50)
        Me.grpCheck.TabIndex = 294
        Me.grpCheck.TabStop = False
        Me.grpCheck.Text = "對獎方式"
        'cmdManyCheck
        Me.cmdManyCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdManyCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdManyCheck.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdManyCheck.ForeColor = System.Drawing.Color.Black
        Me.cmdManyCheck.Image = CType(resources.GetObject("cmdManyCheck.Image"), System.Drawing.Image)
        Me.cmdManyCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdManyCheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdManyCheck.Location = New System.Drawing.Point(228, 15)
        Me.cmdManyCheck.Name = "cmdManyCheck"
        Me.cmdManyCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdManyCheck.Size = New System.Drawing.Size(160, 30)
        Me.cmdManyCheck.TabIndex = 88
        Me.cmdManyCheck.Text = "      勁多模擬對獎00001次"
        Me.cmdManyCheck.UseVisualStyleBackColor = True
        'cmdCheck
        Me.cmdCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCheck.Enabled = False
        Me.cmdCheck.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.Black
        Me.cmdCheck.Image = CType(resources.GetObject("cmdCheck.Image"), System.Drawing.Image)
        Me.cmdCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCheck.Location = New System.Drawing.Point(6, 15)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCheck.Size = New System.Drawing.Size(130, 30)
        Me.cmdCheck.TabIndex = 86
        Me.cmdCheck.Text = "       單一期模擬對獎"
        Me.cmdCheck.UseVisualStyleBackColor = True
        'cmdCheckPeriod
        Me.cmdCheckPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheckPeriod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCheckPeriod.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCheckPeriod.ForeColor = System.Drawing.Color.Black
        Me.cmdCheckPeriod.Image = CType(resources.GetObject("cmdCheckPeriod.Image"), System.Drawing.Image)
        Me.cmdCheckPeriod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCheckPeriod.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCheckPeriod.Location = New System.Drawing.Point(137, 15)
        Me.cmdCheckPeriod.Name = "cmdCheckPeriod"
        Me.cmdCheckPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCheckPeriod.Size = New System.Drawing.Size(90, 30)
        Me.cmdCheckPeriod.TabIndex = 147
        Me.cmdCheckPeriod.Text = "        自選時期"
        Me.cmdCheckPeriod.UseVisualStyleBackColor = True
        'nudManyCheck
        Me.nudManyCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudManyCheck.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudManyCheck.Location = New System.Drawing.Point(343, 16)
        Me.nudManyCheck.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nudManyCheck.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudManyCheck.Name = "nudManyCheck"
        Me.nudManyCheck.Size = New System.Drawing.Size(61, 29)
        Me.nudManyCheck.TabIndex = 262
        Me.nudManyCheck.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'grpResult
        Me.grpResult.Controls.Add(Me.txtResult1)
        Me.grpResult.Controls.Add(Me.txtResult2)
        Me.grpResult.Controls.Add(Me.txtResult3)
        Me.grpResult.Controls.Add(Me.txtResult4)
        Me.grpResult.Controls.Add(Me.txtResult5)
        Me.grpResult.Controls.Add(Me.txtResult6)
        Me.grpResult.Controls.Add(Me.txtResult7)
        Me.grpResult.Controls.Add(Me.lblPlus)
        Me.grpResult.Controls.Add(Me.cboEndYear)
        Me.grpResult.Controls.Add(Me.cboStartYear)
        Me.grpResult.Controls.Add(Me.cboCheckYear)
        Me.grpResult.Controls.Add(Me.cboCheckDraw)
        Me.grpResult.Controls.Add(Me.cmdCompGen)
        Me.grpResult.Controls.Add(Me.lblDraw)
        Me.grpResult.Controls.Add(Me.lblCheckYear)
        Me.grpResult.Controls.Add(Me.lblCheckPeriod)
        Me.grpResult.Controls.Add(Me.lblTo)
        Me.grpResult.Controls.Add(Me.cboStartDraw)
        Me.grpResult.Controls.Add(Me.cboEndDraw)
        Me.grpResult.Controls.Add(Me.btnLastDraw)
        Me.grpResult.ForeColor = System.Drawing.Color.Blue
        Me.grpResult.Location = New System.Drawing.Point(1, 1)
        Me.grpResult.Name = "grpResult"
        Me.grpResult.Size = New System.Drawing.Size(351, 90)
        Me.grpResult.TabIndex = 295
        Me.grpResult.TabStop = False
        Me.grpResult.Text = "對獎號碼"
        'txtResult1
        Me.txtResult1.AcceptsReturn = True
        Me.txtResult1.BackColor = System.Drawing.Color.White
        Me.txtResult1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult1.ForeColor = System.Drawing.Color.Black
        Me.txtResult1.Location = New System.Drawing.Point(5, 34)
        Me.txtResult1.MaxLength = 2
        Me.txtResult1.Name = "txtResult1"
        Me.txtResult1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult1.Size = New System.Drawing.Size(30, 29)
        Me.txtResult1.TabIndex = 74
        Me.txtResult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult2
        Me.txtResult2.AcceptsReturn = True
        Me.txtResult2.BackColor = System.Drawing.Color.White
        Me.txtResult2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult2.ForeColor = System.Drawing.Color.Black
        Me.txtResult2.Location = New System.Drawing.Point(40, 34)
        Me.txtResult2.MaxLength = 2
        Me.txtResult2.Name = "txtResult2"
        Me.txtResult2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult2.Size = New System.Drawing.Size(30, 29)
        Me.txtResult2.TabIndex = 75
        Me.txtResult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult3
        Me.txtResult3.AcceptsReturn = True
        Me.txtResult3.BackColor = System.Drawing.Color.White
        Me.txtResult3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult3.ForeColor = System.Drawing.Color.Black
        Me.txtResult3.Location = New System.Drawing.Point(75, 34)
        Me.txtResult3.MaxLength = 2
        Me.txtResult3.Name = "txtResult3"
        Me.txtResult3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult3.Size = New System.Drawing.Size(30, 29)
        Me.txtResult3.TabIndex = 76
        Me.txtResult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult4
        Me.txtResult4.AcceptsReturn = True
        Me.txtResult4.BackColor = System.Drawing.Color.White
        Me.txtResult4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult4.ForeColor = System.Drawing.Color.Black
        Me.txtResult4.Location = New System.Drawing.Point(110, 34)
        Me.txtResult4.MaxLength = 2
        Me.txtResult4.Name = "txtResult4"
        Me.txtResult4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult4.Size = New System.Drawing.Size(30, 29)
        Me.txtResult4.TabIndex = 77
        Me.txtResult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult5
        Me.txtResult5.AcceptsReturn = True
        Me.txtResult5.BackColor = System.Drawing.Color.White
        Me.txtResult5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult5.ForeColor = System.Drawing.Color.Black
        Me.txtResult5.Location = New System.Drawing.Point(145, 34)
        Me.txtResult5.MaxLength = 2
        Me.txtResult5.Name = "txtResult5"
        Me.txtResult5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult5.Size = New System.Drawing.Size(30, 29)
        Me.txtResult5.TabIndex = 78
        Me.txtResult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult6
        Me.txtResult6.AcceptsReturn = True
        Me.txtResult6.BackColor = System.Drawing.Color.White
        Me.txtResult6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult6.ForeColor = System.Drawing.Color.Black
        Me.txtResult6.HideSelection = False
        Me.txtResult6.Location = New System.Drawing.Point(181, 34)
        Me.txtResult6.MaxLength = 2
        Me.txtResult6.Name = "txtResult6"
        Me.txtResult6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult6.Size = New System.Drawing.Size(30, 29)
        Me.txtResult6.TabIndex = 79
        Me.txtResult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtResult7
        Me.txtResult7.AcceptsReturn = True
        Me.txtResult7.BackColor = System.Drawing.Color.White
        Me.txtResult7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult7.ForeColor = System.Drawing.Color.Black
        Me.txtResult7.Location = New System.Drawing.Point(242, 34)
        Me.txtResult7.MaxLength = 2
        Me.txtResult7.Name = "txtResult7"
        Me.txtResult7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult7.Size = New System.Drawing.Size(30, 29)
        Me.txtResult7.TabIndex = 81
        Me.txtResult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblPlus
        Me.lblPlus.BackColor = System.Drawing.SystemColors.Control
        Me.lblPlus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlus.ForeColor = System.Drawing.Color.Black
        Me.lblPlus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPlus.Location = New System.Drawing.Point(215, 33)
        Me.lblPlus.Name = "lblPlus"
        Me.lblPlus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPlus.Size = New System.Drawing.Size(23, 30)
        Me.lblPlus.TabIndex = 80
        Me.lblPlus.Text = "+"
        Me.lblPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cboEndYear
        Me.cboEndYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboEndYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboEndYear.ForeColor = System.Drawing.Color.Black
        Me.cboEndYear.Items.AddRange(New Object() {"2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
        Me.cboEndYear.Location = New System.Drawing.Point(212, 64)
        Me.cboEndYear.MaxDropDownItems = 15
        Me.cboEndYear.Name = "cboEndYear"
        Me.cboEndYear.Size = New System.Drawing.Size(60, 23)
        Me.cboEndYear.TabIndex = 82
        Me.cboEndYear.Text = "2008年"
        'cboStartYear
        Me.cboStartYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboStartYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboStartYear.ForeColor = System.Drawing.Color.Black
        Me.cboStartYear.Items.AddRange(New Object() {"2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
        Me.cboStartYear.Location = New System.Drawing.Point(63, 64)
        Me.cboStartYear.MaxDropDownItems = 15
        Me.cboStartYear.Name = "cboStartYear"
        Me.cboStartYear.Size = New System.Drawing.Size(60, 23)
        Me.cboStartYear.TabIndex = 82
        Me.cboStartYear.Text = "1976年"
        'cboCheckYear
        Me.cboCheckYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboCheckYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboCheckYear.ForeColor = System.Drawing.Color.Black
        Me.cboCheckYear.Items.AddRange(New Object() {"未選年份", "2005年", "2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
        Me.cboCheckYear.Location = New System.Drawing.Point(65, 10)
        Me.cboCheckYear.MaxDropDownItems = 15
        Me.cboCheckYear.Name = "cboCheckYear"
        Me.cboCheckYear.Size = New System.Drawing.Size(70, 23)
        Me.cboCheckYear.TabIndex = 82
        Me.cboCheckYear.Text = "未選年份"
        'cboCheckDraw
        Me.cboCheckDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboCheckDraw.Enabled = False
        Me.cboCheckDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboCheckDraw.ForeColor = System.Drawing.Color.Black
        Me.cboCheckDraw.IntegralHeight = False
        Me.cboCheckDraw.ItemHeight = 15
        Me.cboCheckDraw.Items.AddRange(New Object() {"未選期數"})
        Me.cboCheckDraw.Location = New System.Drawing.Point(202, 10)
        Me.cboCheckDraw.MaxDropDownItems = 15
        Me.cboCheckDraw.Name = "cboCheckDraw"
        Me.cboCheckDraw.Size = New System.Drawing.Size(70, 23)
        Me.cboCheckDraw.TabIndex = 83
        Me.cboCheckDraw.Text = "未選期數"
        'cmdCompGen
        Me.cmdCompGen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCompGen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompGen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCompGen.ForeColor = System.Drawing.Color.Black
        Me.cmdCompGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCompGen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCompGen.Location = New System.Drawing.Point(274, 36)
        Me.cmdCompGen.Name = "cmdCompGen"
        Me.cmdCompGen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompGen.Size = New System.Drawing.Size(70, 22)
        Me.cmdCompGen.TabIndex = 147
        Me.cmdCompGen.Text = "電腦攪珠"
        Me.cmdCompGen.UseVisualStyleBackColor = True
        'lblDraw
        Me.lblDraw.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDraw.ForeColor = System.Drawing.Color.Black
        Me.lblDraw.Location = New System.Drawing.Point(137, 11)
        Me.lblDraw.Name = "lblDraw"
        Me.lblDraw.Size = New System.Drawing.Size(62, 23)
        Me.lblDraw.TabIndex = 85
        Me.lblDraw.Text = "開獎期數:"
        Me.lblDraw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblCheckYear
        Me.lblCheckYear.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCheckYear.ForeColor = System.Drawing.Color.Black
        Me.lblCheckYear.Location = New System.Drawing.Point(4, 11)
        Me.lblCheckYear.Name = "lblCheckYear"
        Me.lblCheckYear.Size = New System.Drawing.Size(60, 23)
        Me.lblCheckYear.TabIndex = 84
        Me.lblCheckYear.Text = "開獎年份:"
        Me.lblCheckYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblCheckPeriod
        Me.lblCheckPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.lblCheckPeriod.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCheckPeriod.ForeColor = System.Drawing.Color.Black
        Me.lblCheckPeriod.Location = New System.Drawing.Point(4, 64)
        Me.lblCheckPeriod.Name = "lblCheckPeriod"
        Me.lblCheckPeriod.Size = New System.Drawing.Size(60, 23)
        Me.lblCheckPeriod.TabIndex = 84
        Me.lblCheckPeriod.Text = "自選時期:"
        Me.lblCheckPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblTo
        Me.lblTo.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTo.ForeColor = System.Drawing.Color.Black
        Me.lblTo.Location = New System.Drawing.Point(194, 64)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(18, 23)
        Me.lblTo.TabIndex = 84
        Me.lblTo.Text = "至"
        Me.lblTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cboStartDraw
        Me.cboStartDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboStartDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboStartDraw.ForeColor = System.Drawing.Color.Black
        Me.cboStartDraw.IntegralHeight = False
        Me.cboStartDraw.ItemHeight = 15
        Me.cboStartDraw.Items.AddRange(New Object() {"未選期數", "015期", "014期", "013期", "012期", "011期", "010期", "009期", "008期", "007期", "006期", "005期", "004期", "003期", "002期", "001期"})
        Me.cboStartDraw.Location = New System.Drawing.Point(123, 64)
        Me.cboStartDraw.MaxDropDownItems = 15
        Me.cboStartDraw.Name = "cboStartDraw"
        Me.cboStartDraw.Size = New System.Drawing.Size(70, 23)
        Me.cboStartDraw.TabIndex = 83
        Me.cboStartDraw.Text = "未選期數"
        'cboEndDraw
        Me.cboEndDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboEndDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboEndDraw.ForeColor = System.Drawing.Color.Black
        Me.cboEndDraw.IntegralHeight = False
        Me.cboEndDraw.ItemHeight = 15
        Me.cboEndDraw.Items.AddRange(New Object() {"未選期數", "015期", "014期", "013期", "012期", "011期", "010期", "009期", "008期", "007期", "006期", "005期", "004期", "003期", "002期", "001期"})
        Me.cboEndDraw.Location = New System.Drawing.Point(274, 64)
        Me.cboEndDraw.MaxDropDownItems = 15
        Me.cboEndDraw.Name = "cboEndDraw"
        Me.cboEndDraw.Size = New System.Drawing.Size(70, 23)
        Me.cboEndDraw.TabIndex = 83
        Me.cboEndDraw.Text = "未選期數"
        'btnLastDraw
        Me.btnLastDraw.BackColor = System.Drawing.SystemColors.Control
        Me.btnLastDraw.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLastDraw.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLastDraw.ForeColor = System.Drawing.Color.Black
        Me.btnLastDraw.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLastDraw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLastDraw.Location = New System.Drawing.Point(274, 9)
        Me.btnLastDraw.Name = "btnLastDraw"
        Me.btnLastDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLastDraw.Size = New System.Drawing.Size(70, 22)
        Me.btnLastDraw.TabIndex = 147
        Me.btnLastDraw.Text = "最新一期"
        Me.btnLastDraw.UseVisualStyleBackColor = True
        'grpWin
        Me.grpWin.BackColor = System.Drawing.SystemColors.Control
        Me.grpWin.Controls.Add(Me.lblWin)
        Me.grpWin.Controls.Add(Me.lbl1st)
        Me.grpWin.Controls.Add(Me.lbl2nd)
        Me.grpWin.Controls.Add(Me.lbl3rd)
        Me.grpWin.Controls.Add(Me.lbl4th)
        Me.grpWin.Controls.Add(Me.lbl5th)
        Me.grpWin.Controls.Add(Me.lbl6th)
        Me.grpWin.Controls.Add(Me.lbl7th)
        Me.grpWin.Controls.Add(Me.lblPrincipal)
        Me.grpWin.Controls.Add(Me.lblWinLose)
        Me.grpWin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpWin.ForeColor = System.Drawing.Color.Blue
        Me.grpWin.Location = New System.Drawing.Point(1, 117)
        Me.grpWin.Name = "grpWin"
        Me.grpWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpWin.Size = New System.Drawing.Size(184, 361)
        Me.grpWin.TabIndex = 296
        Me.grpWin.TabStop = False
        Me.grpWin.Text = "中獎金額"
        'lblWin
        Me.lblWin.BackColor = System.Drawing.Color.Black
        Me.lblWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWin.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblWin.ForeColor = System.Drawing.Color.White
        Me.lblWin.Image = CType(resources.GetObject("lblWin.Image"), System.Drawing.Image)
        Me.lblWin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblWin.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWin.Location = New System.Drawing.Point(6, 256)
        Me.lblWin.Name = "lblWin"
        Me.lblWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWin.Size = New System.Drawing.Size(171, 32)
        Me.lblWin.TabIndex = 95
        Me.lblWin.Text = "獎金$ 0"
        Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl1st
        Me.lbl1st.BackColor = System.Drawing.Color.Black
        Me.lbl1st.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1st.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1st.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1st.ForeColor = System.Drawing.Color.White
        Me.lbl1st.Image = CType(resources.GetObject("lbl1st.Image"), System.Drawing.Image)
        Me.lbl1st.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl1st.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl1st.Location = New System.Drawing.Point(6, 16)
        Me.lbl1st.Name = "lbl1st"
        Me.lbl1st.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1st.Size = New System.Drawing.Size(171, 32)
        Me.lbl1st.TabIndex = 88
        Me.lbl1st.Text = "頭獎: 0"
        Me.lbl1st.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl2nd
        Me.lbl2nd.BackColor = System.Drawing.Color.Black
        Me.lbl2nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2nd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2nd.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2nd.ForeColor = System.Drawing.Color.White
        Me.lbl2nd.Image = CType(resources.GetObject("lbl2nd.Image"), System.Drawing.Image)
        Me.lbl2nd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl2nd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl2nd.Location = New System.Drawing.Point(6, 49)
        Me.lbl2nd.Name = "lbl2nd"
        Me.lbl2nd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2nd.Size = New System.Drawing.Size(171, 32)
        Me.lbl2nd.TabIndex = 89
        Me.lbl2nd.Text = "二獎: 0"
        Me.lbl2nd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl3rd
        Me.lbl3rd.BackColor = System.Drawing.Color.Black
        Me.lbl3rd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3rd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl3rd.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3rd.ForeColor = System.Drawing.Color.White
        Me.lbl3rd.Image = CType(resources.GetObject("lbl3rd.Image"), System.Drawing.Image)
        Me.lbl3rd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl3rd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl3rd.Location = New System.Drawing.Point(6, 82)
        Me.lbl3rd.Name = "lbl3rd"
        Me.lbl3rd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl3rd.Size = New System.Drawing.Size(171, 32)
        Me.lbl3rd.TabIndex = 90
        Me.lbl3rd.Text = "三獎: 0"
        Me.lbl3rd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl4th
        Me.lbl4th.BackColor = System.Drawing.Color.Black
        Me.lbl4th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4th.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl4th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4th.ForeColor = System.Drawing.Color.White
        Me.lbl4th.Image = CType(resources.GetObject("lbl4th.Image"), System.Drawing.Image)
        Me.lbl4th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl4th.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl4th.Location = New System.Drawing.Point(6, 115)
        Me.lbl4th.Name = "lbl4th"
        Me.lbl4th.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl4th.Size = New System.Drawing.Size(171, 32)
        Me.lbl4th.TabIndex = 91
        Me.lbl4th.Text = "四獎: 0"
        Me.lbl4th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl5th
        Me.lbl5th.BackColor = System.Drawing.Color.Black
        Me.lbl5th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5th.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5th.ForeColor = System.Drawing.Color.White
        Me.lbl5th.Image = CType(resources.GetObject("lbl5th.Image"), System.Drawing.Image)
        Me.lbl5th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl5th.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl5th.Location = New System.Drawing.Point(6, 148)
        Me.lbl5th.Name = "lbl5th"
        Me.lbl5th.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5th.Size = New System.Drawing.Size(171, 32)
        Me.lbl5th.TabIndex = 92
        Me.lbl5th.Text = "五獎: 0"
        Me.lbl5th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl6th
        Me.lbl6th.BackColor = System.Drawing.Color.Black
        Me.lbl6th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6th.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl6th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6th.ForeColor = System.Drawing.Color.White
        Me.lbl6th.Image = CType(resources.GetObject("lbl6th.Image"), System.Drawing.Image)
        Me.lbl6th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl6th.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl6th.Location = New System.Drawing.Point(6, 181)
        Me.lbl6th.Name = "lbl6th"
        Me.lbl6th.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl6th.Size = New System.Drawing.Size(171, 32)
        Me.lbl6th.TabIndex = 93
        Me.lbl6th.Text = "六獎: 0"
        Me.lbl6th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl7th
        Me.lbl7th.BackColor = System.Drawing.Color.Black
        Me.lbl7th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7th.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl7th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7th.ForeColor = System.Drawing.Color.White
        Me.lbl7th.Image = CType(resources.GetObject("lbl7th.Image"), System.Drawing.Image)
        Me.lbl7th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl7th.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl7th.Location = New System.Drawing.Point(6, 214)
        Me.lbl7th.Name = "lbl7th"
        Me.lbl7th.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl7th.Size = New System.Drawing.Size(171, 32)
        Me.lbl7th.TabIndex = 94
        Me.lbl7th.Text = "七獎: 0"
        Me.lbl7th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblPrincipal
        Me.lblPrincipal.BackColor = System.Drawing.Color.Black
        Me.lblPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPrincipal.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrincipal.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPrincipal.ForeColor = System.Drawing.Color.White
        Me.lblPrincipal.Image = CType(resources.GetObject("lblPrincipal.Image"), System.Drawing.Image)
        Me.lblPrincipal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPrincipal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrincipal.Location = New System.Drawing.Point(6, 289)
        Me.lblPrincipal.Name = "lblPrincipal"
        Me.lblPrincipal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrincipal.Size = New System.Drawing.Size(171, 32)
        Me.lblPrincipal.TabIndex = 96
        Me.lblPrincipal.Text = "本金$ 0"
        Me.lblPrincipal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblWinLose
        Me.lblWinLose.BackColor = System.Drawing.Color.Black
        Me.lblWinLose.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWinLose.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWinLose.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblWinLose.ForeColor = System.Drawing.Color.White
        Me.lblWinLose.Image = CType(resources.GetObject("lblWinLose.Image"), System.Drawing.Image)
        Me.lblWinLose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblWinLose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWinLose.Location = New System.Drawing.Point(6, 322)
        Me.lblWinLose.Name = "lblWinLose"
        Me.lblWinLose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWinLose.Size = New System.Drawing.Size(171, 32)
        Me.lblWinLose.TabIndex = 96
        Me.lblWinLose.Text = "利潤$ 0"
        Me.lblWinLose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblAssume
        Me.lblAssume.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAssume.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAssume.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblAssume.ForeColor = System.Drawing.Color.White
        Me.lblAssume.Image = CType(resources.GetObject("lblAssume.Image"), System.Drawing.Image)
        Me.lblAssume.Location = New System.Drawing.Point(1, 94)
        Me.lblAssume.Name = "lblAssume"
        Me.lblAssume.Size = New System.Drawing.Size(78, 22)
        Me.lblAssume.TabIndex = 279
        Me.lblAssume.Text = "假設!"
        Me.lblAssume.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'frmSmart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 571)
        Me.Controls.Add(Me.grpCheck)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.grpButton)
        Me.Controls.Add(Me.grpWin)
        Me.Controls.Add(Me.grpResult)
        Me.Controls.Add(Me.grpBalls)
        Me.Controls.Add(Me.grpComputerGen)
        Me.Controls.Add(Me.grpFilter)
        Me.Controls.Add(Me.grpStyle)
        Me.Controls.Add(Me.grpTotalBalls)
        Me.Controls.Add(Me.grlOrder)
        Me.Controls.Add(Me.lblTicketPrize1stValue)
        Me.Controls.Add(Me.lblTicketPrize2ndValue)
        Me.Controls.Add(Me.lblTicketPrize2nd)
        Me.Controls.Add(Me.lblTicketPrize3rd)
        Me.Controls.Add(Me.lblTicketPrize3rdValue)
        Me.Controls.Add(Me.lblPrizeOthers)
        Me.Controls.Add(Me.lblAssume)
        Me.Controls.Add(Me.lblTicketPrize)
        Me.Controls.Add(Me.lblTicketPrizeValue)
        Me.Controls.Add(Me.lblTicketPrize1st)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.cmdPause)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblProgress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSmart"
        Me.Text = "計算聰明組合"
        CType(Me.nudLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCompGenNoLast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpButton.ResumeLayout(False)
        Me.grpBalls.ResumeLayout(False)
        Me.grpTotalBalls.ResumeLayout(False)
        Me.grpComputerGen.ResumeLayout(False)
        CType(Me.nudCompGenNoRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilter.ResumeLayout(False)
        Me.grpStyle.ResumeLayout(False)
        Me.grlOrder.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabSmart.ResumeLayout(False)
        Me.grpGenResult.ResumeLayout(False)
        Me.grpGenResult.PerformLayout()
        Me.TabCheck.ResumeLayout(False)
        Me.grpCheckResult.ResumeLayout(False)
        Me.grpCheckResult.PerformLayout()
        Me.grpCheck.ResumeLayout(False)
        CType(Me.nudManyCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpResult.ResumeLayout(False)
        Me.grpResult.PerformLayout()
        Me.grpWin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
