Partial Public Class frmHeadTail
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHeadTail))
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.grpMaxMin = New System.Windows.Forms.GroupBox
        Me.lblMax = New System.Windows.Forms.Label
        Me.lblMin = New System.Windows.Forms.Label
        Me.lblMaxCount = New System.Windows.Forms.Label
        Me.rtbStatistic = New System.Windows.Forms.RichTextBox
        Me.chkShowBallEffect = New System.Windows.Forms.CheckBox
        Me.grpSumStatistic = New System.Windows.Forms.GroupBox
        Me.lblDistance21_30 = New System.Windows.Forms.Label
        Me.pbr1_10 = New System.Windows.Forms.ProgressBar
        Me.pbr41_50 = New System.Windows.Forms.ProgressBar
        Me.pbr11_20 = New System.Windows.Forms.ProgressBar
        Me.pbr21_30 = New System.Windows.Forms.ProgressBar
        Me.pbr31_40 = New System.Windows.Forms.ProgressBar
        Me.lblDistance1 = New System.Windows.Forms.Label
        Me.lblDistance11 = New System.Windows.Forms.Label
        Me.lblPercent41_50 = New System.Windows.Forms.Label
        Me.lblPercent1_10 = New System.Windows.Forms.Label
        Me.lblDistance2 = New System.Windows.Forms.Label
        Me.lblDistance3 = New System.Windows.Forms.Label
        Me.lblDistance4 = New System.Windows.Forms.Label
        Me.lblDistance5 = New System.Windows.Forms.Label
        Me.lblDistance6 = New System.Windows.Forms.Label
        Me.lblDistance7 = New System.Windows.Forms.Label
        Me.lblDistance8 = New System.Windows.Forms.Label
        Me.lblDistance9 = New System.Windows.Forms.Label
        Me.lblDistance10 = New System.Windows.Forms.Label
        Me.lblDistance18 = New System.Windows.Forms.Label
        Me.lblDistance12 = New System.Windows.Forms.Label
        Me.lblDistance19 = New System.Windows.Forms.Label
        Me.lblDistance15 = New System.Windows.Forms.Label
        Me.lblDistance20 = New System.Windows.Forms.Label
        Me.lblPercent11_20 = New System.Windows.Forms.Label
        Me.lblDistance13 = New System.Windows.Forms.Label
        Me.lblDistance17 = New System.Windows.Forms.Label
        Me.lblDistance14 = New System.Windows.Forms.Label
        Me.lblDistance16 = New System.Windows.Forms.Label
        Me.lblDistance24 = New System.Windows.Forms.Label
        Me.lblDistance27 = New System.Windows.Forms.Label
        Me.lblDistance23 = New System.Windows.Forms.Label
        Me.lblDistance21 = New System.Windows.Forms.Label
        Me.lblPercent21_30 = New System.Windows.Forms.Label
        Me.lblDistance30 = New System.Windows.Forms.Label
        Me.lblDistance25 = New System.Windows.Forms.Label
        Me.lblDistance29 = New System.Windows.Forms.Label
        Me.lblDistance22 = New System.Windows.Forms.Label
        Me.lblDistance28 = New System.Windows.Forms.Label
        Me.lblDistance26 = New System.Windows.Forms.Label
        Me.btn40 = New System.Windows.Forms.Button
        Me.lblDistance33 = New System.Windows.Forms.Label
        Me.lblDistance35 = New System.Windows.Forms.Label
        Me.lblPercent31_40 = New System.Windows.Forms.Label
        Me.lblDistance32 = New System.Windows.Forms.Label
        Me.lblDistance38 = New System.Windows.Forms.Label
        Me.lblDistance36 = New System.Windows.Forms.Label
        Me.lblDistance40 = New System.Windows.Forms.Label
        Me.lblDistance39 = New System.Windows.Forms.Label
        Me.lblDistance31 = New System.Windows.Forms.Label
        Me.lblDistance34 = New System.Windows.Forms.Label
        Me.lblDistance37 = New System.Windows.Forms.Label
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnAdd6 = New System.Windows.Forms.Button
        Me.btnAdd2 = New System.Windows.Forms.Button
        Me.btnAdd4 = New System.Windows.Forms.Button
        Me.btnAdd8 = New System.Windows.Forms.Button
        Me.btnAdd9 = New System.Windows.Forms.Button
        Me.btnAdd7 = New System.Windows.Forms.Button
        Me.btnAdd3 = New System.Windows.Forms.Button
        Me.btnAdd1 = New System.Windows.Forms.Button
        Me.btnAdd5 = New System.Windows.Forms.Button
        Me.btnAdd10 = New System.Windows.Forms.Button
        Me.btnBlank = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.btn20 = New System.Windows.Forms.Button
        Me.btn30 = New System.Windows.Forms.Button
        Me.btnDistancePercentage = New System.Windows.Forms.Button
        Me.lblDistance46 = New System.Windows.Forms.Label
        Me.lblDistance50 = New System.Windows.Forms.Label
        Me.lblDistance49 = New System.Windows.Forms.Label
        Me.lblDistance41 = New System.Windows.Forms.Label
        Me.lblDistance44 = New System.Windows.Forms.Label
        Me.lblDistance47 = New System.Windows.Forms.Label
        Me.lblDistance48 = New System.Windows.Forms.Label
        Me.lblDistance42 = New System.Windows.Forms.Label
        Me.lblDistance45 = New System.Windows.Forms.Label
        Me.lblDistance43 = New System.Windows.Forms.Label
        Me.lblDistance1_10 = New System.Windows.Forms.Label
        Me.lblDistance11_20 = New System.Windows.Forms.Label
        Me.lblDistance31_40 = New System.Windows.Forms.Label
        Me.lblDistance41_50 = New System.Windows.Forms.Label
        Me.grpSource = New System.Windows.Forms.GroupBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.grpMaxMin.SuspendLayout()
        Me.grpSumStatistic.SuspendLayout()
        Me.grpSource.SuspendLayout()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(434, 198)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(64, 32)
        Me.cmdPause.TabIndex = 220
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(498, 198)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 32)
        Me.cmdCancel.TabIndex = 218
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'chkShowUpdateStatus
        '
        Me.chkShowUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowUpdateStatus.BackColor = System.Drawing.SystemColors.Control
        Me.chkShowUpdateStatus.Checked = True
        Me.chkShowUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowUpdateStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkShowUpdateStatus.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowUpdateStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(402, 214)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(32, 16)
        Me.chkShowUpdateStatus.TabIndex = 221
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(562, 198)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(64, 32)
        Me.cmdExit.TabIndex = 219
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.Black
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(0, 214)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(402, 16)
        Me.lblProgress.TabIndex = 217
        '
        'ProgressBar
        '
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(0, 198)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(434, 16)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 216
        '
        'grpMaxMin
        '
        Me.grpMaxMin.Controls.Add(Me.lblMax)
        Me.grpMaxMin.Controls.Add(Me.lblMin)
        Me.grpMaxMin.Controls.Add(Me.lblMaxCount)
        Me.grpMaxMin.ForeColor = System.Drawing.Color.Blue
        Me.grpMaxMin.Location = New System.Drawing.Point(229, 1)
        Me.grpMaxMin.Name = "grpMaxMin"
        Me.grpMaxMin.Size = New System.Drawing.Size(120, 72)
        Me.grpMaxMin.TabIndex = 223
        Me.grpMaxMin.TabStop = False
        '
        'lblMax
        '
        Me.lblMax.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.Black
        Me.lblMax.Location = New System.Drawing.Point(4, 16)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(108, 16)
        Me.lblMax.TabIndex = 0
        Me.lblMax.Text = "最高總和記錄:"
        '
        'lblMin
        '
        Me.lblMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.Black
        Me.lblMin.Location = New System.Drawing.Point(4, 32)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(108, 16)
        Me.lblMin.TabIndex = 0
        Me.lblMin.Text = "最低總和記錄:"
        '
        'lblMaxCount
        '
        Me.lblMaxCount.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMaxCount.ForeColor = System.Drawing.Color.Black
        Me.lblMaxCount.Location = New System.Drawing.Point(4, 48)
        Me.lblMaxCount.Name = "lblMaxCount"
        Me.lblMaxCount.Size = New System.Drawing.Size(108, 16)
        Me.lblMaxCount.TabIndex = 0
        Me.lblMaxCount.Text = "最多出現次數:"
        '
        'rtbStatistic
        '
        Me.rtbStatistic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbStatistic.Location = New System.Drawing.Point(355, 9)
        Me.rtbStatistic.Name = "rtbStatistic"
        Me.rtbStatistic.ReadOnly = True
        Me.rtbStatistic.Size = New System.Drawing.Size(260, 64)
        Me.rtbStatistic.TabIndex = 215
        Me.rtbStatistic.Text = ""
        '
        'chkShowBallEffect
        '
        Me.chkShowBallEffect.Checked = True
        Me.chkShowBallEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowBallEffect.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowBallEffect.Location = New System.Drawing.Point(16, 54)
        Me.chkShowBallEffect.Name = "chkShowBallEffect"
        Me.chkShowBallEffect.Size = New System.Drawing.Size(154, 22)
        Me.chkShowBallEffect.TabIndex = 222
        Me.chkShowBallEffect.Text = "顯示號碼波效果"
        '
        'grpSumStatistic
        '
        Me.grpSumStatistic.Controls.Add(Me.lblDistance21_30)
        Me.grpSumStatistic.Controls.Add(Me.pbr1_10)
        Me.grpSumStatistic.Controls.Add(Me.pbr41_50)
        Me.grpSumStatistic.Controls.Add(Me.pbr11_20)
        Me.grpSumStatistic.Controls.Add(Me.pbr21_30)
        Me.grpSumStatistic.Controls.Add(Me.pbr31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance1)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance11)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent41_50)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent1_10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance2)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance3)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance4)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance5)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance6)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance7)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance8)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance9)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance18)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance12)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance19)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance15)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance20)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent11_20)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance13)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance17)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance14)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance16)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance24)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance27)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance23)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance21)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent21_30)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance30)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance25)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance29)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance22)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance28)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance26)
        Me.grpSumStatistic.Controls.Add(Me.btn40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance33)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance35)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance32)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance38)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance36)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance39)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance31)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance34)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance37)
        Me.grpSumStatistic.Controls.Add(Me.btn0)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd6)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd2)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd4)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd8)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd9)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd7)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd3)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd1)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd5)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd10)
        Me.grpSumStatistic.Controls.Add(Me.btnBlank)
        Me.grpSumStatistic.Controls.Add(Me.btn10)
        Me.grpSumStatistic.Controls.Add(Me.btn20)
        Me.grpSumStatistic.Controls.Add(Me.btn30)
        Me.grpSumStatistic.Controls.Add(Me.btnDistancePercentage)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance46)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance50)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance49)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance41)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance44)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance47)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance48)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance42)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance45)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance43)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance1_10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance11_20)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance41_50)
        Me.grpSumStatistic.Location = New System.Drawing.Point(3, 68)
        Me.grpSumStatistic.Name = "grpSumStatistic"
        Me.grpSumStatistic.Size = New System.Drawing.Size(612, 120)
        Me.grpSumStatistic.TabIndex = 224
        Me.grpSumStatistic.TabStop = False
        '
        'lblDistance21_30
        '
        Me.lblDistance21_30.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance21_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance21_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance21_30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance21_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDistance21_30.Location = New System.Drawing.Point(462, 64)
        Me.lblDistance21_30.Name = "lblDistance21_30"
        Me.lblDistance21_30.Size = New System.Drawing.Size(76, 16)
        Me.lblDistance21_30.TabIndex = 395
        Me.lblDistance21_30.Text = "0"
        Me.lblDistance21_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr1_10
        '
        Me.pbr1_10.Location = New System.Drawing.Point(368, 32)
        Me.pbr1_10.Name = "pbr1_10"
        Me.pbr1_10.Size = New System.Drawing.Size(94, 16)
        Me.pbr1_10.Step = 1
        Me.pbr1_10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr1_10.TabIndex = 4
        '
        'pbr41_50
        '
        Me.pbr41_50.Location = New System.Drawing.Point(368, 96)
        Me.pbr41_50.Name = "pbr41_50"
        Me.pbr41_50.Size = New System.Drawing.Size(94, 16)
        Me.pbr41_50.Step = 1
        Me.pbr41_50.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr41_50.TabIndex = 4
        '
        'pbr11_20
        '
        Me.pbr11_20.Location = New System.Drawing.Point(368, 48)
        Me.pbr11_20.Name = "pbr11_20"
        Me.pbr11_20.Size = New System.Drawing.Size(94, 16)
        Me.pbr11_20.Step = 1
        Me.pbr11_20.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr11_20.TabIndex = 4
        '
        'pbr21_30
        '
        Me.pbr21_30.Location = New System.Drawing.Point(368, 64)
        Me.pbr21_30.Name = "pbr21_30"
        Me.pbr21_30.Size = New System.Drawing.Size(94, 16)
        Me.pbr21_30.Step = 1
        Me.pbr21_30.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr21_30.TabIndex = 4
        '
        'pbr31_40
        '
        Me.pbr31_40.Location = New System.Drawing.Point(368, 80)
        Me.pbr31_40.Name = "pbr31_40"
        Me.pbr31_40.Size = New System.Drawing.Size(94, 16)
        Me.pbr31_40.Step = 1
        Me.pbr31_40.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr31_40.TabIndex = 4
        '
        'lblDistance1
        '
        Me.lblDistance1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance1.ForeColor = System.Drawing.Color.Black
        Me.lblDistance1.Location = New System.Drawing.Point(40, 32)
        Me.lblDistance1.Name = "lblDistance1"
        Me.lblDistance1.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance1.TabIndex = 395
        Me.lblDistance1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance11
        '
        Me.lblDistance11.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance11.ForeColor = System.Drawing.Color.Black
        Me.lblDistance11.Location = New System.Drawing.Point(40, 48)
        Me.lblDistance11.Name = "lblDistance11"
        Me.lblDistance11.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance11.TabIndex = 395
        Me.lblDistance11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent41_50
        '
        Me.lblPercent41_50.BackColor = System.Drawing.Color.Black
        Me.lblPercent41_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent41_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent41_50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent41_50.ForeColor = System.Drawing.Color.White
        Me.lblPercent41_50.Image = CType(resources.GetObject("lblPercent41_50.Image"), System.Drawing.Image)
        Me.lblPercent41_50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent41_50.Location = New System.Drawing.Point(538, 96)
        Me.lblPercent41_50.Name = "lblPercent41_50"
        Me.lblPercent41_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent41_50.Size = New System.Drawing.Size(66, 16)
        Me.lblPercent41_50.TabIndex = 90
        Me.lblPercent41_50.Text = "0.000%"
        Me.lblPercent41_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent1_10
        '
        Me.lblPercent1_10.BackColor = System.Drawing.Color.Black
        Me.lblPercent1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent1_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent1_10.ForeColor = System.Drawing.Color.White
        Me.lblPercent1_10.Image = CType(resources.GetObject("lblPercent1_10.Image"), System.Drawing.Image)
        Me.lblPercent1_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent1_10.Location = New System.Drawing.Point(538, 32)
        Me.lblPercent1_10.Name = "lblPercent1_10"
        Me.lblPercent1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent1_10.Size = New System.Drawing.Size(66, 16)
        Me.lblPercent1_10.TabIndex = 90
        Me.lblPercent1_10.Text = "0.000%"
        Me.lblPercent1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance2
        '
        Me.lblDistance2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance2.ForeColor = System.Drawing.Color.Black
        Me.lblDistance2.Location = New System.Drawing.Point(72, 32)
        Me.lblDistance2.Name = "lblDistance2"
        Me.lblDistance2.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance2.TabIndex = 395
        Me.lblDistance2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance3
        '
        Me.lblDistance3.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance3.ForeColor = System.Drawing.Color.Black
        Me.lblDistance3.Location = New System.Drawing.Point(104, 32)
        Me.lblDistance3.Name = "lblDistance3"
        Me.lblDistance3.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance3.TabIndex = 395
        Me.lblDistance3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance4
        '
        Me.lblDistance4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance4.ForeColor = System.Drawing.Color.Black
        Me.lblDistance4.Location = New System.Drawing.Point(136, 32)
        Me.lblDistance4.Name = "lblDistance4"
        Me.lblDistance4.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance4.TabIndex = 395
        Me.lblDistance4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance5
        '
        Me.lblDistance5.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance5.ForeColor = System.Drawing.Color.Black
        Me.lblDistance5.Location = New System.Drawing.Point(168, 32)
        Me.lblDistance5.Name = "lblDistance5"
        Me.lblDistance5.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance5.TabIndex = 395
        Me.lblDistance5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance6
        '
        Me.lblDistance6.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance6.ForeColor = System.Drawing.Color.Black
        Me.lblDistance6.Location = New System.Drawing.Point(200, 32)
        Me.lblDistance6.Name = "lblDistance6"
        Me.lblDistance6.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance6.TabIndex = 395
        Me.lblDistance6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance7
        '
        Me.lblDistance7.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance7.ForeColor = System.Drawing.Color.Black
        Me.lblDistance7.Location = New System.Drawing.Point(232, 32)
        Me.lblDistance7.Name = "lblDistance7"
        Me.lblDistance7.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance7.TabIndex = 395
        Me.lblDistance7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance8
        '
        Me.lblDistance8.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance8.ForeColor = System.Drawing.Color.Black
        Me.lblDistance8.Location = New System.Drawing.Point(264, 32)
        Me.lblDistance8.Name = "lblDistance8"
        Me.lblDistance8.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance8.TabIndex = 395
        Me.lblDistance8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance9
        '
        Me.lblDistance9.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance9.ForeColor = System.Drawing.Color.Black
        Me.lblDistance9.Location = New System.Drawing.Point(296, 32)
        Me.lblDistance9.Name = "lblDistance9"
        Me.lblDistance9.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance9.TabIndex = 395
        Me.lblDistance9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance10
        '
        Me.lblDistance10.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance10.ForeColor = System.Drawing.Color.Black
        Me.lblDistance10.Location = New System.Drawing.Point(328, 32)
        Me.lblDistance10.Name = "lblDistance10"
        Me.lblDistance10.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance10.TabIndex = 395
        Me.lblDistance10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance18
        '
        Me.lblDistance18.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance18.ForeColor = System.Drawing.Color.Black
        Me.lblDistance18.Location = New System.Drawing.Point(264, 48)
        Me.lblDistance18.Name = "lblDistance18"
        Me.lblDistance18.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance18.TabIndex = 395
        Me.lblDistance18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance12
        '
        Me.lblDistance12.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance12.ForeColor = System.Drawing.Color.Black
        Me.lblDistance12.Location = New System.Drawing.Point(72, 48)
        Me.lblDistance12.Name = "lblDistance12"
        Me.lblDistance12.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance12.TabIndex = 395
        Me.lblDistance12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance19
        '
        Me.lblDistance19.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance19.ForeColor = System.Drawing.Color.Black
        Me.lblDistance19.Location = New System.Drawing.Point(296, 48)
        Me.lblDistance19.Name = "lblDistance19"
        Me.lblDistance19.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance19.TabIndex = 395
        Me.lblDistance19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance15
        '
        Me.lblDistance15.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance15.ForeColor = System.Drawing.Color.Black
        Me.lblDistance15.Location = New System.Drawing.Point(168, 48)
        Me.lblDistance15.Name = "lblDistance15"
        Me.lblDistance15.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance15.TabIndex = 395
        Me.lblDistance15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance20
        '
        Me.lblDistance20.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance20.ForeColor = System.Drawing.Color.Black
        Me.lblDistance20.Location = New System.Drawing.Point(328, 48)
        Me.lblDistance20.Name = "lblDistance20"
        Me.lblDistance20.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance20.TabIndex = 395
        Me.lblDistance20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent11_20
        '
        Me.lblPercent11_20.BackColor = System.Drawing.Color.Black
        Me.lblPercent11_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent11_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent11_20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent11_20.ForeColor = System.Drawing.Color.White
        Me.lblPercent11_20.Image = CType(resources.GetObject("lblPercent11_20.Image"), System.Drawing.Image)
        Me.lblPercent11_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent11_20.Location = New System.Drawing.Point(538, 48)
        Me.lblPercent11_20.Name = "lblPercent11_20"
        Me.lblPercent11_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent11_20.Size = New System.Drawing.Size(66, 16)
        Me.lblPercent11_20.TabIndex = 90
        Me.lblPercent11_20.Text = "0.000%"
        Me.lblPercent11_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance13
        '
        Me.lblDistance13.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance13.ForeColor = System.Drawing.Color.Black
        Me.lblDistance13.Location = New System.Drawing.Point(104, 48)
        Me.lblDistance13.Name = "lblDistance13"
        Me.lblDistance13.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance13.TabIndex = 395
        Me.lblDistance13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance17
        '
        Me.lblDistance17.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance17.ForeColor = System.Drawing.Color.Black
        Me.lblDistance17.Location = New System.Drawing.Point(232, 48)
        Me.lblDistance17.Name = "lblDistance17"
        Me.lblDistance17.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance17.TabIndex = 395
        Me.lblDistance17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance14
        '
        Me.lblDistance14.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance14.ForeColor = System.Drawing.Color.Black
        Me.lblDistance14.Location = New System.Drawing.Point(136, 48)
        Me.lblDistance14.Name = "lblDistance14"
        Me.lblDistance14.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance14.TabIndex = 395
        Me.lblDistance14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance16
        '
        Me.lblDistance16.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance16.ForeColor = System.Drawing.Color.Black
        Me.lblDistance16.Location = New System.Drawing.Point(200, 48)
        Me.lblDistance16.Name = "lblDistance16"
        Me.lblDistance16.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance16.TabIndex = 395
        Me.lblDistance16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance24
        '
        Me.lblDistance24.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance24.ForeColor = System.Drawing.Color.Black
        Me.lblDistance24.Location = New System.Drawing.Point(136, 64)
        Me.lblDistance24.Name = "lblDistance24"
        Me.lblDistance24.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance24.TabIndex = 395
        Me.lblDistance24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance27
        '
        Me.lblDistance27.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance27.ForeColor = System.Drawing.Color.Black
        Me.lblDistance27.Location = New System.Drawing.Point(232, 64)
        Me.lblDistance27.Name = "lblDistance27"
        Me.lblDistance27.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance27.TabIndex = 395
        Me.lblDistance27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance23
        '
        Me.lblDistance23.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance23.ForeColor = System.Drawing.Color.Black
        Me.lblDistance23.Location = New System.Drawing.Point(104, 64)
        Me.lblDistance23.Name = "lblDistance23"
        Me.lblDistance23.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance23.TabIndex = 395
        Me.lblDistance23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance21
        '
        Me.lblDistance21.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance21.ForeColor = System.Drawing.Color.Black
        Me.lblDistance21.Location = New System.Drawing.Point(40, 64)
        Me.lblDistance21.Name = "lblDistance21"
        Me.lblDistance21.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance21.TabIndex = 395
        Me.lblDistance21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent21_30
        '
        Me.lblPercent21_30.BackColor = System.Drawing.Color.Black
        Me.lblPercent21_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent21_30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent21_30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent21_30.ForeColor = System.Drawing.Color.White
        Me.lblPercent21_30.Image = CType(resources.GetObject("lblPercent21_30.Image"), System.Drawing.Image)
        Me.lblPercent21_30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent21_30.Location = New System.Drawing.Point(538, 64)
        Me.lblPercent21_30.Name = "lblPercent21_30"
        Me.lblPercent21_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent21_30.Size = New System.Drawing.Size(66, 16)
        Me.lblPercent21_30.TabIndex = 90
        Me.lblPercent21_30.Text = "0.000%"
        Me.lblPercent21_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance30
        '
        Me.lblDistance30.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance30.ForeColor = System.Drawing.Color.Black
        Me.lblDistance30.Location = New System.Drawing.Point(328, 64)
        Me.lblDistance30.Name = "lblDistance30"
        Me.lblDistance30.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance30.TabIndex = 395
        Me.lblDistance30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance25
        '
        Me.lblDistance25.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance25.ForeColor = System.Drawing.Color.Black
        Me.lblDistance25.Location = New System.Drawing.Point(168, 64)
        Me.lblDistance25.Name = "lblDistance25"
        Me.lblDistance25.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance25.TabIndex = 395
        Me.lblDistance25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance29
        '
        Me.lblDistance29.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance29.ForeColor = System.Drawing.Color.Black
        Me.lblDistance29.Location = New System.Drawing.Point(296, 64)
        Me.lblDistance29.Name = "lblDistance29"
        Me.lblDistance29.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance29.TabIndex = 395
        Me.lblDistance29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance22
        '
        Me.lblDistance22.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance22.ForeColor = System.Drawing.Color.Black
        Me.lblDistance22.Location = New System.Drawing.Point(72, 64)
        Me.lblDistance22.Name = "lblDistance22"
        Me.lblDistance22.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance22.TabIndex = 395
        Me.lblDistance22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance28
        '
        Me.lblDistance28.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance28.ForeColor = System.Drawing.Color.Black
        Me.lblDistance28.Location = New System.Drawing.Point(264, 64)
        Me.lblDistance28.Name = "lblDistance28"
        Me.lblDistance28.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance28.TabIndex = 395
        Me.lblDistance28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance26
        '
        Me.lblDistance26.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance26.ForeColor = System.Drawing.Color.Black
        Me.lblDistance26.Location = New System.Drawing.Point(200, 64)
        Me.lblDistance26.Name = "lblDistance26"
        Me.lblDistance26.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance26.TabIndex = 395
        Me.lblDistance26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn40
        '
        Me.btn40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn40.ForeColor = System.Drawing.Color.Black
        Me.btn40.Location = New System.Drawing.Point(8, 96)
        Me.btn40.Name = "btn40"
        Me.btn40.Size = New System.Drawing.Size(32, 16)
        Me.btn40.TabIndex = 91
        Me.btn40.Text = "40"
        '
        'lblDistance33
        '
        Me.lblDistance33.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance33.ForeColor = System.Drawing.Color.Black
        Me.lblDistance33.Location = New System.Drawing.Point(104, 80)
        Me.lblDistance33.Name = "lblDistance33"
        Me.lblDistance33.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance33.TabIndex = 395
        Me.lblDistance33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance35
        '
        Me.lblDistance35.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance35.ForeColor = System.Drawing.Color.Black
        Me.lblDistance35.Location = New System.Drawing.Point(168, 80)
        Me.lblDistance35.Name = "lblDistance35"
        Me.lblDistance35.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance35.TabIndex = 395
        Me.lblDistance35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent31_40
        '
        Me.lblPercent31_40.BackColor = System.Drawing.Color.Black
        Me.lblPercent31_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent31_40.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent31_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent31_40.ForeColor = System.Drawing.Color.White
        Me.lblPercent31_40.Image = CType(resources.GetObject("lblPercent31_40.Image"), System.Drawing.Image)
        Me.lblPercent31_40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent31_40.Location = New System.Drawing.Point(538, 80)
        Me.lblPercent31_40.Name = "lblPercent31_40"
        Me.lblPercent31_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent31_40.Size = New System.Drawing.Size(66, 16)
        Me.lblPercent31_40.TabIndex = 90
        Me.lblPercent31_40.Text = "0.000%"
        Me.lblPercent31_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance32
        '
        Me.lblDistance32.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance32.ForeColor = System.Drawing.Color.Black
        Me.lblDistance32.Location = New System.Drawing.Point(72, 80)
        Me.lblDistance32.Name = "lblDistance32"
        Me.lblDistance32.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance32.TabIndex = 395
        Me.lblDistance32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance38
        '
        Me.lblDistance38.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance38.ForeColor = System.Drawing.Color.Black
        Me.lblDistance38.Location = New System.Drawing.Point(264, 80)
        Me.lblDistance38.Name = "lblDistance38"
        Me.lblDistance38.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance38.TabIndex = 395
        Me.lblDistance38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance36
        '
        Me.lblDistance36.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance36.ForeColor = System.Drawing.Color.Black
        Me.lblDistance36.Location = New System.Drawing.Point(200, 80)
        Me.lblDistance36.Name = "lblDistance36"
        Me.lblDistance36.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance36.TabIndex = 395
        Me.lblDistance36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance40
        '
        Me.lblDistance40.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance40.ForeColor = System.Drawing.Color.Black
        Me.lblDistance40.Location = New System.Drawing.Point(328, 80)
        Me.lblDistance40.Name = "lblDistance40"
        Me.lblDistance40.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance40.TabIndex = 395
        Me.lblDistance40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance39
        '
        Me.lblDistance39.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance39.ForeColor = System.Drawing.Color.Black
        Me.lblDistance39.Location = New System.Drawing.Point(296, 80)
        Me.lblDistance39.Name = "lblDistance39"
        Me.lblDistance39.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance39.TabIndex = 395
        Me.lblDistance39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance31
        '
        Me.lblDistance31.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance31.ForeColor = System.Drawing.Color.Black
        Me.lblDistance31.Location = New System.Drawing.Point(40, 80)
        Me.lblDistance31.Name = "lblDistance31"
        Me.lblDistance31.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance31.TabIndex = 395
        Me.lblDistance31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance34
        '
        Me.lblDistance34.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance34.ForeColor = System.Drawing.Color.Black
        Me.lblDistance34.Location = New System.Drawing.Point(136, 80)
        Me.lblDistance34.Name = "lblDistance34"
        Me.lblDistance34.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance34.TabIndex = 395
        Me.lblDistance34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance37
        '
        Me.lblDistance37.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance37.ForeColor = System.Drawing.Color.Black
        Me.lblDistance37.Location = New System.Drawing.Point(232, 80)
        Me.lblDistance37.Name = "lblDistance37"
        Me.lblDistance37.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance37.TabIndex = 395
        Me.lblDistance37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.Black
        Me.btn0.Location = New System.Drawing.Point(8, 32)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(32, 16)
        Me.btn0.TabIndex = 91
        Me.btn0.Text = "0"
        '
        'btnAdd6
        '
        Me.btnAdd6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd6.ForeColor = System.Drawing.Color.Black
        Me.btnAdd6.Location = New System.Drawing.Point(200, 16)
        Me.btnAdd6.Name = "btnAdd6"
        Me.btnAdd6.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd6.TabIndex = 91
        Me.btnAdd6.Text = "6"
        '
        'btnAdd2
        '
        Me.btnAdd2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd2.ForeColor = System.Drawing.Color.Black
        Me.btnAdd2.Location = New System.Drawing.Point(72, 16)
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd2.TabIndex = 91
        Me.btnAdd2.Text = "2"
        '
        'btnAdd4
        '
        Me.btnAdd4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd4.ForeColor = System.Drawing.Color.Black
        Me.btnAdd4.Location = New System.Drawing.Point(136, 16)
        Me.btnAdd4.Name = "btnAdd4"
        Me.btnAdd4.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd4.TabIndex = 91
        Me.btnAdd4.Text = "4"
        '
        'btnAdd8
        '
        Me.btnAdd8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd8.ForeColor = System.Drawing.Color.Black
        Me.btnAdd8.Location = New System.Drawing.Point(264, 16)
        Me.btnAdd8.Name = "btnAdd8"
        Me.btnAdd8.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd8.TabIndex = 91
        Me.btnAdd8.Text = "8"
        '
        'btnAdd9
        '
        Me.btnAdd9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd9.ForeColor = System.Drawing.Color.Black
        Me.btnAdd9.Location = New System.Drawing.Point(296, 16)
        Me.btnAdd9.Name = "btnAdd9"
        Me.btnAdd9.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd9.TabIndex = 91
        Me.btnAdd9.Text = "9"
        '
        'btnAdd7
        '
        Me.btnAdd7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd7.ForeColor = System.Drawing.Color.Black
        Me.btnAdd7.Location = New System.Drawing.Point(232, 16)
        Me.btnAdd7.Name = "btnAdd7"
        Me.btnAdd7.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd7.TabIndex = 91
        Me.btnAdd7.Text = "7"
        '
        'btnAdd3
        '
        Me.btnAdd3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd3.ForeColor = System.Drawing.Color.Black
        Me.btnAdd3.Location = New System.Drawing.Point(104, 16)
        Me.btnAdd3.Name = "btnAdd3"
        Me.btnAdd3.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd3.TabIndex = 91
        Me.btnAdd3.Text = "3"
        '
        'btnAdd1
        '
        Me.btnAdd1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd1.ForeColor = System.Drawing.Color.Black
        Me.btnAdd1.Location = New System.Drawing.Point(40, 16)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd1.TabIndex = 91
        Me.btnAdd1.Text = "1"
        '
        'btnAdd5
        '
        Me.btnAdd5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd5.ForeColor = System.Drawing.Color.Black
        Me.btnAdd5.Location = New System.Drawing.Point(168, 16)
        Me.btnAdd5.Name = "btnAdd5"
        Me.btnAdd5.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd5.TabIndex = 91
        Me.btnAdd5.Text = "5"
        '
        'btnAdd10
        '
        Me.btnAdd10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAdd10.ForeColor = System.Drawing.Color.Black
        Me.btnAdd10.Location = New System.Drawing.Point(328, 16)
        Me.btnAdd10.Name = "btnAdd10"
        Me.btnAdd10.Size = New System.Drawing.Size(32, 16)
        Me.btnAdd10.TabIndex = 91
        Me.btnAdd10.Text = "10"
        '
        'btnBlank
        '
        Me.btnBlank.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnBlank.ForeColor = System.Drawing.Color.Black
        Me.btnBlank.Location = New System.Drawing.Point(8, 16)
        Me.btnBlank.Name = "btnBlank"
        Me.btnBlank.Size = New System.Drawing.Size(32, 16)
        Me.btnBlank.TabIndex = 91
        '
        'btn10
        '
        Me.btn10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn10.ForeColor = System.Drawing.Color.Black
        Me.btn10.Location = New System.Drawing.Point(8, 48)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(32, 16)
        Me.btn10.TabIndex = 91
        Me.btn10.Text = "10"
        '
        'btn20
        '
        Me.btn20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn20.ForeColor = System.Drawing.Color.Black
        Me.btn20.Location = New System.Drawing.Point(8, 64)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(32, 16)
        Me.btn20.TabIndex = 91
        Me.btn20.Text = "20"
        '
        'btn30
        '
        Me.btn30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn30.ForeColor = System.Drawing.Color.Black
        Me.btn30.Location = New System.Drawing.Point(8, 80)
        Me.btn30.Name = "btn30"
        Me.btn30.Size = New System.Drawing.Size(32, 16)
        Me.btn30.TabIndex = 91
        Me.btn30.Text = "30"
        '
        'btnDistancePercentage
        '
        Me.btnDistancePercentage.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnDistancePercentage.ForeColor = System.Drawing.Color.Black
        Me.btnDistancePercentage.Location = New System.Drawing.Point(368, 16)
        Me.btnDistancePercentage.Name = "btnDistancePercentage"
        Me.btnDistancePercentage.Size = New System.Drawing.Size(236, 16)
        Me.btnDistancePercentage.TabIndex = 91
        Me.btnDistancePercentage.Text = "%"
        '
        'lblDistance46
        '
        Me.lblDistance46.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance46.ForeColor = System.Drawing.Color.Black
        Me.lblDistance46.Location = New System.Drawing.Point(200, 96)
        Me.lblDistance46.Name = "lblDistance46"
        Me.lblDistance46.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance46.TabIndex = 395
        Me.lblDistance46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance50
        '
        Me.lblDistance50.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance50.ForeColor = System.Drawing.Color.Black
        Me.lblDistance50.Location = New System.Drawing.Point(328, 96)
        Me.lblDistance50.Name = "lblDistance50"
        Me.lblDistance50.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance50.TabIndex = 395
        Me.lblDistance50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance49
        '
        Me.lblDistance49.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance49.ForeColor = System.Drawing.Color.Black
        Me.lblDistance49.Location = New System.Drawing.Point(296, 96)
        Me.lblDistance49.Name = "lblDistance49"
        Me.lblDistance49.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance49.TabIndex = 395
        Me.lblDistance49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance41
        '
        Me.lblDistance41.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance41.ForeColor = System.Drawing.Color.Black
        Me.lblDistance41.Location = New System.Drawing.Point(40, 96)
        Me.lblDistance41.Name = "lblDistance41"
        Me.lblDistance41.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance41.TabIndex = 395
        Me.lblDistance41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance44
        '
        Me.lblDistance44.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance44.ForeColor = System.Drawing.Color.Black
        Me.lblDistance44.Location = New System.Drawing.Point(136, 96)
        Me.lblDistance44.Name = "lblDistance44"
        Me.lblDistance44.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance44.TabIndex = 395
        Me.lblDistance44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance47
        '
        Me.lblDistance47.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance47.ForeColor = System.Drawing.Color.Black
        Me.lblDistance47.Location = New System.Drawing.Point(232, 96)
        Me.lblDistance47.Name = "lblDistance47"
        Me.lblDistance47.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance47.TabIndex = 395
        Me.lblDistance47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance48
        '
        Me.lblDistance48.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance48.ForeColor = System.Drawing.Color.Black
        Me.lblDistance48.Location = New System.Drawing.Point(264, 96)
        Me.lblDistance48.Name = "lblDistance48"
        Me.lblDistance48.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance48.TabIndex = 395
        Me.lblDistance48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance42
        '
        Me.lblDistance42.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance42.ForeColor = System.Drawing.Color.Black
        Me.lblDistance42.Location = New System.Drawing.Point(72, 96)
        Me.lblDistance42.Name = "lblDistance42"
        Me.lblDistance42.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance42.TabIndex = 395
        Me.lblDistance42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance45
        '
        Me.lblDistance45.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance45.ForeColor = System.Drawing.Color.Black
        Me.lblDistance45.Location = New System.Drawing.Point(168, 96)
        Me.lblDistance45.Name = "lblDistance45"
        Me.lblDistance45.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance45.TabIndex = 395
        Me.lblDistance45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance43
        '
        Me.lblDistance43.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance43.ForeColor = System.Drawing.Color.Black
        Me.lblDistance43.Location = New System.Drawing.Point(104, 96)
        Me.lblDistance43.Name = "lblDistance43"
        Me.lblDistance43.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance43.TabIndex = 395
        Me.lblDistance43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance1_10
        '
        Me.lblDistance1_10.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance1_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance1_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance1_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDistance1_10.Location = New System.Drawing.Point(462, 32)
        Me.lblDistance1_10.Name = "lblDistance1_10"
        Me.lblDistance1_10.Size = New System.Drawing.Size(76, 16)
        Me.lblDistance1_10.TabIndex = 395
        Me.lblDistance1_10.Text = "0"
        Me.lblDistance1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance11_20
        '
        Me.lblDistance11_20.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance11_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance11_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance11_20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance11_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDistance11_20.Location = New System.Drawing.Point(462, 48)
        Me.lblDistance11_20.Name = "lblDistance11_20"
        Me.lblDistance11_20.Size = New System.Drawing.Size(76, 16)
        Me.lblDistance11_20.TabIndex = 395
        Me.lblDistance11_20.Text = "0"
        Me.lblDistance11_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance31_40
        '
        Me.lblDistance31_40.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance31_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance31_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance31_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance31_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDistance31_40.Location = New System.Drawing.Point(462, 80)
        Me.lblDistance31_40.Name = "lblDistance31_40"
        Me.lblDistance31_40.Size = New System.Drawing.Size(76, 16)
        Me.lblDistance31_40.TabIndex = 395
        Me.lblDistance31_40.Text = "0"
        Me.lblDistance31_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance41_50
        '
        Me.lblDistance41_50.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance41_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance41_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance41_50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance41_50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDistance41_50.Location = New System.Drawing.Point(462, 96)
        Me.lblDistance41_50.Name = "lblDistance41_50"
        Me.lblDistance41_50.Size = New System.Drawing.Size(76, 16)
        Me.lblDistance41_50.TabIndex = 395
        Me.lblDistance41_50.Text = "0"
        Me.lblDistance41_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpSource
        '
        Me.grpSource.Controls.Add(Me.imgS7)
        Me.grpSource.Controls.Add(Me.lblSExtra)
        Me.grpSource.Controls.Add(Me.imgS1)
        Me.grpSource.Controls.Add(Me.imgS2)
        Me.grpSource.Controls.Add(Me.imgS3)
        Me.grpSource.Controls.Add(Me.imgS4)
        Me.grpSource.Controls.Add(Me.imgS5)
        Me.grpSource.Controls.Add(Me.imgS6)
        Me.grpSource.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSource.ForeColor = System.Drawing.Color.Blue
        Me.grpSource.Location = New System.Drawing.Point(3, 1)
        Me.grpSource.Name = "grpSource"
        Me.grpSource.Size = New System.Drawing.Size(220, 47)
        Me.grpSource.TabIndex = 225
        Me.grpSource.TabStop = False
        '
        'imgS7
        '
        Me.imgS7.Image = CType(resources.GetObject("imgS7.Image"), System.Drawing.Image)
        Me.imgS7.Location = New System.Drawing.Point(188, 15)
        Me.imgS7.Name = "imgS7"
        Me.imgS7.Size = New System.Drawing.Size(25, 25)
        Me.imgS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS7.TabIndex = 8
        Me.imgS7.TabStop = False
        '
        'lblSExtra
        '
        Me.lblSExtra.BackColor = System.Drawing.SystemColors.Control
        Me.lblSExtra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSExtra.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSExtra.ForeColor = System.Drawing.Color.Black
        Me.lblSExtra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSExtra.Location = New System.Drawing.Point(167, 13)
        Me.lblSExtra.Name = "lblSExtra"
        Me.lblSExtra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSExtra.Size = New System.Drawing.Size(26, 23)
        Me.lblSExtra.TabIndex = 81
        Me.lblSExtra.Text = "+"
        Me.lblSExtra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgS1
        '
        Me.imgS1.Image = CType(resources.GetObject("imgS1.Image"), System.Drawing.Image)
        Me.imgS1.Location = New System.Drawing.Point(6, 15)
        Me.imgS1.Name = "imgS1"
        Me.imgS1.Size = New System.Drawing.Size(25, 25)
        Me.imgS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS1.TabIndex = 8
        Me.imgS1.TabStop = False
        '
        'imgS2
        '
        Me.imgS2.Image = CType(resources.GetObject("imgS2.Image"), System.Drawing.Image)
        Me.imgS2.Location = New System.Drawing.Point(33, 15)
        Me.imgS2.Name = "imgS2"
        Me.imgS2.Size = New System.Drawing.Size(25, 25)
        Me.imgS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS2.TabIndex = 8
        Me.imgS2.TabStop = False
        '
        'imgS3
        '
        Me.imgS3.Image = CType(resources.GetObject("imgS3.Image"), System.Drawing.Image)
        Me.imgS3.Location = New System.Drawing.Point(60, 15)
        Me.imgS3.Name = "imgS3"
        Me.imgS3.Size = New System.Drawing.Size(25, 25)
        Me.imgS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS3.TabIndex = 8
        Me.imgS3.TabStop = False
        '
        'imgS4
        '
        Me.imgS4.Image = CType(resources.GetObject("imgS4.Image"), System.Drawing.Image)
        Me.imgS4.Location = New System.Drawing.Point(87, 15)
        Me.imgS4.Name = "imgS4"
        Me.imgS4.Size = New System.Drawing.Size(25, 25)
        Me.imgS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS4.TabIndex = 8
        Me.imgS4.TabStop = False
        '
        'imgS5
        '
        Me.imgS5.Image = CType(resources.GetObject("imgS5.Image"), System.Drawing.Image)
        Me.imgS5.Location = New System.Drawing.Point(115, 15)
        Me.imgS5.Name = "imgS5"
        Me.imgS5.Size = New System.Drawing.Size(25, 25)
        Me.imgS5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS5.TabIndex = 8
        Me.imgS5.TabStop = False
        '
        'imgS6
        '
        Me.imgS6.Image = CType(resources.GetObject("imgS6.Image"), System.Drawing.Image)
        Me.imgS6.Location = New System.Drawing.Point(142, 15)
        Me.imgS6.Name = "imgS6"
        Me.imgS6.Size = New System.Drawing.Size(25, 25)
        Me.imgS6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS6.TabIndex = 8
        Me.imgS6.TabStop = False
        '
        'frmHeadTail
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(626, 230)
        Me.Controls.Add(Me.grpSource)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.grpMaxMin)
        Me.Controls.Add(Me.rtbStatistic)
        Me.Controls.Add(Me.chkShowBallEffect)
        Me.Controls.Add(Me.grpSumStatistic)
        Me.Controls.Add(Me.cmdPause)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHeadTail"
        Me.Text = "有頭尾號碼相距5出現過嗎?"
        Me.grpMaxMin.ResumeLayout(False)
        Me.grpSumStatistic.ResumeLayout(False)
        Me.grpSource.ResumeLayout(False)
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
