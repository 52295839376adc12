Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form 設計工具產生的程式碼 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSumStatistic))
        '
        'lblSum53
        '
        Me.lblSum53.ForeColor = System.Drawing.Color.Black
        Me.lblSum53.Location = New System.Drawing.Point(104, 80)
        Me.lblSum53.Name = "lblSum53"
        Me.lblSum53.Size = New System.Drawing.Size(32, 16)
        Me.lblSum53.TabIndex = 395
        Me.lblSum53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum55
        '
        Me.lblSum55.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum55.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum55.ForeColor = System.Drawing.Color.Black
        Me.lblSum55.Location = New System.Drawing.Point(168, 80)
        Me.lblSum55.Name = "lblSum55"
        Me.lblSum55.Size = New System.Drawing.Size(32, 16)
        Me.lblSum55.TabIndex = 395
        Me.lblSum55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent51_60
        '
        Me.lblPercent51_60.BackColor = System.Drawing.Color.Black
        Me.lblPercent51_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent51_60.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent51_60.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent51_60.ForeColor = System.Drawing.Color.White
        Me.lblPercent51_60.Image = CType(resources.GetObject("lblPercent51_60.Image"), System.Drawing.Image)
        Me.lblPercent51_60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent51_60.Location = New System.Drawing.Point(630, 80)
        Me.lblPercent51_60.Name = "lblPercent51_60"
        Me.lblPercent51_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent51_60.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent51_60.TabIndex = 90
        Me.lblPercent51_60.Text = "0%"
        Me.lblPercent51_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSum52
        '
        Me.lblSum52.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum52.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum52.ForeColor = System.Drawing.Color.Black
        Me.lblSum52.Location = New System.Drawing.Point(72, 80)
        Me.lblSum52.Name = "lblSum52"
        Me.lblSum52.Size = New System.Drawing.Size(32, 16)
        Me.lblSum52.TabIndex = 395
        Me.lblSum52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum58
        '
        Me.lblSum58.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum58.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum58.ForeColor = System.Drawing.Color.Black
        Me.lblSum58.Location = New System.Drawing.Point(264, 80)
        Me.lblSum58.Name = "lblSum58"
        Me.lblSum58.Size = New System.Drawing.Size(32, 16)
        Me.lblSum58.TabIndex = 395
        Me.lblSum58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum56
        '
        Me.lblSum56.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum56.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum56.ForeColor = System.Drawing.Color.Black
        Me.lblSum56.Location = New System.Drawing.Point(200, 80)
        Me.lblSum56.Name = "lblSum56"
        Me.lblSum56.Size = New System.Drawing.Size(32, 16)
        Me.lblSum56.TabIndex = 395
        Me.lblSum56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum60
        '
        Me.lblSum60.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum60.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum60.ForeColor = System.Drawing.Color.Black
        Me.lblSum60.Location = New System.Drawing.Point(328, 80)
        Me.lblSum60.Name = "lblSum60"
        Me.lblSum60.Size = New System.Drawing.Size(32, 16)
        Me.lblSum60.TabIndex = 395
        Me.lblSum60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum59
        '
        Me.lblSum59.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum59.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum59.ForeColor = System.Drawing.Color.Black
        Me.lblSum59.Location = New System.Drawing.Point(296, 80)
        Me.lblSum59.Name = "lblSum59"
        Me.lblSum59.Size = New System.Drawing.Size(32, 16)
        Me.lblSum59.TabIndex = 395
        Me.lblSum59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum51
        '
        Me.lblSum51.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum51.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum51.ForeColor = System.Drawing.Color.Black
        Me.lblSum51.Location = New System.Drawing.Point(40, 80)
        Me.lblSum51.Name = "lblSum51"
        Me.lblSum51.Size = New System.Drawing.Size(32, 16)
        Me.lblSum51.TabIndex = 395
        Me.lblSum51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum54
        '
        Me.lblSum54.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum54.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum54.ForeColor = System.Drawing.Color.Black
        Me.lblSum54.Location = New System.Drawing.Point(136, 80)
        Me.lblSum54.Name = "lblSum54"
        Me.lblSum54.Size = New System.Drawing.Size(32, 16)
        Me.lblSum54.TabIndex = 395
        Me.lblSum54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum57
        '
        Me.lblSum57.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum57.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum57.ForeColor = System.Drawing.Color.Black
        Me.lblSum57.Location = New System.Drawing.Point(232, 80)
        Me.lblSum57.Name = "lblSum57"
        Me.lblSum57.Size = New System.Drawing.Size(32, 16)
        Me.lblSum57.TabIndex = 395
        Me.lblSum57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent71_80
        '
        Me.lblPercent71_80.BackColor = System.Drawing.Color.Black
        Me.lblPercent71_80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent71_80.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent71_80.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent71_80.ForeColor = System.Drawing.Color.White
        Me.lblPercent71_80.Image = CType(resources.GetObject("lblPercent71_80.Image"), System.Drawing.Image)
        Me.lblPercent71_80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent71_80.Location = New System.Drawing.Point(630, 112)
        Me.lblPercent71_80.Name = "lblPercent71_80"
        Me.lblPercent71_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent71_80.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent71_80.TabIndex = 90
        Me.lblPercent71_80.Text = "0%"
        Me.lblPercent71_80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent221_230
        '
        Me.lblPercent221_230.BackColor = System.Drawing.Color.Black
        Me.lblPercent221_230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent221_230.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent221_230.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent221_230.ForeColor = System.Drawing.Color.White
        Me.lblPercent221_230.Image = CType(resources.GetObject("lblPercent221_230.Image"), System.Drawing.Image)
        Me.lblPercent221_230.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent221_230.Location = New System.Drawing.Point(630, 352)
        Me.lblPercent221_230.Name = "lblPercent221_230"
        Me.lblPercent221_230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent221_230.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent221_230.TabIndex = 90
        Me.lblPercent221_230.Text = "0%"
        Me.lblPercent221_230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent181_190
        '
        Me.lblPercent181_190.BackColor = System.Drawing.Color.Black
        Me.lblPercent181_190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent181_190.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent181_190.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent181_190.ForeColor = System.Drawing.Color.White
        Me.lblPercent181_190.Image = CType(resources.GetObject("lblPercent181_190.Image"), System.Drawing.Image)
        Me.lblPercent181_190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent181_190.Location = New System.Drawing.Point(630, 288)
        Me.lblPercent181_190.Name = "lblPercent181_190"
        Me.lblPercent181_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent181_190.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent181_190.TabIndex = 90
        Me.lblPercent181_190.Text = "0%"
        Me.lblPercent181_190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent191_200
        '
        Me.lblPercent191_200.BackColor = System.Drawing.Color.Black
        Me.lblPercent191_200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent191_200.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent191_200.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent191_200.ForeColor = System.Drawing.Color.White
        Me.lblPercent191_200.Image = CType(resources.GetObject("lblPercent191_200.Image"), System.Drawing.Image)
        Me.lblPercent191_200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent191_200.Location = New System.Drawing.Point(630, 304)
        Me.lblPercent191_200.Name = "lblPercent191_200"
        Me.lblPercent191_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent191_200.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent191_200.TabIndex = 90
        Me.lblPercent191_200.Text = "0%"
        Me.lblPercent191_200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent201_210
        '
        Me.lblPercent201_210.BackColor = System.Drawing.Color.Black
        Me.lblPercent201_210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent201_210.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent201_210.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent201_210.ForeColor = System.Drawing.Color.White
        Me.lblPercent201_210.Image = CType(resources.GetObject("lblPercent201_210.Image"), System.Drawing.Image)
        Me.lblPercent201_210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent201_210.Location = New System.Drawing.Point(630, 320)
        Me.lblPercent201_210.Name = "lblPercent201_210"
        Me.lblPercent201_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent201_210.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent201_210.TabIndex = 90
        Me.lblPercent201_210.Text = "0%"
        Me.lblPercent201_210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent211_220
        '
        Me.lblPercent211_220.BackColor = System.Drawing.Color.Black
        Me.lblPercent211_220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent211_220.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent211_220.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent211_220.ForeColor = System.Drawing.Color.White
        Me.lblPercent211_220.Image = CType(resources.GetObject("lblPercent211_220.Image"), System.Drawing.Image)
        Me.lblPercent211_220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent211_220.Location = New System.Drawing.Point(630, 336)
        Me.lblPercent211_220.Name = "lblPercent211_220"
        Me.lblPercent211_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent211_220.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent211_220.TabIndex = 90
        Me.lblPercent211_220.Text = "0%"
        Me.lblPercent211_220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent231_240
        '
        Me.lblPercent231_240.BackColor = System.Drawing.Color.Black
        Me.lblPercent231_240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent231_240.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent231_240.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent231_240.ForeColor = System.Drawing.Color.White
        Me.lblPercent231_240.Image = CType(resources.GetObject("lblPercent231_240.Image"), System.Drawing.Image)
        Me.lblPercent231_240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent231_240.Location = New System.Drawing.Point(630, 368)
        Me.lblPercent231_240.Name = "lblPercent231_240"
        Me.lblPercent231_240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent231_240.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent231_240.TabIndex = 90
        Me.lblPercent231_240.Text = "0%"
        Me.lblPercent231_240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent241_250
        '
        Me.lblPercent241_250.BackColor = System.Drawing.Color.Black
        Me.lblPercent241_250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent241_250.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent241_250.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent241_250.ForeColor = System.Drawing.Color.White
        Me.lblPercent241_250.Image = CType(resources.GetObject("lblPercent241_250.Image"), System.Drawing.Image)
        Me.lblPercent241_250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent241_250.Location = New System.Drawing.Point(630, 384)
        Me.lblPercent241_250.Name = "lblPercent241_250"
        Me.lblPercent241_250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent241_250.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent241_250.TabIndex = 90
        Me.lblPercent241_250.Text = "0%"
        Me.lblPercent241_250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent251_260
        '
        Me.lblPercent251_260.BackColor = System.Drawing.Color.Black
        Me.lblPercent251_260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent251_260.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent251_260.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent251_260.ForeColor = System.Drawing.Color.White
        Me.lblPercent251_260.Image = CType(resources.GetObject("lblPercent251_260.Image"), System.Drawing.Image)
        Me.lblPercent251_260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent251_260.Location = New System.Drawing.Point(630, 400)
        Me.lblPercent251_260.Name = "lblPercent251_260"
        Me.lblPercent251_260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent251_260.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent251_260.TabIndex = 90
        Me.lblPercent251_260.Text = "0%"
        Me.lblPercent251_260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent261_270
        '
        Me.lblPercent261_270.BackColor = System.Drawing.Color.Black
        Me.lblPercent261_270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent261_270.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent261_270.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent261_270.ForeColor = System.Drawing.Color.White
        Me.lblPercent261_270.Image = CType(resources.GetObject("lblPercent261_270.Image"), System.Drawing.Image)
        Me.lblPercent261_270.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent261_270.Location = New System.Drawing.Point(630, 416)
        Me.lblPercent261_270.Name = "lblPercent261_270"
        Me.lblPercent261_270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent261_270.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent261_270.TabIndex = 90
        Me.lblPercent261_270.Text = "0%"
        Me.lblPercent261_270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent271_279
        '
        Me.lblPercent271_279.BackColor = System.Drawing.Color.Black
        Me.lblPercent271_279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent271_279.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent271_279.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent271_279.ForeColor = System.Drawing.Color.White
        Me.lblPercent271_279.Image = CType(resources.GetObject("lblPercent271_279.Image"), System.Drawing.Image)
        Me.lblPercent271_279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent271_279.Location = New System.Drawing.Point(630, 432)
        Me.lblPercent271_279.Name = "lblPercent271_279"
        Me.lblPercent271_279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent271_279.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent271_279.TabIndex = 90
        Me.lblPercent271_279.Text = "0%"
        Me.lblPercent271_279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSum20
        '
        Me.btnSum20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum20.ForeColor = System.Drawing.Color.Black
        Me.btnSum20.Location = New System.Drawing.Point(8, 32)
        Me.btnSum20.Name = "btnSum20"
        Me.btnSum20.Size = New System.Drawing.Size(32, 16)
        Me.btnSum20.TabIndex = 91
        Me.btnSum20.Text = "20"
        '
        'btnSum6
        '
        Me.btnSum6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum6.ForeColor = System.Drawing.Color.Black
        Me.btnSum6.Location = New System.Drawing.Point(200, 16)
        Me.btnSum6.Name = "btnSum6"
        Me.btnSum6.Size = New System.Drawing.Size(32, 16)
        Me.btnSum6.TabIndex = 91
        Me.btnSum6.Text = "6"
        '
        'btnSum2
        '
        Me.btnSum2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum2.ForeColor = System.Drawing.Color.Black
        Me.btnSum2.Location = New System.Drawing.Point(72, 16)
        Me.btnSum2.Name = "btnSum2"
        Me.btnSum2.Size = New System.Drawing.Size(32, 16)
        Me.btnSum2.TabIndex = 91
        Me.btnSum2.Text = "2"
        '
        'btnSum4
        '
        Me.btnSum4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum4.ForeColor = System.Drawing.Color.Black
        Me.btnSum4.Location = New System.Drawing.Point(136, 16)
        Me.btnSum4.Name = "btnSum4"
        Me.btnSum4.Size = New System.Drawing.Size(32, 16)
        Me.btnSum4.TabIndex = 91
        Me.btnSum4.Text = "4"
        '
        'btnSum8
        '
        Me.btnSum8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum8.ForeColor = System.Drawing.Color.Black
        Me.btnSum8.Location = New System.Drawing.Point(264, 16)
        Me.btnSum8.Name = "btnSum8"
        Me.btnSum8.Size = New System.Drawing.Size(32, 16)
        Me.btnSum8.TabIndex = 91
        Me.btnSum8.Text = "8"
        '
        'btnSum9
        '
        Me.btnSum9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum9.ForeColor = System.Drawing.Color.Black
        Me.btnSum9.Location = New System.Drawing.Point(296, 16)
        Me.btnSum9.Name = "btnSum9"
        Me.btnSum9.Size = New System.Drawing.Size(32, 16)
        Me.btnSum9.TabIndex = 91
        Me.btnSum9.Text = "9"
        '
        'btnSum7
        '
        Me.btnSum7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum7.ForeColor = System.Drawing.Color.Black
        Me.btnSum7.Location = New System.Drawing.Point(232, 16)
        Me.btnSum7.Name = "btnSum7"
        Me.btnSum7.Size = New System.Drawing.Size(32, 16)
        Me.btnSum7.TabIndex = 91
        Me.btnSum7.Text = "7"
        '
        'btnSum3
        '
        Me.btnSum3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum3.ForeColor = System.Drawing.Color.Black
        Me.btnSum3.Location = New System.Drawing.Point(104, 16)
        Me.btnSum3.Name = "btnSum3"
        Me.btnSum3.Size = New System.Drawing.Size(32, 16)
        Me.btnSum3.TabIndex = 91
        Me.btnSum3.Text = "3"
        '
        'btnSum1
        '
        Me.btnSum1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum1.ForeColor = System.Drawing.Color.Black
        Me.btnSum1.Location = New System.Drawing.Point(40, 16)
        Me.btnSum1.Name = "btnSum1"
        Me.btnSum1.Size = New System.Drawing.Size(32, 16)
        Me.btnSum1.TabIndex = 91
        Me.btnSum1.Text = "1"
        '
        'btnSum5
        '
        Me.btnSum5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum5.ForeColor = System.Drawing.Color.Black
        Me.btnSum5.Location = New System.Drawing.Point(168, 16)
        Me.btnSum5.Name = "btnSum5"
        Me.btnSum5.Size = New System.Drawing.Size(32, 16)
        Me.btnSum5.TabIndex = 91
        Me.btnSum5.Text = "5"
        '
        'btnSum10
        '
        Me.btnSum10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum10.ForeColor = System.Drawing.Color.Black
        Me.btnSum10.Location = New System.Drawing.Point(328, 16)
        Me.btnSum10.Name = "btnSum10"
        Me.btnSum10.Size = New System.Drawing.Size(32, 16)
        Me.btnSum10.TabIndex = 91
        Me.btnSum10.Text = "10"
        '
        'btnSum
        '
        Me.btnSum.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum.ForeColor = System.Drawing.Color.Black
        Me.btnSum.Location = New System.Drawing.Point(8, 16)
        Me.btnSum.Name = "btnSum"
        Me.btnSum.Size = New System.Drawing.Size(32, 16)
        Me.btnSum.TabIndex = 91
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(8, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 16)
        Me.Button1.TabIndex = 91
        Me.Button1.Text = "30"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(8, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 16)
        Me.Button2.TabIndex = 91
        Me.Button2.Text = "40"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(8, 80)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 16)
        Me.Button3.TabIndex = 91
        Me.Button3.Text = "50"
        '
        'btnSumPercentage2
        '
        Me.btnSumPercentage2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSumPercentage2.ForeColor = System.Drawing.Color.Black
        Me.btnSumPercentage2.Location = New System.Drawing.Point(366, 448)
        Me.btnSumPercentage2.Name = "btnSumPercentage2"
        Me.btnSumPercentage2.Size = New System.Drawing.Size(316, 16)
        Me.btnSumPercentage2.TabIndex = 91
        Me.btnSumPercentage2.Text = "%"
        '
        'btnSumPercentage
        '
        Me.btnSumPercentage.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSumPercentage.ForeColor = System.Drawing.Color.Black
        Me.btnSumPercentage.Location = New System.Drawing.Point(366, 16)
        Me.btnSumPercentage.Name = "btnSumPercentage"
        Me.btnSumPercentage.Size = New System.Drawing.Size(316, 16)
        Me.btnSumPercentage.TabIndex = 91
        Me.btnSumPercentage.Text = "%"
        '
        'lblSum66
        '
        Me.lblSum66.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum66.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum66.ForeColor = System.Drawing.Color.Black
        Me.lblSum66.Location = New System.Drawing.Point(200, 96)
        Me.lblSum66.Name = "lblSum66"
        Me.lblSum66.Size = New System.Drawing.Size(32, 16)
        Me.lblSum66.TabIndex = 395
        Me.lblSum66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum70
        '
        Me.lblSum70.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum70.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum70.ForeColor = System.Drawing.Color.Black
        Me.lblSum70.Location = New System.Drawing.Point(328, 96)
        Me.lblSum70.Name = "lblSum70"
        Me.lblSum70.Size = New System.Drawing.Size(32, 16)
        Me.lblSum70.TabIndex = 395
        Me.lblSum70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum69
        '
        Me.lblSum69.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum69.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum69.ForeColor = System.Drawing.Color.Black
        Me.lblSum69.Location = New System.Drawing.Point(296, 96)
        Me.lblSum69.Name = "lblSum69"
        Me.lblSum69.Size = New System.Drawing.Size(32, 16)
        Me.lblSum69.TabIndex = 395
        Me.lblSum69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum61
        '
        Me.lblSum61.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum61.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum61.ForeColor = System.Drawing.Color.Black
        Me.lblSum61.Location = New System.Drawing.Point(40, 96)
        Me.lblSum61.Name = "lblSum61"
        Me.lblSum61.Size = New System.Drawing.Size(32, 16)
        Me.lblSum61.TabIndex = 395
        Me.lblSum61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum64
        '
        Me.lblSum64.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum64.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum64.ForeColor = System.Drawing.Color.Black
        Me.lblSum64.Location = New System.Drawing.Point(136, 96)
        Me.lblSum64.Name = "lblSum64"
        Me.lblSum64.Size = New System.Drawing.Size(32, 16)
        Me.lblSum64.TabIndex = 395
        Me.lblSum64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum67
        '
        Me.lblSum67.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum67.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum67.ForeColor = System.Drawing.Color.Black
        Me.lblSum67.Location = New System.Drawing.Point(232, 96)
        Me.lblSum67.Name = "lblSum67"
        Me.lblSum67.Size = New System.Drawing.Size(32, 16)
        Me.lblSum67.TabIndex = 395
        Me.lblSum67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum68
        '
        Me.lblSum68.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum68.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum68.ForeColor = System.Drawing.Color.Black
        Me.lblSum68.Location = New System.Drawing.Point(264, 96)
        Me.lblSum68.Name = "lblSum68"
        Me.lblSum68.Size = New System.Drawing.Size(32, 16)
        Me.lblSum68.TabIndex = 395
        Me.lblSum68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum62
        '
        Me.lblSum62.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum62.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum62.ForeColor = System.Drawing.Color.Black
        Me.lblSum62.Location = New System.Drawing.Point(72, 96)
        Me.lblSum62.Name = "lblSum62"
        Me.lblSum62.Size = New System.Drawing.Size(32, 16)
        Me.lblSum62.TabIndex = 395
        Me.lblSum62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum65
        '
        Me.lblSum65.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum65.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum65.ForeColor = System.Drawing.Color.Black
        Me.lblSum65.Location = New System.Drawing.Point(168, 96)
        Me.lblSum65.Name = "lblSum65"
        Me.lblSum65.Size = New System.Drawing.Size(32, 16)
        Me.lblSum65.TabIndex = 395
        Me.lblSum65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum63
        '
        Me.lblSum63.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum63.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum63.ForeColor = System.Drawing.Color.Black
        Me.lblSum63.Location = New System.Drawing.Point(104, 96)
        Me.lblSum63.Name = "lblSum63"
        Me.lblSum63.Size = New System.Drawing.Size(32, 16)
        Me.lblSum63.TabIndex = 395
        Me.lblSum63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSum80
        '
        Me.btnSum80.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum80.ForeColor = System.Drawing.Color.Black
        Me.btnSum80.Location = New System.Drawing.Point(8, 128)
        Me.btnSum80.Name = "btnSum80"
        Me.btnSum80.Size = New System.Drawing.Size(32, 16)
        Me.btnSum80.TabIndex = 91
        Me.btnSum80.Text = "80"
        '
        'btnSum70
        '
        Me.btnSum70.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum70.ForeColor = System.Drawing.Color.Black
        Me.btnSum70.Location = New System.Drawing.Point(8, 112)
        Me.btnSum70.Name = "btnSum70"
        Me.btnSum70.Size = New System.Drawing.Size(32, 16)
        Me.btnSum70.TabIndex = 91
        Me.btnSum70.Text = "70"
        '
        'btnSum110
        '
        Me.btnSum110.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum110.ForeColor = System.Drawing.Color.Black
        Me.btnSum110.Location = New System.Drawing.Point(8, 176)
        Me.btnSum110.Name = "btnSum110"
        Me.btnSum110.Size = New System.Drawing.Size(32, 16)
        Me.btnSum110.TabIndex = 91
        Me.btnSum110.Text = "110"
        '
        'btnSum100
        '
        Me.btnSum100.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum100.ForeColor = System.Drawing.Color.Black
        Me.btnSum100.Location = New System.Drawing.Point(8, 160)
        Me.btnSum100.Name = "btnSum100"
        Me.btnSum100.Size = New System.Drawing.Size(32, 16)
        Me.btnSum100.TabIndex = 91
        Me.btnSum100.Text = "100"
        '
        'btnSum90
        '
        Me.btnSum90.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum90.ForeColor = System.Drawing.Color.Black
        Me.btnSum90.Location = New System.Drawing.Point(8, 144)
        Me.btnSum90.Name = "btnSum90"
        Me.btnSum90.Size = New System.Drawing.Size(32, 16)
        Me.btnSum90.TabIndex = 91
        Me.btnSum90.Text = "90"
        '
        'btnSum140
        '
        Me.btnSum140.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum140.ForeColor = System.Drawing.Color.Black
        Me.btnSum140.Location = New System.Drawing.Point(8, 224)
        Me.btnSum140.Name = "btnSum140"
        Me.btnSum140.Size = New System.Drawing.Size(32, 16)
        Me.btnSum140.TabIndex = 91
        Me.btnSum140.Text = "140"
        '
        'btnSum150
        '
        Me.btnSum150.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum150.ForeColor = System.Drawing.Color.Black
        Me.btnSum150.Location = New System.Drawing.Point(8, 240)
        Me.btnSum150.Name = "btnSum150"
        Me.btnSum150.Size = New System.Drawing.Size(32, 16)
        Me.btnSum150.TabIndex = 91
        Me.btnSum150.Text = "150"
        '
        'btnSum160
        '
        Me.btnSum160.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum160.ForeColor = System.Drawing.Color.Black
        Me.btnSum160.Location = New System.Drawing.Point(8, 256)
        Me.btnSum160.Name = "btnSum160"
        Me.btnSum160.Size = New System.Drawing.Size(32, 16)
        Me.btnSum160.TabIndex = 91
        Me.btnSum160.Text = "160"
        '
        'btnSum120
        '
        Me.btnSum120.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum120.ForeColor = System.Drawing.Color.Black
        Me.btnSum120.Location = New System.Drawing.Point(8, 192)
        Me.btnSum120.Name = "btnSum120"
        Me.btnSum120.Size = New System.Drawing.Size(32, 16)
        Me.btnSum120.TabIndex = 91
        Me.btnSum120.Text = "120"
        '
        'btnSum130
        '
        Me.btnSum130.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum130.ForeColor = System.Drawing.Color.Black
        Me.btnSum130.Location = New System.Drawing.Point(8, 208)
        Me.btnSum130.Name = "btnSum130"
        Me.btnSum130.Size = New System.Drawing.Size(32, 16)
        Me.btnSum130.TabIndex = 91
        Me.btnSum130.Text = "130"
        '
        'btnSum190
        '
        Me.btnSum190.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum190.ForeColor = System.Drawing.Color.Black
        Me.btnSum190.Location = New System.Drawing.Point(8, 304)
        Me.btnSum190.Name = "btnSum190"
        Me.btnSum190.Size = New System.Drawing.Size(32, 16)
        Me.btnSum190.TabIndex = 91
        Me.btnSum190.Text = "190"
        '
        'btnSum200
        '
        Me.btnSum200.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum200.ForeColor = System.Drawing.Color.Black
        Me.btnSum200.Location = New System.Drawing.Point(8, 320)
        Me.btnSum200.Name = "btnSum200"
        Me.btnSum200.Size = New System.Drawing.Size(32, 16)
        Me.btnSum200.TabIndex = 91
        Me.btnSum200.Text = "200"
        '
        'btnSum210
        '
        Me.btnSum210.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum210.ForeColor = System.Drawing.Color.Black
        Me.btnSum210.Location = New System.Drawing.Point(8, 336)
        Me.btnSum210.Name = "btnSum210"
        Me.btnSum210.Size = New System.Drawing.Size(32, 16)
        Me.btnSum210.TabIndex = 91
        Me.btnSum210.Text = "210"
        '
        'btnSum170
        '
        Me.btnSum170.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum170.ForeColor = System.Drawing.Color.Black
        Me.btnSum170.Location = New System.Drawing.Point(8, 272)
        Me.btnSum170.Name = "btnSum170"
        Me.btnSum170.Size = New System.Drawing.Size(32, 16)
        Me.btnSum170.TabIndex = 91
        Me.btnSum170.Text = "170"
        '
        'btnSum180
        '
        Me.btnSum180.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum180.ForeColor = System.Drawing.Color.Black
        Me.btnSum180.Location = New System.Drawing.Point(8, 288)
        Me.btnSum180.Name = "btnSum180"
        Me.btnSum180.Size = New System.Drawing.Size(32, 16)
        Me.btnSum180.TabIndex = 91
        Me.btnSum180.Text = "180"
        '
        'btnSum220
        '
        Me.btnSum220.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum220.ForeColor = System.Drawing.Color.Black
        Me.btnSum220.Location = New System.Drawing.Point(8, 352)
        Me.btnSum220.Name = "btnSum220"
        Me.btnSum220.Size = New System.Drawing.Size(32, 16)
        Me.btnSum220.TabIndex = 91
        Me.btnSum220.Text = "220"
        '
        'btnSum260
        '
        Me.btnSum260.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum260.ForeColor = System.Drawing.Color.Black
        Me.btnSum260.Location = New System.Drawing.Point(8, 416)
        Me.btnSum260.Name = "btnSum260"
        Me.btnSum260.Size = New System.Drawing.Size(32, 16)
        Me.btnSum260.TabIndex = 91
        Me.btnSum260.Text = "260"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(8, 448)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 16)
        Me.Button4.TabIndex = 91
        Me.Button4.Text = "Sum"
        '
        'btnSum270
        '
        Me.btnSum270.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum270.ForeColor = System.Drawing.Color.Black
        Me.btnSum270.Location = New System.Drawing.Point(8, 432)
        Me.btnSum270.Name = "btnSum270"
        Me.btnSum270.Size = New System.Drawing.Size(32, 16)
        Me.btnSum270.TabIndex = 91
        Me.btnSum270.Text = "270"
        '
        'btnSum230
        '
        Me.btnSum230.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum230.ForeColor = System.Drawing.Color.Black
        Me.btnSum230.Location = New System.Drawing.Point(8, 368)
        Me.btnSum230.Name = "btnSum230"
        Me.btnSum230.Size = New System.Drawing.Size(32, 16)
        Me.btnSum230.TabIndex = 91
        Me.btnSum230.Text = "230"
        '
        'btnSum240
        '
        Me.btnSum240.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum240.ForeColor = System.Drawing.Color.Black
        Me.btnSum240.Location = New System.Drawing.Point(8, 384)
        Me.btnSum240.Name = "btnSum240"
        Me.btnSum240.Size = New System.Drawing.Size(32, 16)
        Me.btnSum240.TabIndex = 91
        Me.btnSum240.Text = "240"
        '
        'btnSum250
        '
        Me.btnSum250.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum250.ForeColor = System.Drawing.Color.Black
        Me.btnSum250.Location = New System.Drawing.Point(8, 400)
        Me.btnSum250.Name = "btnSum250"
        Me.btnSum250.Size = New System.Drawing.Size(32, 16)
        Me.btnSum250.TabIndex = 91
        Me.btnSum250.Text = "250"
        '
        'lblSum73
        '
        Me.lblSum73.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum73.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum73.ForeColor = System.Drawing.Color.Black
        Me.lblSum73.Location = New System.Drawing.Point(104, 112)
        Me.lblSum73.Name = "lblSum73"
        Me.lblSum73.Size = New System.Drawing.Size(32, 16)
        Me.lblSum73.TabIndex = 395
        Me.lblSum73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum75
        '
        Me.lblSum75.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum75.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum75.ForeColor = System.Drawing.Color.Black
        Me.lblSum75.Location = New System.Drawing.Point(168, 112)
        Me.lblSum75.Name = "lblSum75"
        Me.lblSum75.Size = New System.Drawing.Size(32, 16)
        Me.lblSum75.TabIndex = 395
        Me.lblSum75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum72
        '
        Me.lblSum72.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum72.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum72.ForeColor = System.Drawing.Color.Black
        Me.lblSum72.Location = New System.Drawing.Point(72, 112)
        Me.lblSum72.Name = "lblSum72"
        Me.lblSum72.Size = New System.Drawing.Size(32, 16)
        Me.lblSum72.TabIndex = 395
        Me.lblSum72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum78
        '
        Me.lblSum78.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum78.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum78.ForeColor = System.Drawing.Color.Black
        Me.lblSum78.Location = New System.Drawing.Point(264, 112)
        Me.lblSum78.Name = "lblSum78"
        Me.lblSum78.Size = New System.Drawing.Size(32, 16)
        Me.lblSum78.TabIndex = 395
        Me.lblSum78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum77
        '
        Me.lblSum77.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum77.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum77.ForeColor = System.Drawing.Color.Black
        Me.lblSum77.Location = New System.Drawing.Point(232, 112)
        Me.lblSum77.Name = "lblSum77"
        Me.lblSum77.Size = New System.Drawing.Size(32, 16)
        Me.lblSum77.TabIndex = 395
        Me.lblSum77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum74
        '
        Me.lblSum74.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum74.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum74.ForeColor = System.Drawing.Color.Black
        Me.lblSum74.Location = New System.Drawing.Point(136, 112)
        Me.lblSum74.Name = "lblSum74"
        Me.lblSum74.Size = New System.Drawing.Size(32, 16)
        Me.lblSum74.TabIndex = 395
        Me.lblSum74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum71
        '
        Me.lblSum71.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum71.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum71.ForeColor = System.Drawing.Color.Black
        Me.lblSum71.Location = New System.Drawing.Point(40, 112)
        Me.lblSum71.Name = "lblSum71"
        Me.lblSum71.Size = New System.Drawing.Size(32, 16)
        Me.lblSum71.TabIndex = 395
        Me.lblSum71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum79
        '
        Me.lblSum79.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum79.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum79.ForeColor = System.Drawing.Color.Black
        Me.lblSum79.Location = New System.Drawing.Point(296, 112)
        Me.lblSum79.Name = "lblSum79"
        Me.lblSum79.Size = New System.Drawing.Size(32, 16)
        Me.lblSum79.TabIndex = 395
        Me.lblSum79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum80
        '
        Me.lblSum80.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum80.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum80.ForeColor = System.Drawing.Color.Black
        Me.lblSum80.Location = New System.Drawing.Point(328, 112)
        Me.lblSum80.Name = "lblSum80"
        Me.lblSum80.Size = New System.Drawing.Size(32, 16)
        Me.lblSum80.TabIndex = 395
        Me.lblSum80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum76
        '
        Me.lblSum76.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum76.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum76.ForeColor = System.Drawing.Color.Black
        Me.lblSum76.Location = New System.Drawing.Point(200, 112)
        Me.lblSum76.Name = "lblSum76"
        Me.lblSum76.Size = New System.Drawing.Size(32, 16)
        Me.lblSum76.TabIndex = 395
        Me.lblSum76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum111
        '
        Me.lblSum111.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub

#End Region

End Class
