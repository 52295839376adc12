Partial Class frmMark6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        Me.grpBalls.Controls.Add(Me.btnAllGreen)
        Me.grpBalls.Controls.Add(Me.btnAllRed)
        Me.grpBalls.Controls.Add(Me.btnAllOdd)
        Me.grpBalls.Controls.Add(Me.btnAllEven)
        Me.grpBalls.Controls.Add(Me.chkBall41)
        Me.grpBalls.Controls.Add(Me.chkBall31)
        Me.grpBalls.Controls.Add(Me.chkBall21)
        Me.grpBalls.Controls.Add(Me.chkBall11)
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
        Me.grpBalls.Controls.Add(Me.chkBall48)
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
        Me.grpBalls.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpBalls.ForeColor = System.Drawing.Color.Blue
        Me.grpBalls.Location = New System.Drawing.Point(637, 43)
        Me.grpBalls.Name = "grpBalls"
        Me.grpBalls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpBalls.Size = New System.Drawing.Size(233, 377)
        Me.grpBalls.TabIndex = 22
        Me.grpBalls.TabStop = False
        Me.grpBalls.Text = "號碼波"
        '
        'btnClearBalls
        '
        Me.btnClearBalls.Enabled = False
        Me.btnClearBalls.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnClearBalls.ForeColor = System.Drawing.Color.Black
        Me.btnClearBalls.Location = New System.Drawing.Point(185, 350)
        Me.btnClearBalls.Name = "btnClearBalls"
        Me.btnClearBalls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClearBalls.Size = New System.Drawing.Size(42, 20)
        Me.btnClearBalls.TabIndex = 75
        Me.btnClearBalls.Text = "清除"
        Me.btnClearBalls.UseVisualStyleBackColor = True
        '
        'btnOpposite
        '
        Me.btnOpposite.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOpposite.ForeColor = System.Drawing.Color.Black
        Me.btnOpposite.Location = New System.Drawing.Point(145, 350)
        Me.btnOpposite.Name = "btnOpposite"
        Me.btnOpposite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOpposite.Size = New System.Drawing.Size(40, 20)
        Me.btnOpposite.TabIndex = 75
        Me.btnOpposite.Text = "相反"
        Me.btnOpposite.UseVisualStyleBackColor = True
        '
        'btnAllBlue
        '
        Me.btnAllBlue.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllBlue.ForeColor = System.Drawing.Color.Blue
        Me.btnAllBlue.Location = New System.Drawing.Point(121, 350)
        Me.btnAllBlue.Name = "btnAllBlue"
        Me.btnAllBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllBlue.Size = New System.Drawing.Size(24, 20)
        Me.btnAllBlue.TabIndex = 75
        Me.btnAllBlue.Text = "藍"
        Me.btnAllBlue.UseVisualStyleBackColor = True
        '
        'btnAllGreen
        '
        Me.btnAllGreen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllGreen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAllGreen.Location = New System.Drawing.Point(97, 350)
        Me.btnAllGreen.Name = "btnAllGreen"
        Me.btnAllGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllGreen.Size = New System.Drawing.Size(24, 20)
        Me.btnAllGreen.TabIndex = 75
        Me.btnAllGreen.Text = "綠"
        Me.btnAllGreen.UseVisualStyleBackColor = True
        '
        'btnAllRed
        '
        Me.btnAllRed.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllRed.ForeColor = System.Drawing.Color.Red
        Me.btnAllRed.Location = New System.Drawing.Point(72, 350)
        Me.btnAllRed.Name = "btnAllRed"
        Me.btnAllRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllRed.Size = New System.Drawing.Size(25, 20)
        Me.btnAllRed.TabIndex = 75
        Me.btnAllRed.Text = "紅"
        Me.btnAllRed.UseVisualStyleBackColor = True
        '
        'btnAllOdd
        '
        Me.btnAllOdd.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllOdd.ForeColor = System.Drawing.Color.Black
        Me.btnAllOdd.Location = New System.Drawing.Point(40, 350)
        Me.btnAllOdd.Name = "btnAllOdd"
        Me.btnAllOdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllOdd.Size = New System.Drawing.Size(32, 20)
        Me.btnAllOdd.TabIndex = 75
        Me.btnAllOdd.Text = "單"
        Me.btnAllOdd.UseVisualStyleBackColor = True
        '
        'btnAllEven
        '
        Me.btnAllEven.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnAllEven.ForeColor = System.Drawing.Color.Black
        Me.btnAllEven.Location = New System.Drawing.Point(8, 350)
        Me.btnAllEven.Name = "btnAllEven"
        Me.btnAllEven.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAllEven.Size = New System.Drawing.Size(32, 20)
        Me.btnAllEven.TabIndex = 75
        Me.btnAllEven.Text = "雙"
        Me.btnAllEven.UseVisualStyleBackColor = True
        '
        'chkBall41
        '
        Me.chkBall41.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall41.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall41.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall41.ImageIndex = 40
        Me.chkBall41.ImageList = Me.ImageStyle1Off
        Me.chkBall41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall41.Location = New System.Drawing.Point(185, 317)
        Me.chkBall41.Name = "chkBall41"
        Me.chkBall41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall41.Size = New System.Drawing.Size(42, 33)
        Me.chkBall41.TabIndex = 63
        Me.chkBall41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall41.UseVisualStyleBackColor = False
        '
        'ImageStyle1Off
        '
        Me.ImageStyle1Off.ImageStream = CType(resources.GetObject("ImageStyle1Off.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle1Off.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle1Off.Images.SetKeyName(0, "no_01_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(1, "no_02_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(2, "no_03_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(3, "no_04_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(4, "no_05_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(5, "no_06_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(6, "no_07_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(7, "no_08_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(8, "no_09_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(9, "no_10_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(10, "no_11_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(11, "no_12_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(12, "no_13_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(13, "no_14_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(14, "no_15_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(15, "no_16_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(16, "no_17_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(17, "no_18_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(18, "no_19_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(19, "no_20_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(20, "no_21_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(21, "no_22_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(22, "no_23_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(23, "no_24_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(24, "no_25_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(25, "no_26_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(26, "no_27_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(27, "no_28_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(28, "no_29_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(29, "no_30_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(30, "no_31_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(31, "no_32_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(32, "no_33_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(33, "no_34_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(34, "no_35_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(35, "no_36_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(36, "no_37_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(37, "no_38_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(38, "no_39_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(39, "no_40_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(40, "no_41_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(41, "no_42_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(42, "no_43_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(43, "no_44_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(44, "no_45_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(45, "no_46_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(46, "no_47_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(47, "no_48_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(48, "no_49_s_off.gif")
        Me.ImageStyle1Off.Images.SetKeyName(49, "")
        '
        'chkBall31
        '
        Me.chkBall31.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall31.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall31.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall31.ImageIndex = 30
        Me.chkBall31.ImageList = Me.ImageStyle1Off
        Me.chkBall31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall31.Location = New System.Drawing.Point(145, 317)
        Me.chkBall31.Name = "chkBall31"
        Me.chkBall31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall31.Size = New System.Drawing.Size(41, 33)
        Me.chkBall31.TabIndex = 53
        Me.chkBall31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall31.UseVisualStyleBackColor = False
        '
        'chkBall21
        '
        Me.chkBall21.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall21.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall21.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall21.ImageIndex = 20
        Me.chkBall21.ImageList = Me.ImageStyle1Off
        Me.chkBall21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall21.Location = New System.Drawing.Point(105, 317)
        Me.chkBall21.Name = "chkBall21"
        Me.chkBall21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall21.Size = New System.Drawing.Size(41, 33)
        Me.chkBall21.TabIndex = 43
        Me.chkBall21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall21.UseVisualStyleBackColor = False
        '
        'chkBall11
        '
        Me.chkBall11.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall11.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall11.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall11.ImageIndex = 10
        Me.chkBall11.ImageList = Me.ImageStyle1Off
        Me.chkBall11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall11.Location = New System.Drawing.Point(64, 317)
        Me.chkBall11.Name = "chkBall11"
        Me.chkBall11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall11.Size = New System.Drawing.Size(42, 33)
        Me.chkBall11.TabIndex = 33
        Me.chkBall11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall11.UseVisualStyleBackColor = False
        '
        'chkBall1
        '
        Me.chkBall1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall1.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall1.ImageIndex = 0
        Me.chkBall1.ImageList = Me.ImageStyle1Off
        Me.chkBall1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall1.Location = New System.Drawing.Point(24, 317)
        Me.chkBall1.Name = "chkBall1"
        Me.chkBall1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall1.Size = New System.Drawing.Size(41, 33)
        Me.chkBall1.TabIndex = 23
        Me.chkBall1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall1.UseVisualStyleBackColor = False
        '
        'btnGroup1
        '
        Me.btnGroup1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup1.ForeColor = System.Drawing.Color.Black
        Me.btnGroup1.Location = New System.Drawing.Point(8, 317)
        Me.btnGroup1.Name = "btnGroup1"
        Me.btnGroup1.Size = New System.Drawing.Size(16, 33)
        Me.btnGroup1.TabIndex = 74
        Me.btnGroup1.Text = "1"
        Me.btnGroup1.UseVisualStyleBackColor = True
        '
        'chkBall42
        '
        Me.chkBall42.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall42.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall42.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall42.ImageIndex = 41
        Me.chkBall42.ImageList = Me.ImageStyle1Off
        Me.chkBall42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall42.Location = New System.Drawing.Point(185, 285)
        Me.chkBall42.Name = "chkBall42"
        Me.chkBall42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall42.Size = New System.Drawing.Size(42, 33)
        Me.chkBall42.TabIndex = 64
        Me.chkBall42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall42.UseVisualStyleBackColor = False
        '
        'chkBall32
        '
        Me.chkBall32.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall32.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall32.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall32.ImageIndex = 31
        Me.chkBall32.ImageList = Me.ImageStyle1Off
        Me.chkBall32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall32.Location = New System.Drawing.Point(145, 285)
        Me.chkBall32.Name = "chkBall32"
        Me.chkBall32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall32.Size = New System.Drawing.Size(41, 33)
        Me.chkBall32.TabIndex = 54
        Me.chkBall32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall32.UseVisualStyleBackColor = False
        '
        'chkBall22
        '
        Me.chkBall22.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall22.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall22.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall22.ImageIndex = 21
        Me.chkBall22.ImageList = Me.ImageStyle1Off
        Me.chkBall22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall22.Location = New System.Drawing.Point(105, 285)
        Me.chkBall22.Name = "chkBall22"
        Me.chkBall22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall22.Size = New System.Drawing.Size(41, 33)
        Me.chkBall22.TabIndex = 44
        Me.chkBall22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall22.UseVisualStyleBackColor = False
        '
        'chkBall12
        '
        Me.chkBall12.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall12.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall12.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall12.ImageIndex = 11
        Me.chkBall12.ImageList = Me.ImageStyle1Off
        Me.chkBall12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall12.Location = New System.Drawing.Point(64, 285)
        Me.chkBall12.Name = "chkBall12"
        Me.chkBall12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall12.Size = New System.Drawing.Size(42, 33)
        Me.chkBall12.TabIndex = 34
        Me.chkBall12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall12.UseVisualStyleBackColor = False
        '
        'chkBall2
        '
        Me.chkBall2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall2.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall2.ImageIndex = 1
        Me.chkBall2.ImageList = Me.ImageStyle1Off
        Me.chkBall2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall2.Location = New System.Drawing.Point(24, 285)
        Me.chkBall2.Name = "chkBall2"
        Me.chkBall2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall2.Size = New System.Drawing.Size(41, 33)
        Me.chkBall2.TabIndex = 24
        Me.chkBall2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall2.UseVisualStyleBackColor = False
        '
        'btnGroup2
        '
        Me.btnGroup2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup2.Location = New System.Drawing.Point(8, 285)
        Me.btnGroup2.Name = "btnGroup2"
        Me.btnGroup2.Size = New System.Drawing.Size(16, 32)
        Me.btnGroup2.TabIndex = 74
        Me.btnGroup2.Text = "2"
        Me.btnGroup2.UseVisualStyleBackColor = True
        '
        'chkBall43
        '
        Me.chkBall43.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall43.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall43.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall43.ImageIndex = 42
        Me.chkBall43.ImageList = Me.ImageStyle1Off
        Me.chkBall43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall43.Location = New System.Drawing.Point(185, 252)
        Me.chkBall43.Name = "chkBall43"
        Me.chkBall43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall43.Size = New System.Drawing.Size(42, 34)
        Me.chkBall43.TabIndex = 65
        Me.chkBall43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall43.UseVisualStyleBackColor = False
        '
        'chkBall33
        '
        Me.chkBall33.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall33.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall33.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall33.ImageIndex = 32
        Me.chkBall33.ImageList = Me.ImageStyle1Off
        Me.chkBall33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall33.Location = New System.Drawing.Point(145, 252)
        Me.chkBall33.Name = "chkBall33"
        Me.chkBall33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall33.Size = New System.Drawing.Size(41, 34)
        Me.chkBall33.TabIndex = 55
        Me.chkBall33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall33.UseVisualStyleBackColor = False
        '
        'chkBall23
        '
        Me.chkBall23.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall23.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall23.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall23.ImageIndex = 22
        Me.chkBall23.ImageList = Me.ImageStyle1Off
        Me.chkBall23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall23.Location = New System.Drawing.Point(105, 252)
        Me.chkBall23.Name = "chkBall23"
        Me.chkBall23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall23.Size = New System.Drawing.Size(41, 34)
        Me.chkBall23.TabIndex = 45
        Me.chkBall23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall23.UseVisualStyleBackColor = False
        '
        'chkBall13
        '
        Me.chkBall13.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall13.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall13.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall13.ImageIndex = 12
        Me.chkBall13.ImageList = Me.ImageStyle1Off
        Me.chkBall13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall13.Location = New System.Drawing.Point(64, 252)
        Me.chkBall13.Name = "chkBall13"
        Me.chkBall13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall13.Size = New System.Drawing.Size(42, 34)
        Me.chkBall13.TabIndex = 35
        Me.chkBall13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall13.UseVisualStyleBackColor = False
        '
        'chkBall3
        '
        Me.chkBall3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall3.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall3.ImageIndex = 2
        Me.chkBall3.ImageList = Me.ImageStyle1Off
        Me.chkBall3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall3.Location = New System.Drawing.Point(24, 252)
        Me.chkBall3.Name = "chkBall3"
        Me.chkBall3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall3.Size = New System.Drawing.Size(41, 34)
        Me.chkBall3.TabIndex = 25
        Me.chkBall3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall3.UseVisualStyleBackColor = False
        '
        'btnGroup3
        '
        Me.btnGroup3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup3.ForeColor = System.Drawing.Color.Black
        Me.btnGroup3.Location = New System.Drawing.Point(8, 252)
        Me.btnGroup3.Name = "btnGroup3"
        Me.btnGroup3.Size = New System.Drawing.Size(16, 33)
        Me.btnGroup3.TabIndex = 74
        Me.btnGroup3.Text = "3"
        Me.btnGroup3.UseVisualStyleBackColor = True
        '
        'chkBall44
        '
        Me.chkBall44.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall44.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall44.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall44.ImageIndex = 43
        Me.chkBall44.ImageList = Me.ImageStyle1Off
        Me.chkBall44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall44.Location = New System.Drawing.Point(185, 220)
        Me.chkBall44.Name = "chkBall44"
        Me.chkBall44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall44.Size = New System.Drawing.Size(42, 33)
        Me.chkBall44.TabIndex = 66
        Me.chkBall44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall44.UseVisualStyleBackColor = False
        '
        'chkBall34
        '
        Me.chkBall34.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall34.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall34.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall34.ImageIndex = 33
        Me.chkBall34.ImageList = Me.ImageStyle1Off
        Me.chkBall34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall34.Location = New System.Drawing.Point(145, 220)
        Me.chkBall34.Name = "chkBall34"
        Me.chkBall34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall34.Size = New System.Drawing.Size(41, 33)
        Me.chkBall34.TabIndex = 56
        Me.chkBall34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall34.UseVisualStyleBackColor = False
        '
        'chkBall24
        '
        Me.chkBall24.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall24.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall24.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall24.ImageIndex = 23
        Me.chkBall24.ImageList = Me.ImageStyle1Off
        Me.chkBall24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall24.Location = New System.Drawing.Point(105, 220)
        Me.chkBall24.Name = "chkBall24"
        Me.chkBall24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall24.Size = New System.Drawing.Size(41, 33)
        Me.chkBall24.TabIndex = 46
        Me.chkBall24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall24.UseVisualStyleBackColor = False
        '
        'chkBall14
        '
        Me.chkBall14.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall14.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall14.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall14.ImageIndex = 13
        Me.chkBall14.ImageList = Me.ImageStyle1Off
        Me.chkBall14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall14.Location = New System.Drawing.Point(64, 220)
        Me.chkBall14.Name = "chkBall14"
        Me.chkBall14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall14.Size = New System.Drawing.Size(42, 33)
        Me.chkBall14.TabIndex = 36
        Me.chkBall14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall14.UseVisualStyleBackColor = False
        '
        'chkBall4
        '
        Me.chkBall4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall4.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall4.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall4.ImageIndex = 3
        Me.chkBall4.ImageList = Me.ImageStyle1Off
        Me.chkBall4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall4.Location = New System.Drawing.Point(24, 220)
        Me.chkBall4.Name = "chkBall4"
        Me.chkBall4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall4.Size = New System.Drawing.Size(41, 33)
        Me.chkBall4.TabIndex = 26
        Me.chkBall4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall4.UseVisualStyleBackColor = False
        '
        'btnGroup4
        '
        Me.btnGroup4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup4.ForeColor = System.Drawing.Color.Black
        Me.btnGroup4.Location = New System.Drawing.Point(8, 220)
        Me.btnGroup4.Name = "btnGroup4"
        Me.btnGroup4.Size = New System.Drawing.Size(16, 32)
        Me.btnGroup4.TabIndex = 74
        Me.btnGroup4.Text = "4"
        Me.btnGroup4.UseVisualStyleBackColor = True
        '
        'chkBall45
        '
        Me.chkBall45.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall45.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall45.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall45.ImageIndex = 44
        Me.chkBall45.ImageList = Me.ImageStyle1Off
        Me.chkBall45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall45.Location = New System.Drawing.Point(185, 188)
        Me.chkBall45.Name = "chkBall45"
        Me.chkBall45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall45.Size = New System.Drawing.Size(42, 32)
        Me.chkBall45.TabIndex = 67
        Me.chkBall45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall45.UseVisualStyleBackColor = False
        '
        'chkBall35
        '
        Me.chkBall35.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall35.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall35.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall35.ImageIndex = 34
        Me.chkBall35.ImageList = Me.ImageStyle1Off
        Me.chkBall35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall35.Location = New System.Drawing.Point(145, 188)
        Me.chkBall35.Name = "chkBall35"
        Me.chkBall35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall35.Size = New System.Drawing.Size(41, 32)
        Me.chkBall35.TabIndex = 57
        Me.chkBall35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall35.UseVisualStyleBackColor = False
        '
        'chkBall25
        '
        Me.chkBall25.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall25.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall25.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall25.ImageIndex = 24
        Me.chkBall25.ImageList = Me.ImageStyle1Off
        Me.chkBall25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall25.Location = New System.Drawing.Point(105, 188)
        Me.chkBall25.Name = "chkBall25"
        Me.chkBall25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall25.Size = New System.Drawing.Size(41, 32)
        Me.chkBall25.TabIndex = 47
        Me.chkBall25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall25.UseVisualStyleBackColor = False
        '
        'chkBall15
        '
        Me.chkBall15.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall15.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall15.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall15.ImageIndex = 14
        Me.chkBall15.ImageList = Me.ImageStyle1Off
        Me.chkBall15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall15.Location = New System.Drawing.Point(64, 188)
        Me.chkBall15.Name = "chkBall15"
        Me.chkBall15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall15.Size = New System.Drawing.Size(42, 32)
        Me.chkBall15.TabIndex = 37
        Me.chkBall15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall15.UseVisualStyleBackColor = False
        '
        'chkBall5
        '
        Me.chkBall5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall5.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall5.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall5.ImageIndex = 4
        Me.chkBall5.ImageList = Me.ImageStyle1Off
        Me.chkBall5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall5.Location = New System.Drawing.Point(24, 188)
        Me.chkBall5.Name = "chkBall5"
        Me.chkBall5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall5.Size = New System.Drawing.Size(41, 32)
        Me.chkBall5.TabIndex = 27
        Me.chkBall5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall5.UseVisualStyleBackColor = False
        '
        'btnGroup5
        '
        Me.btnGroup5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup5.ForeColor = System.Drawing.Color.Black
        Me.btnGroup5.Location = New System.Drawing.Point(8, 188)
        Me.btnGroup5.Name = "btnGroup5"
        Me.btnGroup5.Size = New System.Drawing.Size(16, 32)
        Me.btnGroup5.TabIndex = 74
        Me.btnGroup5.Text = "5"
        Me.btnGroup5.UseVisualStyleBackColor = True
        '
        'chkBall46
        '
        Me.chkBall46.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall46.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall46.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall46.ImageIndex = 45
        Me.chkBall46.ImageList = Me.ImageStyle1Off
        Me.chkBall46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall46.Location = New System.Drawing.Point(185, 155)
        Me.chkBall46.Name = "chkBall46"
        Me.chkBall46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall46.Size = New System.Drawing.Size(42, 34)
        Me.chkBall46.TabIndex = 68
        Me.chkBall46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall46.UseVisualStyleBackColor = False
        '
        'chkBall36
        '
        Me.chkBall36.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall36.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall36.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall36.ImageIndex = 35
        Me.chkBall36.ImageList = Me.ImageStyle1Off
        Me.chkBall36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall36.Location = New System.Drawing.Point(145, 155)
        Me.chkBall36.Name = "chkBall36"
        Me.chkBall36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall36.Size = New System.Drawing.Size(41, 34)
        Me.chkBall36.TabIndex = 58
        Me.chkBall36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall36.UseVisualStyleBackColor = False
        '
        'chkBall26
        '
        Me.chkBall26.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall26.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall26.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall26.ImageIndex = 25
        Me.chkBall26.ImageList = Me.ImageStyle1Off
        Me.chkBall26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall26.Location = New System.Drawing.Point(105, 155)
        Me.chkBall26.Name = "chkBall26"
        Me.chkBall26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall26.Size = New System.Drawing.Size(41, 34)
        Me.chkBall26.TabIndex = 48
        Me.chkBall26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall26.UseVisualStyleBackColor = False
        '
        'chkBall16
        '
        Me.chkBall16.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall16.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall16.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall16.ImageIndex = 15
        Me.chkBall16.ImageList = Me.ImageStyle1Off
        Me.chkBall16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall16.Location = New System.Drawing.Point(64, 155)
        Me.chkBall16.Name = "chkBall16"
        Me.chkBall16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall16.Size = New System.Drawing.Size(42, 34)
        Me.chkBall16.TabIndex = 38
        Me.chkBall16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall16.UseVisualStyleBackColor = False
        '
        'chkBall6
        '
        Me.chkBall6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall6.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall6.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall6.ImageIndex = 5
        Me.chkBall6.ImageList = Me.ImageStyle1Off
        Me.chkBall6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall6.Location = New System.Drawing.Point(24, 155)
        Me.chkBall6.Name = "chkBall6"
        Me.chkBall6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall6.Size = New System.Drawing.Size(41, 34)
        Me.chkBall6.TabIndex = 28
        Me.chkBall6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall6.UseVisualStyleBackColor = False
        '
        'btnGroup6
        '
        Me.btnGroup6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup6.ForeColor = System.Drawing.Color.Black
        Me.btnGroup6.Location = New System.Drawing.Point(8, 155)
        Me.btnGroup6.Name = "btnGroup6"
        Me.btnGroup6.Size = New System.Drawing.Size(16, 33)
        Me.btnGroup6.TabIndex = 74
        Me.btnGroup6.Text = "6"
        Me.btnGroup6.UseVisualStyleBackColor = True
        '
        'chkBall47
        '
        Me.chkBall47.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall47.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall47.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall47.ImageIndex = 46
        Me.chkBall47.ImageList = Me.ImageStyle1Off
        Me.chkBall47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall47.Location = New System.Drawing.Point(185, 123)
        Me.chkBall47.Name = "chkBall47"
        Me.chkBall47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall47.Size = New System.Drawing.Size(42, 33)
        Me.chkBall47.TabIndex = 69
        Me.chkBall47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall47.UseVisualStyleBackColor = False
        '
        'chkBall37
        '
        Me.chkBall37.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall37.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall37.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall37.ImageIndex = 36
        Me.chkBall37.ImageList = Me.ImageStyle1Off
        Me.chkBall37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall37.Location = New System.Drawing.Point(145, 123)
        Me.chkBall37.Name = "chkBall37"
        Me.chkBall37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall37.Size = New System.Drawing.Size(41, 33)
        Me.chkBall37.TabIndex = 59
        Me.chkBall37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall37.UseVisualStyleBackColor = False
        '
        'chkBall27
        '
        Me.chkBall27.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall27.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall27.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall27.ImageIndex = 26
        Me.chkBall27.ImageList = Me.ImageStyle1Off
        Me.chkBall27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall27.Location = New System.Drawing.Point(105, 123)
        Me.chkBall27.Name = "chkBall27"
        Me.chkBall27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall27.Size = New System.Drawing.Size(41, 33)
        Me.chkBall27.TabIndex = 49
        Me.chkBall27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall27.UseVisualStyleBackColor = False
        '
        'chkBall17
        '
        Me.chkBall17.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall17.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall17.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall17.ImageIndex = 16
        Me.chkBall17.ImageList = Me.ImageStyle1Off
        Me.chkBall17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall17.Location = New System.Drawing.Point(64, 123)
        Me.chkBall17.Name = "chkBall17"
        Me.chkBall17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall17.Size = New System.Drawing.Size(42, 33)
        Me.chkBall17.TabIndex = 39
        Me.chkBall17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall17.UseVisualStyleBackColor = False
        '
        'chkBall7
        '
        Me.chkBall7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall7.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall7.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall7.ImageIndex = 6
        Me.chkBall7.ImageList = Me.ImageStyle1Off
        Me.chkBall7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall7.Location = New System.Drawing.Point(24, 123)
        Me.chkBall7.Name = "chkBall7"
        Me.chkBall7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall7.Size = New System.Drawing.Size(41, 33)
        Me.chkBall7.TabIndex = 29
        Me.chkBall7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall7.UseVisualStyleBackColor = False
        '
        'btnGroup7
        '
        Me.btnGroup7.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup7.ForeColor = System.Drawing.Color.Black
        Me.btnGroup7.Location = New System.Drawing.Point(8, 123)
        Me.btnGroup7.Name = "btnGroup7"
        Me.btnGroup7.Size = New System.Drawing.Size(16, 32)
        Me.btnGroup7.TabIndex = 74
        Me.btnGroup7.Text = "7"
        Me.btnGroup7.UseVisualStyleBackColor = True
        '
        'chkBall48
        '
        Me.chkBall48.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall48.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall48.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall48.ImageIndex = 47
        Me.chkBall48.ImageList = Me.ImageStyle1Off
        Me.chkBall48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall48.Location = New System.Drawing.Point(185, 90)
        Me.chkBall48.Name = "chkBall48"
        Me.chkBall48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall48.Size = New System.Drawing.Size(42, 34)
        Me.chkBall48.TabIndex = 70
        Me.chkBall48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall48.UseVisualStyleBackColor = False
        '
        'chkBall38
        '
        Me.chkBall38.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall38.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall38.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall38.ImageIndex = 37
        Me.chkBall38.ImageList = Me.ImageStyle1Off
    End Sub

End Class
