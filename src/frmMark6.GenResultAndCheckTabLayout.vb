Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        '
        'chkBall38
        '
        Me.chkBall38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall38.Location = New System.Drawing.Point(145, 90)
        Me.chkBall38.Name = "chkBall38"
        Me.chkBall38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall38.Size = New System.Drawing.Size(41, 34)
        Me.chkBall38.TabIndex = 60
        Me.chkBall38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall38.UseVisualStyleBackColor = False
        '
        'chkBall28
        '
        Me.chkBall28.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall28.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall28.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall28.ImageIndex = 27
        Me.chkBall28.ImageList = Me.ImageStyle1Off
        Me.chkBall28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall28.Location = New System.Drawing.Point(105, 90)
        Me.chkBall28.Name = "chkBall28"
        Me.chkBall28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall28.Size = New System.Drawing.Size(41, 34)
        Me.chkBall28.TabIndex = 50
        Me.chkBall28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall28.UseVisualStyleBackColor = False
        '
        'chkBall18
        '
        Me.chkBall18.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall18.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall18.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall18.ImageIndex = 17
        Me.chkBall18.ImageList = Me.ImageStyle1Off
        Me.chkBall18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall18.Location = New System.Drawing.Point(64, 90)
        Me.chkBall18.Name = "chkBall18"
        Me.chkBall18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall18.Size = New System.Drawing.Size(42, 34)
        Me.chkBall18.TabIndex = 40
        Me.chkBall18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall18.UseVisualStyleBackColor = False
        '
        'chkBall8
        '
        Me.chkBall8.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall8.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall8.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall8.ImageIndex = 7
        Me.chkBall8.ImageList = Me.ImageStyle1Off
        Me.chkBall8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall8.Location = New System.Drawing.Point(24, 90)
        Me.chkBall8.Name = "chkBall8"
        Me.chkBall8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall8.Size = New System.Drawing.Size(41, 34)
        Me.chkBall8.TabIndex = 30
        Me.chkBall8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall8.UseVisualStyleBackColor = False
        '
        'btnGroup8
        '
        Me.btnGroup8.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup8.ForeColor = System.Drawing.Color.Black
        Me.btnGroup8.Location = New System.Drawing.Point(8, 90)
        Me.btnGroup8.Name = "btnGroup8"
        Me.btnGroup8.Size = New System.Drawing.Size(16, 33)
        Me.btnGroup8.TabIndex = 74
        Me.btnGroup8.Text = "8"
        Me.btnGroup8.UseVisualStyleBackColor = True
        '
        'chkBall49
        '
        Me.chkBall49.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall49.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall49.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall49.ImageIndex = 48
        Me.chkBall49.ImageList = Me.ImageStyle1Off
        Me.chkBall49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall49.Location = New System.Drawing.Point(185, 59)
        Me.chkBall49.Name = "chkBall49"
        Me.chkBall49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall49.Size = New System.Drawing.Size(42, 32)
        Me.chkBall49.TabIndex = 71
        Me.chkBall49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall49.UseVisualStyleBackColor = False
        '
        'chkBall39
        '
        Me.chkBall39.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall39.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall39.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall39.ImageIndex = 38
        Me.chkBall39.ImageList = Me.ImageStyle1Off
        Me.chkBall39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall39.Location = New System.Drawing.Point(145, 59)
        Me.chkBall39.Name = "chkBall39"
        Me.chkBall39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall39.Size = New System.Drawing.Size(41, 32)
        Me.chkBall39.TabIndex = 61
        Me.chkBall39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall39.UseVisualStyleBackColor = False
        '
        'chkBall29
        '
        Me.chkBall29.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall29.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall29.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall29.ImageIndex = 28
        Me.chkBall29.ImageList = Me.ImageStyle1Off
        Me.chkBall29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall29.Location = New System.Drawing.Point(105, 59)
        Me.chkBall29.Name = "chkBall29"
        Me.chkBall29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall29.Size = New System.Drawing.Size(41, 32)
        Me.chkBall29.TabIndex = 51
        Me.chkBall29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall29.UseVisualStyleBackColor = False
        '
        'chkBall19
        '
        Me.chkBall19.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall19.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall19.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall19.ImageIndex = 18
        Me.chkBall19.ImageList = Me.ImageStyle1Off
        Me.chkBall19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall19.Location = New System.Drawing.Point(64, 59)
        Me.chkBall19.Name = "chkBall19"
        Me.chkBall19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall19.Size = New System.Drawing.Size(42, 32)
        Me.chkBall19.TabIndex = 41
        Me.chkBall19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall19.UseVisualStyleBackColor = False
        '
        'chkBall9
        '
        Me.chkBall9.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall9.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall9.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall9.ImageIndex = 8
        Me.chkBall9.ImageList = Me.ImageStyle1Off
        Me.chkBall9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall9.Location = New System.Drawing.Point(24, 59)
        Me.chkBall9.Name = "chkBall9"
        Me.chkBall9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall9.Size = New System.Drawing.Size(41, 32)
        Me.chkBall9.TabIndex = 31
        Me.chkBall9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall9.UseVisualStyleBackColor = False
        '
        'btnGroup9
        '
        Me.btnGroup9.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup9.ForeColor = System.Drawing.Color.Black
        Me.btnGroup9.Location = New System.Drawing.Point(8, 59)
        Me.btnGroup9.Name = "btnGroup9"
        Me.btnGroup9.Size = New System.Drawing.Size(16, 31)
        Me.btnGroup9.TabIndex = 74
        Me.btnGroup9.Text = "9"
        Me.btnGroup9.UseVisualStyleBackColor = True
        '
        'cmdFull
        '
        Me.cmdFull.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdFull.ForeColor = System.Drawing.Color.Black
        Me.cmdFull.Image = CType(resources.GetObject("cmdFull.Image"), System.Drawing.Image)
        Me.cmdFull.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdFull.Location = New System.Drawing.Point(185, 26)
        Me.cmdFull.Name = "cmdFull"
        Me.cmdFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFull.Size = New System.Drawing.Size(42, 33)
        Me.cmdFull.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.cmdFull, "選取所有的號碼波")
        Me.cmdFull.UseVisualStyleBackColor = False
        '
        'chkBall40
        '
        Me.chkBall40.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall40.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall40.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall40.ImageIndex = 39
        Me.chkBall40.ImageList = Me.ImageStyle1Off
        Me.chkBall40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall40.Location = New System.Drawing.Point(145, 26)
        Me.chkBall40.Name = "chkBall40"
        Me.chkBall40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall40.Size = New System.Drawing.Size(41, 33)
        Me.chkBall40.TabIndex = 62
        Me.chkBall40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall40.UseVisualStyleBackColor = False
        '
        'chkBall30
        '
        Me.chkBall30.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall30.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall30.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall30.ImageIndex = 29
        Me.chkBall30.ImageList = Me.ImageStyle1Off
        Me.chkBall30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall30.Location = New System.Drawing.Point(105, 26)
        Me.chkBall30.Name = "chkBall30"
        Me.chkBall30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall30.Size = New System.Drawing.Size(41, 33)
        Me.chkBall30.TabIndex = 52
        Me.chkBall30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall30.UseVisualStyleBackColor = False
        '
        'chkBall20
        '
        Me.chkBall20.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall20.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall20.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall20.ImageIndex = 19
        Me.chkBall20.ImageList = Me.ImageStyle1Off
        Me.chkBall20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall20.Location = New System.Drawing.Point(64, 26)
        Me.chkBall20.Name = "chkBall20"
        Me.chkBall20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall20.Size = New System.Drawing.Size(42, 33)
        Me.chkBall20.TabIndex = 42
        Me.chkBall20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBall20.UseVisualStyleBackColor = False
        '
        'chkBall10
        '
        Me.chkBall10.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall10.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall10.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkBall10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall10.ImageIndex = 9
        Me.chkBall10.ImageList = Me.ImageStyle1Off
        Me.chkBall10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall10.Location = New System.Drawing.Point(24, 26)
        Me.chkBall10.Name = "chkBall10"
        Me.chkBall10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall10.Size = New System.Drawing.Size(41, 33)
        Me.chkBall10.TabIndex = 32
        Me.chkBall10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall10.UseVisualStyleBackColor = False
        '
        'btnGroup0
        '
        Me.btnGroup0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGroup0.ForeColor = System.Drawing.Color.Black
        Me.btnGroup0.Location = New System.Drawing.Point(8, 26)
        Me.btnGroup0.Name = "btnGroup0"
        Me.btnGroup0.Size = New System.Drawing.Size(16, 33)
        Me.btnGroup0.TabIndex = 74
        Me.btnGroup0.Text = "0"
        Me.btnGroup0.UseVisualStyleBackColor = True
        '
        'btnGroup10
        '
        Me.btnGroup10.Font = New System.Drawing.Font("微軟正黑體", 4.0!, System.Drawing.FontStyle.Bold)
        Me.btnGroup10.ForeColor = System.Drawing.Color.Black
        Me.btnGroup10.Location = New System.Drawing.Point(24, 12)
        Me.btnGroup10.Name = "btnGroup10"
        Me.btnGroup10.Size = New System.Drawing.Size(40, 14)
        Me.btnGroup10.TabIndex = 74
        Me.btnGroup10.Text = "1-10"
        Me.btnGroup10.UseVisualStyleBackColor = True
        '
        'btnGroup20
        '
        Me.btnGroup20.Font = New System.Drawing.Font("微軟正黑體", 4.0!, System.Drawing.FontStyle.Bold)
        Me.btnGroup20.ForeColor = System.Drawing.Color.Black
        Me.btnGroup20.Location = New System.Drawing.Point(64, 12)
        Me.btnGroup20.Name = "btnGroup20"
        Me.btnGroup20.Size = New System.Drawing.Size(41, 14)
        Me.btnGroup20.TabIndex = 74
        Me.btnGroup20.Text = "11-20"
        Me.btnGroup20.UseVisualStyleBackColor = True
        '
        'btnGroup30
        '
        Me.btnGroup30.Font = New System.Drawing.Font("微軟正黑體", 4.0!, System.Drawing.FontStyle.Bold)
        Me.btnGroup30.ForeColor = System.Drawing.Color.Black
        Me.btnGroup30.Location = New System.Drawing.Point(105, 12)
        Me.btnGroup30.Name = "btnGroup30"
        Me.btnGroup30.Size = New System.Drawing.Size(40, 14)
        Me.btnGroup30.TabIndex = 74
        Me.btnGroup30.Text = "21-30"
        Me.btnGroup30.UseVisualStyleBackColor = True
        '
        'btnGroup40
        '
        Me.btnGroup40.Font = New System.Drawing.Font("微軟正黑體", 4.0!, System.Drawing.FontStyle.Bold)
        Me.btnGroup40.ForeColor = System.Drawing.Color.Black
        Me.btnGroup40.Location = New System.Drawing.Point(145, 12)
        Me.btnGroup40.Name = "btnGroup40"
        Me.btnGroup40.Size = New System.Drawing.Size(40, 14)
        Me.btnGroup40.TabIndex = 74
        Me.btnGroup40.Text = "31-40"
        Me.btnGroup40.UseVisualStyleBackColor = True
        '
        'btnGroup50
        '
        Me.btnGroup50.Font = New System.Drawing.Font("微軟正黑體", 4.0!, System.Drawing.FontStyle.Bold)
        Me.btnGroup50.ForeColor = System.Drawing.Color.Black
        Me.btnGroup50.Location = New System.Drawing.Point(185, 12)
        Me.btnGroup50.Name = "btnGroup50"
        Me.btnGroup50.Size = New System.Drawing.Size(42, 14)
        Me.btnGroup50.TabIndex = 74
        Me.btnGroup50.Text = "41-49"
        Me.btnGroup50.UseVisualStyleBackColor = True
        '
        'btnNone
        '
        Me.btnNone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNone.ForeColor = System.Drawing.Color.Black
        Me.btnNone.Location = New System.Drawing.Point(8, 12)
        Me.btnNone.Name = "btnNone"
        Me.btnNone.Size = New System.Drawing.Size(16, 14)
        Me.btnNone.TabIndex = 74
        Me.btnNone.UseVisualStyleBackColor = True
        '
        'grpTotalBalls
        '
        Me.grpTotalBalls.Controls.Add(Me.lblTotalBalls)
        Me.grpTotalBalls.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpTotalBalls.ForeColor = System.Drawing.Color.Blue
        Me.grpTotalBalls.Location = New System.Drawing.Point(798, 7)
        Me.grpTotalBalls.Name = "grpTotalBalls"
        Me.grpTotalBalls.Size = New System.Drawing.Size(72, 36)
        Me.grpTotalBalls.TabIndex = 13
        Me.grpTotalBalls.TabStop = False
        Me.grpTotalBalls.Text = "總數"
        '
        'lblTotalBalls
        '
        Me.lblTotalBalls.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotalBalls.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTotalBalls.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotalBalls.ForeColor = System.Drawing.Color.Black
        Me.lblTotalBalls.Location = New System.Drawing.Point(8, 13)
        Me.lblTotalBalls.Name = "lblTotalBalls"
        Me.lblTotalBalls.Size = New System.Drawing.Size(56, 20)
        Me.lblTotalBalls.TabIndex = 15
        Me.lblTotalBalls.Text = "12"
        Me.lblTotalBalls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpGenResult
        '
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
        Me.grpGenResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpGenResult.ForeColor = System.Drawing.Color.Blue
        Me.grpGenResult.Location = New System.Drawing.Point(8, 116)
        Me.grpGenResult.Name = "grpGenResult"
        Me.grpGenResult.Size = New System.Drawing.Size(623, 259)
        Me.grpGenResult.TabIndex = 29
        Me.grpGenResult.TabStop = False
        Me.grpGenResult.Text = "計算結果"
        '
        'chkShowOther
        '
        Me.chkShowOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowOther.BackColor = System.Drawing.Color.Silver
        Me.chkShowOther.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowOther.ForeColor = System.Drawing.Color.Black
        Me.chkShowOther.Location = New System.Drawing.Point(287, 234)
        Me.chkShowOther.Name = "chkShowOther"
        Me.chkShowOther.Size = New System.Drawing.Size(280, 20)
        Me.chkShowOther.TabIndex = 205
        Me.chkShowOther.Text = "其他"
        Me.chkShowOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowOther.UseVisualStyleBackColor = True
        '
        'chkSmartColor
        '
        Me.chkSmartColor.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSmartColor.BackColor = System.Drawing.Color.Silver
        Me.chkSmartColor.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkSmartColor.ForeColor = System.Drawing.Color.Black
        Me.chkSmartColor.Location = New System.Drawing.Point(566, 234)
        Me.chkSmartColor.Name = "chkSmartColor"
        Me.chkSmartColor.Size = New System.Drawing.Size(51, 20)
        Me.chkSmartColor.TabIndex = 25
        Me.chkSmartColor.Text = "顏色"
        Me.chkSmartColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSmartColor.UseVisualStyleBackColor = True
        '
        'chkShowSum
        '
        Me.chkShowSum.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowSum.BackColor = System.Drawing.Color.Silver
        Me.chkShowSum.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowSum.ForeColor = System.Drawing.Color.Black
        Me.chkShowSum.Location = New System.Drawing.Point(8, 234)
        Me.chkShowSum.Name = "chkShowSum"
        Me.chkShowSum.Size = New System.Drawing.Size(280, 20)
        Me.chkShowSum.TabIndex = 204
        Me.chkShowSum.Text = "總和, 大小, 雙單"
        Me.chkShowSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowSum.UseVisualStyleBackColor = True
        '
        'rtbResult
        '
        Me.rtbResult.AcceptsTab = True
        Me.rtbResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbResult.Location = New System.Drawing.Point(8, 13)
        Me.rtbResult.Name = "rtbResult"
        Me.rtbResult.ReadOnly = True
        Me.rtbResult.Size = New System.Drawing.Size(609, 202)
        Me.rtbResult.TabIndex = 207
        Me.rtbResult.Text = ""
        Me.rtbResult.WordWrap = False
        '
        'lblPage
        '
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPage.ForeColor = System.Drawing.Color.Black
        Me.lblPage.Location = New System.Drawing.Point(313, 216)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(231, 20)
        Me.lblPage.TabIndex = 129
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPage
        '
        Me.txtPage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtPage.Location = New System.Drawing.Point(81, 216)
        Me.txtPage.MaxLength = 5
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Size = New System.Drawing.Size(231, 22)
        Me.txtPage.TabIndex = 130
        Me.txtPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnPageMax
        '
        Me.btnPageMax.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPageMax.ForeColor = System.Drawing.Color.Black
        Me.btnPageMax.Image = CType(resources.GetObject("btnPageMax.Image"), System.Drawing.Image)
        Me.btnPageMax.Location = New System.Drawing.Point(585, 215)
        Me.btnPageMax.Name = "btnPageMax"
        Me.btnPageMax.Size = New System.Drawing.Size(32, 20)
        Me.btnPageMax.TabIndex = 126
        Me.btnPageMax.Text = "|"
        Me.btnPageMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPageMax.UseVisualStyleBackColor = False
        '
        'btnPageMin
        '
        Me.btnPageMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPageMin.ForeColor = System.Drawing.Color.Black
        Me.btnPageMin.Image = CType(resources.GetObject("btnPageMin.Image"), System.Drawing.Image)
        Me.btnPageMin.Location = New System.Drawing.Point(8, 215)
        Me.btnPageMin.Name = "btnPageMin"
        Me.btnPageMin.Size = New System.Drawing.Size(32, 20)
        Me.btnPageMin.TabIndex = 126
        Me.btnPageMin.Text = "|"
        Me.btnPageMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPageMin.UseVisualStyleBackColor = False
        '
        'btnNextPage
        '
        Me.btnNextPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextPage.ForeColor = System.Drawing.Color.Black
        Me.btnNextPage.Image = CType(resources.GetObject("btnNextPage.Image"), System.Drawing.Image)
        Me.btnNextPage.Location = New System.Drawing.Point(545, 215)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(40, 20)
        Me.btnNextPage.TabIndex = 126
        Me.btnNextPage.UseVisualStyleBackColor = False
        '
        'btnPreviousPage
        '
        Me.btnPreviousPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreviousPage.ForeColor = System.Drawing.Color.Black
        Me.btnPreviousPage.Image = CType(resources.GetObject("btnPreviousPage.Image"), System.Drawing.Image)
        Me.btnPreviousPage.Location = New System.Drawing.Point(40, 215)
        Me.btnPreviousPage.Name = "btnPreviousPage"
        Me.btnPreviousPage.Size = New System.Drawing.Size(41, 20)
        Me.btnPreviousPage.TabIndex = 126
        Me.btnPreviousPage.UseVisualStyleBackColor = False
        '
        'grlOrder
        '
        Me.grlOrder.Controls.Add(Me.optInSequence)
        Me.grlOrder.Controls.Add(Me.optRandom)
        Me.grlOrder.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grlOrder.ForeColor = System.Drawing.Color.Blue
        Me.grlOrder.Location = New System.Drawing.Point(637, 7)
        Me.grlOrder.Name = "grlOrder"
        Me.grlOrder.Size = New System.Drawing.Size(161, 36)
        Me.grlOrder.TabIndex = 27
        Me.grlOrder.TabStop = False
        Me.grlOrder.Text = "次序選擇(聰明組合)"
        '
        'optInSequence
        '
        Me.optInSequence.Appearance = System.Windows.Forms.Appearance.Button
        Me.optInSequence.BackColor = System.Drawing.SystemColors.Control
        Me.optInSequence.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInSequence.Enabled = False
        Me.optInSequence.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optInSequence.ForeColor = System.Drawing.Color.Black
        Me.optInSequence.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optInSequence.Location = New System.Drawing.Point(8, 13)
        Me.optInSequence.Name = "optInSequence"
        Me.optInSequence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInSequence.Size = New System.Drawing.Size(73, 20)
        Me.optInSequence.TabIndex = 3
        Me.optInSequence.TabStop = True
        Me.optInSequence.Text = "順次序"
        Me.optInSequence.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optInSequence.UseVisualStyleBackColor = True
        '
        'optRandom
        '
        Me.optRandom.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRandom.BackColor = System.Drawing.SystemColors.Control
        Me.optRandom.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRandom.Enabled = False
        Me.optRandom.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optRandom.ForeColor = System.Drawing.Color.Black
        Me.optRandom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optRandom.Location = New System.Drawing.Point(81, 13)
        Me.optRandom.Name = "optRandom"
        Me.optRandom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRandom.Size = New System.Drawing.Size(72, 20)
        Me.optRandom.TabIndex = 3
        Me.optRandom.TabStop = True
        Me.optRandom.Text = "大兜亂"
        Me.optRandom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRandom.UseVisualStyleBackColor = True
        '
        '_tabMark6_TabPage1
        '
        Me._tabMark6_TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize1stValue)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize2ndValue)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize2nd)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize3rd)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize3rdValue)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrizeValue)
        Me._tabMark6_TabPage1.Controls.Add(Me.lblTicketPrize1st)
        Me._tabMark6_TabPage1.Controls.Add(Me.grpCheckResult)
        Me._tabMark6_TabPage1.Controls.Add(Me.grpCheck)
        Me._tabMark6_TabPage1.Controls.Add(Me.grpCheckYear)
        Me._tabMark6_TabPage1.Controls.Add(Me.grpResult)
        Me._tabMark6_TabPage1.Controls.Add(Me.grpWin)
        Me._tabMark6_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._tabMark6_TabPage1.Name = "_tabMark6_TabPage1"
        Me._tabMark6_TabPage1.Size = New System.Drawing.Size(874, 421)
        Me._tabMark6_TabPage1.TabIndex = 1
        Me._tabMark6_TabPage1.Text = "模擬對獎機"
        '
        'lblTicketPrize1stValue
        '
        Me.lblTicketPrize1stValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize1stValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize1stValue.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize1stValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize1stValue.Location = New System.Drawing.Point(453, 98)
        Me.lblTicketPrize1stValue.Name = "lblTicketPrize1stValue"
        Me.lblTicketPrize1stValue.Size = New System.Drawing.Size(118, 19)
        Me.lblTicketPrize1stValue.TabIndex = 157
        Me.lblTicketPrize1stValue.Text = "$99,999,999"
        Me.lblTicketPrize1stValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize2ndValue
        '
        Me.lblTicketPrize2ndValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize2ndValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize2ndValue.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize2ndValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize2ndValue.Location = New System.Drawing.Point(623, 98)
        Me.lblTicketPrize2ndValue.Name = "lblTicketPrize2ndValue"
        Me.lblTicketPrize2ndValue.Size = New System.Drawing.Size(113, 19)
        Me.lblTicketPrize2ndValue.TabIndex = 158
        Me.lblTicketPrize2ndValue.Text = "$9,999,999"
        Me.lblTicketPrize2ndValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize2nd
        '
        Me.lblTicketPrize2nd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize2nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize2nd.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize2nd.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize2nd.Image = CType(resources.GetObject("lblTicketPrize2nd.Image"), System.Drawing.Image)
        Me.lblTicketPrize2nd.Location = New System.Drawing.Point(573, 98)
        Me.lblTicketPrize2nd.Name = "lblTicketPrize2nd"
        Me.lblTicketPrize2nd.Size = New System.Drawing.Size(48, 19)
        Me.lblTicketPrize2nd.TabIndex = 156
        Me.lblTicketPrize2nd.Text = "二獎"
        Me.lblTicketPrize2nd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize3rd
        '
        Me.lblTicketPrize3rd.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize3rd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize3rd.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize3rd.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize3rd.Image = CType(resources.GetObject("lblTicketPrize3rd.Image"), System.Drawing.Image)
        Me.lblTicketPrize3rd.Location = New System.Drawing.Point(738, 98)
        Me.lblTicketPrize3rd.Name = "lblTicketPrize3rd"
        Me.lblTicketPrize3rd.Size = New System.Drawing.Size(49, 19)
        Me.lblTicketPrize3rd.TabIndex = 154
        Me.lblTicketPrize3rd.Text = "三獎"
        Me.lblTicketPrize3rd.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize3rdValue
        '
        Me.lblTicketPrize3rdValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrize3rdValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize3rdValue.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize3rdValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize3rdValue.Location = New System.Drawing.Point(789, 98)
        Me.lblTicketPrize3rdValue.Name = "lblTicketPrize3rdValue"
        Me.lblTicketPrize3rdValue.Size = New System.Drawing.Size(74, 19)
        Me.lblTicketPrize3rdValue.TabIndex = 155
        Me.lblTicketPrize3rdValue.Text = "$99,999"
        Me.lblTicketPrize3rdValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize
        '
        Me.lblTicketPrize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize.Image = CType(resources.GetObject("lblTicketPrize.Image"), System.Drawing.Image)
        Me.lblTicketPrize.Location = New System.Drawing.Point(267, 98)
        Me.lblTicketPrize.Name = "lblTicketPrize"
        Me.lblTicketPrize.Size = New System.Drawing.Size(82, 19)
        Me.lblTicketPrize.TabIndex = 152
        Me.lblTicketPrize.Text = "假設! 每注"
        Me.lblTicketPrize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrizeValue
        '
        Me.lblTicketPrizeValue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTicketPrizeValue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrizeValue.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrizeValue.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrizeValue.Location = New System.Drawing.Point(351, 98)
        Me.lblTicketPrizeValue.Name = "lblTicketPrizeValue"
        Me.lblTicketPrizeValue.Size = New System.Drawing.Size(50, 19)
        Me.lblTicketPrizeValue.TabIndex = 151
        Me.lblTicketPrizeValue.Text = "$99"
        Me.lblTicketPrizeValue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTicketPrize1st
        '
        Me.lblTicketPrize1st.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTicketPrize1st.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTicketPrize1st.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTicketPrize1st.ForeColor = System.Drawing.Color.White
        Me.lblTicketPrize1st.Image = CType(resources.GetObject("lblTicketPrize1st.Image"), System.Drawing.Image)
        Me.lblTicketPrize1st.Location = New System.Drawing.Point(403, 98)
        Me.lblTicketPrize1st.Name = "lblTicketPrize1st"
        Me.lblTicketPrize1st.Size = New System.Drawing.Size(48, 19)
        Me.lblTicketPrize1st.TabIndex = 150
        Me.lblTicketPrize1st.Text = "頭獎"
        Me.lblTicketPrize1st.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'grpCheckResult
        '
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
        Me.grpCheckResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpCheckResult.ForeColor = System.Drawing.Color.Blue
        Me.grpCheckResult.Location = New System.Drawing.Point(267, 124)
        Me.grpCheckResult.Name = "grpCheckResult"
        Me.grpCheckResult.Size = New System.Drawing.Size(387, 297)
        Me.grpCheckResult.TabIndex = 149
        Me.grpCheckResult.TabStop = False
        Me.grpCheckResult.Text = "對獎結果"
        '
        'chkColorWinTickets
        '
        Me.chkColorWinTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkColorWinTickets.BackColor = System.Drawing.Color.Silver
        Me.chkColorWinTickets.Enabled = False
        Me.chkColorWinTickets.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkColorWinTickets.ForeColor = System.Drawing.Color.Black
        Me.chkColorWinTickets.Location = New System.Drawing.Point(204, 273)
        Me.chkColorWinTickets.Name = "chkColorWinTickets"
        Me.chkColorWinTickets.Size = New System.Drawing.Size(177, 20)
        Me.chkColorWinTickets.TabIndex = 202
        Me.chkColorWinTickets.Text = "單一期中獎號碼顏色"
        Me.chkColorWinTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkColorWinTickets.UseVisualStyleBackColor = True
        '
        'optShowWinLose
        '
        Me.optShowWinLose.Appearance = System.Windows.Forms.Appearance.Button
        Me.optShowWinLose.BackColor = System.Drawing.Color.Silver
        Me.optShowWinLose.Checked = True
        Me.optShowWinLose.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optShowWinLose.ForeColor = System.Drawing.Color.Black
        Me.optShowWinLose.Location = New System.Drawing.Point(8, 273)
        Me.optShowWinLose.Name = "optShowWinLose"
        Me.optShowWinLose.Size = New System.Drawing.Size(63, 20)
        Me.optShowWinLose.TabIndex = 201
        Me.optShowWinLose.TabStop = True
        Me.optShowWinLose.Text = "所有飛"
        Me.optShowWinLose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optShowWinLose.UseVisualStyleBackColor = True
        '
        'optWinTickets
        '
        Me.optWinTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.optWinTickets.BackColor = System.Drawing.Color.Silver
        Me.optWinTickets.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optWinTickets.ForeColor = System.Drawing.Color.Black
        Me.optWinTickets.Location = New System.Drawing.Point(71, 273)
        Me.optWinTickets.Name = "optWinTickets"
        Me.optWinTickets.Size = New System.Drawing.Size(63, 20)
        Me.optWinTickets.TabIndex = 201
        Me.optWinTickets.Text = "中獎飛"
        Me.optWinTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optWinTickets.UseVisualStyleBackColor = True
        '
        'optLoseTickets
        '
        Me.optLoseTickets.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLoseTickets.BackColor = System.Drawing.Color.Silver
        Me.optLoseTickets.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optLoseTickets.ForeColor = System.Drawing.Color.Black
        Me.optLoseTickets.Location = New System.Drawing.Point(133, 273)
        Me.optLoseTickets.Name = "optLoseTickets"
        Me.optLoseTickets.Size = New System.Drawing.Size(72, 20)
        Me.optLoseTickets.TabIndex = 201
        Me.optLoseTickets.Text = "不中獎飛"
        Me.optLoseTickets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLoseTickets.UseVisualStyleBackColor = True
        '
        'rtbCheckResult
        '
        Me.rtbCheckResult.AcceptsTab = True
        Me.rtbCheckResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbCheckResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbCheckResult.Location = New System.Drawing.Point(8, 13)
        Me.rtbCheckResult.Name = "rtbCheckResult"
        Me.rtbCheckResult.ReadOnly = True
        Me.rtbCheckResult.Size = New System.Drawing.Size(373, 240)
        Me.rtbCheckResult.TabIndex = 126
        Me.rtbCheckResult.Text = ""
        Me.rtbCheckResult.WordWrap = False
        '
        'lblCheckPage
        '
        Me.lblCheckPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCheckPage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCheckPage.ForeColor = System.Drawing.Color.Black
        Me.lblCheckPage.Location = New System.Drawing.Point(195, 255)
        Me.lblCheckPage.Name = "lblCheckPage"
        Me.lblCheckPage.Size = New System.Drawing.Size(113, 20)
        Me.lblCheckPage.TabIndex = 132
        Me.lblCheckPage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCheckPageMax
        '
        Me.btnCheckPageMax.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCheckPageMax.ForeColor = System.Drawing.Color.Black
        Me.btnCheckPageMax.Image = CType(resources.GetObject("btnCheckPageMax.Image"), System.Drawing.Image)
        Me.btnCheckPageMax.Location = New System.Drawing.Point(349, 254)
        Me.btnCheckPageMax.Name = "btnCheckPageMax"
        Me.btnCheckPageMax.Size = New System.Drawing.Size(32, 20)
        Me.btnCheckPageMax.TabIndex = 131
        Me.btnCheckPageMax.Text = "|"
        Me.btnCheckPageMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheckPageMax.UseVisualStyleBackColor = False
        '
        'btnCheckPageMin
        '
        Me.btnCheckPageMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCheckPageMin.ForeColor = System.Drawing.Color.Black
        Me.btnCheckPageMin.Image = CType(resources.GetObject("btnCheckPageMin.Image"), System.Drawing.Image)
        Me.btnCheckPageMin.Location = New System.Drawing.Point(8, 254)
        Me.btnCheckPageMin.Name = "btnCheckPageMin"
        Me.btnCheckPageMin.Size = New System.Drawing.Size(32, 20)
        Me.btnCheckPageMin.TabIndex = 130
        Me.btnCheckPageMin.Text = "|"
        Me.btnCheckPageMin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCheckPageMin.UseVisualStyleBackColor = False
        '
        'btnNextCheckPage
        '
        Me.btnNextCheckPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNextCheckPage.ForeColor = System.Drawing.Color.Black
        Me.btnNextCheckPage.Image = CType(resources.GetObject("btnNextCheckPage.Image"), System.Drawing.Image)
        Me.btnNextCheckPage.Location = New System.Drawing.Point(309, 254)
        Me.btnNextCheckPage.Name = "btnNextCheckPage"
        Me.btnNextCheckPage.Size = New System.Drawing.Size(40, 20)
        Me.btnNextCheckPage.TabIndex = 131
        Me.btnNextCheckPage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNextCheckPage.UseVisualStyleBackColor = False
        '
        'btnPreviousCheckPage
        '
        Me.btnPreviousCheckPage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnPreviousCheckPage.ForeColor = System.Drawing.Color.Black
        Me.btnPreviousCheckPage.Image = CType(resources.GetObject("btnPreviousCheckPage.Image"), System.Drawing.Image)
        Me.btnPreviousCheckPage.Location = New System.Drawing.Point(40, 254)
        Me.btnPreviousCheckPage.Name = "btnPreviousCheckPage"
        Me.btnPreviousCheckPage.Size = New System.Drawing.Size(41, 20)
        Me.btnPreviousCheckPage.TabIndex = 130
        Me.btnPreviousCheckPage.UseVisualStyleBackColor = False
        '
        'txtCheckPage
        '
        Me.txtCheckPage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtCheckPage.Location = New System.Drawing.Point(81, 255)
        Me.txtCheckPage.MaxLength = 5
        Me.txtCheckPage.Name = "txtCheckPage"
        Me.txtCheckPage.Size = New System.Drawing.Size(113, 22)
        Me.txtCheckPage.TabIndex = 133
        Me.txtCheckPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpCheck
        '
        Me.grpCheck.Controls.Add(Me.cmdManyCheck)
        Me.grpCheck.Controls.Add(Me.cmdCheck)
        Me.grpCheck.Controls.Add(Me.cmdCheckPeriod)
        Me.grpCheck.Controls.Add(Me.nudManyCheck)
        Me.grpCheck.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpCheck.ForeColor = System.Drawing.Color.Blue
        Me.grpCheck.Location = New System.Drawing.Point(579, 5)
        Me.grpCheck.Name = "grpCheck"
        Me.grpCheck.Size = New System.Drawing.Size(290, 90)
        Me.grpCheck.TabIndex = 148
        Me.grpCheck.TabStop = False
        Me.grpCheck.Text = "對獎方式"
        '
        'cmdManyCheck
        '
        Me.cmdManyCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdManyCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdManyCheck.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdManyCheck.ForeColor = System.Drawing.Color.Black
        Me.cmdManyCheck.Image = CType(resources.GetObject("cmdManyCheck.Image"), System.Drawing.Image)
        Me.cmdManyCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdManyCheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdManyCheck.Location = New System.Drawing.Point(8, 39)
        Me.cmdManyCheck.Name = "cmdManyCheck"
        Me.cmdManyCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdManyCheck.Size = New System.Drawing.Size(259, 21)
        Me.cmdManyCheck.TabIndex = 88
        Me.cmdManyCheck.Text = "      勁多模擬對獎00001次"
        Me.cmdManyCheck.UseVisualStyleBackColor = True
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCheck.Enabled = False
        Me.cmdCheck.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCheck.ForeColor = System.Drawing.Color.Black
        Me.cmdCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCheck.ImageIndex = 4
        Me.cmdCheck.ImageList = Me.ImageListButton24
        Me.cmdCheck.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCheck.Location = New System.Drawing.Point(8, 13)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCheck.Size = New System.Drawing.Size(276, 26)
        Me.cmdCheck.TabIndex = 86
        Me.cmdCheck.Text = "單一期模擬對獎"
        Me.cmdCheck.UseVisualStyleBackColor = True
        '
        'cmdCheckPeriod
        '
        Me.cmdCheckPeriod.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheckPeriod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCheckPeriod.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCheckPeriod.ForeColor = System.Drawing.Color.Black
        Me.cmdCheckPeriod.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCheckPeriod.ImageIndex = 10
        Me.cmdCheckPeriod.ImageList = Me.ImageListButton24
        Me.cmdCheckPeriod.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCheckPeriod.Location = New System.Drawing.Point(8, 60)
        Me.cmdCheckPeriod.Name = "cmdCheckPeriod"
        Me.cmdCheckPeriod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCheckPeriod.Size = New System.Drawing.Size(276, 26)
        Me.cmdCheckPeriod.TabIndex = 147
        Me.cmdCheckPeriod.Text = "自選時期對獎"
        Me.cmdCheckPeriod.UseVisualStyleBackColor = True
        '
        'nudManyCheck
        '
        Me.nudManyCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudManyCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudManyCheck.Location = New System.Drawing.Point(227, 39)
        Me.nudManyCheck.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nudManyCheck.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudManyCheck.Name = "nudManyCheck"
        Me.nudManyCheck.Size = New System.Drawing.Size(56, 21)
        Me.nudManyCheck.TabIndex = 262
    End Sub

End Class
