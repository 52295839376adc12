Partial Public Class frmYesNoStatistic : Inherits System.Windows.Forms.Form

#Region " Windows Form 設計工具產生的程式碼 "

    '注意: 以下為 Windows Form 設計工具所需的程式碼
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYesNoStatistic))
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.grpSource = New System.Windows.Forms.GroupBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.lblPercentA = New System.Windows.Forms.Label
        Me.lblPercentB = New System.Windows.Forms.Label
        Me.lblA = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.grpA = New System.Windows.Forms.GroupBox
        Me.lblASpecial = New System.Windows.Forms.Label
        Me.pbrA = New System.Windows.Forms.ProgressBar
        Me.grpA49 = New System.Windows.Forms.GroupBox
        Me.lblA49 = New System.Windows.Forms.Label
        Me.grpA47 = New System.Windows.Forms.GroupBox
        Me.lblA47 = New System.Windows.Forms.Label
        Me.grpA45 = New System.Windows.Forms.GroupBox
        Me.lblA45 = New System.Windows.Forms.Label
        Me.grpA42 = New System.Windows.Forms.GroupBox
        Me.lblA42 = New System.Windows.Forms.Label
        Me.grpA36 = New System.Windows.Forms.GroupBox
        Me.lblA36 = New System.Windows.Forms.Label
        Me.grpA40 = New System.Windows.Forms.GroupBox
        Me.lblA40 = New System.Windows.Forms.Label
        Me.grpB = New System.Windows.Forms.GroupBox
        Me.pbrB = New System.Windows.Forms.ProgressBar
        Me.grpB49 = New System.Windows.Forms.GroupBox
        Me.lblB49 = New System.Windows.Forms.Label
        Me.grpB47 = New System.Windows.Forms.GroupBox
        Me.lblB47 = New System.Windows.Forms.Label
        Me.grpB36 = New System.Windows.Forms.GroupBox
        Me.lblB36 = New System.Windows.Forms.Label
        Me.grpB40 = New System.Windows.Forms.GroupBox
        Me.lblB40 = New System.Windows.Forms.Label
        Me.grpB42 = New System.Windows.Forms.GroupBox
        Me.lblB42 = New System.Windows.Forms.Label
        Me.grpB45 = New System.Windows.Forms.GroupBox
        Me.lblB45 = New System.Windows.Forms.Label
        Me.bgwNextDrawDateStatistic = New System.ComponentModel.BackgroundWorker
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bgwLargeSmallStatistic = New System.ComponentModel.BackgroundWorker
        Me.bgwSumEvenOddStatistic = New System.ComponentModel.BackgroundWorker
        Me.bgwSeparateMostStatistic = New System.ComponentModel.BackgroundWorker
        Me.bgwRepeatStatistic = New System.ComponentModel.BackgroundWorker
        Me.bgwFirstChanceStatistic = New System.ComponentModel.BackgroundWorker
        Me.grpExit = New System.Windows.Forms.GroupBox
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.grpSource.SuspendLayout()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA.SuspendLayout()
        Me.grpA49.SuspendLayout()
        Me.grpA47.SuspendLayout()
        Me.grpA45.SuspendLayout()
        Me.grpA42.SuspendLayout()
        Me.grpA36.SuspendLayout()
        Me.grpA40.SuspendLayout()
        Me.grpB.SuspendLayout()
        Me.grpB49.SuspendLayout()
        Me.grpB47.SuspendLayout()
        Me.grpB36.SuspendLayout()
        Me.grpB40.SuspendLayout()
        Me.grpB42.SuspendLayout()
        Me.grpB45.SuspendLayout()
        Me.grpExit.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(4, 11)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(70, 32)
        Me.cmdPause.TabIndex = 207
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(75, 11)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 32)
        Me.cmdExit.TabIndex = 206
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Image = CType(resources.GetObject("lblProgress.Image"), System.Drawing.Image)
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(0, 94)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(621, 25)
        Me.lblProgress.TabIndex = 204
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.grpSource.TabIndex = 215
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
        'lblPercentA
        '
        Me.lblPercentA.BackColor = System.Drawing.Color.Black
        Me.lblPercentA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercentA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentA.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercentA.ForeColor = System.Drawing.Color.White
        Me.lblPercentA.Image = CType(resources.GetObject("lblPercentA.Image"), System.Drawing.Image)
        Me.lblPercentA.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercentA.Location = New System.Drawing.Point(176, 16)
        Me.lblPercentA.Name = "lblPercentA"
        Me.lblPercentA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentA.Size = New System.Drawing.Size(66, 16)
        Me.lblPercentA.TabIndex = 399
        Me.lblPercentA.Text = "0.000%"
        Me.lblPercentA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercentB
        '
        Me.lblPercentB.BackColor = System.Drawing.Color.Black
        Me.lblPercentB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercentB.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercentB.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercentB.ForeColor = System.Drawing.Color.White
        Me.lblPercentB.Image = CType(resources.GetObject("lblPercentB.Image"), System.Drawing.Image)
        Me.lblPercentB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercentB.Location = New System.Drawing.Point(176, 16)
        Me.lblPercentB.Name = "lblPercentB"
        Me.lblPercentB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercentB.Size = New System.Drawing.Size(66, 16)
        Me.lblPercentB.TabIndex = 398
        Me.lblPercentB.Text = "0.000%"
        Me.lblPercentB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA
        '
        Me.lblA.BackColor = System.Drawing.SystemColors.Control
        Me.lblA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA.Location = New System.Drawing.Point(100, 16)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(38, 16)
        Me.lblA.TabIndex = 400
        Me.lblA.Text = "0"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA, "出現在全時期的次數")
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.SystemColors.Control
        Me.lblB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB.ForeColor = System.Drawing.Color.Red
        Me.lblB.Location = New System.Drawing.Point(100, 16)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(76, 16)
        Me.lblB.TabIndex = 401
        Me.lblB.Text = "0"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB, "出現在全時期的次數")
        '
        'grpA
        '
        Me.grpA.Controls.Add(Me.lblA)
        Me.grpA.Controls.Add(Me.lblASpecial)
        Me.grpA.Controls.Add(Me.pbrA)
        Me.grpA.Controls.Add(Me.lblPercentA)
        Me.grpA.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA.ForeColor = System.Drawing.Color.Blue
        Me.grpA.Location = New System.Drawing.Point(229, 1)
        Me.grpA.Name = "grpA"
        Me.grpA.Size = New System.Drawing.Size(247, 40)
        Me.grpA.TabIndex = 403
        Me.grpA.TabStop = False
        '
        'lblASpecial
        '
        Me.lblASpecial.BackColor = System.Drawing.SystemColors.Control
        Me.lblASpecial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblASpecial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblASpecial.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblASpecial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblASpecial.Location = New System.Drawing.Point(138, 16)
        Me.lblASpecial.Name = "lblASpecial"
        Me.lblASpecial.Size = New System.Drawing.Size(38, 16)
        Me.lblASpecial.TabIndex = 402
        Me.lblASpecial.Text = "0"
        Me.lblASpecial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblASpecial, "出現在特別號碼的次數")
        '
        'pbrA
        '
        Me.pbrA.Location = New System.Drawing.Point(6, 16)
        Me.pbrA.Name = "pbrA"
        Me.pbrA.Size = New System.Drawing.Size(94, 16)
        Me.pbrA.Step = 1
        Me.pbrA.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbrA.TabIndex = 401
        '
        'grpA49
        '
        Me.grpA49.Controls.Add(Me.lblA49)
        Me.grpA49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA49.ForeColor = System.Drawing.Color.Blue
        Me.grpA49.Location = New System.Drawing.Point(721, 1)
        Me.grpA49.Name = "grpA49"
        Me.grpA49.Size = New System.Drawing.Size(49, 40)
        Me.grpA49.TabIndex = 410
        Me.grpA49.TabStop = False
        Me.grpA49.Text = "49"
        '
        'lblA49
        '
        Me.lblA49.BackColor = System.Drawing.SystemColors.Control
        Me.lblA49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA49.Location = New System.Drawing.Point(6, 16)
        Me.lblA49.Name = "lblA49"
        Me.lblA49.Size = New System.Drawing.Size(38, 16)
        Me.lblA49.TabIndex = 400
        Me.lblA49.Text = "0"
        Me.lblA49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA49, "出現在49時期的次數")
        '
        'grpA47
        '
        Me.grpA47.Controls.Add(Me.lblA47)
        Me.grpA47.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA47.ForeColor = System.Drawing.Color.Blue
        Me.grpA47.Location = New System.Drawing.Point(672, 1)
        Me.grpA47.Name = "grpA47"
        Me.grpA47.Size = New System.Drawing.Size(49, 40)
        Me.grpA47.TabIndex = 409
        Me.grpA47.TabStop = False
        Me.grpA47.Text = "47"
        '
        'lblA47
        '
        Me.lblA47.BackColor = System.Drawing.SystemColors.Control
        Me.lblA47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA47.Location = New System.Drawing.Point(6, 16)
        Me.lblA47.Name = "lblA47"
        Me.lblA47.Size = New System.Drawing.Size(38, 16)
        Me.lblA47.TabIndex = 400
        Me.lblA47.Text = "0"
        Me.lblA47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA47, "出現在47時期的次數")
        '
        'grpA45
        '
        Me.grpA45.Controls.Add(Me.lblA45)
        Me.grpA45.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA45.ForeColor = System.Drawing.Color.Blue
        Me.grpA45.Location = New System.Drawing.Point(623, 1)
        Me.grpA45.Name = "grpA45"
        Me.grpA45.Size = New System.Drawing.Size(49, 40)
        Me.grpA45.TabIndex = 408
        Me.grpA45.TabStop = False
        Me.grpA45.Text = "45"
        '
        'lblA45
        '
        Me.lblA45.BackColor = System.Drawing.SystemColors.Control
        Me.lblA45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA45.Location = New System.Drawing.Point(6, 16)
        Me.lblA45.Name = "lblA45"
        Me.lblA45.Size = New System.Drawing.Size(38, 16)
        Me.lblA45.TabIndex = 400
        Me.lblA45.Text = "0"
        Me.lblA45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA45, "出現在45時期的次數")
        '
        'grpA42
        '
        Me.grpA42.Controls.Add(Me.lblA42)
        Me.grpA42.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA42.ForeColor = System.Drawing.Color.Blue
        Me.grpA42.Location = New System.Drawing.Point(574, 1)
        Me.grpA42.Name = "grpA42"
        Me.grpA42.Size = New System.Drawing.Size(49, 40)
        Me.grpA42.TabIndex = 407
        Me.grpA42.TabStop = False
        Me.grpA42.Text = "42"
        '
        'lblA42
        '
        Me.lblA42.BackColor = System.Drawing.SystemColors.Control
        Me.lblA42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA42.Location = New System.Drawing.Point(6, 16)
        Me.lblA42.Name = "lblA42"
        Me.lblA42.Size = New System.Drawing.Size(38, 16)
        Me.lblA42.TabIndex = 400
        Me.lblA42.Text = "0"
        Me.lblA42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA42, "出現在42時期的次數")
        '
        'grpA36
        '
        Me.grpA36.Controls.Add(Me.lblA36)
        Me.grpA36.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA36.ForeColor = System.Drawing.Color.Blue
        Me.grpA36.Location = New System.Drawing.Point(476, 1)
        Me.grpA36.Name = "grpA36"
        Me.grpA36.Size = New System.Drawing.Size(49, 40)
        Me.grpA36.TabIndex = 405
        Me.grpA36.TabStop = False
        Me.grpA36.Text = "36"
        '
        'lblA36
        '
        Me.lblA36.BackColor = System.Drawing.SystemColors.Control
        Me.lblA36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA36.Location = New System.Drawing.Point(6, 16)
        Me.lblA36.Name = "lblA36"
        Me.lblA36.Size = New System.Drawing.Size(38, 16)
        Me.lblA36.TabIndex = 400
        Me.lblA36.Text = "0"
        Me.lblA36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA36, "出現在36時期的次數")
        '
        'grpA40
        '
        Me.grpA40.Controls.Add(Me.lblA40)
        Me.grpA40.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpA40.ForeColor = System.Drawing.Color.Blue
        Me.grpA40.Location = New System.Drawing.Point(525, 1)
        Me.grpA40.Name = "grpA40"
        Me.grpA40.Size = New System.Drawing.Size(49, 40)
        Me.grpA40.TabIndex = 406
        Me.grpA40.TabStop = False
        Me.grpA40.Text = "40"
        '
        'lblA40
        '
        Me.lblA40.BackColor = System.Drawing.SystemColors.Control
        Me.lblA40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblA40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblA40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblA40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA40.Location = New System.Drawing.Point(6, 16)
        Me.lblA40.Name = "lblA40"
        Me.lblA40.Size = New System.Drawing.Size(38, 16)
        Me.lblA40.TabIndex = 400
        Me.lblA40.Text = "0"
        Me.lblA40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblA40, "出現在40時期的次數")
        '
        'grpB
        '
        Me.grpB.Controls.Add(Me.lblB)
        Me.grpB.Controls.Add(Me.lblPercentB)
        Me.grpB.Controls.Add(Me.pbrB)
        Me.grpB.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB.ForeColor = System.Drawing.Color.Blue
        Me.grpB.Location = New System.Drawing.Point(229, 39)
        Me.grpB.Name = "grpB"
        Me.grpB.Size = New System.Drawing.Size(247, 40)
        Me.grpB.TabIndex = 404
        Me.grpB.TabStop = False
        '
        'pbrB
        '
        Me.pbrB.Location = New System.Drawing.Point(6, 16)
        Me.pbrB.Name = "pbrB"
        Me.pbrB.Size = New System.Drawing.Size(94, 16)
        Me.pbrB.Step = 1
        Me.pbrB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbrB.TabIndex = 401
        '
        'grpB49
        '
        Me.grpB49.Controls.Add(Me.lblB49)
        Me.grpB49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB49.ForeColor = System.Drawing.Color.Blue
        Me.grpB49.Location = New System.Drawing.Point(721, 39)
        Me.grpB49.Name = "grpB49"
        Me.grpB49.Size = New System.Drawing.Size(49, 40)
        Me.grpB49.TabIndex = 416
        Me.grpB49.TabStop = False
        Me.grpB49.Text = "49"
        '
        'lblB49
        '
        Me.lblB49.BackColor = System.Drawing.SystemColors.Control
        Me.lblB49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB49.ForeColor = System.Drawing.Color.Red
        Me.lblB49.Location = New System.Drawing.Point(6, 16)
        Me.lblB49.Name = "lblB49"
        Me.lblB49.Size = New System.Drawing.Size(38, 16)
        Me.lblB49.TabIndex = 400
        Me.lblB49.Text = "0"
        Me.lblB49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB49, "出現在49時期的次數")
        '
        'grpB47
        '
        Me.grpB47.Controls.Add(Me.lblB47)
        Me.grpB47.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB47.ForeColor = System.Drawing.Color.Blue
        Me.grpB47.Location = New System.Drawing.Point(672, 39)
        Me.grpB47.Name = "grpB47"
        Me.grpB47.Size = New System.Drawing.Size(49, 40)
        Me.grpB47.TabIndex = 415
        Me.grpB47.TabStop = False
        Me.grpB47.Text = "47"
        '
        'lblB47
        '
        Me.lblB47.BackColor = System.Drawing.SystemColors.Control
        Me.lblB47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB47.ForeColor = System.Drawing.Color.Red
        Me.lblB47.Location = New System.Drawing.Point(6, 16)
        Me.lblB47.Name = "lblB47"
        Me.lblB47.Size = New System.Drawing.Size(38, 16)
        Me.lblB47.TabIndex = 400
        Me.lblB47.Text = "0"
        Me.lblB47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB47, "出現在47時期的次數")
        '
        'grpB36
        '
        Me.grpB36.Controls.Add(Me.lblB36)
        Me.grpB36.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB36.ForeColor = System.Drawing.Color.Blue
        Me.grpB36.Location = New System.Drawing.Point(476, 39)
        Me.grpB36.Name = "grpB36"
        Me.grpB36.Size = New System.Drawing.Size(49, 40)
        Me.grpB36.TabIndex = 411
        Me.grpB36.TabStop = False
        Me.grpB36.Text = "36"
        '
        'lblB36
        '
        Me.lblB36.BackColor = System.Drawing.SystemColors.Control
        Me.lblB36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB36.ForeColor = System.Drawing.Color.Red
        Me.lblB36.Location = New System.Drawing.Point(6, 16)
        Me.lblB36.Name = "lblB36"
        Me.lblB36.Size = New System.Drawing.Size(38, 16)
        Me.lblB36.TabIndex = 400
        Me.lblB36.Text = "0"
        Me.lblB36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB36, "出現在36時期的次數")
        '
        'grpB40
        '
        Me.grpB40.Controls.Add(Me.lblB40)
        Me.grpB40.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB40.ForeColor = System.Drawing.Color.Blue
        Me.grpB40.Location = New System.Drawing.Point(525, 39)
        Me.grpB40.Name = "grpB40"
        Me.grpB40.Size = New System.Drawing.Size(49, 40)
        Me.grpB40.TabIndex = 412
        Me.grpB40.TabStop = False
        Me.grpB40.Text = "40"
        '
        'lblB40
        '
        Me.lblB40.BackColor = System.Drawing.SystemColors.Control
        Me.lblB40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB40.ForeColor = System.Drawing.Color.Red
        Me.lblB40.Location = New System.Drawing.Point(6, 16)
        Me.lblB40.Name = "lblB40"
        Me.lblB40.Size = New System.Drawing.Size(38, 16)
        Me.lblB40.TabIndex = 400
        Me.lblB40.Text = "0"
        Me.lblB40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB40, "出現在40時期的次數")
        '
        'grpB42
        '
        Me.grpB42.Controls.Add(Me.lblB42)
        Me.grpB42.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB42.ForeColor = System.Drawing.Color.Blue
        Me.grpB42.Location = New System.Drawing.Point(574, 39)
        Me.grpB42.Name = "grpB42"
        Me.grpB42.Size = New System.Drawing.Size(49, 40)
        Me.grpB42.TabIndex = 413
        Me.grpB42.TabStop = False
        Me.grpB42.Text = "42"
        '
        'lblB42
        '
        Me.lblB42.BackColor = System.Drawing.SystemColors.Control
        Me.lblB42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB42.ForeColor = System.Drawing.Color.Red
        Me.lblB42.Location = New System.Drawing.Point(6, 16)
        Me.lblB42.Name = "lblB42"
        Me.lblB42.Size = New System.Drawing.Size(38, 16)
        Me.lblB42.TabIndex = 400
        Me.lblB42.Text = "0"
        Me.lblB42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB42, "出現在42時期的次數")
        '
        'grpB45
        '
        Me.grpB45.Controls.Add(Me.lblB45)
        Me.grpB45.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpB45.ForeColor = System.Drawing.Color.Blue
        Me.grpB45.Location = New System.Drawing.Point(623, 39)
        Me.grpB45.Name = "grpB45"
        Me.grpB45.Size = New System.Drawing.Size(49, 40)
        Me.grpB45.TabIndex = 414
        Me.grpB45.TabStop = False
        Me.grpB45.Text = "45"
        '
        'lblB45
        '
        Me.lblB45.BackColor = System.Drawing.SystemColors.Control
        Me.lblB45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblB45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblB45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblB45.ForeColor = System.Drawing.Color.Red
        Me.lblB45.Location = New System.Drawing.Point(6, 16)
        Me.lblB45.Name = "lblB45"
        Me.lblB45.Size = New System.Drawing.Size(38, 16)
        Me.lblB45.TabIndex = 400
        Me.lblB45.Text = "0"
        Me.lblB45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lblB45, "出現在45時期的次數")
        '
        'bgwNextDrawDateStatistic
        '
        Me.bgwNextDrawDateStatistic.WorkerReportsProgress = True
        Me.bgwNextDrawDateStatistic.WorkerSupportsCancellation = True
        '
        'bgwLargeSmallStatistic
        '
        Me.bgwLargeSmallStatistic.WorkerReportsProgress = True
        Me.bgwLargeSmallStatistic.WorkerSupportsCancellation = True
        '
        'bgwSumEvenOddStatistic
        '
        Me.bgwSumEvenOddStatistic.WorkerReportsProgress = True
        Me.bgwSumEvenOddStatistic.WorkerSupportsCancellation = True
        '
        'bgwSeparateMostStatistic
        '
        Me.bgwSeparateMostStatistic.WorkerReportsProgress = True
        Me.bgwSeparateMostStatistic.WorkerSupportsCancellation = True
        '
        'bgwRepeatStatistic
        '
        Me.bgwRepeatStatistic.WorkerReportsProgress = True
        Me.bgwRepeatStatistic.WorkerSupportsCancellation = True
        '
        'bgwFirstChanceStatistic
        '
        Me.bgwFirstChanceStatistic.WorkerReportsProgress = True
        Me.bgwFirstChanceStatistic.WorkerSupportsCancellation = True
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.cmdExit)
        Me.grpExit.Controls.Add(Me.cmdPause)
        Me.grpExit.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpExit.ForeColor = System.Drawing.Color.Blue
        Me.grpExit.Location = New System.Drawing.Point(621, 75)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(149, 46)
        Me.grpExit.TabIndex = 417
        Me.grpExit.TabStop = False
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(0, 84)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(621, 10)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 418
        '
        'frmYesNoStatistic
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(771, 119)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.grpA49)
        Me.Controls.Add(Me.grpA47)
        Me.Controls.Add(Me.grpA45)
        Me.Controls.Add(Me.grpB49)
        Me.Controls.Add(Me.grpB47)
        Me.Controls.Add(Me.grpB45)
        Me.Controls.Add(Me.grpExit)
        Me.Controls.Add(Me.grpA42)
        Me.Controls.Add(Me.grpA36)
        Me.Controls.Add(Me.grpA40)
        Me.Controls.Add(Me.grpA)
        Me.Controls.Add(Me.grpB)
        Me.Controls.Add(Me.grpSource)
        Me.Controls.Add(Me.grpB36)
        Me.Controls.Add(Me.grpB40)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.grpB42)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmYesNoStatistic"
        Me.Text = "這個過濾器設定以往中頭獎的機會?"
        Me.grpSource.ResumeLayout(False)
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA.ResumeLayout(False)
        Me.grpA49.ResumeLayout(False)
        Me.grpA47.ResumeLayout(False)
        Me.grpA45.ResumeLayout(False)
        Me.grpA42.ResumeLayout(False)
        Me.grpA36.ResumeLayout(False)
        Me.grpA40.ResumeLayout(False)
        Me.grpB.ResumeLayout(False)
        Me.grpB49.ResumeLayout(False)
        Me.grpB47.ResumeLayout(False)
        Me.grpB36.ResumeLayout(False)
        Me.grpB40.ResumeLayout(False)
        Me.grpB42.ResumeLayout(False)
        Me.grpB45.ResumeLayout(False)
        Me.grpExit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
