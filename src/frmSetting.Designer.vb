<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetting
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents grpButton As System.Windows.Forms.GroupBox
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents grpBallStyle As System.Windows.Forms.GroupBox
	Friend WithEvents lblBallStyle As System.Windows.Forms.Label
	Friend WithEvents optStyle2 As System.Windows.Forms.RadioButton
	Friend WithEvents optStyle1 As System.Windows.Forms.RadioButton
	Friend WithEvents grpAutoUpdate As System.Windows.Forms.GroupBox
	Friend WithEvents optAutoUpdateYes As System.Windows.Forms.RadioButton
	Friend WithEvents lblAutoUpdate As System.Windows.Forms.Label
	Friend WithEvents optAutoUpdateNo As System.Windows.Forms.RadioButton
	Friend WithEvents grpAutoCheckNewVersion As System.Windows.Forms.GroupBox
	Friend WithEvents lblAutoCheckNewVersion As System.Windows.Forms.Label
	Friend WithEvents optAutoCheckNewVersionYes As System.Windows.Forms.RadioButton
	Friend WithEvents optAutoCheckNewVersionNo As System.Windows.Forms.RadioButton
	Friend WithEvents lblShowNextDrawInfo As System.Windows.Forms.Label
	Friend WithEvents optShowNextDrawInfoYes As System.Windows.Forms.RadioButton
	Friend WithEvents optShowNextDrawInfoNo As System.Windows.Forms.RadioButton
	Friend WithEvents optStyle3 As System.Windows.Forms.RadioButton
	Friend WithEvents optRandom As System.Windows.Forms.RadioButton
	Friend WithEvents grpNextDrawInfo As System.Windows.Forms.GroupBox
	Friend WithEvents tmrButton As System.Windows.Forms.Timer
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblTicketPrice As System.Windows.Forms.Label
	Friend WithEvents lbl1stprize As System.Windows.Forms.Label
	Friend WithEvents lbl2ndprize As System.Windows.Forms.Label
	Friend WithEvents lbl3rdprize As System.Windows.Forms.Label
	Friend WithEvents grpPrice As System.Windows.Forms.GroupBox
	Friend WithEvents nudTicketPrice As System.Windows.Forms.NumericUpDown
	Friend WithEvents grpUsername As System.Windows.Forms.GroupBox
	Friend WithEvents lblUsername As System.Windows.Forms.Label
	Friend WithEvents txtUsername As System.Windows.Forms.TextBox
	Friend WithEvents nud3rdPrize As System.Windows.Forms.NumericUpDown
	Friend WithEvents nud2ndPrize As System.Windows.Forms.NumericUpDown
	Friend WithEvents nud1stPrize As System.Windows.Forms.NumericUpDown
	Public WithEvents btnReset As System.Windows.Forms.Button
	Friend WithEvents grpShowNews As System.Windows.Forms.GroupBox
	Friend WithEvents optShowNewsYes As System.Windows.Forms.RadioButton
	Friend WithEvents optShowNewsNo As System.Windows.Forms.RadioButton
	Friend WithEvents lblShowNews As System.Windows.Forms.Label
	Friend WithEvents grpShowSummary As System.Windows.Forms.GroupBox
	Friend WithEvents lblShowSummary As System.Windows.Forms.Label
	Friend WithEvents optShowSummaryYes As System.Windows.Forms.RadioButton
	Friend WithEvents optShowSummaryNo As System.Windows.Forms.RadioButton
	Friend WithEvents grpProxy As System.Windows.Forms.GroupBox
	Friend WithEvents txtProxyPort As System.Windows.Forms.TextBox
	Friend WithEvents lblProxyPort As System.Windows.Forms.Label
	Friend WithEvents txtProxyAddress As System.Windows.Forms.TextBox
	Friend WithEvents lblProxyAddress As System.Windows.Forms.Label
	Friend WithEvents chkEnableProxy As System.Windows.Forms.CheckBox
	Friend WithEvents btnProxyTest As System.Windows.Forms.Button
	Friend WithEvents optStyle4 As System.Windows.Forms.RadioButton
