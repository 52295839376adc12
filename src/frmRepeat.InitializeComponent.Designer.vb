Partial Class frmRepeat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRepeat))
        Me.grpB = New System.Windows.Forms.GroupBox
        Me.imgR7 = New System.Windows.Forms.PictureBox
        Me.imgR4 = New System.Windows.Forms.PictureBox
        Me.imgR5 = New System.Windows.Forms.PictureBox
        Me.imgR2 = New System.Windows.Forms.PictureBox
        Me.imgR3 = New System.Windows.Forms.PictureBox
        Me.imgR1 = New System.Windows.Forms.PictureBox
        Me.imgR6 = New System.Windows.Forms.PictureBox
        Me.lblRExtra = New System.Windows.Forms.Label
        Me.grpA = New System.Windows.Forms.GroupBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.grpStatistic = New System.Windows.Forms.GroupBox
        Me.rtbStatistic = New System.Windows.Forms.RichTextBox
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.lblProgress = New System.Windows.Forms.Label
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.chkShowBallEffect = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.grp7 = New System.Windows.Forms.GroupBox
        Me.lbl7Same = New System.Windows.Forms.Label
        Me.pbr7 = New System.Windows.Forms.ProgressBar
        Me.lbl7SamePercent = New System.Windows.Forms.Label
        Me.grp7_49 = New System.Windows.Forms.GroupBox
        Me.lbl7_49 = New System.Windows.Forms.Label
        Me.grp7_47 = New System.Windows.Forms.GroupBox
        Me.lbl7_47 = New System.Windows.Forms.Label
        Me.grp7_45 = New System.Windows.Forms.GroupBox
        Me.lbl7_45 = New System.Windows.Forms.Label
        Me.grp7_42 = New System.Windows.Forms.GroupBox
        Me.lbl7_42 = New System.Windows.Forms.Label
        Me.grp7_36 = New System.Windows.Forms.GroupBox
        Me.lbl7_36 = New System.Windows.Forms.Label
        Me.grp7_40 = New System.Windows.Forms.GroupBox
        Me.lbl7_40 = New System.Windows.Forms.Label
        Me.grp6 = New System.Windows.Forms.GroupBox
        Me.lbl6Same = New System.Windows.Forms.Label
        Me.pbr6 = New System.Windows.Forms.ProgressBar
        Me.lbl6SamePercent = New System.Windows.Forms.Label
        Me.grp6_49 = New System.Windows.Forms.GroupBox
        Me.lbl6_49 = New System.Windows.Forms.Label
        Me.grp6_47 = New System.Windows.Forms.GroupBox
        Me.lbl6_47 = New System.Windows.Forms.Label
        Me.grp6_45 = New System.Windows.Forms.GroupBox
        Me.lbl6_45 = New System.Windows.Forms.Label
        Me.grp6_42 = New System.Windows.Forms.GroupBox
        Me.lbl6_42 = New System.Windows.Forms.Label
        Me.grp6_36 = New System.Windows.Forms.GroupBox
        Me.lbl6_36 = New System.Windows.Forms.Label
        Me.grp6_40 = New System.Windows.Forms.GroupBox
        Me.lbl6_40 = New System.Windows.Forms.Label
        Me.grp5 = New System.Windows.Forms.GroupBox
        Me.lbl5Same = New System.Windows.Forms.Label
        Me.pbr5 = New System.Windows.Forms.ProgressBar
        Me.lbl5SamePercent = New System.Windows.Forms.Label
        Me.grp5_49 = New System.Windows.Forms.GroupBox
        Me.lbl5_49 = New System.Windows.Forms.Label
        Me.grp5_47 = New System.Windows.Forms.GroupBox
        Me.lbl5_47 = New System.Windows.Forms.Label
        Me.grp5_45 = New System.Windows.Forms.GroupBox
        Me.lbl5_45 = New System.Windows.Forms.Label
        Me.grp5_42 = New System.Windows.Forms.GroupBox
        Me.lbl5_42 = New System.Windows.Forms.Label
        Me.grp5_36 = New System.Windows.Forms.GroupBox
        Me.lbl5_36 = New System.Windows.Forms.Label
        Me.grp5_40 = New System.Windows.Forms.GroupBox
        Me.lbl5_40 = New System.Windows.Forms.Label
        Me.grp4 = New System.Windows.Forms.GroupBox
        Me.lbl4Same = New System.Windows.Forms.Label
        Me.pbr4 = New System.Windows.Forms.ProgressBar
        Me.lbl4SamePercent = New System.Windows.Forms.Label
        Me.grp4_49 = New System.Windows.Forms.GroupBox
        Me.lbl4_49 = New System.Windows.Forms.Label
        Me.grp4_47 = New System.Windows.Forms.GroupBox
        Me.lbl4_47 = New System.Windows.Forms.Label
        Me.grp4_45 = New System.Windows.Forms.GroupBox
        Me.lbl4_45 = New System.Windows.Forms.Label
        Me.grp4_42 = New System.Windows.Forms.GroupBox
        Me.lbl4_42 = New System.Windows.Forms.Label
        Me.grp4_36 = New System.Windows.Forms.GroupBox
        Me.lbl4_36 = New System.Windows.Forms.Label
        Me.grp4_40 = New System.Windows.Forms.GroupBox
        Me.lbl4_40 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbl3_49 = New System.Windows.Forms.Label
        Me.lbl3_47 = New System.Windows.Forms.Label
        Me.lbl3_45 = New System.Windows.Forms.Label
        Me.lbl3_42 = New System.Windows.Forms.Label
        Me.lbl3_36 = New System.Windows.Forms.Label
        Me.lbl3_40 = New System.Windows.Forms.Label
        Me.lbl3Same = New System.Windows.Forms.Label
        Me.lbl2_49 = New System.Windows.Forms.Label
        Me.lbl2_47 = New System.Windows.Forms.Label
        Me.lbl2_45 = New System.Windows.Forms.Label
        Me.lbl2_42 = New System.Windows.Forms.Label
        Me.lbl2_36 = New System.Windows.Forms.Label
        Me.lbl2_40 = New System.Windows.Forms.Label
        Me.lbl2Same = New System.Windows.Forms.Label
        Me.lbl1_49 = New System.Windows.Forms.Label
        Me.lbl1_47 = New System.Windows.Forms.Label
        Me.lbl1_45 = New System.Windows.Forms.Label
        Me.lbl1_42 = New System.Windows.Forms.Label
        Me.lbl1_36 = New System.Windows.Forms.Label
        Me.lbl1_40 = New System.Windows.Forms.Label
        Me.lbl1Same = New System.Windows.Forms.Label
        Me.lbl0_49 = New System.Windows.Forms.Label
        Me.lbl0Same = New System.Windows.Forms.Label
        Me.lbl0_47 = New System.Windows.Forms.Label
        Me.lbl0_36 = New System.Windows.Forms.Label
        Me.lbl0_40 = New System.Windows.Forms.Label
        Me.lbl0_42 = New System.Windows.Forms.Label
        Me.lbl0_45 = New System.Windows.Forms.Label
        Me.grp3_49 = New System.Windows.Forms.GroupBox
        Me.grp3_47 = New System.Windows.Forms.GroupBox
        Me.grp3_45 = New System.Windows.Forms.GroupBox
        Me.grp3_42 = New System.Windows.Forms.GroupBox
        Me.grp3_36 = New System.Windows.Forms.GroupBox
        Me.grp3_40 = New System.Windows.Forms.GroupBox
        Me.grp3 = New System.Windows.Forms.GroupBox
        Me.pbr3 = New System.Windows.Forms.ProgressBar
        Me.lbl3SamePercent = New System.Windows.Forms.Label
        Me.grp2_49 = New System.Windows.Forms.GroupBox
        Me.grp2_47 = New System.Windows.Forms.GroupBox
        Me.grp2_45 = New System.Windows.Forms.GroupBox
        Me.grp2_42 = New System.Windows.Forms.GroupBox
        Me.grp2_36 = New System.Windows.Forms.GroupBox
        Me.grp2_40 = New System.Windows.Forms.GroupBox
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.pbr2 = New System.Windows.Forms.ProgressBar
        Me.lbl2SamePercent = New System.Windows.Forms.Label
        Me.grp1_49 = New System.Windows.Forms.GroupBox
        Me.grp1_47 = New System.Windows.Forms.GroupBox
        Me.grp1_45 = New System.Windows.Forms.GroupBox
        Me.grp1_42 = New System.Windows.Forms.GroupBox
        Me.grp1_36 = New System.Windows.Forms.GroupBox
        Me.grp1_40 = New System.Windows.Forms.GroupBox
        Me.grp1 = New System.Windows.Forms.GroupBox
        Me.pbr1 = New System.Windows.Forms.ProgressBar
        Me.lbl1SamePercent = New System.Windows.Forms.Label
        Me.grp0_49 = New System.Windows.Forms.GroupBox
        Me.grp0 = New System.Windows.Forms.GroupBox
        Me.lbl0SamePercent = New System.Windows.Forms.Label
        Me.pbr0 = New System.Windows.Forms.ProgressBar
        Me.grp0_47 = New System.Windows.Forms.GroupBox
        Me.grp0_36 = New System.Windows.Forms.GroupBox
        Me.grp0_40 = New System.Windows.Forms.GroupBox
        Me.grp0_42 = New System.Windows.Forms.GroupBox
        Me.grp0_45 = New System.Windows.Forms.GroupBox
        Me.grpExit = New System.Windows.Forms.GroupBox
        Me.bgwSuccessiveStatistic = New System.ComponentModel.BackgroundWorker
        Me.grpB.SuspendLayout()
        CType(Me.imgR7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgR6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA.SuspendLayout()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStatistic.SuspendLayout()
        Me.grp7.SuspendLayout()
        Me.grp7_49.SuspendLayout()
        Me.grp7_47.SuspendLayout()
        Me.grp7_45.SuspendLayout()
        Me.grp7_42.SuspendLayout()
        Me.grp7_36.SuspendLayout()
        Me.grp7_40.SuspendLayout()
        Me.grp6.SuspendLayout()
        Me.grp6_49.SuspendLayout()
        Me.grp6_47.SuspendLayout()
        Me.grp6_45.SuspendLayout()
        Me.grp6_42.SuspendLayout()
        Me.grp6_36.SuspendLayout()
        Me.grp6_40.SuspendLayout()
        Me.grp5.SuspendLayout()
        Me.grp5_49.SuspendLayout()
        Me.grp5_47.SuspendLayout()
        Me.grp5_45.SuspendLayout()
        Me.grp5_42.SuspendLayout()
        Me.grp5_36.SuspendLayout()
        Me.grp5_40.SuspendLayout()
        Me.grp4.SuspendLayout()
        Me.grp4_49.SuspendLayout()
        Me.grp4_47.SuspendLayout()
        Me.grp4_45.SuspendLayout()
        Me.grp4_42.SuspendLayout()
        Me.grp4_36.SuspendLayout()
        Me.grp4_40.SuspendLayout()
        Me.grp3_49.SuspendLayout()
        Me.grp3_47.SuspendLayout()
        Me.grp3_45.SuspendLayout()
        Me.grp3_42.SuspendLayout()
        Me.grp3_36.SuspendLayout()
        Me.grp3_40.SuspendLayout()
        Me.grp3.SuspendLayout()
        Me.grp2_49.SuspendLayout()
        Me.grp2_47.SuspendLayout()
        Me.grp2_45.SuspendLayout()
        Me.grp2_42.SuspendLayout()
        Me.grp2_36.SuspendLayout()
        Me.grp2_40.SuspendLayout()
        Me.grp2.SuspendLayout()
        Me.grp1_49.SuspendLayout()
        Me.grp1_47.SuspendLayout()
        Me.grp1_45.SuspendLayout()
        Me.grp1_42.SuspendLayout()
        Me.grp1_36.SuspendLayout()
        Me.grp1_40.SuspendLayout()
        Me.grp1.SuspendLayout()
        Me.grp0_49.SuspendLayout()
        Me.grp0.SuspendLayout()
        Me.grp0_47.SuspendLayout()
        Me.grp0_36.SuspendLayout()
        Me.grp0_40.SuspendLayout()
        Me.grp0_42.SuspendLayout()
        Me.grp0_45.SuspendLayout()
        Me.grpExit.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpB
        '
        Me.grpB.Controls.Add(Me.imgR7)
        Me.grpB.Controls.Add(Me.imgR4)
        Me.grpB.Controls.Add(Me.imgR5)
        Me.grpB.Controls.Add(Me.imgR2)
        Me.grpB.Controls.Add(Me.imgR3)
        Me.grpB.Controls.Add(Me.imgR1)
        Me.grpB.Controls.Add(Me.imgR6)
        Me.grpB.Controls.Add(Me.lblRExtra)
        Me.grpB.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpB.ForeColor = System.Drawing.Color.Blue
        Me.grpB.Location = New System.Drawing.Point(229, 1)
        Me.grpB.Name = "grpB"
        Me.grpB.Size = New System.Drawing.Size(220, 47)
        Me.grpB.TabIndex = 1
        Me.grpB.TabStop = False
        '
        'imgR7
        '
        Me.imgR7.Image = CType(resources.GetObject("imgR7.Image"), System.Drawing.Image)
        Me.imgR7.Location = New System.Drawing.Point(188, 15)
        Me.imgR7.Name = "imgR7"
        Me.imgR7.Size = New System.Drawing.Size(25, 25)
        Me.imgR7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR7.TabIndex = 8
        Me.imgR7.TabStop = False
        '
        'imgR4
        '
        Me.imgR4.Image = CType(resources.GetObject("imgR4.Image"), System.Drawing.Image)
        Me.imgR4.Location = New System.Drawing.Point(87, 15)
        Me.imgR4.Name = "imgR4"
        Me.imgR4.Size = New System.Drawing.Size(25, 25)
        Me.imgR4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR4.TabIndex = 8
        Me.imgR4.TabStop = False
        '
        'imgR5
        '
        Me.imgR5.Image = CType(resources.GetObject("imgR5.Image"), System.Drawing.Image)
        Me.imgR5.Location = New System.Drawing.Point(115, 15)
        Me.imgR5.Name = "imgR5"
        Me.imgR5.Size = New System.Drawing.Size(25, 25)
        Me.imgR5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR5.TabIndex = 8
        Me.imgR5.TabStop = False
        '
        'imgR2
        '
        Me.imgR2.Image = CType(resources.GetObject("imgR2.Image"), System.Drawing.Image)
        Me.imgR2.Location = New System.Drawing.Point(33, 15)
        Me.imgR2.Name = "imgR2"
        Me.imgR2.Size = New System.Drawing.Size(25, 25)
        Me.imgR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR2.TabIndex = 8
        Me.imgR2.TabStop = False
        '
        'imgR3
        '
        Me.imgR3.Image = CType(resources.GetObject("imgR3.Image"), System.Drawing.Image)
        Me.imgR3.Location = New System.Drawing.Point(60, 15)
        Me.imgR3.Name = "imgR3"
        Me.imgR3.Size = New System.Drawing.Size(25, 25)
        Me.imgR3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR3.TabIndex = 8
        Me.imgR3.TabStop = False
        '
        'imgR1
        '
        Me.imgR1.Image = CType(resources.GetObject("imgR1.Image"), System.Drawing.Image)
        Me.imgR1.Location = New System.Drawing.Point(6, 15)
        Me.imgR1.Name = "imgR1"
        Me.imgR1.Size = New System.Drawing.Size(25, 25)
        Me.imgR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR1.TabIndex = 8
        Me.imgR1.TabStop = False
        '
        'imgR6
        '
        Me.imgR6.Image = CType(resources.GetObject("imgR6.Image"), System.Drawing.Image)
        Me.imgR6.Location = New System.Drawing.Point(142, 15)
        Me.imgR6.Name = "imgR6"
        Me.imgR6.Size = New System.Drawing.Size(25, 25)
        Me.imgR6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgR6.TabIndex = 8
        Me.imgR6.TabStop = False
        '
        'lblRExtra
        '
        Me.lblRExtra.BackColor = System.Drawing.SystemColors.Control
        Me.lblRExtra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRExtra.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRExtra.ForeColor = System.Drawing.Color.Black
        Me.lblRExtra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRExtra.Location = New System.Drawing.Point(167, 13)
        Me.lblRExtra.Name = "lblRExtra"
        Me.lblRExtra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRExtra.Size = New System.Drawing.Size(26, 23)
        Me.lblRExtra.TabIndex = 81
        Me.lblRExtra.Text = "+"
        Me.lblRExtra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpA
        '
        Me.grpA.Controls.Add(Me.imgS7)
        Me.grpA.Controls.Add(Me.lblSExtra)
        Me.grpA.Controls.Add(Me.imgS1)
        Me.grpA.Controls.Add(Me.imgS2)
        Me.grpA.Controls.Add(Me.imgS3)
        Me.grpA.Controls.Add(Me.imgS4)
        Me.grpA.Controls.Add(Me.imgS5)
        Me.grpA.Controls.Add(Me.imgS6)
        Me.grpA.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpA.ForeColor = System.Drawing.Color.Blue
        Me.grpA.Location = New System.Drawing.Point(3, 1)
        Me.grpA.Name = "grpA"
        Me.grpA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpA.Size = New System.Drawing.Size(220, 47)
        Me.grpA.TabIndex = 1
        Me.grpA.TabStop = False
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
        'grpStatistic
        '
        Me.grpStatistic.Controls.Add(Me.rtbStatistic)
        Me.grpStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpStatistic.ForeColor = System.Drawing.Color.Blue
        Me.grpStatistic.Location = New System.Drawing.Point(3, 55)
        Me.grpStatistic.Name = "grpStatistic"
        Me.grpStatistic.Size = New System.Drawing.Size(446, 227)
        Me.grpStatistic.TabIndex = 3
        Me.grpStatistic.TabStop = False
        Me.grpStatistic.Text = "結果"
        '
        'rtbStatistic
        '
        Me.rtbStatistic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbStatistic.Location = New System.Drawing.Point(8, 16)
        Me.rtbStatistic.Name = "rtbStatistic"
        Me.rtbStatistic.ReadOnly = True
        Me.rtbStatistic.Size = New System.Drawing.Size(432, 205)
        Me.rtbStatistic.TabIndex = 126
        Me.rtbStatistic.Text = "未有重複"
        '
        'ProgressBar
        '
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(0, 312)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(776, 10)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 196
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Image = CType(resources.GetObject("lblProgress.Image"), System.Drawing.Image)
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(0, 322)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(776, 25)
        Me.lblProgress.TabIndex = 197
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(4, 11)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(70, 32)
        Me.cmdPause.TabIndex = 202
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
        Me.cmdCancel.Location = New System.Drawing.Point(75, 11)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(70, 32)
        Me.cmdCancel.TabIndex = 200
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(146, 11)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 32)
        Me.cmdExit.TabIndex = 201
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'chkShowBallEffect
        '
        Me.chkShowBallEffect.Checked = True
        Me.chkShowBallEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowBallEffect.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowBallEffect.Location = New System.Drawing.Point(9, 283)
        Me.chkShowBallEffect.Name = "chkShowBallEffect"
        Me.chkShowBallEffect.Size = New System.Drawing.Size(220, 24)
        Me.chkShowBallEffect.TabIndex = 203
        Me.chkShowBallEffect.Text = "顯示號碼波 (不顯示會減少計算時間)"
        '
        'grp7
        '
        Me.grp7.Controls.Add(Me.lbl7Same)
        Me.grp7.Controls.Add(Me.pbr7)
        Me.grp7.Controls.Add(Me.lbl7SamePercent)
        Me.grp7.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7.ForeColor = System.Drawing.Color.Blue
        Me.grp7.Location = New System.Drawing.Point(455, 1)
        Me.grp7.Name = "grp7"
        Me.grp7.Size = New System.Drawing.Size(247, 40)
        Me.grp7.TabIndex = 404
        Me.grp7.TabStop = False
        Me.grp7.Text = "7"
        '
        'lbl7Same
        '
        Me.lbl7Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl7Same.Name = "lbl7Same"
        Me.lbl7Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl7Same.TabIndex = 400
        Me.lbl7Same.Text = "0"
        Me.lbl7Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr7
        '
        Me.pbr7.Location = New System.Drawing.Point(6, 16)
        Me.pbr7.Name = "pbr7"
        Me.pbr7.Size = New System.Drawing.Size(94, 16)
        Me.pbr7.Step = 1
        Me.pbr7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr7.TabIndex = 401
        '
        'lbl7SamePercent
        '
        Me.lbl7SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl7SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl7SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl7SamePercent.Image = CType(resources.GetObject("lbl7SamePercent.Image"), System.Drawing.Image)
        Me.lbl7SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl7SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl7SamePercent.Name = "lbl7SamePercent"
        Me.lbl7SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl7SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl7SamePercent.TabIndex = 399
        Me.lbl7SamePercent.Text = "0.000%"
        Me.lbl7SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp7_49
        '
        Me.grp7_49.Controls.Add(Me.lbl7_49)
        Me.grp7_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_49.ForeColor = System.Drawing.Color.Blue
        Me.grp7_49.Location = New System.Drawing.Point(947, 1)
        Me.grp7_49.Name = "grp7_49"
        Me.grp7_49.Size = New System.Drawing.Size(49, 40)
        Me.grp7_49.TabIndex = 410
        Me.grp7_49.TabStop = False
        Me.grp7_49.Text = "49"
        '
        'lbl7_49
        '
        Me.lbl7_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_49.Name = "lbl7_49"
        Me.lbl7_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_49.TabIndex = 400
        Me.lbl7_49.Text = "0"
        Me.lbl7_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_49, "出現在49時期的次數")
        '
        'grp7_47
        '
        Me.grp7_47.Controls.Add(Me.lbl7_47)
        Me.grp7_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_47.ForeColor = System.Drawing.Color.Blue
        Me.grp7_47.Location = New System.Drawing.Point(898, 1)
        Me.grp7_47.Name = "grp7_47"
        Me.grp7_47.Size = New System.Drawing.Size(49, 40)
        Me.grp7_47.TabIndex = 409
        Me.grp7_47.TabStop = False
        Me.grp7_47.Text = "47"
        '
        'lbl7_47
        '
        Me.lbl7_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_47.Name = "lbl7_47"
        Me.lbl7_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_47.TabIndex = 400
        Me.lbl7_47.Text = "0"
        Me.lbl7_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_47, "出現在47時期的次數")
        '
        'grp7_45
        '
        Me.grp7_45.Controls.Add(Me.lbl7_45)
        Me.grp7_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_45.ForeColor = System.Drawing.Color.Blue
        Me.grp7_45.Location = New System.Drawing.Point(849, 1)
        Me.grp7_45.Name = "grp7_45"
        Me.grp7_45.Size = New System.Drawing.Size(49, 40)
        Me.grp7_45.TabIndex = 408
        Me.grp7_45.TabStop = False
        Me.grp7_45.Text = "45"
        '
        'lbl7_45
        '
        Me.lbl7_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_45.Name = "lbl7_45"
        Me.lbl7_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_45.TabIndex = 400
        Me.lbl7_45.Text = "0"
        Me.lbl7_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_45, "出現在45時期的次數")
        '
        'grp7_42
        '
        Me.grp7_42.Controls.Add(Me.lbl7_42)
        Me.grp7_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_42.ForeColor = System.Drawing.Color.Blue
        Me.grp7_42.Location = New System.Drawing.Point(800, 1)
        Me.grp7_42.Name = "grp7_42"
        Me.grp7_42.Size = New System.Drawing.Size(49, 40)
        Me.grp7_42.TabIndex = 407
        Me.grp7_42.TabStop = False
        Me.grp7_42.Text = "42"
        '
        'lbl7_42
        '
        Me.lbl7_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_42.Name = "lbl7_42"
        Me.lbl7_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_42.TabIndex = 400
        Me.lbl7_42.Text = "0"
        Me.lbl7_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_42, "出現在42時期的次數")
        '
        'grp7_36
        '
        Me.grp7_36.Controls.Add(Me.lbl7_36)
        Me.grp7_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_36.ForeColor = System.Drawing.Color.Blue
        Me.grp7_36.Location = New System.Drawing.Point(702, 1)
        Me.grp7_36.Name = "grp7_36"
        Me.grp7_36.Size = New System.Drawing.Size(49, 40)
        Me.grp7_36.TabIndex = 405
        Me.grp7_36.TabStop = False
        Me.grp7_36.Text = "36"
        '
        'lbl7_36
        '
        Me.lbl7_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_36.Name = "lbl7_36"
        Me.lbl7_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_36.TabIndex = 400
        Me.lbl7_36.Text = "0"
        Me.lbl7_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_36, "出現在36時期的次數")
        '
        'grp7_40
        '
        Me.grp7_40.Controls.Add(Me.lbl7_40)
        Me.grp7_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp7_40.ForeColor = System.Drawing.Color.Blue
        Me.grp7_40.Location = New System.Drawing.Point(751, 1)
        Me.grp7_40.Name = "grp7_40"
        Me.grp7_40.Size = New System.Drawing.Size(49, 40)
        Me.grp7_40.TabIndex = 406
        Me.grp7_40.TabStop = False
        Me.grp7_40.Text = "40"
        '
        'lbl7_40
        '
        Me.lbl7_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl7_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl7_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl7_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl7_40.Name = "lbl7_40"
        Me.lbl7_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl7_40.TabIndex = 400
        Me.lbl7_40.Text = "0"
        Me.lbl7_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl7_40, "出現在40時期的次數")
        '
        'grp6
        '
        Me.grp6.Controls.Add(Me.lbl6Same)
        Me.grp6.Controls.Add(Me.pbr6)
        Me.grp6.Controls.Add(Me.lbl6SamePercent)
        Me.grp6.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6.ForeColor = System.Drawing.Color.Blue
        Me.grp6.Location = New System.Drawing.Point(455, 39)
        Me.grp6.Name = "grp6"
        Me.grp6.Size = New System.Drawing.Size(247, 40)
        Me.grp6.TabIndex = 405
        Me.grp6.TabStop = False
        Me.grp6.Text = "6"
        '
        'lbl6Same
        '
        Me.lbl6Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl6Same.Name = "lbl6Same"
        Me.lbl6Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl6Same.TabIndex = 400
        Me.lbl6Same.Text = "0"
        Me.lbl6Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr6
        '
        Me.pbr6.Location = New System.Drawing.Point(6, 16)
        Me.pbr6.Name = "pbr6"
        Me.pbr6.Size = New System.Drawing.Size(94, 16)
        Me.pbr6.Step = 1
        Me.pbr6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr6.TabIndex = 401
        '
        'lbl6SamePercent
        '
        Me.lbl6SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl6SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl6SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl6SamePercent.Image = CType(resources.GetObject("lbl6SamePercent.Image"), System.Drawing.Image)
        Me.lbl6SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl6SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl6SamePercent.Name = "lbl6SamePercent"
        Me.lbl6SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl6SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl6SamePercent.TabIndex = 399
        Me.lbl6SamePercent.Text = "0.000%"
        Me.lbl6SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp6_49
        '
        Me.grp6_49.Controls.Add(Me.lbl6_49)
        Me.grp6_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_49.ForeColor = System.Drawing.Color.Blue
        Me.grp6_49.Location = New System.Drawing.Point(947, 39)
        Me.grp6_49.Name = "grp6_49"
        Me.grp6_49.Size = New System.Drawing.Size(49, 40)
        Me.grp6_49.TabIndex = 410
        Me.grp6_49.TabStop = False
        Me.grp6_49.Text = "49"
        '
        'lbl6_49
        '
        Me.lbl6_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_49.Name = "lbl6_49"
        Me.lbl6_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_49.TabIndex = 400
        Me.lbl6_49.Text = "0"
        Me.lbl6_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_49, "出現在49時期的次數")
        '
        'grp6_47
        '
        Me.grp6_47.Controls.Add(Me.lbl6_47)
        Me.grp6_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_47.ForeColor = System.Drawing.Color.Blue
        Me.grp6_47.Location = New System.Drawing.Point(898, 39)
        Me.grp6_47.Name = "grp6_47"
        Me.grp6_47.Size = New System.Drawing.Size(49, 40)
        Me.grp6_47.TabIndex = 409
        Me.grp6_47.TabStop = False
        Me.grp6_47.Text = "47"
        '
        'lbl6_47
        '
        Me.lbl6_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_47.Name = "lbl6_47"
        Me.lbl6_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_47.TabIndex = 400
        Me.lbl6_47.Text = "0"
        Me.lbl6_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_47, "出現在47時期的次數")
        '
        'grp6_45
        '
        Me.grp6_45.Controls.Add(Me.lbl6_45)
        Me.grp6_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_45.ForeColor = System.Drawing.Color.Blue
        Me.grp6_45.Location = New System.Drawing.Point(849, 39)
        Me.grp6_45.Name = "grp6_45"
        Me.grp6_45.Size = New System.Drawing.Size(49, 40)
        Me.grp6_45.TabIndex = 408
        Me.grp6_45.TabStop = False
        Me.grp6_45.Text = "45"
        '
        'lbl6_45
        '
        Me.lbl6_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_45.Name = "lbl6_45"
        Me.lbl6_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_45.TabIndex = 400
        Me.lbl6_45.Text = "0"
        Me.lbl6_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_45, "出現在45時期的次數")
        '
        'grp6_42
        '
        Me.grp6_42.Controls.Add(Me.lbl6_42)
        Me.grp6_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_42.ForeColor = System.Drawing.Color.Blue
        Me.grp6_42.Location = New System.Drawing.Point(800, 39)
        Me.grp6_42.Name = "grp6_42"
        Me.grp6_42.Size = New System.Drawing.Size(49, 40)
        Me.grp6_42.TabIndex = 407
        Me.grp6_42.TabStop = False
        Me.grp6_42.Text = "42"
        '
        'lbl6_42
        '
        Me.lbl6_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_42.Name = "lbl6_42"
        Me.lbl6_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_42.TabIndex = 400
        Me.lbl6_42.Text = "0"
        Me.lbl6_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_42, "出現在42時期的次數")
        '
        'grp6_36
        '
        Me.grp6_36.Controls.Add(Me.lbl6_36)
        Me.grp6_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_36.ForeColor = System.Drawing.Color.Blue
        Me.grp6_36.Location = New System.Drawing.Point(702, 39)
        Me.grp6_36.Name = "grp6_36"
        Me.grp6_36.Size = New System.Drawing.Size(49, 40)
        Me.grp6_36.TabIndex = 405
        Me.grp6_36.TabStop = False
        Me.grp6_36.Text = "36"
        '
        'lbl6_36
        '
        Me.lbl6_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_36.Name = "lbl6_36"
        Me.lbl6_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_36.TabIndex = 400
        Me.lbl6_36.Text = "0"
        Me.lbl6_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_36, "出現在36時期的次數")
        '
        'grp6_40
        '
        Me.grp6_40.Controls.Add(Me.lbl6_40)
        Me.grp6_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp6_40.ForeColor = System.Drawing.Color.Blue
        Me.grp6_40.Location = New System.Drawing.Point(751, 39)
        Me.grp6_40.Name = "grp6_40"
        Me.grp6_40.Size = New System.Drawing.Size(49, 40)
        Me.grp6_40.TabIndex = 406
        Me.grp6_40.TabStop = False
        Me.grp6_40.Text = "40"
        '
        'lbl6_40
        '
        Me.lbl6_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl6_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl6_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl6_40.Name = "lbl6_40"
        Me.lbl6_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl6_40.TabIndex = 400
        Me.lbl6_40.Text = "0"
        Me.lbl6_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl6_40, "出現在40時期的次數")
        '
        'grp5
        '
        Me.grp5.Controls.Add(Me.lbl5Same)
        Me.grp5.Controls.Add(Me.pbr5)
        Me.grp5.Controls.Add(Me.lbl5SamePercent)
        Me.grp5.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5.ForeColor = System.Drawing.Color.Blue
        Me.grp5.Location = New System.Drawing.Point(455, 77)
        Me.grp5.Name = "grp5"
        Me.grp5.Size = New System.Drawing.Size(247, 40)
        Me.grp5.TabIndex = 406
        Me.grp5.TabStop = False
        Me.grp5.Text = "5"
        '
        'lbl5Same
        '
        Me.lbl5Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl5Same.Name = "lbl5Same"
        Me.lbl5Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl5Same.TabIndex = 400
        Me.lbl5Same.Text = "0"
        Me.lbl5Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr5
        '
        Me.pbr5.Location = New System.Drawing.Point(6, 16)
        Me.pbr5.Name = "pbr5"
        Me.pbr5.Size = New System.Drawing.Size(94, 16)
        Me.pbr5.Step = 1
        Me.pbr5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr5.TabIndex = 401
        '
        'lbl5SamePercent
        '
        Me.lbl5SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl5SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl5SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl5SamePercent.Image = CType(resources.GetObject("lbl5SamePercent.Image"), System.Drawing.Image)
        Me.lbl5SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl5SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl5SamePercent.Name = "lbl5SamePercent"
        Me.lbl5SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl5SamePercent.TabIndex = 399
        Me.lbl5SamePercent.Text = "0.000%"
        Me.lbl5SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp5_49
        '
        Me.grp5_49.Controls.Add(Me.lbl5_49)
        Me.grp5_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_49.ForeColor = System.Drawing.Color.Blue
        Me.grp5_49.Location = New System.Drawing.Point(947, 77)
        Me.grp5_49.Name = "grp5_49"
        Me.grp5_49.Size = New System.Drawing.Size(49, 40)
        Me.grp5_49.TabIndex = 410
        Me.grp5_49.TabStop = False
        Me.grp5_49.Text = "49"
        '
        'lbl5_49
        '
        Me.lbl5_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_49.Name = "lbl5_49"
        Me.lbl5_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_49.TabIndex = 400
        Me.lbl5_49.Text = "0"
        Me.lbl5_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_49, "出現在49時期的次數")
        '
        'grp5_47
        '
        Me.grp5_47.Controls.Add(Me.lbl5_47)
        Me.grp5_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_47.ForeColor = System.Drawing.Color.Blue
        Me.grp5_47.Location = New System.Drawing.Point(898, 77)
        Me.grp5_47.Name = "grp5_47"
        Me.grp5_47.Size = New System.Drawing.Size(49, 40)
        Me.grp5_47.TabIndex = 409
        Me.grp5_47.TabStop = False
        Me.grp5_47.Text = "47"
        '
        'lbl5_47
        '
        Me.lbl5_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_47.Name = "lbl5_47"
        Me.lbl5_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_47.TabIndex = 400
        Me.lbl5_47.Text = "0"
        Me.lbl5_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_47, "出現在47時期的次數")
        '
        'grp5_45
        '
        Me.grp5_45.Controls.Add(Me.lbl5_45)
        Me.grp5_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_45.ForeColor = System.Drawing.Color.Blue
        Me.grp5_45.Location = New System.Drawing.Point(849, 77)
        Me.grp5_45.Name = "grp5_45"
        Me.grp5_45.Size = New System.Drawing.Size(49, 40)
        Me.grp5_45.TabIndex = 408
        Me.grp5_45.TabStop = False
        Me.grp5_45.Text = "45"
        '
        'lbl5_45
        '
        Me.lbl5_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_45.Name = "lbl5_45"
        Me.lbl5_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_45.TabIndex = 400
        Me.lbl5_45.Text = "0"
        Me.lbl5_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_45, "出現在45時期的次數")
        '
        'grp5_42
        '
        Me.grp5_42.Controls.Add(Me.lbl5_42)
        Me.grp5_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_42.ForeColor = System.Drawing.Color.Blue
        Me.grp5_42.Location = New System.Drawing.Point(800, 77)
        Me.grp5_42.Name = "grp5_42"
        Me.grp5_42.Size = New System.Drawing.Size(49, 40)
        Me.grp5_42.TabIndex = 407
        Me.grp5_42.TabStop = False
        Me.grp5_42.Text = "42"
        '
        'lbl5_42
        '
        Me.lbl5_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_42.Name = "lbl5_42"
        Me.lbl5_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_42.TabIndex = 400
        Me.lbl5_42.Text = "0"
        Me.lbl5_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_42, "出現在42時期的次數")
        '
        'grp5_36
        '
        Me.grp5_36.Controls.Add(Me.lbl5_36)
        Me.grp5_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_36.ForeColor = System.Drawing.Color.Blue
        Me.grp5_36.Location = New System.Drawing.Point(702, 77)
        Me.grp5_36.Name = "grp5_36"
        Me.grp5_36.Size = New System.Drawing.Size(49, 40)
        Me.grp5_36.TabIndex = 405
        Me.grp5_36.TabStop = False
        Me.grp5_36.Text = "36"
        '
        'lbl5_36
        '
        Me.lbl5_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_36.Name = "lbl5_36"
        Me.lbl5_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_36.TabIndex = 400
        Me.lbl5_36.Text = "0"
        Me.lbl5_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_36, "出現在36時期的次數")
        '
        'grp5_40
        '
        Me.grp5_40.Controls.Add(Me.lbl5_40)
        Me.grp5_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp5_40.ForeColor = System.Drawing.Color.Blue
        Me.grp5_40.Location = New System.Drawing.Point(751, 77)
        Me.grp5_40.Name = "grp5_40"
        Me.grp5_40.Size = New System.Drawing.Size(49, 40)
        Me.grp5_40.TabIndex = 406
        Me.grp5_40.TabStop = False
        Me.grp5_40.Text = "40"
        '
        'lbl5_40
        '
        Me.lbl5_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl5_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl5_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl5_40.Name = "lbl5_40"
        Me.lbl5_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl5_40.TabIndex = 400
        Me.lbl5_40.Text = "0"
        Me.lbl5_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl5_40, "出現在40時期的次數")
        '
        'grp4
        '
        Me.grp4.Controls.Add(Me.lbl4Same)
        Me.grp4.Controls.Add(Me.pbr4)
        Me.grp4.Controls.Add(Me.lbl4SamePercent)
        Me.grp4.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4.ForeColor = System.Drawing.Color.Blue
        Me.grp4.Location = New System.Drawing.Point(455, 115)
        Me.grp4.Name = "grp4"
        Me.grp4.Size = New System.Drawing.Size(247, 40)
        Me.grp4.TabIndex = 407
        Me.grp4.TabStop = False
        Me.grp4.Text = "4"
        '
        'lbl4Same
        '
        Me.lbl4Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl4Same.Name = "lbl4Same"
        Me.lbl4Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl4Same.TabIndex = 400
        Me.lbl4Same.Text = "0"
        Me.lbl4Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr4
        '
        Me.pbr4.Location = New System.Drawing.Point(6, 16)
        Me.pbr4.Name = "pbr4"
        Me.pbr4.Size = New System.Drawing.Size(94, 16)
        Me.pbr4.Step = 1
        Me.pbr4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr4.TabIndex = 401
        '
        'lbl4SamePercent
        '
        Me.lbl4SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl4SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl4SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl4SamePercent.Image = CType(resources.GetObject("lbl4SamePercent.Image"), System.Drawing.Image)
        Me.lbl4SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl4SamePercent.Location = New System.Drawing.Point(176, 19)
        Me.lbl4SamePercent.Name = "lbl4SamePercent"
        Me.lbl4SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl4SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl4SamePercent.TabIndex = 399
        Me.lbl4SamePercent.Text = "0.000%"
        Me.lbl4SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp4_49
        '
        Me.grp4_49.Controls.Add(Me.lbl4_49)
        Me.grp4_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_49.ForeColor = System.Drawing.Color.Blue
        Me.grp4_49.Location = New System.Drawing.Point(947, 115)
        Me.grp4_49.Name = "grp4_49"
        Me.grp4_49.Size = New System.Drawing.Size(49, 40)
        Me.grp4_49.TabIndex = 410
        Me.grp4_49.TabStop = False
        Me.grp4_49.Text = "49"
        '
        'lbl4_49
        '
        Me.lbl4_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_49.Name = "lbl4_49"
        Me.lbl4_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_49.TabIndex = 400
        Me.lbl4_49.Text = "0"
        Me.lbl4_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_49, "出現在49時期的次數")
        '
        'grp4_47
        '
        Me.grp4_47.Controls.Add(Me.lbl4_47)
        Me.grp4_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_47.ForeColor = System.Drawing.Color.Blue
        Me.grp4_47.Location = New System.Drawing.Point(898, 115)
        Me.grp4_47.Name = "grp4_47"
        Me.grp4_47.Size = New System.Drawing.Size(49, 40)
        Me.grp4_47.TabIndex = 409
        Me.grp4_47.TabStop = False
        Me.grp4_47.Text = "47"
        '
        'lbl4_47
        '
        Me.lbl4_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_47.Name = "lbl4_47"
        Me.lbl4_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_47.TabIndex = 400
        Me.lbl4_47.Text = "0"
        Me.lbl4_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_47, "出現在47時期的次數")
        '
        'grp4_45
        '
        Me.grp4_45.Controls.Add(Me.lbl4_45)
        Me.grp4_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_45.ForeColor = System.Drawing.Color.Blue
        Me.grp4_45.Location = New System.Drawing.Point(849, 115)
        Me.grp4_45.Name = "grp4_45"
        Me.grp4_45.Size = New System.Drawing.Size(49, 40)
        Me.grp4_45.TabIndex = 408
        Me.grp4_45.TabStop = False
        Me.grp4_45.Text = "45"
        '
        'lbl4_45
        '
        Me.lbl4_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_45.Name = "lbl4_45"
        Me.lbl4_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_45.TabIndex = 400
        Me.lbl4_45.Text = "0"
        Me.lbl4_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_45, "出現在45時期的次數")
        '
        'grp4_42
        '
        Me.grp4_42.Controls.Add(Me.lbl4_42)
        Me.grp4_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_42.ForeColor = System.Drawing.Color.Blue
        Me.grp4_42.Location = New System.Drawing.Point(800, 115)
        Me.grp4_42.Name = "grp4_42"
        Me.grp4_42.Size = New System.Drawing.Size(49, 40)
        Me.grp4_42.TabIndex = 407
        Me.grp4_42.TabStop = False
        Me.grp4_42.Text = "42"
        '
        'lbl4_42
        '
        Me.lbl4_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_42.Name = "lbl4_42"
        Me.lbl4_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_42.TabIndex = 400
        Me.lbl4_42.Text = "0"
        Me.lbl4_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_42, "出現在42時期的次數")
        '
        'grp4_36
        '
        Me.grp4_36.Controls.Add(Me.lbl4_36)
        Me.grp4_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_36.ForeColor = System.Drawing.Color.Blue
        Me.grp4_36.Location = New System.Drawing.Point(702, 115)
        Me.grp4_36.Name = "grp4_36"
        Me.grp4_36.Size = New System.Drawing.Size(49, 40)
        Me.grp4_36.TabIndex = 405
        Me.grp4_36.TabStop = False
        Me.grp4_36.Text = "36"
        '
        'lbl4_36
        '
        Me.lbl4_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_36.Name = "lbl4_36"
        Me.lbl4_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_36.TabIndex = 400
        Me.lbl4_36.Text = "0"
        Me.lbl4_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_36, "出現在36時期的次數")
        '
        'grp4_40
        '
        Me.grp4_40.Controls.Add(Me.lbl4_40)
        Me.grp4_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp4_40.ForeColor = System.Drawing.Color.Blue
        Me.grp4_40.Location = New System.Drawing.Point(751, 115)
        Me.grp4_40.Name = "grp4_40"
        Me.grp4_40.Size = New System.Drawing.Size(49, 40)
        Me.grp4_40.TabIndex = 406
        Me.grp4_40.TabStop = False
        Me.grp4_40.Text = "40"
        '
        'lbl4_40
        '
        Me.lbl4_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl4_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl4_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl4_40.Name = "lbl4_40"
        Me.lbl4_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl4_40.TabIndex = 400
        Me.lbl4_40.Text = "0"
        Me.lbl4_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl4_40, "出現在40時期的次數")
        '
        'lbl3_49
        '
        Me.lbl3_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_49.Name = "lbl3_49"
        Me.lbl3_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_49.TabIndex = 400
        Me.lbl3_49.Text = "0"
        Me.lbl3_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_49, "出現在49時期的次數")
        '
        'lbl3_47
        '
        Me.lbl3_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_47.Name = "lbl3_47"
        Me.lbl3_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_47.TabIndex = 400
        Me.lbl3_47.Text = "0"
        Me.lbl3_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_47, "出現在47時期的次數")
        '
        'lbl3_45
        '
        Me.lbl3_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_45.Name = "lbl3_45"
        Me.lbl3_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_45.TabIndex = 400
        Me.lbl3_45.Text = "0"
        Me.lbl3_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_45, "出現在45時期的次數")
        '
        'lbl3_42
        '
        Me.lbl3_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_42.Name = "lbl3_42"
        Me.lbl3_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_42.TabIndex = 400
        Me.lbl3_42.Text = "0"
        Me.lbl3_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_42, "出現在42時期的次數")
        '
        'lbl3_36
        '
        Me.lbl3_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_36.Name = "lbl3_36"
        Me.lbl3_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_36.TabIndex = 400
        Me.lbl3_36.Text = "0"
        Me.lbl3_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_36, "出現在36時期的次數")
        '
        'lbl3_40
        '
        Me.lbl3_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl3_40.Name = "lbl3_40"
        Me.lbl3_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl3_40.TabIndex = 400
        Me.lbl3_40.Text = "0"
        Me.lbl3_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3_40, "出現在40時期的次數")
        '
        'lbl3Same
        '
        Me.lbl3Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl3Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl3Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl3Same.Name = "lbl3Same"
        Me.lbl3Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl3Same.TabIndex = 400
        Me.lbl3Same.Text = "0"
        Me.lbl3Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl3Same, "出現在全時期的次數")
        '
        'lbl2_49
        '
        Me.lbl2_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_49.Name = "lbl2_49"
        Me.lbl2_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_49.TabIndex = 400
        Me.lbl2_49.Text = "0"
        Me.lbl2_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_49, "出現在49時期的次數")
        '
        'lbl2_47
        '
        Me.lbl2_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_47.Name = "lbl2_47"
        Me.lbl2_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_47.TabIndex = 400
        Me.lbl2_47.Text = "0"
        Me.lbl2_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_47, "出現在47時期的次數")
        '
        'lbl2_45
        '
        Me.lbl2_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_45.Name = "lbl2_45"
        Me.lbl2_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_45.TabIndex = 400
        Me.lbl2_45.Text = "0"
        Me.lbl2_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_45, "出現在45時期的次數")
        '
        'lbl2_42
        '
        Me.lbl2_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_42.Name = "lbl2_42"
        Me.lbl2_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_42.TabIndex = 400
        Me.lbl2_42.Text = "0"
        Me.lbl2_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_42, "出現在42時期的次數")
        '
        'lbl2_36
        '
        Me.lbl2_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_36.Name = "lbl2_36"
        Me.lbl2_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_36.TabIndex = 400
        Me.lbl2_36.Text = "0"
        Me.lbl2_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_36, "出現在36時期的次數")
        '
        'lbl2_40
        '
        Me.lbl2_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl2_40.Name = "lbl2_40"
        Me.lbl2_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl2_40.TabIndex = 400
        Me.lbl2_40.Text = "0"
        Me.lbl2_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2_40, "出現在40時期的次數")
        '
        'lbl2Same
        '
        Me.lbl2Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl2Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl2Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl2Same.Name = "lbl2Same"
        Me.lbl2Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl2Same.TabIndex = 400
        Me.lbl2Same.Text = "0"
        Me.lbl2Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl2Same, "出現在全時期的次數")
        '
        'lbl1_49
        '
        Me.lbl1_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_49.Name = "lbl1_49"
        Me.lbl1_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_49.TabIndex = 400
        Me.lbl1_49.Text = "0"
        Me.lbl1_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_49, "出現在49時期的次數")
        '
        'lbl1_47
        '
        Me.lbl1_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_47.Name = "lbl1_47"
        Me.lbl1_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_47.TabIndex = 400
        Me.lbl1_47.Text = "0"
        Me.lbl1_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_47, "出現在47時期的次數")
        '
        'lbl1_45
        '
        Me.lbl1_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_45.Name = "lbl1_45"
        Me.lbl1_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_45.TabIndex = 400
        Me.lbl1_45.Text = "0"
        Me.lbl1_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_45, "出現在45時期的次數")
        '
        'lbl1_42
        '
        Me.lbl1_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_42.Name = "lbl1_42"
        Me.lbl1_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_42.TabIndex = 400
        Me.lbl1_42.Text = "0"
        Me.lbl1_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_42, "出現在42時期的次數")
        '
        'lbl1_36
        '
        Me.lbl1_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_36.Name = "lbl1_36"
        Me.lbl1_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_36.TabIndex = 400
        Me.lbl1_36.Text = "0"
        Me.lbl1_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_36, "出現在36時期的次數")
        '
        'lbl1_40
        '
        Me.lbl1_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl1_40.Name = "lbl1_40"
        Me.lbl1_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl1_40.TabIndex = 400
        Me.lbl1_40.Text = "0"
        Me.lbl1_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1_40, "出現在40時期的次數")
        '
        'lbl1Same
        '
        Me.lbl1Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl1Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1Same.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl1Same.Name = "lbl1Same"
        Me.lbl1Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl1Same.TabIndex = 400
        Me.lbl1Same.Text = "0"
        Me.lbl1Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl1Same, "出現在全時期的次數")
        '
        'lbl0_49
        '
        Me.lbl0_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_49.ForeColor = System.Drawing.Color.Red
        Me.lbl0_49.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_49.Name = "lbl0_49"
        Me.lbl0_49.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_49.TabIndex = 400
        Me.lbl0_49.Text = "0"
        Me.lbl0_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_49, "出現在49時期的次數")
        '
        'lbl0Same
        '
        Me.lbl0Same.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0Same.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0Same.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0Same.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0Same.ForeColor = System.Drawing.Color.Red
        Me.lbl0Same.Location = New System.Drawing.Point(100, 16)
        Me.lbl0Same.Name = "lbl0Same"
        Me.lbl0Same.Size = New System.Drawing.Size(76, 16)
        Me.lbl0Same.TabIndex = 401
        Me.lbl0Same.Text = "0"
        Me.lbl0Same.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0Same, "出現在全時期的次數")
        '
        'lbl0_47
        '
        Me.lbl0_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_47.ForeColor = System.Drawing.Color.Red
        Me.lbl0_47.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_47.Name = "lbl0_47"
        Me.lbl0_47.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_47.TabIndex = 400
        Me.lbl0_47.Text = "0"
        Me.lbl0_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_47, "出現在47時期的次數")
        '
        'lbl0_36
        '
        Me.lbl0_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_36.ForeColor = System.Drawing.Color.Red
        Me.lbl0_36.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_36.Name = "lbl0_36"
        Me.lbl0_36.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_36.TabIndex = 400
        Me.lbl0_36.Text = "0"
        Me.lbl0_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_36, "出現在36時期的次數")
        '
        'lbl0_40
        '
        Me.lbl0_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_40.ForeColor = System.Drawing.Color.Red
        Me.lbl0_40.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_40.Name = "lbl0_40"
        Me.lbl0_40.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_40.TabIndex = 400
        Me.lbl0_40.Text = "0"
        Me.lbl0_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_40, "出現在40時期的次數")
        '
        'lbl0_42
        '
        Me.lbl0_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_42.ForeColor = System.Drawing.Color.Red
        Me.lbl0_42.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_42.Name = "lbl0_42"
        Me.lbl0_42.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_42.TabIndex = 400
        Me.lbl0_42.Text = "0"
        Me.lbl0_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_42, "出現在42時期的次數")
        '
        'lbl0_45
        '
        Me.lbl0_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl0_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0_45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl0_45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0_45.ForeColor = System.Drawing.Color.Red
        Me.lbl0_45.Location = New System.Drawing.Point(6, 16)
        Me.lbl0_45.Name = "lbl0_45"
        Me.lbl0_45.Size = New System.Drawing.Size(38, 16)
        Me.lbl0_45.TabIndex = 400
        Me.lbl0_45.Text = "0"
        Me.lbl0_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.lbl0_45, "出現在45時期的次數")
        '
        'grp3_49
        '
        Me.grp3_49.Controls.Add(Me.lbl3_49)
        Me.grp3_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_49.ForeColor = System.Drawing.Color.Blue
        Me.grp3_49.Location = New System.Drawing.Point(947, 153)
        Me.grp3_49.Name = "grp3_49"
        Me.grp3_49.Size = New System.Drawing.Size(49, 40)
        Me.grp3_49.TabIndex = 417
        Me.grp3_49.TabStop = False
        Me.grp3_49.Text = "49"
        '
        'grp3_47
        '
        Me.grp3_47.Controls.Add(Me.lbl3_47)
        Me.grp3_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_47.ForeColor = System.Drawing.Color.Blue
        Me.grp3_47.Location = New System.Drawing.Point(898, 153)
        Me.grp3_47.Name = "grp3_47"
        Me.grp3_47.Size = New System.Drawing.Size(49, 40)
        Me.grp3_47.TabIndex = 416
        Me.grp3_47.TabStop = False
        Me.grp3_47.Text = "47"
        '
        'grp3_45
        '
        Me.grp3_45.Controls.Add(Me.lbl3_45)
        Me.grp3_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_45.ForeColor = System.Drawing.Color.Blue
        Me.grp3_45.Location = New System.Drawing.Point(849, 153)
        Me.grp3_45.Name = "grp3_45"
        Me.grp3_45.Size = New System.Drawing.Size(49, 40)
        Me.grp3_45.TabIndex = 415
        Me.grp3_45.TabStop = False
        Me.grp3_45.Text = "45"
        '
        'grp3_42
        '
        Me.grp3_42.Controls.Add(Me.lbl3_42)
        Me.grp3_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_42.ForeColor = System.Drawing.Color.Blue
        Me.grp3_42.Location = New System.Drawing.Point(800, 153)
        Me.grp3_42.Name = "grp3_42"
        Me.grp3_42.Size = New System.Drawing.Size(49, 40)
        Me.grp3_42.TabIndex = 414
        Me.grp3_42.TabStop = False
        Me.grp3_42.Text = "42"
        '
        'grp3_36
        '
        Me.grp3_36.Controls.Add(Me.lbl3_36)
        Me.grp3_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_36.ForeColor = System.Drawing.Color.Blue
        Me.grp3_36.Location = New System.Drawing.Point(702, 153)
        Me.grp3_36.Name = "grp3_36"
        Me.grp3_36.Size = New System.Drawing.Size(49, 40)
        Me.grp3_36.TabIndex = 412
        Me.grp3_36.TabStop = False
        Me.grp3_36.Text = "36"
        '
        'grp3_40
        '
        Me.grp3_40.Controls.Add(Me.lbl3_40)
        Me.grp3_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3_40.ForeColor = System.Drawing.Color.Blue
        Me.grp3_40.Location = New System.Drawing.Point(751, 153)
        Me.grp3_40.Name = "grp3_40"
        Me.grp3_40.Size = New System.Drawing.Size(49, 40)
        Me.grp3_40.TabIndex = 413
        Me.grp3_40.TabStop = False
        Me.grp3_40.Text = "40"
        '
        'grp3
        '
        Me.grp3.Controls.Add(Me.lbl3Same)
        Me.grp3.Controls.Add(Me.pbr3)
        Me.grp3.Controls.Add(Me.lbl3SamePercent)
        Me.grp3.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp3.ForeColor = System.Drawing.Color.Blue
        Me.grp3.Location = New System.Drawing.Point(455, 153)
        Me.grp3.Name = "grp3"
        Me.grp3.Size = New System.Drawing.Size(247, 40)
        Me.grp3.TabIndex = 411
        Me.grp3.TabStop = False
        Me.grp3.Text = "3"
        '
        'pbr3
        '
        Me.pbr3.Location = New System.Drawing.Point(6, 16)
        Me.pbr3.Name = "pbr3"
        Me.pbr3.Size = New System.Drawing.Size(94, 16)
        Me.pbr3.Step = 1
        Me.pbr3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr3.TabIndex = 401
        '
        'lbl3SamePercent
        '
        Me.lbl3SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl3SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl3SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl3SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl3SamePercent.Image = CType(resources.GetObject("lbl3SamePercent.Image"), System.Drawing.Image)
        Me.lbl3SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl3SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl3SamePercent.Name = "lbl3SamePercent"
        Me.lbl3SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl3SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl3SamePercent.TabIndex = 399
        Me.lbl3SamePercent.Text = "0.000%"
        Me.lbl3SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp2_49
        '
        Me.grp2_49.Controls.Add(Me.lbl2_49)
        Me.grp2_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_49.ForeColor = System.Drawing.Color.Blue
        Me.grp2_49.Location = New System.Drawing.Point(947, 191)
        Me.grp2_49.Name = "grp2_49"
        Me.grp2_49.Size = New System.Drawing.Size(49, 40)
        Me.grp2_49.TabIndex = 424
        Me.grp2_49.TabStop = False
        Me.grp2_49.Text = "49"
        '
        'grp2_47
        '
        Me.grp2_47.Controls.Add(Me.lbl2_47)
        Me.grp2_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_47.ForeColor = System.Drawing.Color.Blue
        Me.grp2_47.Location = New System.Drawing.Point(898, 191)
        Me.grp2_47.Name = "grp2_47"
        Me.grp2_47.Size = New System.Drawing.Size(49, 40)
        Me.grp2_47.TabIndex = 423
        Me.grp2_47.TabStop = False
        Me.grp2_47.Text = "47"
        '
        'grp2_45
        '
        Me.grp2_45.Controls.Add(Me.lbl2_45)
        Me.grp2_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_45.ForeColor = System.Drawing.Color.Blue
        Me.grp2_45.Location = New System.Drawing.Point(849, 191)
        Me.grp2_45.Name = "grp2_45"
        Me.grp2_45.Size = New System.Drawing.Size(49, 40)
        Me.grp2_45.TabIndex = 422
        Me.grp2_45.TabStop = False
        Me.grp2_45.Text = "45"
        '
        'grp2_42
        '
        Me.grp2_42.Controls.Add(Me.lbl2_42)
        Me.grp2_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_42.ForeColor = System.Drawing.Color.Blue
        Me.grp2_42.Location = New System.Drawing.Point(800, 191)
        Me.grp2_42.Name = "grp2_42"
        Me.grp2_42.Size = New System.Drawing.Size(49, 40)
        Me.grp2_42.TabIndex = 421
        Me.grp2_42.TabStop = False
        Me.grp2_42.Text = "42"
        '
        'grp2_36
        '
        Me.grp2_36.Controls.Add(Me.lbl2_36)
        Me.grp2_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_36.ForeColor = System.Drawing.Color.Blue
        Me.grp2_36.Location = New System.Drawing.Point(702, 191)
        Me.grp2_36.Name = "grp2_36"
        Me.grp2_36.Size = New System.Drawing.Size(49, 40)
        Me.grp2_36.TabIndex = 419
        Me.grp2_36.TabStop = False
        Me.grp2_36.Text = "36"
        '
        'grp2_40
        '
        Me.grp2_40.Controls.Add(Me.lbl2_40)
        Me.grp2_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2_40.ForeColor = System.Drawing.Color.Blue
        Me.grp2_40.Location = New System.Drawing.Point(751, 191)
        Me.grp2_40.Name = "grp2_40"
        Me.grp2_40.Size = New System.Drawing.Size(49, 40)
        Me.grp2_40.TabIndex = 420
        Me.grp2_40.TabStop = False
        Me.grp2_40.Text = "40"
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.lbl2Same)
        Me.grp2.Controls.Add(Me.pbr2)
        Me.grp2.Controls.Add(Me.lbl2SamePercent)
        Me.grp2.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2.ForeColor = System.Drawing.Color.Blue
        Me.grp2.Location = New System.Drawing.Point(455, 191)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(247, 40)
        Me.grp2.TabIndex = 418
        Me.grp2.TabStop = False
        Me.grp2.Text = "2"
        '
        'pbr2
        '
        Me.pbr2.Location = New System.Drawing.Point(6, 16)
        Me.pbr2.Name = "pbr2"
        Me.pbr2.Size = New System.Drawing.Size(94, 16)
        Me.pbr2.Step = 1
        Me.pbr2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr2.TabIndex = 401
        '
        'lbl2SamePercent
        '
        Me.lbl2SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl2SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl2SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl2SamePercent.Image = CType(resources.GetObject("lbl2SamePercent.Image"), System.Drawing.Image)
        Me.lbl2SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl2SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl2SamePercent.Name = "lbl2SamePercent"
        Me.lbl2SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl2SamePercent.TabIndex = 399
        Me.lbl2SamePercent.Text = "0.000%"
        Me.lbl2SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp1_49
        '
        Me.grp1_49.Controls.Add(Me.lbl1_49)
        Me.grp1_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_49.ForeColor = System.Drawing.Color.Blue
        Me.grp1_49.Location = New System.Drawing.Point(947, 229)
        Me.grp1_49.Name = "grp1_49"
        Me.grp1_49.Size = New System.Drawing.Size(49, 40)
        Me.grp1_49.TabIndex = 431
        Me.grp1_49.TabStop = False
        Me.grp1_49.Text = "49"
        '
        'grp1_47
        '
        Me.grp1_47.Controls.Add(Me.lbl1_47)
        Me.grp1_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_47.ForeColor = System.Drawing.Color.Blue
        Me.grp1_47.Location = New System.Drawing.Point(898, 229)
        Me.grp1_47.Name = "grp1_47"
        Me.grp1_47.Size = New System.Drawing.Size(49, 40)
        Me.grp1_47.TabIndex = 430
        Me.grp1_47.TabStop = False
        Me.grp1_47.Text = "47"
        '
        'grp1_45
        '
        Me.grp1_45.Controls.Add(Me.lbl1_45)
        Me.grp1_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_45.ForeColor = System.Drawing.Color.Blue
        Me.grp1_45.Location = New System.Drawing.Point(849, 229)
        Me.grp1_45.Name = "grp1_45"
        Me.grp1_45.Size = New System.Drawing.Size(49, 40)
        Me.grp1_45.TabIndex = 429
        Me.grp1_45.TabStop = False
        Me.grp1_45.Text = "45"
        '
        'grp1_42
        '
        Me.grp1_42.Controls.Add(Me.lbl1_42)
        Me.grp1_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_42.ForeColor = System.Drawing.Color.Blue
        Me.grp1_42.Location = New System.Drawing.Point(800, 229)
        Me.grp1_42.Name = "grp1_42"
        Me.grp1_42.Size = New System.Drawing.Size(49, 40)
        Me.grp1_42.TabIndex = 428
        Me.grp1_42.TabStop = False
        Me.grp1_42.Text = "42"
        '
        'grp1_36
        '
        Me.grp1_36.Controls.Add(Me.lbl1_36)
        Me.grp1_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_36.ForeColor = System.Drawing.Color.Blue
        Me.grp1_36.Location = New System.Drawing.Point(702, 229)
        Me.grp1_36.Name = "grp1_36"
        Me.grp1_36.Size = New System.Drawing.Size(49, 40)
        Me.grp1_36.TabIndex = 426
        Me.grp1_36.TabStop = False
        Me.grp1_36.Text = "36"
        '
        'grp1_40
        '
        Me.grp1_40.Controls.Add(Me.lbl1_40)
        Me.grp1_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1_40.ForeColor = System.Drawing.Color.Blue
        Me.grp1_40.Location = New System.Drawing.Point(751, 229)
        Me.grp1_40.Name = "grp1_40"
        Me.grp1_40.Size = New System.Drawing.Size(49, 40)
        Me.grp1_40.TabIndex = 427
        Me.grp1_40.TabStop = False
        Me.grp1_40.Text = "40"
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.lbl1Same)
        Me.grp1.Controls.Add(Me.pbr1)
        Me.grp1.Controls.Add(Me.lbl1SamePercent)
        Me.grp1.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp1.ForeColor = System.Drawing.Color.Blue
        Me.grp1.Location = New System.Drawing.Point(455, 229)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(247, 40)
        Me.grp1.TabIndex = 425
        Me.grp1.TabStop = False
        Me.grp1.Text = "1"
        '
        'pbr1
        '
        Me.pbr1.Location = New System.Drawing.Point(6, 16)
        Me.pbr1.Name = "pbr1"
        Me.pbr1.Size = New System.Drawing.Size(94, 16)
        Me.pbr1.Step = 1
        Me.pbr1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr1.TabIndex = 401
        '
        'lbl1SamePercent
        '
        Me.lbl1SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl1SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl1SamePercent.Image = CType(resources.GetObject("lbl1SamePercent.Image"), System.Drawing.Image)
        Me.lbl1SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl1SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl1SamePercent.Name = "lbl1SamePercent"
        Me.lbl1SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl1SamePercent.TabIndex = 399
        Me.lbl1SamePercent.Text = "0.000%"
        Me.lbl1SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp0_49
        '
        Me.grp0_49.Controls.Add(Me.lbl0_49)
        Me.grp0_49.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_49.ForeColor = System.Drawing.Color.Blue
        Me.grp0_49.Location = New System.Drawing.Point(947, 267)
        Me.grp0_49.Name = "grp0_49"
        Me.grp0_49.Size = New System.Drawing.Size(49, 40)
        Me.grp0_49.TabIndex = 438
        Me.grp0_49.TabStop = False
        Me.grp0_49.Text = "49"
        '
        'grp0
        '
        Me.grp0.Controls.Add(Me.lbl0Same)
        Me.grp0.Controls.Add(Me.lbl0SamePercent)
        Me.grp0.Controls.Add(Me.pbr0)
        Me.grp0.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0.ForeColor = System.Drawing.Color.Blue
        Me.grp0.Location = New System.Drawing.Point(455, 267)
        Me.grp0.Name = "grp0"
        Me.grp0.Size = New System.Drawing.Size(247, 40)
        Me.grp0.TabIndex = 432
        Me.grp0.TabStop = False
        Me.grp0.Text = "0"
        '
        'lbl0SamePercent
        '
        Me.lbl0SamePercent.BackColor = System.Drawing.Color.Black
        Me.lbl0SamePercent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl0SamePercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl0SamePercent.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl0SamePercent.ForeColor = System.Drawing.Color.White
        Me.lbl0SamePercent.Image = CType(resources.GetObject("lbl0SamePercent.Image"), System.Drawing.Image)
        Me.lbl0SamePercent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl0SamePercent.Location = New System.Drawing.Point(176, 16)
        Me.lbl0SamePercent.Name = "lbl0SamePercent"
        Me.lbl0SamePercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl0SamePercent.Size = New System.Drawing.Size(66, 16)
        Me.lbl0SamePercent.TabIndex = 398
        Me.lbl0SamePercent.Text = "0.000%"
        Me.lbl0SamePercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr0
        '
        Me.pbr0.Location = New System.Drawing.Point(6, 16)
        Me.pbr0.Name = "pbr0"
        Me.pbr0.Size = New System.Drawing.Size(94, 16)
        Me.pbr0.Step = 1
        Me.pbr0.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr0.TabIndex = 401
        '
        'grp0_47
        '
        Me.grp0_47.Controls.Add(Me.lbl0_47)
        Me.grp0_47.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_47.ForeColor = System.Drawing.Color.Blue
        Me.grp0_47.Location = New System.Drawing.Point(898, 267)
        Me.grp0_47.Name = "grp0_47"
        Me.grp0_47.Size = New System.Drawing.Size(49, 40)
        Me.grp0_47.TabIndex = 437
        Me.grp0_47.TabStop = False
        Me.grp0_47.Text = "47"
        '
        'grp0_36
        '
        Me.grp0_36.Controls.Add(Me.lbl0_36)
        Me.grp0_36.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_36.ForeColor = System.Drawing.Color.Blue
        Me.grp0_36.Location = New System.Drawing.Point(702, 267)
        Me.grp0_36.Name = "grp0_36"
        Me.grp0_36.Size = New System.Drawing.Size(49, 40)
        Me.grp0_36.TabIndex = 433
        Me.grp0_36.TabStop = False
        Me.grp0_36.Text = "36"
        '
        'grp0_40
        '
        Me.grp0_40.Controls.Add(Me.lbl0_40)
        Me.grp0_40.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_40.ForeColor = System.Drawing.Color.Blue
        Me.grp0_40.Location = New System.Drawing.Point(751, 267)
        Me.grp0_40.Name = "grp0_40"
        Me.grp0_40.Size = New System.Drawing.Size(49, 40)
        Me.grp0_40.TabIndex = 434
        Me.grp0_40.TabStop = False
        Me.grp0_40.Text = "40"
        '
        'grp0_42
        '
        Me.grp0_42.Controls.Add(Me.lbl0_42)
        Me.grp0_42.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_42.ForeColor = System.Drawing.Color.Blue
        Me.grp0_42.Location = New System.Drawing.Point(800, 267)
        Me.grp0_42.Name = "grp0_42"
        Me.grp0_42.Size = New System.Drawing.Size(49, 40)
        Me.grp0_42.TabIndex = 435
        Me.grp0_42.TabStop = False
        Me.grp0_42.Text = "42"
        '
        'grp0_45
        '
        Me.grp0_45.Controls.Add(Me.lbl0_45)
        Me.grp0_45.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp0_45.ForeColor = System.Drawing.Color.Blue
        Me.grp0_45.Location = New System.Drawing.Point(849, 267)
        Me.grp0_45.Name = "grp0_45"
        Me.grp0_45.Size = New System.Drawing.Size(49, 40)
        Me.grp0_45.TabIndex = 436
        Me.grp0_45.TabStop = False
        Me.grp0_45.Text = "45"
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.cmdCancel)
        Me.grpExit.Controls.Add(Me.cmdPause)
        Me.grpExit.Controls.Add(Me.cmdExit)
        Me.grpExit.ForeColor = System.Drawing.Color.Blue
        Me.grpExit.Location = New System.Drawing.Point(776, 302)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(220, 46)
        Me.grpExit.TabIndex = 439
        Me.grpExit.TabStop = False
        '
        'bgwSuccessiveStatistic
        '
        Me.bgwSuccessiveStatistic.WorkerReportsProgress = True
        Me.bgwSuccessiveStatistic.WorkerSupportsCancellation = True
        '
        'frmRepeat
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(997, 347)
        Me.Controls.Add(Me.grp3_49)
        Me.Controls.Add(Me.grp3_47)
        Me.Controls.Add(Me.grp3_45)
        Me.Controls.Add(Me.grp3_42)
        Me.Controls.Add(Me.grp3_36)
        Me.Controls.Add(Me.grp3_40)
        Me.Controls.Add(Me.grp3)
        Me.Controls.Add(Me.grp2_49)
        Me.Controls.Add(Me.grp2_47)
        Me.Controls.Add(Me.grp2_45)
        Me.Controls.Add(Me.grp2_42)
        Me.Controls.Add(Me.grp2_36)
        Me.Controls.Add(Me.grp2_40)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.grp4)
        Me.Controls.Add(Me.grp4_49)
        Me.Controls.Add(Me.grp4_47)
        Me.Controls.Add(Me.grp4_45)
        Me.Controls.Add(Me.grp4_42)
        Me.Controls.Add(Me.grp4_36)
        Me.Controls.Add(Me.grp4_40)
        Me.Controls.Add(Me.grpB)
        Me.Controls.Add(Me.grp7_36)
        Me.Controls.Add(Me.grpA)
        Me.Controls.Add(Me.grp5_49)
        Me.Controls.Add(Me.grp7_49)
        Me.Controls.Add(Me.grp5_47)
        Me.Controls.Add(Me.grp7_47)
        Me.Controls.Add(Me.grp7_45)
        Me.Controls.Add(Me.grp5_45)
        Me.Controls.Add(Me.grp7_42)
        Me.Controls.Add(Me.grp7_40)
        Me.Controls.Add(Me.grp5_42)
        Me.Controls.Add(Me.grp7)
        Me.Controls.Add(Me.grp5_36)
        Me.Controls.Add(Me.grp5_40)
        Me.Controls.Add(Me.grp6_49)
        Me.Controls.Add(Me.grp6_47)
        Me.Controls.Add(Me.grp6)
        Me.Controls.Add(Me.grp6_45)
        Me.Controls.Add(Me.grp5)
        Me.Controls.Add(Me.grp6_42)
        Me.Controls.Add(Me.grp6_36)
        Me.Controls.Add(Me.grp6_40)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.chkShowBallEffect)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.grpStatistic)
        Me.Controls.Add(Me.grp1_49)
        Me.Controls.Add(Me.grp1_47)
        Me.Controls.Add(Me.grp1_45)
        Me.Controls.Add(Me.grp1_42)
        Me.Controls.Add(Me.grp1_36)
        Me.Controls.Add(Me.grp1_40)
        Me.Controls.Add(Me.grp1)
        Me.Controls.Add(Me.grp0_49)
        Me.Controls.Add(Me.grp0)
        Me.Controls.Add(Me.grp0_47)
        Me.Controls.Add(Me.grp0_36)
        Me.Controls.Add(Me.grp0_40)
        Me.Controls.Add(Me.grp0_42)
        Me.Controls.Add(Me.grp0_45)
        Me.Controls.Add(Me.grpExit)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRepeat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "頭獎結果是否有重複過呢?"
        Me.grpB.ResumeLayout(False)
        CType(Me.imgR7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgR6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA.ResumeLayout(False)
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStatistic.ResumeLayout(False)
        Me.grp7.ResumeLayout(False)
        Me.grp7_49.ResumeLayout(False)
        Me.grp7_47.ResumeLayout(False)
        Me.grp7_45.ResumeLayout(False)
        Me.grp7_42.ResumeLayout(False)
        Me.grp7_36.ResumeLayout(False)
        Me.grp7_40.ResumeLayout(False)
        Me.grp6.ResumeLayout(False)
        Me.grp6_49.ResumeLayout(False)
        Me.grp6_47.ResumeLayout(False)
        Me.grp6_45.ResumeLayout(False)
        Me.grp6_42.ResumeLayout(False)
        Me.grp6_36.ResumeLayout(False)
        Me.grp6_40.ResumeLayout(False)
        Me.grp5.ResumeLayout(False)
        Me.grp5_49.ResumeLayout(False)
        Me.grp5_47.ResumeLayout(False)
        Me.grp5_45.ResumeLayout(False)
        Me.grp5_42.ResumeLayout(False)
        Me.grp5_36.ResumeLayout(False)
        Me.grp5_40.ResumeLayout(False)
        Me.grp4.ResumeLayout(False)
        Me.grp4_49.ResumeLayout(False)
        Me.grp4_47.ResumeLayout(False)
        Me.grp4_45.ResumeLayout(False)
        Me.grp4_42.ResumeLayout(False)
        Me.grp4_36.ResumeLayout(False)
        Me.grp4_40.ResumeLayout(False)
        Me.grp3_49.ResumeLayout(False)
        Me.grp3_47.ResumeLayout(False)
        Me.grp3_45.ResumeLayout(False)
        Me.grp3_42.ResumeLayout(False)
        Me.grp3_36.ResumeLayout(False)
        Me.grp3_40.ResumeLayout(False)
        Me.grp3.ResumeLayout(False)
        Me.grp2_49.ResumeLayout(False)
        Me.grp2_47.ResumeLayout(False)
        Me.grp2_45.ResumeLayout(False)
        Me.grp2_42.ResumeLayout(False)
        Me.grp2_36.ResumeLayout(False)
        Me.grp2_40.ResumeLayout(False)
        Me.grp2.ResumeLayout(False)
        Me.grp1_49.ResumeLayout(False)
        Me.grp1_47.ResumeLayout(False)
        Me.grp1_45.ResumeLayout(False)
        Me.grp1_42.ResumeLayout(False)
        Me.grp1_36.ResumeLayout(False)
        Me.grp1_40.ResumeLayout(False)
        Me.grp1.ResumeLayout(False)
        Me.grp0_49.ResumeLayout(False)
        Me.grp0.ResumeLayout(False)
        Me.grp0_47.ResumeLayout(False)
        Me.grp0_36.ResumeLayout(False)
        Me.grp0_40.ResumeLayout(False)
        Me.grp0_42.ResumeLayout(False)
        Me.grp0_45.ResumeLayout(False)
        Me.grpExit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
