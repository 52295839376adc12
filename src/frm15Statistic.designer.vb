Partial Class frm15Statistic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm15Statistic))
        Me.lblA = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.chkShowBallEffect = New System.Windows.Forms.CheckBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.grpSumStatistic = New System.Windows.Forms.GroupBox
        Me.pbr0_2 = New System.Windows.Forms.ProgressBar
        Me.lblPercent0_2 = New System.Windows.Forms.Label
        Me.btn0_2 = New System.Windows.Forms.Button
        Me.lblSum0_2 = New System.Windows.Forms.Label
        Me.pbr0 = New System.Windows.Forms.ProgressBar
        Me.lblPercent0 = New System.Windows.Forms.Label
        Me.btn0 = New System.Windows.Forms.Button
        Me.lblSum0 = New System.Windows.Forms.Label
        Me.pbr1_2 = New System.Windows.Forms.ProgressBar
        Me.pbr8_2 = New System.Windows.Forms.ProgressBar
        Me.pbr5_2 = New System.Windows.Forms.ProgressBar
        Me.pbr7_2 = New System.Windows.Forms.ProgressBar
        Me.pbr9_2 = New System.Windows.Forms.ProgressBar
        Me.pbr10_2 = New System.Windows.Forms.ProgressBar
        Me.pbr11_2 = New System.Windows.Forms.ProgressBar
        Me.pbr12_2 = New System.Windows.Forms.ProgressBar
        Me.pbr13_2 = New System.Windows.Forms.ProgressBar
        Me.pbr14_2 = New System.Windows.Forms.ProgressBar
        Me.pbr15_2 = New System.Windows.Forms.ProgressBar
        Me.pbr2_2 = New System.Windows.Forms.ProgressBar
        Me.pbr3_2 = New System.Windows.Forms.ProgressBar
        Me.pbr4_2 = New System.Windows.Forms.ProgressBar
        Me.pbr6_2 = New System.Windows.Forms.ProgressBar
        Me.lblPercent9_2 = New System.Windows.Forms.Label
        Me.lblPercent8_2 = New System.Windows.Forms.Label
        Me.lblPercent7_2 = New System.Windows.Forms.Label
        Me.lblPercent5_2 = New System.Windows.Forms.Label
        Me.lblPercent15_2 = New System.Windows.Forms.Label
        Me.lblPercent10_2 = New System.Windows.Forms.Label
        Me.lblPercent11_2 = New System.Windows.Forms.Label
        Me.lblPercent12_2 = New System.Windows.Forms.Label
        Me.lblPercent13_2 = New System.Windows.Forms.Label
        Me.lblPercent14_2 = New System.Windows.Forms.Label
        Me.lblPercent1_2 = New System.Windows.Forms.Label
        Me.lblPercent2_2 = New System.Windows.Forms.Label
        Me.lblPercent3_2 = New System.Windows.Forms.Label
        Me.btn5_2 = New System.Windows.Forms.Button
        Me.lblPercent4_2 = New System.Windows.Forms.Label
        Me.lblPercent6_2 = New System.Windows.Forms.Label
        Me.btn1_2 = New System.Windows.Forms.Button
        Me.btnTitle_2 = New System.Windows.Forms.Button
        Me.btn2_2 = New System.Windows.Forms.Button
        Me.btn3_2 = New System.Windows.Forms.Button
        Me.btn4_2 = New System.Windows.Forms.Button
        Me.btnSumPercentage_2 = New System.Windows.Forms.Button
        Me.btn7_2 = New System.Windows.Forms.Button
        Me.btn6_2 = New System.Windows.Forms.Button
        Me.btn10_2 = New System.Windows.Forms.Button
        Me.btn9_2 = New System.Windows.Forms.Button
        Me.btn8_2 = New System.Windows.Forms.Button
        Me.btn13_2 = New System.Windows.Forms.Button
        Me.btn14_2 = New System.Windows.Forms.Button
        Me.btn15_2 = New System.Windows.Forms.Button
        Me.btn11_2 = New System.Windows.Forms.Button
        Me.btn12_2 = New System.Windows.Forms.Button
        Me.lblSum1_2 = New System.Windows.Forms.Label
        Me.lblSum2_2 = New System.Windows.Forms.Label
        Me.lblSum3_2 = New System.Windows.Forms.Label
        Me.lblSum4_2 = New System.Windows.Forms.Label
        Me.lblSum5_2 = New System.Windows.Forms.Label
        Me.lblSum6_2 = New System.Windows.Forms.Label
        Me.lblSum7_2 = New System.Windows.Forms.Label
        Me.lblSum8_2 = New System.Windows.Forms.Label
        Me.lblSum9_2 = New System.Windows.Forms.Label
        Me.lblSum10_2 = New System.Windows.Forms.Label
        Me.lblSum11_2 = New System.Windows.Forms.Label
        Me.lblSum12_2 = New System.Windows.Forms.Label
        Me.lblSum13_2 = New System.Windows.Forms.Label
        Me.lblSum14_2 = New System.Windows.Forms.Label
        Me.lblSum15_2 = New System.Windows.Forms.Label
        Me.pbr1 = New System.Windows.Forms.ProgressBar
        Me.pbr8 = New System.Windows.Forms.ProgressBar
        Me.pbr5 = New System.Windows.Forms.ProgressBar
        Me.pbr7 = New System.Windows.Forms.ProgressBar
        Me.pbr9 = New System.Windows.Forms.ProgressBar
        Me.pbr10 = New System.Windows.Forms.ProgressBar
        Me.pbr11 = New System.Windows.Forms.ProgressBar
        Me.pbr12 = New System.Windows.Forms.ProgressBar
        Me.pbr13 = New System.Windows.Forms.ProgressBar
        Me.pbr14 = New System.Windows.Forms.ProgressBar
        Me.pbr15 = New System.Windows.Forms.ProgressBar
        Me.pbr2 = New System.Windows.Forms.ProgressBar
        Me.pbr3 = New System.Windows.Forms.ProgressBar
        Me.pbr4 = New System.Windows.Forms.ProgressBar
        Me.pbr6 = New System.Windows.Forms.ProgressBar
        Me.lblPercent9 = New System.Windows.Forms.Label
        Me.lblPercent8 = New System.Windows.Forms.Label
        Me.lblPercent7 = New System.Windows.Forms.Label
        Me.lblPercent5 = New System.Windows.Forms.Label
        Me.lblPercent15 = New System.Windows.Forms.Label
        Me.lblPercent10 = New System.Windows.Forms.Label
        Me.lblPercent11 = New System.Windows.Forms.Label
        Me.lblPercent12 = New System.Windows.Forms.Label
        Me.lblPercent13 = New System.Windows.Forms.Label
        Me.lblPercent14 = New System.Windows.Forms.Label
        Me.lblPercent1 = New System.Windows.Forms.Label
        Me.lblPercent2 = New System.Windows.Forms.Label
        Me.lblPercent3 = New System.Windows.Forms.Label
        Me.btn5 = New System.Windows.Forms.Button
        Me.lblPercent4 = New System.Windows.Forms.Label
        Me.lblPercent6 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.btnTitle = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn4 = New System.Windows.Forms.Button
        Me.btnSumPercentage = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn13 = New System.Windows.Forms.Button
        Me.btn14 = New System.Windows.Forms.Button
        Me.btn15 = New System.Windows.Forms.Button
        Me.btn11 = New System.Windows.Forms.Button
        Me.btn12 = New System.Windows.Forms.Button
        Me.lblSum1 = New System.Windows.Forms.Label
        Me.lblSum2 = New System.Windows.Forms.Label
        Me.lblSum3 = New System.Windows.Forms.Label
        Me.lblSum4 = New System.Windows.Forms.Label
        Me.lblSum5 = New System.Windows.Forms.Label
        Me.lblSum6 = New System.Windows.Forms.Label
        Me.lblSum7 = New System.Windows.Forms.Label
        Me.lblSum8 = New System.Windows.Forms.Label
        Me.lblSum9 = New System.Windows.Forms.Label
        Me.lblSum10 = New System.Windows.Forms.Label
        Me.lblSum11 = New System.Windows.Forms.Label
        Me.lblSum12 = New System.Windows.Forms.Label
        Me.lblSum13 = New System.Windows.Forms.Label
        Me.lblSum14 = New System.Windows.Forms.Label
        Me.lblSum15 = New System.Windows.Forms.Label
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblMaxCount = New System.Windows.Forms.Label
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.grpSource = New System.Windows.Forms.GroupBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.grpMaxMin = New System.Windows.Forms.GroupBox
        Me.rtbStatistic = New System.Windows.Forms.RichTextBox
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.grpSumStatistic.SuspendLayout()
        Me.grpSource.SuspendLayout()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMaxMin.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblA
        '
        Me.lblA.ForeColor = System.Drawing.Color.Black
        Me.lblA.Location = New System.Drawing.Point(4, 16)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(124, 16)
        Me.lblA.TabIndex = 0
        Me.lblA.Text = "最高連續記錄: "
        '
        'lblB
        '
        Me.lblB.ForeColor = System.Drawing.Color.Black
        Me.lblB.Location = New System.Drawing.Point(4, 32)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(124, 16)
        Me.lblB.TabIndex = 0
        Me.lblB.Text = "最低連續記錄:"
        '
        'chkShowBallEffect
        '
        Me.chkShowBallEffect.Checked = True
        Me.chkShowBallEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowBallEffect.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowBallEffect.Location = New System.Drawing.Point(16, 63)
        Me.chkShowBallEffect.Name = "chkShowBallEffect"
        Me.chkShowBallEffect.Size = New System.Drawing.Size(304, 24)
        Me.chkShowBallEffect.TabIndex = 222
        Me.chkShowBallEffect.Text = "顯示號碼波效果 (如果不顯示, 計算時間會大大減少)"
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(638, 384)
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
        Me.lblProgress.Location = New System.Drawing.Point(1, 400)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(478, 16)
        Me.lblProgress.TabIndex = 217
        '
        'ProgressBar
        '
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(-2, 384)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(512, 16)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 216
        '
        'grpSumStatistic
        '
        Me.grpSumStatistic.Controls.Add(Me.pbr0_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent0_2)
        Me.grpSumStatistic.Controls.Add(Me.btn0_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum0_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr0)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent0)
        Me.grpSumStatistic.Controls.Add(Me.btn0)
        Me.grpSumStatistic.Controls.Add(Me.lblSum0)
        Me.grpSumStatistic.Controls.Add(Me.pbr1_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr8_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr5_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr7_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr9_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr10_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr11_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr12_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr13_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr14_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr15_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr2_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr3_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr4_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr6_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent9_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent8_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent7_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent5_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent15_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent10_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent11_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent12_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent13_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent14_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent1_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent2_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent3_2)
        Me.grpSumStatistic.Controls.Add(Me.btn5_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent4_2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent6_2)
        Me.grpSumStatistic.Controls.Add(Me.btn1_2)
        Me.grpSumStatistic.Controls.Add(Me.btnTitle_2)
        Me.grpSumStatistic.Controls.Add(Me.btn2_2)
        Me.grpSumStatistic.Controls.Add(Me.btn3_2)
        Me.grpSumStatistic.Controls.Add(Me.btn4_2)
        Me.grpSumStatistic.Controls.Add(Me.btnSumPercentage_2)
        Me.grpSumStatistic.Controls.Add(Me.btn7_2)
        Me.grpSumStatistic.Controls.Add(Me.btn6_2)
        Me.grpSumStatistic.Controls.Add(Me.btn10_2)
        Me.grpSumStatistic.Controls.Add(Me.btn9_2)
        Me.grpSumStatistic.Controls.Add(Me.btn8_2)
        Me.grpSumStatistic.Controls.Add(Me.btn13_2)
        Me.grpSumStatistic.Controls.Add(Me.btn14_2)
        Me.grpSumStatistic.Controls.Add(Me.btn15_2)
        Me.grpSumStatistic.Controls.Add(Me.btn11_2)
        Me.grpSumStatistic.Controls.Add(Me.btn12_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum1_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum2_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum3_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum4_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum5_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum6_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum7_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum8_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum9_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum10_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum11_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum12_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum13_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum14_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum15_2)
        Me.grpSumStatistic.Controls.Add(Me.pbr1)
        Me.grpSumStatistic.Controls.Add(Me.pbr8)
        Me.grpSumStatistic.Controls.Add(Me.pbr5)
        Me.grpSumStatistic.Controls.Add(Me.pbr7)
        Me.grpSumStatistic.Controls.Add(Me.pbr9)
        Me.grpSumStatistic.Controls.Add(Me.pbr10)
        Me.grpSumStatistic.Controls.Add(Me.pbr11)
        Me.grpSumStatistic.Controls.Add(Me.pbr12)
        Me.grpSumStatistic.Controls.Add(Me.pbr13)
        Me.grpSumStatistic.Controls.Add(Me.pbr14)
        Me.grpSumStatistic.Controls.Add(Me.pbr15)
        Me.grpSumStatistic.Controls.Add(Me.pbr2)
        Me.grpSumStatistic.Controls.Add(Me.pbr3)
        Me.grpSumStatistic.Controls.Add(Me.pbr4)
        Me.grpSumStatistic.Controls.Add(Me.pbr6)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent9)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent8)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent7)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent5)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent15)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent10)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent11)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent12)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent13)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent14)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent1)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent2)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent3)
        Me.grpSumStatistic.Controls.Add(Me.btn5)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent4)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent6)
        Me.grpSumStatistic.Controls.Add(Me.btn1)
        Me.grpSumStatistic.Controls.Add(Me.btnTitle)
        Me.grpSumStatistic.Controls.Add(Me.btn2)
        Me.grpSumStatistic.Controls.Add(Me.btn3)
        Me.grpSumStatistic.Controls.Add(Me.btn4)
        Me.grpSumStatistic.Controls.Add(Me.btnSumPercentage)
        Me.grpSumStatistic.Controls.Add(Me.btn7)
        Me.grpSumStatistic.Controls.Add(Me.btn6)
        Me.grpSumStatistic.Controls.Add(Me.btn10)
        Me.grpSumStatistic.Controls.Add(Me.btn9)
        Me.grpSumStatistic.Controls.Add(Me.btn8)
        Me.grpSumStatistic.Controls.Add(Me.btn13)
        Me.grpSumStatistic.Controls.Add(Me.btn14)
        Me.grpSumStatistic.Controls.Add(Me.btn15)
        Me.grpSumStatistic.Controls.Add(Me.btn11)
        Me.grpSumStatistic.Controls.Add(Me.btn12)
        Me.grpSumStatistic.Controls.Add(Me.lblSum1)
        Me.grpSumStatistic.Controls.Add(Me.lblSum2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum3)
        Me.grpSumStatistic.Controls.Add(Me.lblSum4)
        Me.grpSumStatistic.Controls.Add(Me.lblSum5)
        Me.grpSumStatistic.Controls.Add(Me.lblSum6)
        Me.grpSumStatistic.Controls.Add(Me.lblSum7)
        Me.grpSumStatistic.Controls.Add(Me.lblSum8)
        Me.grpSumStatistic.Controls.Add(Me.lblSum9)
        Me.grpSumStatistic.Controls.Add(Me.lblSum10)
        Me.grpSumStatistic.Controls.Add(Me.lblSum11)
        Me.grpSumStatistic.Controls.Add(Me.lblSum12)
        Me.grpSumStatistic.Controls.Add(Me.lblSum13)
        Me.grpSumStatistic.Controls.Add(Me.lblSum14)
        Me.grpSumStatistic.Controls.Add(Me.lblSum15)
        Me.grpSumStatistic.Location = New System.Drawing.Point(8, 80)
        Me.grpSumStatistic.Name = "grpSumStatistic"
        Me.grpSumStatistic.Size = New System.Drawing.Size(688, 296)
        Me.grpSumStatistic.TabIndex = 224
        Me.grpSumStatistic.TabStop = False
        '
        'pbr0_2
        '
        Me.pbr0_2.Location = New System.Drawing.Point(376, 34)
        Me.pbr0_2.Name = "pbr0_2"
        Me.pbr0_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr0_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr0_2.TabIndex = 462
        '
        'lblPercent0_2
        '
        Me.lblPercent0_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent0_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent0_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent0_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent0_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent0_2.Image = CType(resources.GetObject("lblPercent0_2.Image"), System.Drawing.Image)
        Me.lblPercent0_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent0_2.Location = New System.Drawing.Point(626, 34)
        Me.lblPercent0_2.Name = "lblPercent0_2"
        Me.lblPercent0_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent0_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent0_2.TabIndex = 463
        Me.lblPercent0_2.Text = "0%"
        Me.lblPercent0_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn0_2
        '
        Me.btn0_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn0_2.ForeColor = System.Drawing.Color.Black
        Me.btn0_2.Location = New System.Drawing.Point(343, 34)
        Me.btn0_2.Name = "btn0_2"
        Me.btn0_2.Size = New System.Drawing.Size(32, 16)
        Me.btn0_2.TabIndex = 464
        Me.btn0_2.Text = "重複"
        '
        'lblSum0_2
        '
        Me.lblSum0_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum0_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum0_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum0_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum0_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum0_2.Location = New System.Drawing.Point(588, 34)
        Me.lblSum0_2.Name = "lblSum0_2"
        Me.lblSum0_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum0_2.TabIndex = 465
        Me.lblSum0_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr0
        '
        Me.pbr0.Location = New System.Drawing.Point(41, 34)
        Me.pbr0.Name = "pbr0"
        Me.pbr0.Size = New System.Drawing.Size(212, 16)
        Me.pbr0.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr0.TabIndex = 458
        '
        'lblPercent0
        '
        Me.lblPercent0.BackColor = System.Drawing.Color.Black
        Me.lblPercent0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent0.ForeColor = System.Drawing.Color.White
        Me.lblPercent0.Image = CType(resources.GetObject("lblPercent0.Image"), System.Drawing.Image)
        Me.lblPercent0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent0.Location = New System.Drawing.Point(291, 34)
        Me.lblPercent0.Name = "lblPercent0"
        Me.lblPercent0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent0.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent0.TabIndex = 459
        Me.lblPercent0.Text = "0%"
        Me.lblPercent0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn0
        '
        Me.btn0.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.Black
        Me.btn0.Location = New System.Drawing.Point(8, 34)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(32, 16)
        Me.btn0.TabIndex = 460
        Me.btn0.Text = "重複"
        '
        'lblSum0
        '
        Me.lblSum0.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum0.ForeColor = System.Drawing.Color.Black
        Me.lblSum0.Location = New System.Drawing.Point(253, 34)
        Me.lblSum0.Name = "lblSum0"
        Me.lblSum0.Size = New System.Drawing.Size(38, 16)
        Me.lblSum0.TabIndex = 461
        Me.lblSum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr1_2
        '
        Me.pbr1_2.Location = New System.Drawing.Point(376, 50)
        Me.pbr1_2.Name = "pbr1_2"
        Me.pbr1_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr1_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr1_2.TabIndex = 406
        '
        'pbr8_2
        '
        Me.pbr8_2.Location = New System.Drawing.Point(376, 162)
        Me.pbr8_2.Name = "pbr8_2"
        Me.pbr8_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr8_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr8_2.TabIndex = 405
        '
        'pbr5_2
        '
        Me.pbr5_2.Location = New System.Drawing.Point(376, 114)
        Me.pbr5_2.Name = "pbr5_2"
        Me.pbr5_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr5_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr5_2.TabIndex = 404
        '
        'pbr7_2
        '
        Me.pbr7_2.Location = New System.Drawing.Point(376, 146)
        Me.pbr7_2.Name = "pbr7_2"
        Me.pbr7_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr7_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr7_2.TabIndex = 407
        '
        'pbr9_2
        '
        Me.pbr9_2.Location = New System.Drawing.Point(376, 178)
        Me.pbr9_2.Name = "pbr9_2"
        Me.pbr9_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr9_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr9_2.TabIndex = 410
        '
        'pbr10_2
        '
        Me.pbr10_2.Location = New System.Drawing.Point(376, 194)
        Me.pbr10_2.Name = "pbr10_2"
        Me.pbr10_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr10_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr10_2.TabIndex = 409
        '
        'pbr11_2
        '
        Me.pbr11_2.Location = New System.Drawing.Point(376, 210)
        Me.pbr11_2.Name = "pbr11_2"
        Me.pbr11_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr11_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr11_2.TabIndex = 408
        '
        'pbr12_2
        '
        Me.pbr12_2.Location = New System.Drawing.Point(376, 226)
        Me.pbr12_2.Name = "pbr12_2"
        Me.pbr12_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr12_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr12_2.TabIndex = 403
        '
        'pbr13_2
        '
        Me.pbr13_2.Location = New System.Drawing.Point(376, 242)
        Me.pbr13_2.Name = "pbr13_2"
        Me.pbr13_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr13_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr13_2.TabIndex = 398
        '
        'pbr14_2
        '
        Me.pbr14_2.Location = New System.Drawing.Point(376, 258)
        Me.pbr14_2.Name = "pbr14_2"
        Me.pbr14_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr14_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr14_2.TabIndex = 397
        '
        'pbr15_2
        '
        Me.pbr15_2.Location = New System.Drawing.Point(376, 274)
        Me.pbr15_2.Name = "pbr15_2"
        Me.pbr15_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr15_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr15_2.TabIndex = 396
        '
        'pbr2_2
        '
        Me.pbr2_2.Location = New System.Drawing.Point(376, 66)
        Me.pbr2_2.Name = "pbr2_2"
        Me.pbr2_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr2_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr2_2.TabIndex = 399
        '
        'pbr3_2
        '
        Me.pbr3_2.Location = New System.Drawing.Point(376, 82)
        Me.pbr3_2.Name = "pbr3_2"
        Me.pbr3_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr3_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr3_2.TabIndex = 402
        '
        'pbr4_2
        '
        Me.pbr4_2.Location = New System.Drawing.Point(376, 98)
        Me.pbr4_2.Name = "pbr4_2"
        Me.pbr4_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr4_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr4_2.TabIndex = 401
        '
        'pbr6_2
        '
        Me.pbr6_2.Location = New System.Drawing.Point(376, 130)
        Me.pbr6_2.Name = "pbr6_2"
        Me.pbr6_2.Size = New System.Drawing.Size(212, 16)
        Me.pbr6_2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr6_2.TabIndex = 400
        '
        'lblPercent9_2
        '
        Me.lblPercent9_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent9_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent9_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent9_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent9_2.Image = CType(resources.GetObject("lblPercent9_2.Image"), System.Drawing.Image)
        Me.lblPercent9_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent9_2.Location = New System.Drawing.Point(626, 178)
        Me.lblPercent9_2.Name = "lblPercent9_2"
        Me.lblPercent9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent9_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent9_2.TabIndex = 421
        Me.lblPercent9_2.Text = "0%"
        Me.lblPercent9_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent8_2
        '
        Me.lblPercent8_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent8_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent8_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent8_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent8_2.Image = CType(resources.GetObject("lblPercent8_2.Image"), System.Drawing.Image)
        Me.lblPercent8_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent8_2.Location = New System.Drawing.Point(626, 162)
        Me.lblPercent8_2.Name = "lblPercent8_2"
        Me.lblPercent8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent8_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent8_2.TabIndex = 420
        Me.lblPercent8_2.Text = "0%"
        Me.lblPercent8_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent7_2
        '
        Me.lblPercent7_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent7_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent7_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent7_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent7_2.Image = CType(resources.GetObject("lblPercent7_2.Image"), System.Drawing.Image)
        Me.lblPercent7_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent7_2.Location = New System.Drawing.Point(626, 146)
        Me.lblPercent7_2.Name = "lblPercent7_2"
        Me.lblPercent7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent7_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent7_2.TabIndex = 419
        Me.lblPercent7_2.Text = "0%"
        Me.lblPercent7_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent5_2
        '
        Me.lblPercent5_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent5_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent5_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent5_2.Image = CType(resources.GetObject("lblPercent5_2.Image"), System.Drawing.Image)
        Me.lblPercent5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent5_2.Location = New System.Drawing.Point(626, 114)
        Me.lblPercent5_2.Name = "lblPercent5_2"
        Me.lblPercent5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent5_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent5_2.TabIndex = 422
        Me.lblPercent5_2.Text = "0%"
        Me.lblPercent5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent15_2
        '
        Me.lblPercent15_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent15_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent15_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent15_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent15_2.Image = CType(resources.GetObject("lblPercent15_2.Image"), System.Drawing.Image)
        Me.lblPercent15_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent15_2.Location = New System.Drawing.Point(626, 274)
        Me.lblPercent15_2.Name = "lblPercent15_2"
        Me.lblPercent15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent15_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent15_2.TabIndex = 425
        Me.lblPercent15_2.Text = "0%"
        Me.lblPercent15_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent10_2
        '
        Me.lblPercent10_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent10_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent10_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent10_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent10_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent10_2.Image = CType(resources.GetObject("lblPercent10_2.Image"), System.Drawing.Image)
        Me.lblPercent10_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent10_2.Location = New System.Drawing.Point(626, 194)
        Me.lblPercent10_2.Name = "lblPercent10_2"
        Me.lblPercent10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent10_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent10_2.TabIndex = 423
        Me.lblPercent10_2.Text = "0%"
        Me.lblPercent10_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent11_2
        '
        Me.lblPercent11_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent11_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent11_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent11_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent11_2.Image = CType(resources.GetObject("lblPercent11_2.Image"), System.Drawing.Image)
        Me.lblPercent11_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent11_2.Location = New System.Drawing.Point(626, 210)
        Me.lblPercent11_2.Name = "lblPercent11_2"
        Me.lblPercent11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent11_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent11_2.TabIndex = 424
        Me.lblPercent11_2.Text = "0%"
        Me.lblPercent11_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent12_2
        '
        Me.lblPercent12_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent12_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent12_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent12_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent12_2.Image = CType(resources.GetObject("lblPercent12_2.Image"), System.Drawing.Image)
        Me.lblPercent12_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent12_2.Location = New System.Drawing.Point(626, 226)
        Me.lblPercent12_2.Name = "lblPercent12_2"
        Me.lblPercent12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent12_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent12_2.TabIndex = 418
        Me.lblPercent12_2.Text = "0%"
        Me.lblPercent12_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent13_2
        '
        Me.lblPercent13_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent13_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent13_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent13_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent13_2.Image = CType(resources.GetObject("lblPercent13_2.Image"), System.Drawing.Image)
        Me.lblPercent13_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent13_2.Location = New System.Drawing.Point(626, 242)
        Me.lblPercent13_2.Name = "lblPercent13_2"
        Me.lblPercent13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent13_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent13_2.TabIndex = 413
        Me.lblPercent13_2.Text = "0%"
        Me.lblPercent13_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent14_2
        '
        Me.lblPercent14_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent14_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent14_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent14_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent14_2.Image = CType(resources.GetObject("lblPercent14_2.Image"), System.Drawing.Image)
        Me.lblPercent14_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent14_2.Location = New System.Drawing.Point(626, 258)
        Me.lblPercent14_2.Name = "lblPercent14_2"
        Me.lblPercent14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent14_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent14_2.TabIndex = 412
        Me.lblPercent14_2.Text = "0%"
        Me.lblPercent14_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent1_2
        '
        Me.lblPercent1_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent1_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent1_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent1_2.Image = CType(resources.GetObject("lblPercent1_2.Image"), System.Drawing.Image)
        Me.lblPercent1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent1_2.Location = New System.Drawing.Point(626, 50)
        Me.lblPercent1_2.Name = "lblPercent1_2"
        Me.lblPercent1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent1_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent1_2.TabIndex = 411
        Me.lblPercent1_2.Text = "0%"
        Me.lblPercent1_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent2_2
        '
        Me.lblPercent2_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent2_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent2_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent2_2.Image = CType(resources.GetObject("lblPercent2_2.Image"), System.Drawing.Image)
        Me.lblPercent2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent2_2.Location = New System.Drawing.Point(626, 66)
        Me.lblPercent2_2.Name = "lblPercent2_2"
        Me.lblPercent2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent2_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent2_2.TabIndex = 414
        Me.lblPercent2_2.Text = "0%"
        Me.lblPercent2_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent3_2
        '
        Me.lblPercent3_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent3_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent3_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent3_2.Image = CType(resources.GetObject("lblPercent3_2.Image"), System.Drawing.Image)
        Me.lblPercent3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent3_2.Location = New System.Drawing.Point(626, 82)
        Me.lblPercent3_2.Name = "lblPercent3_2"
        Me.lblPercent3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent3_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent3_2.TabIndex = 417
        Me.lblPercent3_2.Text = "0%"
        Me.lblPercent3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn5_2
        '
        Me.btn5_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn5_2.ForeColor = System.Drawing.Color.Black
        Me.btn5_2.Location = New System.Drawing.Point(343, 114)
        Me.btn5_2.Name = "btn5_2"
        Me.btn5_2.Size = New System.Drawing.Size(32, 16)
        Me.btn5_2.TabIndex = 437
        Me.btn5_2.Text = "5"
        '
        'lblPercent4_2
        '
        Me.lblPercent4_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent4_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent4_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent4_2.Image = CType(resources.GetObject("lblPercent4_2.Image"), System.Drawing.Image)
        Me.lblPercent4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent4_2.Location = New System.Drawing.Point(626, 98)
        Me.lblPercent4_2.Name = "lblPercent4_2"
        Me.lblPercent4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent4_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent4_2.TabIndex = 416
        Me.lblPercent4_2.Text = "0%"
        Me.lblPercent4_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent6_2
        '
        Me.lblPercent6_2.BackColor = System.Drawing.Color.Black
        Me.lblPercent6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent6_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent6_2.ForeColor = System.Drawing.Color.White
        Me.lblPercent6_2.Image = CType(resources.GetObject("lblPercent6_2.Image"), System.Drawing.Image)
        Me.lblPercent6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent6_2.Location = New System.Drawing.Point(626, 130)
        Me.lblPercent6_2.Name = "lblPercent6_2"
        Me.lblPercent6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent6_2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent6_2.TabIndex = 415
        Me.lblPercent6_2.Text = "0%"
        Me.lblPercent6_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn1_2
        '
        Me.btn1_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn1_2.ForeColor = System.Drawing.Color.Black
        Me.btn1_2.Location = New System.Drawing.Point(343, 50)
        Me.btn1_2.Name = "btn1_2"
        Me.btn1_2.Size = New System.Drawing.Size(32, 16)
        Me.btn1_2.TabIndex = 438
        Me.btn1_2.Text = "1"
        '
        'btnTitle_2
        '
        Me.btnTitle_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnTitle_2.ForeColor = System.Drawing.Color.Black
        Me.btnTitle_2.Location = New System.Drawing.Point(343, 16)
        Me.btnTitle_2.Name = "btnTitle_2"
        Me.btnTitle_2.Size = New System.Drawing.Size(32, 16)
        Me.btnTitle_2.TabIndex = 435
        '
        'btn2_2
        '
        Me.btn2_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn2_2.ForeColor = System.Drawing.Color.Black
        Me.btn2_2.Location = New System.Drawing.Point(343, 66)
        Me.btn2_2.Name = "btn2_2"
        Me.btn2_2.Size = New System.Drawing.Size(32, 16)
        Me.btn2_2.TabIndex = 436
        Me.btn2_2.Text = "2"
        '
        'btn3_2
        '
        Me.btn3_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn3_2.ForeColor = System.Drawing.Color.Black
        Me.btn3_2.Location = New System.Drawing.Point(343, 82)
        Me.btn3_2.Name = "btn3_2"
        Me.btn3_2.Size = New System.Drawing.Size(32, 16)
        Me.btn3_2.TabIndex = 441
        Me.btn3_2.Text = "3"
        '
        'btn4_2
        '
        Me.btn4_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn4_2.ForeColor = System.Drawing.Color.Black
        Me.btn4_2.Location = New System.Drawing.Point(343, 98)
        Me.btn4_2.Name = "btn4_2"
        Me.btn4_2.Size = New System.Drawing.Size(32, 16)
        Me.btn4_2.TabIndex = 442
        Me.btn4_2.Text = "4"
        '
        'btnSumPercentage_2
        '
        Me.btnSumPercentage_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSumPercentage_2.ForeColor = System.Drawing.Color.Black
        Me.btnSumPercentage_2.Location = New System.Drawing.Point(375, 16)
        Me.btnSumPercentage_2.Name = "btnSumPercentage_2"
        Me.btnSumPercentage_2.Size = New System.Drawing.Size(304, 16)
        Me.btnSumPercentage_2.TabIndex = 439
        Me.btnSumPercentage_2.Text = "%"
        '
        'btn7_2
        '
        Me.btn7_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn7_2.ForeColor = System.Drawing.Color.Black
        Me.btn7_2.Location = New System.Drawing.Point(343, 146)
        Me.btn7_2.Name = "btn7_2"
        Me.btn7_2.Size = New System.Drawing.Size(32, 16)
        Me.btn7_2.TabIndex = 440
        Me.btn7_2.Text = "7"
        '
        'btn6_2
        '
        Me.btn6_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn6_2.ForeColor = System.Drawing.Color.Black
        Me.btn6_2.Location = New System.Drawing.Point(343, 130)
        Me.btn6_2.Name = "btn6_2"
        Me.btn6_2.Size = New System.Drawing.Size(32, 16)
        Me.btn6_2.TabIndex = 434
        Me.btn6_2.Text = "6"
        '
        'btn10_2
        '
        Me.btn10_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn10_2.ForeColor = System.Drawing.Color.Black
        Me.btn10_2.Location = New System.Drawing.Point(343, 194)
        Me.btn10_2.Name = "btn10_2"
        Me.btn10_2.Size = New System.Drawing.Size(32, 16)
        Me.btn10_2.TabIndex = 428
        Me.btn10_2.Text = "10"
        '
        'btn9_2
        '
        Me.btn9_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn9_2.ForeColor = System.Drawing.Color.Black
        Me.btn9_2.Location = New System.Drawing.Point(343, 178)
        Me.btn9_2.Name = "btn9_2"
        Me.btn9_2.Size = New System.Drawing.Size(32, 16)
        Me.btn9_2.TabIndex = 429
        Me.btn9_2.Text = "9"
        '
        'btn8_2
        '
        Me.btn8_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn8_2.ForeColor = System.Drawing.Color.Black
        Me.btn8_2.Location = New System.Drawing.Point(343, 162)
        Me.btn8_2.Name = "btn8_2"
        Me.btn8_2.Size = New System.Drawing.Size(32, 16)
        Me.btn8_2.TabIndex = 426
        Me.btn8_2.Text = "8"
        '
        'btn13_2
        '
        Me.btn13_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn13_2.ForeColor = System.Drawing.Color.Black
        Me.btn13_2.Location = New System.Drawing.Point(343, 242)
        Me.btn13_2.Name = "btn13_2"
        Me.btn13_2.Size = New System.Drawing.Size(32, 16)
        Me.btn13_2.TabIndex = 427
        Me.btn13_2.Text = "13"
        '
        'btn14_2
        '
        Me.btn14_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn14_2.ForeColor = System.Drawing.Color.Black
        Me.btn14_2.Location = New System.Drawing.Point(343, 258)
        Me.btn14_2.Name = "btn14_2"
        Me.btn14_2.Size = New System.Drawing.Size(32, 16)
        Me.btn14_2.TabIndex = 432
        Me.btn14_2.Text = "14"
        '
        'btn15_2
        '
        Me.btn15_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn15_2.ForeColor = System.Drawing.Color.Black
        Me.btn15_2.Location = New System.Drawing.Point(343, 274)
        Me.btn15_2.Name = "btn15_2"
        Me.btn15_2.Size = New System.Drawing.Size(32, 16)
        Me.btn15_2.TabIndex = 433
        Me.btn15_2.Text = ">"
        '
        'btn11_2
        '
        Me.btn11_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn11_2.ForeColor = System.Drawing.Color.Black
        Me.btn11_2.Location = New System.Drawing.Point(343, 210)
        Me.btn11_2.Name = "btn11_2"
        Me.btn11_2.Size = New System.Drawing.Size(32, 16)
        Me.btn11_2.TabIndex = 430
        Me.btn11_2.Text = "11"
        '
        'btn12_2
        '
        Me.btn12_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn12_2.ForeColor = System.Drawing.Color.Black
        Me.btn12_2.Location = New System.Drawing.Point(343, 226)
        Me.btn12_2.Name = "btn12_2"
        Me.btn12_2.Size = New System.Drawing.Size(32, 16)
        Me.btn12_2.TabIndex = 431
        Me.btn12_2.Text = "12"
        '
        'lblSum1_2
        '
        Me.lblSum1_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum1_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum1_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum1_2.Location = New System.Drawing.Point(588, 50)
        Me.lblSum1_2.Name = "lblSum1_2"
        Me.lblSum1_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum1_2.TabIndex = 453
        Me.lblSum1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum2_2
        '
        Me.lblSum2_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum2_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum2_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum2_2.Location = New System.Drawing.Point(588, 66)
        Me.lblSum2_2.Name = "lblSum2_2"
        Me.lblSum2_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum2_2.TabIndex = 452
        Me.lblSum2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum3_2
        '
        Me.lblSum3_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum3_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum3_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum3_2.Location = New System.Drawing.Point(588, 82)
        Me.lblSum3_2.Name = "lblSum3_2"
        Me.lblSum3_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum3_2.TabIndex = 451
        Me.lblSum3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum4_2
        '
        Me.lblSum4_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum4_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum4_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum4_2.Location = New System.Drawing.Point(588, 98)
        Me.lblSum4_2.Name = "lblSum4_2"
        Me.lblSum4_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum4_2.TabIndex = 454
        Me.lblSum4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum5_2
        '
        Me.lblSum5_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum5_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum5_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum5_2.Location = New System.Drawing.Point(588, 114)
        Me.lblSum5_2.Name = "lblSum5_2"
        Me.lblSum5_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum5_2.TabIndex = 457
        Me.lblSum5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum6_2
        '
        Me.lblSum6_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum6_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum6_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum6_2.Location = New System.Drawing.Point(588, 130)
        Me.lblSum6_2.Name = "lblSum6_2"
        Me.lblSum6_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum6_2.TabIndex = 456
        Me.lblSum6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum7_2
        '
        Me.lblSum7_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum7_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum7_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum7_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum7_2.Location = New System.Drawing.Point(588, 146)
        Me.lblSum7_2.Name = "lblSum7_2"
        Me.lblSum7_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum7_2.TabIndex = 455
        Me.lblSum7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum8_2
        '
        Me.lblSum8_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum8_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum8_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum8_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum8_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum8_2.Location = New System.Drawing.Point(588, 162)
        Me.lblSum8_2.Name = "lblSum8_2"
        Me.lblSum8_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum8_2.TabIndex = 450
        Me.lblSum8_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum9_2
        '
        Me.lblSum9_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum9_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum9_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum9_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum9_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum9_2.Location = New System.Drawing.Point(588, 178)
        Me.lblSum9_2.Name = "lblSum9_2"
        Me.lblSum9_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum9_2.TabIndex = 445
        Me.lblSum9_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum10_2
        '
        Me.lblSum10_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum10_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum10_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum10_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum10_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum10_2.Location = New System.Drawing.Point(588, 194)
        Me.lblSum10_2.Name = "lblSum10_2"
        Me.lblSum10_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum10_2.TabIndex = 444
        Me.lblSum10_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum11_2
        '
        Me.lblSum11_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum11_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum11_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum11_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum11_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum11_2.Location = New System.Drawing.Point(588, 210)
        Me.lblSum11_2.Name = "lblSum11_2"
        Me.lblSum11_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum11_2.TabIndex = 443
        Me.lblSum11_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum12_2
        '
        Me.lblSum12_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum12_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum12_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum12_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum12_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum12_2.Location = New System.Drawing.Point(588, 226)
        Me.lblSum12_2.Name = "lblSum12_2"
        Me.lblSum12_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum12_2.TabIndex = 446
        Me.lblSum12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum13_2
        '
        Me.lblSum13_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum13_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum13_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum13_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum13_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum13_2.Location = New System.Drawing.Point(588, 242)
        Me.lblSum13_2.Name = "lblSum13_2"
        Me.lblSum13_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum13_2.TabIndex = 449
        Me.lblSum13_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum14_2
        '
        Me.lblSum14_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum14_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum14_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum14_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum14_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum14_2.Location = New System.Drawing.Point(588, 258)
        Me.lblSum14_2.Name = "lblSum14_2"
        Me.lblSum14_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum14_2.TabIndex = 448
        Me.lblSum14_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum15_2
        '
        Me.lblSum15_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum15_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum15_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum15_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum15_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum15_2.Location = New System.Drawing.Point(588, 274)
        Me.lblSum15_2.Name = "lblSum15_2"
        Me.lblSum15_2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum15_2.TabIndex = 447
        Me.lblSum15_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr1
        '
        Me.pbr1.Location = New System.Drawing.Point(41, 50)
        Me.pbr1.Name = "pbr1"
        Me.pbr1.Size = New System.Drawing.Size(212, 16)
        Me.pbr1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr1.TabIndex = 4
        '
        'pbr8
        '
        Me.pbr8.Location = New System.Drawing.Point(41, 162)
        Me.pbr8.Name = "pbr8"
        Me.pbr8.Size = New System.Drawing.Size(212, 16)
        Me.pbr8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr8.TabIndex = 4
        '
        'pbr5
        '
        Me.pbr5.Location = New System.Drawing.Point(41, 114)
        Me.pbr5.Name = "pbr5"
        Me.pbr5.Size = New System.Drawing.Size(212, 16)
        Me.pbr5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr5.TabIndex = 4
        '
        'pbr7
        '
        Me.pbr7.Location = New System.Drawing.Point(41, 146)
        Me.pbr7.Name = "pbr7"
        Me.pbr7.Size = New System.Drawing.Size(212, 16)
        Me.pbr7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr7.TabIndex = 4
        '
        'pbr9
        '
        Me.pbr9.Location = New System.Drawing.Point(41, 178)
        Me.pbr9.Name = "pbr9"
        Me.pbr9.Size = New System.Drawing.Size(212, 16)
        Me.pbr9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr9.TabIndex = 4
        '
        'pbr10
        '
        Me.pbr10.Location = New System.Drawing.Point(41, 194)
        Me.pbr10.Name = "pbr10"
        Me.pbr10.Size = New System.Drawing.Size(212, 16)
        Me.pbr10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr10.TabIndex = 4
        '
        'pbr11
        '
        Me.pbr11.Location = New System.Drawing.Point(41, 210)
        Me.pbr11.Name = "pbr11"
        Me.pbr11.Size = New System.Drawing.Size(212, 16)
        Me.pbr11.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr11.TabIndex = 4
        '
        'pbr12
        '
        Me.pbr12.Location = New System.Drawing.Point(41, 226)
        Me.pbr12.Name = "pbr12"
        Me.pbr12.Size = New System.Drawing.Size(212, 16)
        Me.pbr12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr12.TabIndex = 4
        '
        'pbr13
        '
        Me.pbr13.Location = New System.Drawing.Point(41, 242)
        Me.pbr13.Name = "pbr13"
        Me.pbr13.Size = New System.Drawing.Size(212, 16)
        Me.pbr13.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr13.TabIndex = 4
        '
        'pbr14
        '
        Me.pbr14.Location = New System.Drawing.Point(41, 258)
        Me.pbr14.Name = "pbr14"
        Me.pbr14.Size = New System.Drawing.Size(212, 16)
        Me.pbr14.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr14.TabIndex = 4
        '
        'pbr15
        '
        Me.pbr15.Location = New System.Drawing.Point(41, 274)
        Me.pbr15.Name = "pbr15"
        Me.pbr15.Size = New System.Drawing.Size(212, 16)
        Me.pbr15.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr15.TabIndex = 4
        '
        'pbr2
        '
        Me.pbr2.Location = New System.Drawing.Point(41, 66)
        Me.pbr2.Name = "pbr2"
        Me.pbr2.Size = New System.Drawing.Size(212, 16)
        Me.pbr2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr2.TabIndex = 4
        '
        'pbr3
        '
        Me.pbr3.Location = New System.Drawing.Point(41, 82)
        Me.pbr3.Name = "pbr3"
        Me.pbr3.Size = New System.Drawing.Size(212, 16)
        Me.pbr3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr3.TabIndex = 4
        '
        'pbr4
        '
        Me.pbr4.Location = New System.Drawing.Point(41, 98)
        Me.pbr4.Name = "pbr4"
        Me.pbr4.Size = New System.Drawing.Size(212, 16)
        Me.pbr4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr4.TabIndex = 4
        '
        'pbr6
        '
        Me.pbr6.Location = New System.Drawing.Point(41, 130)
        Me.pbr6.Name = "pbr6"
        Me.pbr6.Size = New System.Drawing.Size(212, 16)
        Me.pbr6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr6.TabIndex = 4
        '
        'lblPercent9
        '
        Me.lblPercent9.BackColor = System.Drawing.Color.Black
        Me.lblPercent9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent9.ForeColor = System.Drawing.Color.White
        Me.lblPercent9.Image = CType(resources.GetObject("lblPercent9.Image"), System.Drawing.Image)
        Me.lblPercent9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent9.Location = New System.Drawing.Point(291, 178)
        Me.lblPercent9.Name = "lblPercent9"
        Me.lblPercent9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent9.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent9.TabIndex = 90
        Me.lblPercent9.Text = "0%"
        Me.lblPercent9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent8
        '
        Me.lblPercent8.BackColor = System.Drawing.Color.Black
        Me.lblPercent8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent8.ForeColor = System.Drawing.Color.White
        Me.lblPercent8.Image = CType(resources.GetObject("lblPercent8.Image"), System.Drawing.Image)
        Me.lblPercent8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent8.Location = New System.Drawing.Point(291, 162)
        Me.lblPercent8.Name = "lblPercent8"
        Me.lblPercent8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent8.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent8.TabIndex = 90
        Me.lblPercent8.Text = "0%"
        Me.lblPercent8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent7
        '
        Me.lblPercent7.BackColor = System.Drawing.Color.Black
        Me.lblPercent7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent7.ForeColor = System.Drawing.Color.White
        Me.lblPercent7.Image = CType(resources.GetObject("lblPercent7.Image"), System.Drawing.Image)
        Me.lblPercent7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent7.Location = New System.Drawing.Point(291, 146)
        Me.lblPercent7.Name = "lblPercent7"
        Me.lblPercent7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent7.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent7.TabIndex = 90
        Me.lblPercent7.Text = "0%"
        Me.lblPercent7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent5
        '
        Me.lblPercent5.BackColor = System.Drawing.Color.Black
        Me.lblPercent5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent5.ForeColor = System.Drawing.Color.White
        Me.lblPercent5.Image = CType(resources.GetObject("lblPercent5.Image"), System.Drawing.Image)
        Me.lblPercent5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent5.Location = New System.Drawing.Point(291, 114)
        Me.lblPercent5.Name = "lblPercent5"
        Me.lblPercent5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent5.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent5.TabIndex = 90
        Me.lblPercent5.Text = "0%"
        Me.lblPercent5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent15
        '
        Me.lblPercent15.BackColor = System.Drawing.Color.Black
        Me.lblPercent15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent15.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent15.ForeColor = System.Drawing.Color.White
        Me.lblPercent15.Image = CType(resources.GetObject("lblPercent15.Image"), System.Drawing.Image)
        Me.lblPercent15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent15.Location = New System.Drawing.Point(291, 274)
        Me.lblPercent15.Name = "lblPercent15"
        Me.lblPercent15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent15.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent15.TabIndex = 90
        Me.lblPercent15.Text = "0%"
        Me.lblPercent15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent10
        '
        Me.lblPercent10.BackColor = System.Drawing.Color.Black
        Me.lblPercent10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent10.ForeColor = System.Drawing.Color.White
        Me.lblPercent10.Image = CType(resources.GetObject("lblPercent10.Image"), System.Drawing.Image)
        Me.lblPercent10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent10.Location = New System.Drawing.Point(291, 194)
        Me.lblPercent10.Name = "lblPercent10"
        Me.lblPercent10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent10.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent10.TabIndex = 90
        Me.lblPercent10.Text = "0%"
        Me.lblPercent10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent11
        '
        Me.lblPercent11.BackColor = System.Drawing.Color.Black
        Me.lblPercent11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent11.ForeColor = System.Drawing.Color.White
        Me.lblPercent11.Image = CType(resources.GetObject("lblPercent11.Image"), System.Drawing.Image)
        Me.lblPercent11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent11.Location = New System.Drawing.Point(291, 210)
        Me.lblPercent11.Name = "lblPercent11"
        Me.lblPercent11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent11.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent11.TabIndex = 90
        Me.lblPercent11.Text = "0%"
        Me.lblPercent11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent12
        '
        Me.lblPercent12.BackColor = System.Drawing.Color.Black
        Me.lblPercent12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent12.ForeColor = System.Drawing.Color.White
        Me.lblPercent12.Image = CType(resources.GetObject("lblPercent12.Image"), System.Drawing.Image)
        Me.lblPercent12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent12.Location = New System.Drawing.Point(291, 226)
        Me.lblPercent12.Name = "lblPercent12"
        Me.lblPercent12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent12.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent12.TabIndex = 90
        Me.lblPercent12.Text = "0%"
        Me.lblPercent12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent13
        '
        Me.lblPercent13.BackColor = System.Drawing.Color.Black
        Me.lblPercent13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent13.ForeColor = System.Drawing.Color.White
        Me.lblPercent13.Image = CType(resources.GetObject("lblPercent13.Image"), System.Drawing.Image)
        Me.lblPercent13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent13.Location = New System.Drawing.Point(291, 242)
        Me.lblPercent13.Name = "lblPercent13"
        Me.lblPercent13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent13.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent13.TabIndex = 90
        Me.lblPercent13.Text = "0%"
        Me.lblPercent13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent14
        '
        Me.lblPercent14.BackColor = System.Drawing.Color.Black
        Me.lblPercent14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent14.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent14.ForeColor = System.Drawing.Color.White
        Me.lblPercent14.Image = CType(resources.GetObject("lblPercent14.Image"), System.Drawing.Image)
        Me.lblPercent14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent14.Location = New System.Drawing.Point(291, 258)
        Me.lblPercent14.Name = "lblPercent14"
        Me.lblPercent14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent14.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent14.TabIndex = 90
        Me.lblPercent14.Text = "0%"
        Me.lblPercent14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent1
        '
        Me.lblPercent1.BackColor = System.Drawing.Color.Black
        Me.lblPercent1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent1.ForeColor = System.Drawing.Color.White
        Me.lblPercent1.Image = CType(resources.GetObject("lblPercent1.Image"), System.Drawing.Image)
        Me.lblPercent1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent1.Location = New System.Drawing.Point(291, 50)
        Me.lblPercent1.Name = "lblPercent1"
        Me.lblPercent1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent1.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent1.TabIndex = 90
        Me.lblPercent1.Text = "0%"
        Me.lblPercent1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent2
        '
        Me.lblPercent2.BackColor = System.Drawing.Color.Black
        Me.lblPercent2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent2.ForeColor = System.Drawing.Color.White
        Me.lblPercent2.Image = CType(resources.GetObject("lblPercent2.Image"), System.Drawing.Image)
        Me.lblPercent2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent2.Location = New System.Drawing.Point(291, 66)
        Me.lblPercent2.Name = "lblPercent2"
        Me.lblPercent2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent2.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent2.TabIndex = 90
        Me.lblPercent2.Text = "0%"
        Me.lblPercent2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent3
        '
        Me.lblPercent3.BackColor = System.Drawing.Color.Black
        Me.lblPercent3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent3.ForeColor = System.Drawing.Color.White
        Me.lblPercent3.Image = CType(resources.GetObject("lblPercent3.Image"), System.Drawing.Image)
        Me.lblPercent3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent3.Location = New System.Drawing.Point(291, 82)
        Me.lblPercent3.Name = "lblPercent3"
        Me.lblPercent3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent3.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent3.TabIndex = 90
        Me.lblPercent3.Text = "0%"
        Me.lblPercent3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn5
        '
        Me.btn5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.Black
        Me.btn5.Location = New System.Drawing.Point(8, 114)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(32, 16)
        Me.btn5.TabIndex = 91
        Me.btn5.Text = "5"
        '
        'lblPercent4
        '
        Me.lblPercent4.BackColor = System.Drawing.Color.Black
        Me.lblPercent4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent4.ForeColor = System.Drawing.Color.White
        Me.lblPercent4.Image = CType(resources.GetObject("lblPercent4.Image"), System.Drawing.Image)
        Me.lblPercent4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent4.Location = New System.Drawing.Point(291, 98)
        Me.lblPercent4.Name = "lblPercent4"
        Me.lblPercent4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent4.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent4.TabIndex = 90
        Me.lblPercent4.Text = "0%"
        Me.lblPercent4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent6
        '
        Me.lblPercent6.BackColor = System.Drawing.Color.Black
        Me.lblPercent6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent6.ForeColor = System.Drawing.Color.White
        Me.lblPercent6.Image = CType(resources.GetObject("lblPercent6.Image"), System.Drawing.Image)
        Me.lblPercent6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent6.Location = New System.Drawing.Point(291, 130)
        Me.lblPercent6.Name = "lblPercent6"
        Me.lblPercent6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent6.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent6.TabIndex = 90
        Me.lblPercent6.Text = "0%"
        Me.lblPercent6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn1
        '
        Me.btn1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Black
        Me.btn1.Location = New System.Drawing.Point(8, 50)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(32, 16)
        Me.btn1.TabIndex = 91
        Me.btn1.Text = "1"
        '
        'btnTitle
        '
        Me.btnTitle.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnTitle.ForeColor = System.Drawing.Color.Black
        Me.btnTitle.Location = New System.Drawing.Point(8, 16)
        Me.btnTitle.Name = "btnTitle"
        Me.btnTitle.Size = New System.Drawing.Size(32, 16)
        Me.btnTitle.TabIndex = 91
        '
        'btn2
        '
        Me.btn2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Black
        Me.btn2.Location = New System.Drawing.Point(8, 66)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(32, 16)
        Me.btn2.TabIndex = 91
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.Black
        Me.btn3.Location = New System.Drawing.Point(8, 82)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(32, 16)
        Me.btn3.TabIndex = 91
        Me.btn3.Text = "3"
        '
        'btn4
        '
        Me.btn4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.Black
        Me.btn4.Location = New System.Drawing.Point(8, 98)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(32, 16)
        Me.btn4.TabIndex = 91
        Me.btn4.Text = "4"
        '
        'btnSumPercentage
        '
        Me.btnSumPercentage.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSumPercentage.ForeColor = System.Drawing.Color.Black
        Me.btnSumPercentage.Location = New System.Drawing.Point(40, 16)
        Me.btnSumPercentage.Name = "btnSumPercentage"
        Me.btnSumPercentage.Size = New System.Drawing.Size(304, 16)
        Me.btnSumPercentage.TabIndex = 91
        Me.btnSumPercentage.Text = "%"
        '
        'btn7
        '
        Me.btn7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.Black
        Me.btn7.Location = New System.Drawing.Point(8, 146)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(32, 16)
        Me.btn7.TabIndex = 91
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn6.ForeColor = System.Drawing.Color.Black
        Me.btn6.Location = New System.Drawing.Point(8, 130)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(32, 16)
        Me.btn6.TabIndex = 91
        Me.btn6.Text = "6"
        '
        'btn10
        '
        Me.btn10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn10.ForeColor = System.Drawing.Color.Black
        Me.btn10.Location = New System.Drawing.Point(8, 194)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(32, 16)
        Me.btn10.TabIndex = 91
        Me.btn10.Text = "10"
        '
        'btn9
        '
        Me.btn9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.Black
        Me.btn9.Location = New System.Drawing.Point(8, 178)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(32, 16)
        Me.btn9.TabIndex = 91
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.Black
        Me.btn8.Location = New System.Drawing.Point(8, 162)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(32, 16)
        Me.btn8.TabIndex = 91
        Me.btn8.Text = "8"
        '
        'btn13
        '
        Me.btn13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn13.ForeColor = System.Drawing.Color.Black
        Me.btn13.Location = New System.Drawing.Point(8, 242)
        Me.btn13.Name = "btn13"
        Me.btn13.Size = New System.Drawing.Size(32, 16)
        Me.btn13.TabIndex = 91
        Me.btn13.Text = "13"
        '
        'btn14
        '
        Me.btn14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn14.ForeColor = System.Drawing.Color.Black
        Me.btn14.Location = New System.Drawing.Point(8, 258)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(32, 16)
        Me.btn14.TabIndex = 91
        Me.btn14.Text = "14"
        '
        'btn15
        '
        Me.btn15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn15.ForeColor = System.Drawing.Color.Black
        Me.btn15.Location = New System.Drawing.Point(8, 274)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(32, 16)
        Me.btn15.TabIndex = 91
        Me.btn15.Text = ">"
        '
        'btn11
        '
        Me.btn11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn11.ForeColor = System.Drawing.Color.Black
        Me.btn11.Location = New System.Drawing.Point(8, 210)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(32, 16)
        Me.btn11.TabIndex = 91
        Me.btn11.Text = "11"
        '
        'btn12
        '
        Me.btn12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn12.ForeColor = System.Drawing.Color.Black
        Me.btn12.Location = New System.Drawing.Point(8, 226)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(32, 16)
        Me.btn12.TabIndex = 91
        Me.btn12.Text = "12"
        '
        'lblSum1
        '
        Me.lblSum1.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum1.ForeColor = System.Drawing.Color.Black
        Me.lblSum1.Location = New System.Drawing.Point(253, 50)
        Me.lblSum1.Name = "lblSum1"
        Me.lblSum1.Size = New System.Drawing.Size(38, 16)
        Me.lblSum1.TabIndex = 395
        Me.lblSum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum2
        '
        Me.lblSum2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum2.ForeColor = System.Drawing.Color.Black
        Me.lblSum2.Location = New System.Drawing.Point(253, 66)
        Me.lblSum2.Name = "lblSum2"
        Me.lblSum2.Size = New System.Drawing.Size(38, 16)
        Me.lblSum2.TabIndex = 395
        Me.lblSum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum3
        '
        Me.lblSum3.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum3.ForeColor = System.Drawing.Color.Black
        Me.lblSum3.Location = New System.Drawing.Point(253, 82)
        Me.lblSum3.Name = "lblSum3"
        Me.lblSum3.Size = New System.Drawing.Size(38, 16)
        Me.lblSum3.TabIndex = 395
        Me.lblSum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum4
        '
        Me.lblSum4.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum4.ForeColor = System.Drawing.Color.Black
        Me.lblSum4.Location = New System.Drawing.Point(253, 98)
        Me.lblSum4.Name = "lblSum4"
        Me.lblSum4.Size = New System.Drawing.Size(38, 16)
        Me.lblSum4.TabIndex = 395
        Me.lblSum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum5
        '
        Me.lblSum5.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum5.ForeColor = System.Drawing.Color.Black
        Me.lblSum5.Location = New System.Drawing.Point(253, 114)
        Me.lblSum5.Name = "lblSum5"
        Me.lblSum5.Size = New System.Drawing.Size(38, 16)
        Me.lblSum5.TabIndex = 395
        Me.lblSum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum6
        '
        Me.lblSum6.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum6.ForeColor = System.Drawing.Color.Black
        Me.lblSum6.Location = New System.Drawing.Point(253, 130)
        Me.lblSum6.Name = "lblSum6"
        Me.lblSum6.Size = New System.Drawing.Size(38, 16)
        Me.lblSum6.TabIndex = 395
        Me.lblSum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum7
        '
        Me.lblSum7.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum7.ForeColor = System.Drawing.Color.Black
        Me.lblSum7.Location = New System.Drawing.Point(253, 146)
        Me.lblSum7.Name = "lblSum7"
        Me.lblSum7.Size = New System.Drawing.Size(38, 16)
        Me.lblSum7.TabIndex = 395
        Me.lblSum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum8
        '
        Me.lblSum8.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum8.ForeColor = System.Drawing.Color.Black
        Me.lblSum8.Location = New System.Drawing.Point(253, 162)
        Me.lblSum8.Name = "lblSum8"
        Me.lblSum8.Size = New System.Drawing.Size(38, 16)
        Me.lblSum8.TabIndex = 395
        Me.lblSum8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum9
        '
        Me.lblSum9.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum9.ForeColor = System.Drawing.Color.Black
        Me.lblSum9.Location = New System.Drawing.Point(253, 178)
        Me.lblSum9.Name = "lblSum9"
        Me.lblSum9.Size = New System.Drawing.Size(38, 16)
        Me.lblSum9.TabIndex = 395
        Me.lblSum9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum10
        '
        Me.lblSum10.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum10.ForeColor = System.Drawing.Color.Black
        Me.lblSum10.Location = New System.Drawing.Point(253, 194)
        Me.lblSum10.Name = "lblSum10"
        Me.lblSum10.Size = New System.Drawing.Size(38, 16)
        Me.lblSum10.TabIndex = 395
        Me.lblSum10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum11
        '
        Me.lblSum11.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum11.ForeColor = System.Drawing.Color.Black
        Me.lblSum11.Location = New System.Drawing.Point(253, 210)
        Me.lblSum11.Name = "lblSum11"
        Me.lblSum11.Size = New System.Drawing.Size(38, 16)
        Me.lblSum11.TabIndex = 395
        Me.lblSum11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum12
        '
        Me.lblSum12.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum12.ForeColor = System.Drawing.Color.Black
        Me.lblSum12.Location = New System.Drawing.Point(253, 226)
        Me.lblSum12.Name = "lblSum12"
        Me.lblSum12.Size = New System.Drawing.Size(38, 16)
        Me.lblSum12.TabIndex = 395
        Me.lblSum12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum13
        '
        Me.lblSum13.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum13.ForeColor = System.Drawing.Color.Black
        Me.lblSum13.Location = New System.Drawing.Point(253, 242)
        Me.lblSum13.Name = "lblSum13"
        Me.lblSum13.Size = New System.Drawing.Size(38, 16)
        Me.lblSum13.TabIndex = 395
        Me.lblSum13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum14
        '
        Me.lblSum14.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum14.ForeColor = System.Drawing.Color.Black
        Me.lblSum14.Location = New System.Drawing.Point(253, 258)
        Me.lblSum14.Name = "lblSum14"
        Me.lblSum14.Size = New System.Drawing.Size(38, 16)
        Me.lblSum14.TabIndex = 395
        Me.lblSum14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum15
        '
        Me.lblSum15.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum15.ForeColor = System.Drawing.Color.Black
        Me.lblSum15.Location = New System.Drawing.Point(253, 274)
        Me.lblSum15.Name = "lblSum15"
        Me.lblSum15.Size = New System.Drawing.Size(38, 16)
        Me.lblSum15.TabIndex = 395
        Me.lblSum15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(510, 384)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(64, 32)
        Me.cmdPause.TabIndex = 220
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(574, 384)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 32)
        Me.cmdCancel.TabIndex = 218
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblMaxCount
        '
        Me.lblMaxCount.ForeColor = System.Drawing.Color.Black
        Me.lblMaxCount.Location = New System.Drawing.Point(4, 48)
        Me.lblMaxCount.Name = "lblMaxCount"
        Me.lblMaxCount.Size = New System.Drawing.Size(124, 16)
        Me.lblMaxCount.TabIndex = 0
        Me.lblMaxCount.Text = "最多出現次數:"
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
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(478, 400)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(32, 16)
        Me.chkShowUpdateStatus.TabIndex = 221
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        '
        'grpSource
        '
        Me.grpSource.Controls.Add(Me.lblSExtra)
        Me.grpSource.Controls.Add(Me.imgS1)
        Me.grpSource.Controls.Add(Me.imgS2)
        Me.grpSource.Controls.Add(Me.imgS3)
        Me.grpSource.Controls.Add(Me.imgS4)
        Me.grpSource.Controls.Add(Me.imgS5)
        Me.grpSource.Controls.Add(Me.imgS6)
        Me.grpSource.Controls.Add(Me.imgS7)
        Me.grpSource.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSource.ForeColor = System.Drawing.Color.Blue
        Me.grpSource.Location = New System.Drawing.Point(8, 8)
        Me.grpSource.Name = "grpSource"
        Me.grpSource.Size = New System.Drawing.Size(328, 56)
        Me.grpSource.TabIndex = 214
        Me.grpSource.TabStop = False
        '
        'lblSExtra
        '
        Me.lblSExtra.BackColor = System.Drawing.SystemColors.Control
        Me.lblSExtra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSExtra.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSExtra.ForeColor = System.Drawing.Color.Black
        Me.lblSExtra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSExtra.Location = New System.Drawing.Point(248, 16)
        Me.lblSExtra.Name = "lblSExtra"
        Me.lblSExtra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSExtra.Size = New System.Drawing.Size(32, 32)
        Me.lblSExtra.TabIndex = 81
        Me.lblSExtra.Text = "+"
        Me.lblSExtra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgS1
        '
        Me.imgS1.Image = CType(resources.GetObject("imgS1.Image"), System.Drawing.Image)
        Me.imgS1.Location = New System.Drawing.Point(8, 16)
        Me.imgS1.Name = "imgS1"
        Me.imgS1.Size = New System.Drawing.Size(33, 33)
        Me.imgS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS1.TabIndex = 8
        Me.imgS1.TabStop = False
        '
        'imgS2
        '
        Me.imgS2.Image = CType(resources.GetObject("imgS2.Image"), System.Drawing.Image)
        Me.imgS2.Location = New System.Drawing.Point(48, 16)
        Me.imgS2.Name = "imgS2"
        Me.imgS2.Size = New System.Drawing.Size(33, 33)
        Me.imgS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS2.TabIndex = 8
        Me.imgS2.TabStop = False
        '
        'imgS3
        '
        Me.imgS3.Image = CType(resources.GetObject("imgS3.Image"), System.Drawing.Image)
        Me.imgS3.Location = New System.Drawing.Point(88, 16)
        Me.imgS3.Name = "imgS3"
        Me.imgS3.Size = New System.Drawing.Size(33, 33)
        Me.imgS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS3.TabIndex = 8
        Me.imgS3.TabStop = False
        '
        'imgS4
        '
        Me.imgS4.Image = CType(resources.GetObject("imgS4.Image"), System.Drawing.Image)
        Me.imgS4.Location = New System.Drawing.Point(128, 16)
        Me.imgS4.Name = "imgS4"
        Me.imgS4.Size = New System.Drawing.Size(33, 33)
        Me.imgS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS4.TabIndex = 8
        Me.imgS4.TabStop = False
        '
        'imgS5
        '
        Me.imgS5.Image = CType(resources.GetObject("imgS5.Image"), System.Drawing.Image)
        Me.imgS5.Location = New System.Drawing.Point(168, 16)
        Me.imgS5.Name = "imgS5"
        Me.imgS5.Size = New System.Drawing.Size(33, 33)
        Me.imgS5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS5.TabIndex = 8
        Me.imgS5.TabStop = False
        '
        'imgS6
        '
        Me.imgS6.Image = CType(resources.GetObject("imgS6.Image"), System.Drawing.Image)
        Me.imgS6.Location = New System.Drawing.Point(208, 16)
        Me.imgS6.Name = "imgS6"
        Me.imgS6.Size = New System.Drawing.Size(33, 33)
        Me.imgS6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS6.TabIndex = 8
        Me.imgS6.TabStop = False
        '
        'imgS7
        '
        Me.imgS7.Image = CType(resources.GetObject("imgS7.Image"), System.Drawing.Image)
        Me.imgS7.Location = New System.Drawing.Point(288, 16)
        Me.imgS7.Name = "imgS7"
        Me.imgS7.Size = New System.Drawing.Size(33, 33)
        Me.imgS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS7.TabIndex = 8
        Me.imgS7.TabStop = False
        '
        'grpMaxMin
        '
        Me.grpMaxMin.Controls.Add(Me.lblA)
        Me.grpMaxMin.Controls.Add(Me.lblB)
        Me.grpMaxMin.Controls.Add(Me.lblMaxCount)
        Me.grpMaxMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpMaxMin.ForeColor = System.Drawing.Color.Blue
        Me.grpMaxMin.Location = New System.Drawing.Point(344, 8)
        Me.grpMaxMin.Name = "grpMaxMin"
        Me.grpMaxMin.Size = New System.Drawing.Size(134, 72)
        Me.grpMaxMin.TabIndex = 223
        Me.grpMaxMin.TabStop = False
        '
        'rtbStatistic
        '
        Me.rtbStatistic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.rtbStatistic.Location = New System.Drawing.Point(490, 16)
        Me.rtbStatistic.Name = "rtbStatistic"
        Me.rtbStatistic.ReadOnly = True
        Me.rtbStatistic.Size = New System.Drawing.Size(206, 64)
        Me.rtbStatistic.TabIndex = 215
        Me.rtbStatistic.Text = ""
        '
        'frm15Statistic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 416)
        Me.Controls.Add(Me.grpSource)
        Me.Controls.Add(Me.chkShowBallEffect)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.grpSumStatistic)
        Me.Controls.Add(Me.cmdPause)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.grpMaxMin)
        Me.Controls.Add(Me.rtbStatistic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm15Statistic"
        Me.Text = "frm15Statistic"
        Me.grpSumStatistic.ResumeLayout(False)
        Me.grpSource.ResumeLayout(False)
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMaxMin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