#End Region
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetting))
		Me.grpButton = New System.Windows.Forms.GroupBox
		Me.btnReset = New System.Windows.Forms.Button
		Me.btnSave = New System.Windows.Forms.Button
		Me.btnCancel = New System.Windows.Forms.Button
		Me.grpBallStyle = New System.Windows.Forms.GroupBox
		Me.optStyle2 = New System.Windows.Forms.RadioButton
		Me.optStyle3 = New System.Windows.Forms.RadioButton
		Me.lblBallStyle = New System.Windows.Forms.Label
		Me.optRandom = New System.Windows.Forms.RadioButton
		Me.optStyle4 = New System.Windows.Forms.RadioButton
		Me.optStyle1 = New System.Windows.Forms.RadioButton
		Me.grpAutoUpdate = New System.Windows.Forms.GroupBox
		Me.optAutoUpdateYes = New System.Windows.Forms.RadioButton
		Me.lblAutoUpdate = New System.Windows.Forms.Label
		Me.optAutoUpdateNo = New System.Windows.Forms.RadioButton
		Me.grpAutoCheckNewVersion = New System.Windows.Forms.GroupBox
		Me.lblAutoCheckNewVersion = New System.Windows.Forms.Label
		Me.optAutoCheckNewVersionYes = New System.Windows.Forms.RadioButton
		Me.optAutoCheckNewVersionNo = New System.Windows.Forms.RadioButton
		Me.grpNextDrawInfo = New System.Windows.Forms.GroupBox
		Me.lblShowNextDrawInfo = New System.Windows.Forms.Label
		Me.optShowNextDrawInfoYes = New System.Windows.Forms.RadioButton
		Me.optShowNextDrawInfoNo = New System.Windows.Forms.RadioButton
		Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
		Me.grpPrice = New System.Windows.Forms.GroupBox
		Me.nudTicketPrice = New System.Windows.Forms.NumericUpDown
		Me.lblTicketPrice = New System.Windows.Forms.Label
		Me.nud3rdPrize = New System.Windows.Forms.NumericUpDown
		Me.nud2ndPrize = New System.Windows.Forms.NumericUpDown
		Me.Label1 = New System.Windows.Forms.Label
		Me.nud1stPrize = New System.Windows.Forms.NumericUpDown
		Me.lbl1stprize = New System.Windows.Forms.Label
		Me.lbl2ndprize = New System.Windows.Forms.Label
		Me.lbl3rdprize = New System.Windows.Forms.Label
		Me.grpUsername = New System.Windows.Forms.GroupBox
		Me.txtUsername = New System.Windows.Forms.TextBox
		Me.lblUsername = New System.Windows.Forms.Label
		Me.grpShowNews = New System.Windows.Forms.GroupBox
		Me.lblShowNews = New System.Windows.Forms.Label
		Me.optShowNewsYes = New System.Windows.Forms.RadioButton
		Me.optShowNewsNo = New System.Windows.Forms.RadioButton
		Me.grpShowSummary = New System.Windows.Forms.GroupBox
		Me.lblShowSummary = New System.Windows.Forms.Label
		Me.optShowSummaryYes = New System.Windows.Forms.RadioButton
		Me.optShowSummaryNo = New System.Windows.Forms.RadioButton
		Me.grpProxy = New System.Windows.Forms.GroupBox
		Me.btnProxyTest = New System.Windows.Forms.Button
		Me.chkEnableProxy = New System.Windows.Forms.CheckBox
		Me.txtProxyPort = New System.Windows.Forms.TextBox
		Me.lblProxyPort = New System.Windows.Forms.Label
		Me.txtProxyAddress = New System.Windows.Forms.TextBox
		Me.lblProxyAddress = New System.Windows.Forms.Label
		Me.grpButton.SuspendLayout()
		Me.grpBallStyle.SuspendLayout()
		Me.grpAutoUpdate.SuspendLayout()
		Me.grpAutoCheckNewVersion.SuspendLayout()
		Me.grpNextDrawInfo.SuspendLayout()
		Me.grpPrice.SuspendLayout()
		CType(Me.nudTicketPrice, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nud3rdPrize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nud2ndPrize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.nud1stPrize, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpUsername.SuspendLayout()
		Me.grpShowNews.SuspendLayout()
		Me.grpShowSummary.SuspendLayout()
		Me.grpProxy.SuspendLayout()
		Me.SuspendLayout()
		'
		'grpButton
		'
		Me.grpButton.Controls.Add(Me.btnReset)
		Me.grpButton.Controls.Add(Me.btnSave)
		Me.grpButton.Controls.Add(Me.btnCancel)
		Me.grpButton.Location = New System.Drawing.Point(176, 338)
		Me.grpButton.Name = "grpButton"
		Me.grpButton.Size = New System.Drawing.Size(320, 56)
		Me.grpButton.TabIndex = 2
		Me.grpButton.TabStop = False
		'
		'btnReset
		'
		Me.btnReset.BackColor = System.Drawing.SystemColors.Control
		Me.btnReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnReset.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnReset.ForeColor = System.Drawing.Color.Black
		Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
		Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnReset.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.btnReset.Location = New System.Drawing.Point(216, 16)
		Me.btnReset.Name = "btnReset"
		Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnReset.Size = New System.Drawing.Size(96, 32)
		Me.btnReset.TabIndex = 29
		Me.btnReset.Text = "   預設值"
		Me.btnReset.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnSave.ForeColor = System.Drawing.Color.Black
		Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
		Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnSave.Location = New System.Drawing.Point(8, 16)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(96, 32)
		Me.btnSave.TabIndex = 1
		Me.btnSave.Text = "儲存"
		'
		'btnCancel
		'
		Me.btnCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnCancel.ForeColor = System.Drawing.Color.Black
		Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
		Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnCancel.Location = New System.Drawing.Point(112, 16)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(96, 32)
		Me.btnCancel.TabIndex = 1
		Me.btnCancel.Text = "取消"
		'
		'grpBallStyle
		'
		Me.grpBallStyle.Controls.Add(Me.optStyle2)
		Me.grpBallStyle.Controls.Add(Me.optStyle3)
		Me.grpBallStyle.Controls.Add(Me.lblBallStyle)
		Me.grpBallStyle.Controls.Add(Me.optRandom)
		Me.grpBallStyle.Controls.Add(Me.optStyle4)
		Me.grpBallStyle.Controls.Add(Me.optStyle1)
		Me.grpBallStyle.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpBallStyle.Location = New System.Drawing.Point(8, 48)
		Me.grpBallStyle.Name = "grpBallStyle"
		Me.grpBallStyle.Size = New System.Drawing.Size(488, 56)
		Me.grpBallStyle.TabIndex = 4
		Me.grpBallStyle.TabStop = False
		'
		'optStyle2
		'
		Me.optStyle2.Image = CType(resources.GetObject("optStyle2.Image"), System.Drawing.Image)
		Me.optStyle2.Location = New System.Drawing.Point(216, 10)
		Me.optStyle2.Name = "optStyle2"
		Me.optStyle2.Size = New System.Drawing.Size(56, 44)
		Me.optStyle2.TabIndex = 0
		'
		'optStyle3
		'
		Me.optStyle3.Image = CType(resources.GetObject("optStyle3.Image"), System.Drawing.Image)
		Me.optStyle3.Location = New System.Drawing.Point(280, 10)
		Me.optStyle3.Name = "optStyle3"
		Me.optStyle3.Size = New System.Drawing.Size(58, 44)
		Me.optStyle3.TabIndex = 0
		'
		'lblBallStyle
		'
		Me.lblBallStyle.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblBallStyle.ForeColor = System.Drawing.Color.Black
		Me.lblBallStyle.Location = New System.Drawing.Point(8, 24)
		Me.lblBallStyle.Name = "lblBallStyle"
		Me.lblBallStyle.Size = New System.Drawing.Size(100, 16)
		Me.lblBallStyle.TabIndex = 2
		Me.lblBallStyle.Text = "自選號碼波圖片 : "
		'
		'optRandom
		'
		Me.optRandom.Cursor = System.Windows.Forms.Cursors.Default
		Me.optRandom.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optRandom.ForeColor = System.Drawing.Color.Blue
		Me.optRandom.Location = New System.Drawing.Point(408, 12)
		Me.optRandom.Name = "optRandom"
		Me.optRandom.Size = New System.Drawing.Size(78, 40)
		Me.optRandom.TabIndex = 0
		Me.optRandom.Text = "電腦隨機"
		'
		'optStyle4
		'
		Me.optStyle4.Image = CType(resources.GetObject("optStyle4.Image"), System.Drawing.Image)
		Me.optStyle4.Location = New System.Drawing.Point(344, 10)
		Me.optStyle4.Name = "optStyle4"
		Me.optStyle4.Size = New System.Drawing.Size(58, 44)
		Me.optStyle4.TabIndex = 0
		'
		'optStyle1
		'
		Me.optStyle1.Image = CType(resources.GetObject("optStyle1.Image"), System.Drawing.Image)
		Me.optStyle1.Location = New System.Drawing.Point(144, 10)
		Me.optStyle1.Name = "optStyle1"
		Me.optStyle1.Size = New System.Drawing.Size(66, 44)
		Me.optStyle1.TabIndex = 0
		'
		'grpAutoUpdate
		'
		Me.grpAutoUpdate.Controls.Add(Me.optAutoUpdateYes)
		Me.grpAutoUpdate.Controls.Add(Me.lblAutoUpdate)
		Me.grpAutoUpdate.Controls.Add(Me.optAutoUpdateNo)
		Me.grpAutoUpdate.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpAutoUpdate.Location = New System.Drawing.Point(8, 104)
		Me.grpAutoUpdate.Name = "grpAutoUpdate"
		Me.grpAutoUpdate.Size = New System.Drawing.Size(240, 40)
		Me.grpAutoUpdate.TabIndex = 6
		Me.grpAutoUpdate.TabStop = False
		'
		'optAutoUpdateYes
		'
		Me.optAutoUpdateYes.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optAutoUpdateYes.ForeColor = System.Drawing.Color.Blue
		Me.optAutoUpdateYes.Location = New System.Drawing.Point(152, 10)
		Me.optAutoUpdateYes.Name = "optAutoUpdateYes"
		Me.optAutoUpdateYes.Size = New System.Drawing.Size(40, 24)
		Me.optAutoUpdateYes.TabIndex = 3
		Me.optAutoUpdateYes.Text = "是"
		'
		'lblAutoUpdate
		'
		Me.lblAutoUpdate.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblAutoUpdate.ForeColor = System.Drawing.Color.Black
		Me.lblAutoUpdate.Location = New System.Drawing.Point(8, 16)
		Me.lblAutoUpdate.Name = "lblAutoUpdate"
		Me.lblAutoUpdate.Size = New System.Drawing.Size(136, 16)
		Me.lblAutoUpdate.TabIndex = 2
		Me.lblAutoUpdate.Text = "自動網上更新攪珠結果 :"
		'
		'optAutoUpdateNo
		'
		Me.optAutoUpdateNo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optAutoUpdateNo.ForeColor = System.Drawing.Color.Blue
		Me.optAutoUpdateNo.Location = New System.Drawing.Point(192, 10)
		Me.optAutoUpdateNo.Name = "optAutoUpdateNo"
		Me.optAutoUpdateNo.Size = New System.Drawing.Size(40, 24)
		Me.optAutoUpdateNo.TabIndex = 3
		Me.optAutoUpdateNo.Text = "否"
		'
		'grpAutoCheckNewVersion
		'
		Me.grpAutoCheckNewVersion.Controls.Add(Me.lblAutoCheckNewVersion)
		Me.grpAutoCheckNewVersion.Controls.Add(Me.optAutoCheckNewVersionYes)
		Me.grpAutoCheckNewVersion.Controls.Add(Me.optAutoCheckNewVersionNo)
		Me.grpAutoCheckNewVersion.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpAutoCheckNewVersion.Location = New System.Drawing.Point(8, 144)
		Me.grpAutoCheckNewVersion.Name = "grpAutoCheckNewVersion"
		Me.grpAutoCheckNewVersion.Size = New System.Drawing.Size(240, 40)
		Me.grpAutoCheckNewVersion.TabIndex = 5
		Me.grpAutoCheckNewVersion.TabStop = False
		'
		'lblAutoCheckNewVersion
		'
		Me.lblAutoCheckNewVersion.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblAutoCheckNewVersion.ForeColor = System.Drawing.Color.Black
		Me.lblAutoCheckNewVersion.Location = New System.Drawing.Point(8, 16)
		Me.lblAutoCheckNewVersion.Name = "lblAutoCheckNewVersion"
		Me.lblAutoCheckNewVersion.Size = New System.Drawing.Size(136, 16)
		Me.lblAutoCheckNewVersion.TabIndex = 2
		Me.lblAutoCheckNewVersion.Text = "自動網上檢查最新版本 :"
		'
		'optAutoCheckNewVersionYes
		'
		Me.optAutoCheckNewVersionYes.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optAutoCheckNewVersionYes.ForeColor = System.Drawing.Color.Blue
		Me.optAutoCheckNewVersionYes.Location = New System.Drawing.Point(152, 10)
		Me.optAutoCheckNewVersionYes.Name = "optAutoCheckNewVersionYes"
		Me.optAutoCheckNewVersionYes.Size = New System.Drawing.Size(40, 24)
		Me.optAutoCheckNewVersionYes.TabIndex = 3
		Me.optAutoCheckNewVersionYes.Text = "是"
		'
		'optAutoCheckNewVersionNo
		'
		Me.optAutoCheckNewVersionNo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optAutoCheckNewVersionNo.ForeColor = System.Drawing.Color.Blue
		Me.optAutoCheckNewVersionNo.Location = New System.Drawing.Point(192, 10)
		Me.optAutoCheckNewVersionNo.Name = "optAutoCheckNewVersionNo"
		Me.optAutoCheckNewVersionNo.Size = New System.Drawing.Size(40, 24)
		Me.optAutoCheckNewVersionNo.TabIndex = 3
		Me.optAutoCheckNewVersionNo.Text = "否"
		'
		'grpNextDrawInfo
		'
		Me.grpNextDrawInfo.Controls.Add(Me.lblShowNextDrawInfo)
		Me.grpNextDrawInfo.Controls.Add(Me.optShowNextDrawInfoYes)
		Me.grpNextDrawInfo.Controls.Add(Me.optShowNextDrawInfoNo)
		Me.grpNextDrawInfo.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpNextDrawInfo.Location = New System.Drawing.Point(256, 104)
		Me.grpNextDrawInfo.Name = "grpNextDrawInfo"
		Me.grpNextDrawInfo.Size = New System.Drawing.Size(240, 40)
		Me.grpNextDrawInfo.TabIndex = 5
		Me.grpNextDrawInfo.TabStop = False
		'
		'lblShowNextDrawInfo
		'
		Me.lblShowNextDrawInfo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblShowNextDrawInfo.ForeColor = System.Drawing.Color.Black
		Me.lblShowNextDrawInfo.Location = New System.Drawing.Point(8, 16)
		Me.lblShowNextDrawInfo.Name = "lblShowNextDrawInfo"
		Me.lblShowNextDrawInfo.Size = New System.Drawing.Size(136, 16)
		Me.lblShowNextDrawInfo.TabIndex = 2
		Me.lblShowNextDrawInfo.Text = "網上取得下期資訊 :"
		'
		'optShowNextDrawInfoYes
		'
		Me.optShowNextDrawInfoYes.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowNextDrawInfoYes.ForeColor = System.Drawing.Color.Blue
		Me.optShowNextDrawInfoYes.Location = New System.Drawing.Point(152, 10)
		Me.optShowNextDrawInfoYes.Name = "optShowNextDrawInfoYes"
		Me.optShowNextDrawInfoYes.Size = New System.Drawing.Size(40, 24)
		Me.optShowNextDrawInfoYes.TabIndex = 3
		Me.optShowNextDrawInfoYes.Text = "是"
		'
		'optShowNextDrawInfoNo
		'
		Me.optShowNextDrawInfoNo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowNextDrawInfoNo.ForeColor = System.Drawing.Color.Blue
		Me.optShowNextDrawInfoNo.Location = New System.Drawing.Point(192, 10)
		Me.optShowNextDrawInfoNo.Name = "optShowNextDrawInfoNo"
		Me.optShowNextDrawInfoNo.Size = New System.Drawing.Size(40, 24)
		Me.optShowNextDrawInfoNo.TabIndex = 3
		Me.optShowNextDrawInfoNo.Text = "否"
		'
		'grpPrice
		'
		Me.grpPrice.Controls.Add(Me.nudTicketPrice)
		Me.grpPrice.Controls.Add(Me.lblTicketPrice)
		Me.grpPrice.Controls.Add(Me.nud3rdPrize)
		Me.grpPrice.Controls.Add(Me.nud2ndPrize)
		Me.grpPrice.Controls.Add(Me.Label1)
		Me.grpPrice.Controls.Add(Me.nud1stPrize)
		Me.grpPrice.Controls.Add(Me.lbl1stprize)
		Me.grpPrice.Controls.Add(Me.lbl2ndprize)
		Me.grpPrice.Controls.Add(Me.lbl3rdprize)
		Me.grpPrice.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grpPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.grpPrice.Location = New System.Drawing.Point(8, 224)
		Me.grpPrice.Name = "grpPrice"
		Me.grpPrice.Size = New System.Drawing.Size(488, 40)
		Me.grpPrice.TabIndex = 5
		Me.grpPrice.TabStop = False
		'
		'nudTicketPrice
		'
		Me.nudTicketPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.nudTicketPrice.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.nudTicketPrice.ForeColor = System.Drawing.Color.Black
		Me.nudTicketPrice.Location = New System.Drawing.Point(102, 12)
		Me.nudTicketPrice.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.nudTicketPrice.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.nudTicketPrice.Name = "nudTicketPrice"
		Me.nudTicketPrice.ReadOnly = True
		Me.nudTicketPrice.Size = New System.Drawing.Size(40, 22)
		Me.nudTicketPrice.TabIndex = 261
		Me.nudTicketPrice.Tag = ""
		Me.nudTicketPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nudTicketPrice.Value = New Decimal(New Integer() {5, 0, 0, 0})
		'
		'lblTicketPrice
		'
		Me.lblTicketPrice.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblTicketPrice.ForeColor = System.Drawing.Color.Blue
		Me.lblTicketPrice.Location = New System.Drawing.Point(65, 16)
		Me.lblTicketPrice.Name = "lblTicketPrice"
		Me.lblTicketPrice.Size = New System.Drawing.Size(40, 16)
		Me.lblTicketPrice.TabIndex = 2
		Me.lblTicketPrice.Text = "每注$"
		'
		'nud3rdPrize
		'
		Me.nud3rdPrize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.nud3rdPrize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.nud3rdPrize.Increment = New Decimal(New Integer() {100, 0, 0, 0})
		Me.nud3rdPrize.Location = New System.Drawing.Point(421, 12)
		Me.nud3rdPrize.Maximum = New Decimal(New Integer() {90000, 0, 0, 0})
		Me.nud3rdPrize.Minimum = New Decimal(New Integer() {19200, 0, 0, 0})
		Me.nud3rdPrize.Name = "nud3rdPrize"
		Me.nud3rdPrize.ReadOnly = True
		Me.nud3rdPrize.Size = New System.Drawing.Size(64, 22)
		Me.nud3rdPrize.TabIndex = 261
		Me.nud3rdPrize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nud3rdPrize.ThousandsSeparator = True
		Me.nud3rdPrize.Value = New Decimal(New Integer() {19200, 0, 0, 0})
		'
		'nud2ndPrize
		'
		Me.nud2ndPrize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.nud2ndPrize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.nud2ndPrize.Increment = New Decimal(New Integer() {100, 0, 0, 0})
		Me.nud2ndPrize.Location = New System.Drawing.Point(304, 12)
		Me.nud2ndPrize.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
		Me.nud2ndPrize.Minimum = New Decimal(New Integer() {38400, 0, 0, 0})
		Me.nud2ndPrize.Name = "nud2ndPrize"
		Me.nud2ndPrize.ReadOnly = True
		Me.nud2ndPrize.Size = New System.Drawing.Size(80, 22)
		Me.nud2ndPrize.TabIndex = 261
		Me.nud2ndPrize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nud2ndPrize.ThousandsSeparator = True
		Me.nud2ndPrize.Value = New Decimal(New Integer() {38400, 0, 0, 0})
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(69, 16)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "自定金額 :"
		'
		'nud1stPrize
		'
		Me.nud1stPrize.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.nud1stPrize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.nud1stPrize.Increment = New Decimal(New Integer() {1000000, 0, 0, 0})
		Me.nud1stPrize.Location = New System.Drawing.Point(179, 12)
		Me.nud1stPrize.Maximum = New Decimal(New Integer() {15000000, 0, 0, 0})
		Me.nud1stPrize.Minimum = New Decimal(New Integer() {8000000, 0, 0, 0})
		Me.nud1stPrize.Name = "nud1stPrize"
		Me.nud1stPrize.ReadOnly = True
		Me.nud1stPrize.Size = New System.Drawing.Size(88, 22)
		Me.nud1stPrize.TabIndex = 261
		Me.nud1stPrize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.nud1stPrize.ThousandsSeparator = True
		Me.nud1stPrize.Value = New Decimal(New Integer() {8000000, 0, 0, 0})
		'
		'lbl1stprize
		'
		Me.lbl1stprize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl1stprize.ForeColor = System.Drawing.Color.Blue
		Me.lbl1stprize.Location = New System.Drawing.Point(142, 16)
		Me.lbl1stprize.Name = "lbl1stprize"
		Me.lbl1stprize.Size = New System.Drawing.Size(40, 16)
		Me.lbl1stprize.TabIndex = 2
		Me.lbl1stprize.Text = "頭獎$"
		'
		'lbl2ndprize
		'
		Me.lbl2ndprize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl2ndprize.ForeColor = System.Drawing.Color.Blue
		Me.lbl2ndprize.Location = New System.Drawing.Point(267, 16)
		Me.lbl2ndprize.Name = "lbl2ndprize"
		Me.lbl2ndprize.Size = New System.Drawing.Size(40, 16)
		Me.lbl2ndprize.TabIndex = 2
		Me.lbl2ndprize.Text = "二獎$"
		'
		'lbl3rdprize
		'
		Me.lbl3rdprize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl3rdprize.ForeColor = System.Drawing.Color.Blue
		Me.lbl3rdprize.Location = New System.Drawing.Point(384, 16)
		Me.lbl3rdprize.Name = "lbl3rdprize"
		Me.lbl3rdprize.Size = New System.Drawing.Size(40, 16)
		Me.lbl3rdprize.TabIndex = 2
		Me.lbl3rdprize.Text = "三獎$"
		'
		'grpUsername
		'
		Me.grpUsername.Controls.Add(Me.txtUsername)
		Me.grpUsername.Controls.Add(Me.lblUsername)
		Me.grpUsername.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpUsername.Location = New System.Drawing.Point(8, 8)
		Me.grpUsername.Name = "grpUsername"
		Me.grpUsername.Size = New System.Drawing.Size(488, 40)
		Me.grpUsername.TabIndex = 7
		Me.grpUsername.TabStop = False
		'
		'txtUsername
		'
		Me.txtUsername.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.txtUsername.Location = New System.Drawing.Point(128, 10)
		Me.txtUsername.MaxLength = 20
		Me.txtUsername.Name = "txtUsername"
		Me.txtUsername.Size = New System.Drawing.Size(352, 22)
		Me.txtUsername.TabIndex = 3
		Me.txtUsername.Text = "六合朋友"
		Me.txtUsername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblUsername
		'
		Me.lblUsername.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblUsername.ForeColor = System.Drawing.Color.Black
		Me.lblUsername.Location = New System.Drawing.Point(8, 16)
		Me.lblUsername.Name = "lblUsername"
		Me.lblUsername.Size = New System.Drawing.Size(120, 16)
		Me.lblUsername.TabIndex = 2
		Me.lblUsername.Text = "你的名稱(最多20字) : "
		'
		'grpShowNews
		'
		Me.grpShowNews.Controls.Add(Me.lblShowNews)
		Me.grpShowNews.Controls.Add(Me.optShowNewsYes)
		Me.grpShowNews.Controls.Add(Me.optShowNewsNo)
		Me.grpShowNews.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpShowNews.Location = New System.Drawing.Point(256, 144)
		Me.grpShowNews.Name = "grpShowNews"
		Me.grpShowNews.Size = New System.Drawing.Size(240, 40)
		Me.grpShowNews.TabIndex = 5
		Me.grpShowNews.TabStop = False
		'
		'lblShowNews
		'
		Me.lblShowNews.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblShowNews.ForeColor = System.Drawing.Color.Black
		Me.lblShowNews.Location = New System.Drawing.Point(8, 16)
		Me.lblShowNews.Name = "lblShowNews"
		Me.lblShowNews.Size = New System.Drawing.Size(136, 16)
		Me.lblShowNews.TabIndex = 2
		Me.lblShowNews.Text = "顯示最新消息 :"
		'
		'optShowNewsYes
		'
		Me.optShowNewsYes.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowNewsYes.ForeColor = System.Drawing.Color.Blue
		Me.optShowNewsYes.Location = New System.Drawing.Point(152, 10)
		Me.optShowNewsYes.Name = "optShowNewsYes"
		Me.optShowNewsYes.Size = New System.Drawing.Size(40, 24)
		Me.optShowNewsYes.TabIndex = 3
		Me.optShowNewsYes.Text = "是"
		'
		'optShowNewsNo
		'
		Me.optShowNewsNo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowNewsNo.ForeColor = System.Drawing.Color.Blue
		Me.optShowNewsNo.Location = New System.Drawing.Point(192, 10)
		Me.optShowNewsNo.Name = "optShowNewsNo"
		Me.optShowNewsNo.Size = New System.Drawing.Size(40, 24)
		Me.optShowNewsNo.TabIndex = 3
		Me.optShowNewsNo.Text = "否"
		'
		'grpShowSummary
		'
		Me.grpShowSummary.Controls.Add(Me.lblShowSummary)
		Me.grpShowSummary.Controls.Add(Me.optShowSummaryYes)
		Me.grpShowSummary.Controls.Add(Me.optShowSummaryNo)
		Me.grpShowSummary.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.grpShowSummary.ForeColor = System.Drawing.Color.Blue
		Me.grpShowSummary.Location = New System.Drawing.Point(8, 184)
		Me.grpShowSummary.Name = "grpShowSummary"
		Me.grpShowSummary.Size = New System.Drawing.Size(240, 40)
		Me.grpShowSummary.TabIndex = 5
		Me.grpShowSummary.TabStop = False
		Me.grpShowSummary.Text = "複式, 過濾 及 膽拖"
		'
		'lblShowSummary
		'
		Me.lblShowSummary.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.lblShowSummary.ForeColor = System.Drawing.Color.Black
		Me.lblShowSummary.Location = New System.Drawing.Point(8, 16)
		Me.lblShowSummary.Name = "lblShowSummary"
		Me.lblShowSummary.Size = New System.Drawing.Size(136, 16)
		Me.lblShowSummary.TabIndex = 2
		Me.lblShowSummary.Text = "顯示總計算時間 :"
		'
		'optShowSummaryYes
		'
		Me.optShowSummaryYes.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowSummaryYes.ForeColor = System.Drawing.Color.Blue
		Me.optShowSummaryYes.Location = New System.Drawing.Point(152, 10)
		Me.optShowSummaryYes.Name = "optShowSummaryYes"
		Me.optShowSummaryYes.Size = New System.Drawing.Size(40, 24)
		Me.optShowSummaryYes.TabIndex = 3
		Me.optShowSummaryYes.Text = "是"
		'
		'optShowSummaryNo
		'
		Me.optShowSummaryNo.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
		Me.optShowSummaryNo.ForeColor = System.Drawing.Color.Blue
		Me.optShowSummaryNo.Location = New System.Drawing.Point(192, 10)
		Me.optShowSummaryNo.Name = "optShowSummaryNo"
		Me.optShowSummaryNo.Size = New System.Drawing.Size(40, 24)
		Me.optShowSummaryNo.TabIndex = 3
		Me.optShowSummaryNo.Text = "否"
		'
		'grpProxy
		'
		Me.grpProxy.Controls.Add(Me.btnProxyTest)
		Me.grpProxy.Controls.Add(Me.chkEnableProxy)
		Me.grpProxy.Controls.Add(Me.txtProxyPort)
		Me.grpProxy.Controls.Add(Me.lblProxyPort)
		Me.grpProxy.Controls.Add(Me.txtProxyAddress)
		Me.grpProxy.Controls.Add(Me.lblProxyAddress)
		Me.grpProxy.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpProxy.ForeColor = System.Drawing.Color.Blue
		Me.grpProxy.Location = New System.Drawing.Point(8, 265)
		Me.grpProxy.Name = "grpProxy"
		Me.grpProxy.Size = New System.Drawing.Size(488, 76)
		Me.grpProxy.TabIndex = 8
		Me.grpProxy.TabStop = False
		Me.grpProxy.Text = "HTTP Proxy 伺服器"
		'
		'btnProxyTest
		'
		Me.btnProxyTest.Enabled = False
		Me.btnProxyTest.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnProxyTest.ForeColor = System.Drawing.Color.Black
		Me.btnProxyTest.Location = New System.Drawing.Point(290, 14)
		Me.btnProxyTest.Name = "btnProxyTest"
		Me.btnProxyTest.Size = New System.Drawing.Size(192, 22)
		Me.btnProxyTest.TabIndex = 5
		Me.btnProxyTest.Text = "測試"
		Me.btnProxyTest.UseVisualStyleBackColor = True
		'
		'chkEnableProxy
		'
		Me.chkEnableProxy.AutoSize = True
		Me.chkEnableProxy.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.chkEnableProxy.ForeColor = System.Drawing.Color.Black
		Me.chkEnableProxy.Location = New System.Drawing.Point(12, 18)
		Me.chkEnableProxy.Name = "chkEnableProxy"
		Me.chkEnableProxy.Size = New System.Drawing.Size(193, 19)
		Me.chkEnableProxy.TabIndex = 4
		Me.chkEnableProxy.Text = "在您的區域網路使用 Proxy 伺服器"
		Me.chkEnableProxy.UseVisualStyleBackColor = True
		'
		'txtProxyPort
		'
		Me.txtProxyPort.Enabled = False
		Me.txtProxyPort.Location = New System.Drawing.Point(408, 42)
		Me.txtProxyPort.MaxLength = 20
		Me.txtProxyPort.Name = "txtProxyPort"
		Me.txtProxyPort.Size = New System.Drawing.Size(72, 22)
		Me.txtProxyPort.TabIndex = 3
		Me.txtProxyPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblProxyPort
		'
		Me.lblProxyPort.ForeColor = System.Drawing.Color.Black
		Me.lblProxyPort.Location = New System.Drawing.Point(360, 45)
		Me.lblProxyPort.Name = "lblProxyPort"
		Me.lblProxyPort.Size = New System.Drawing.Size(50, 16)
		Me.lblProxyPort.TabIndex = 2
		Me.lblProxyPort.Text = "連接埠 :"
		'
		'txtProxyAddress
		'
		Me.txtProxyAddress.Enabled = False
		Me.txtProxyAddress.Location = New System.Drawing.Point(46, 42)
		Me.txtProxyAddress.MaxLength = 20
		Me.txtProxyAddress.Name = "txtProxyAddress"
		Me.txtProxyAddress.Size = New System.Drawing.Size(308, 22)
		Me.txtProxyAddress.TabIndex = 3
		Me.txtProxyAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblProxyAddress
		'
		Me.lblProxyAddress.ForeColor = System.Drawing.Color.Black
		Me.lblProxyAddress.Location = New System.Drawing.Point(10, 48)
		Me.lblProxyAddress.Name = "lblProxyAddress"
		Me.lblProxyAddress.Size = New System.Drawing.Size(50, 16)
		Me.lblProxyAddress.TabIndex = 2
		Me.lblProxyAddress.Text = "位址 :"
		'
		'frmSetting
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.ClientSize = New System.Drawing.Size(506, 396)
		Me.Controls.Add(Me.grpProxy)
		Me.Controls.Add(Me.grpUsername)
		Me.Controls.Add(Me.grpBallStyle)
		Me.Controls.Add(Me.grpAutoUpdate)
		Me.Controls.Add(Me.grpButton)
		Me.Controls.Add(Me.grpNextDrawInfo)
		Me.Controls.Add(Me.grpAutoCheckNewVersion)
		Me.Controls.Add(Me.grpPrice)
		Me.Controls.Add(Me.grpShowNews)
		Me.Controls.Add(Me.grpShowSummary)
		Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmSetting"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "設定"
		Me.grpButton.ResumeLayout(False)
		Me.grpBallStyle.ResumeLayout(False)
		Me.grpAutoUpdate.ResumeLayout(False)
		Me.grpAutoCheckNewVersion.ResumeLayout(False)
		Me.grpNextDrawInfo.ResumeLayout(False)
		Me.grpPrice.ResumeLayout(False)
		CType(Me.nudTicketPrice, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nud3rdPrize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nud2ndPrize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.nud1stPrize, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpUsername.ResumeLayout(False)
		Me.grpUsername.PerformLayout()
		Me.grpShowNews.ResumeLayout(False)
		Me.grpShowSummary.ResumeLayout(False)
		Me.grpProxy.ResumeLayout(False)
		Me.grpProxy.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
End Class
