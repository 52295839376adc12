Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm2PartSumDiff))
        Me.lblPercent71_80.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent71_80.ForeColor = System.Drawing.Color.White
        Me.lblPercent71_80.Image = CType(resources.GetObject("lblPercent71_80.Image"), System.Drawing.Image)
        Me.lblPercent71_80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent71_80.Location = New System.Drawing.Point(624, 144)
        Me.lblPercent71_80.Name = "lblPercent71_80"
        Me.lblPercent71_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent71_80.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent71_80.TabIndex = 90
        Me.lblPercent71_80.Text = "0%"
        Me.lblPercent71_80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent81_90
        '
        Me.lblPercent81_90.BackColor = System.Drawing.Color.Black
        Me.lblPercent81_90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent81_90.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent81_90.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent81_90.ForeColor = System.Drawing.Color.White
        Me.lblPercent81_90.Image = CType(resources.GetObject("lblPercent81_90.Image"), System.Drawing.Image)
        Me.lblPercent81_90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent81_90.Location = New System.Drawing.Point(624, 160)
        Me.lblPercent81_90.Name = "lblPercent81_90"
        Me.lblPercent81_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent81_90.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent81_90.TabIndex = 90
        Me.lblPercent81_90.Text = "0%"
        Me.lblPercent81_90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDistance51_60
        '
        Me.lblDistance51_60.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance51_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance51_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance51_60.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance51_60.ForeColor = System.Drawing.Color.Black
        Me.lblDistance51_60.Location = New System.Drawing.Point(586, 112)
        Me.lblDistance51_60.Name = "lblDistance51_60"
        Me.lblDistance51_60.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance51_60.TabIndex = 395
        Me.lblDistance51_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance61_70
        '
        Me.lblDistance61_70.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance61_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance61_70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance61_70.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance61_70.ForeColor = System.Drawing.Color.Black
        Me.lblDistance61_70.Location = New System.Drawing.Point(586, 128)
        Me.lblDistance61_70.Name = "lblDistance61_70"
        Me.lblDistance61_70.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance61_70.TabIndex = 395
        Me.lblDistance61_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance71_80
        '
        Me.lblDistance71_80.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance71_80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance71_80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance71_80.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance71_80.ForeColor = System.Drawing.Color.Black
        Me.lblDistance71_80.Location = New System.Drawing.Point(586, 144)
        Me.lblDistance71_80.Name = "lblDistance71_80"
        Me.lblDistance71_80.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance71_80.TabIndex = 395
        Me.lblDistance71_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance81_90
        '
        Me.lblDistance81_90.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance81_90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance81_90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance81_90.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance81_90.ForeColor = System.Drawing.Color.Black
        Me.lblDistance81_90.Location = New System.Drawing.Point(586, 160)
        Me.lblDistance81_90.Name = "lblDistance81_90"
        Me.lblDistance81_90.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance81_90.TabIndex = 395
        Me.lblDistance81_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance91_100
        '
        Me.lblDistance91_100.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance91_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance91_100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance91_100.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance91_100.ForeColor = System.Drawing.Color.Black
        Me.lblDistance91_100.Location = New System.Drawing.Point(586, 176)
        Me.lblDistance91_100.Name = "lblDistance91_100"
        Me.lblDistance91_100.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance91_100.TabIndex = 395
        Me.lblDistance91_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbr51_60
        '
        Me.pbr51_60.Location = New System.Drawing.Point(368, 112)
        Me.pbr51_60.Name = "pbr51_60"
        Me.pbr51_60.Size = New System.Drawing.Size(218, 16)
        Me.pbr51_60.Step = 1
        Me.pbr51_60.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr51_60.TabIndex = 4
        '
        'pbr91_100
        '
        Me.pbr91_100.Location = New System.Drawing.Point(368, 176)
        Me.pbr91_100.Name = "pbr91_100"
        Me.pbr91_100.Size = New System.Drawing.Size(218, 16)
        Me.pbr91_100.Step = 1
        Me.pbr91_100.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr91_100.TabIndex = 4
        '
        'pbr61_70
        '
        Me.pbr61_70.Location = New System.Drawing.Point(368, 128)
        Me.pbr61_70.Name = "pbr61_70"
        Me.pbr61_70.Size = New System.Drawing.Size(218, 16)
        Me.pbr61_70.Step = 1
        Me.pbr61_70.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr61_70.TabIndex = 4
        '
        'pbr71_80
        '
        Me.pbr71_80.Location = New System.Drawing.Point(368, 144)
        Me.pbr71_80.Name = "pbr71_80"
        Me.pbr71_80.Size = New System.Drawing.Size(218, 16)
        Me.pbr71_80.Step = 1
        Me.pbr71_80.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr71_80.TabIndex = 4
        '
        'pbr81_90
        '
        Me.pbr81_90.Location = New System.Drawing.Point(368, 160)
        Me.pbr81_90.Name = "pbr81_90"
        Me.pbr81_90.Size = New System.Drawing.Size(218, 16)
        Me.pbr81_90.Step = 1
        Me.pbr81_90.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr81_90.TabIndex = 4
        '
        'lblPercent91_100
        '
        Me.lblPercent91_100.BackColor = System.Drawing.Color.Black
        Me.lblPercent91_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent91_100.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent91_100.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent91_100.ForeColor = System.Drawing.Color.White
        Me.lblPercent91_100.Image = CType(resources.GetObject("lblPercent91_100.Image"), System.Drawing.Image)
        Me.lblPercent91_100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent91_100.Location = New System.Drawing.Point(624, 176)
        Me.lblPercent91_100.Name = "lblPercent91_100"
        Me.lblPercent91_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent91_100.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent91_100.TabIndex = 90
        Me.lblPercent91_100.Text = "0%"
        Me.lblPercent91_100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent51_60.Location = New System.Drawing.Point(624, 112)
        Me.lblPercent51_60.Name = "lblPercent51_60"
        Me.lblPercent51_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent51_60.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent51_60.TabIndex = 90
        Me.lblPercent51_60.Text = "0%"
        Me.lblPercent51_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent61_70
        '
        Me.lblPercent61_70.BackColor = System.Drawing.Color.Black
        Me.lblPercent61_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent61_70.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent61_70.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent61_70.ForeColor = System.Drawing.Color.White
        Me.lblPercent61_70.Image = CType(resources.GetObject("lblPercent61_70.Image"), System.Drawing.Image)
        Me.lblPercent61_70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent61_70.Location = New System.Drawing.Point(624, 128)
        Me.lblPercent61_70.Name = "lblPercent61_70"
        Me.lblPercent61_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent61_70.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent61_70.TabIndex = 90
        Me.lblPercent61_70.Text = "0%"
        Me.lblPercent61_70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent111_120
        '
        Me.lblPercent111_120.BackColor = System.Drawing.Color.Black
        Me.lblPercent111_120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent111_120.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent111_120.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent111_120.ForeColor = System.Drawing.Color.White
        Me.lblPercent111_120.Image = CType(resources.GetObject("lblPercent111_120.Image"), System.Drawing.Image)
        Me.lblPercent111_120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent111_120.Location = New System.Drawing.Point(624, 208)
        Me.lblPercent111_120.Name = "lblPercent111_120"
        Me.lblPercent111_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent111_120.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent111_120.TabIndex = 90
        Me.lblPercent111_120.Text = "0%"
        Me.lblPercent111_120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent121_130
        '
        Me.lblPercent121_130.BackColor = System.Drawing.Color.Black
        Me.lblPercent121_130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent121_130.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent121_130.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent121_130.ForeColor = System.Drawing.Color.White
        Me.lblPercent121_130.Image = CType(resources.GetObject("lblPercent121_130.Image"), System.Drawing.Image)
        Me.lblPercent121_130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent121_130.Location = New System.Drawing.Point(624, 224)
        Me.lblPercent121_130.Name = "lblPercent121_130"
        Me.lblPercent121_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent121_130.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent121_130.TabIndex = 90
        Me.lblPercent121_130.Text = "0%"
        Me.lblPercent121_130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDistance101_110
        '
        Me.lblDistance101_110.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance101_110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance101_110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance101_110.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance101_110.ForeColor = System.Drawing.Color.Black
        Me.lblDistance101_110.Location = New System.Drawing.Point(586, 192)
        Me.lblDistance101_110.Name = "lblDistance101_110"
        Me.lblDistance101_110.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance101_110.TabIndex = 395
        Me.lblDistance101_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance111_120
        '
        Me.lblDistance111_120.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance111_120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance111_120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance111_120.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance111_120.ForeColor = System.Drawing.Color.Black
        Me.lblDistance111_120.Location = New System.Drawing.Point(586, 208)
        Me.lblDistance111_120.Name = "lblDistance111_120"
        Me.lblDistance111_120.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance111_120.TabIndex = 395
        Me.lblDistance111_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance121_130
        '
        Me.lblDistance121_130.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance121_130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance121_130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance121_130.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance121_130.ForeColor = System.Drawing.Color.Black
        Me.lblDistance121_130.Location = New System.Drawing.Point(586, 224)
        Me.lblDistance121_130.Name = "lblDistance121_130"
        Me.lblDistance121_130.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance121_130.TabIndex = 395
        Me.lblDistance121_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance131_140
        '
        Me.lblDistance131_140.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance131_140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance131_140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance131_140.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblDistance131_140.ForeColor = System.Drawing.Color.Black
        Me.lblDistance131_140.Location = New System.Drawing.Point(586, 240)
        Me.lblDistance131_140.Name = "lblDistance131_140"
        Me.lblDistance131_140.Size = New System.Drawing.Size(38, 16)
        Me.lblDistance131_140.TabIndex = 395
        Me.lblDistance131_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent101_110
        '
        Me.lblPercent101_110.BackColor = System.Drawing.Color.Black
        Me.lblPercent101_110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent101_110.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent101_110.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent101_110.ForeColor = System.Drawing.Color.White
        Me.lblPercent101_110.Image = CType(resources.GetObject("lblPercent101_110.Image"), System.Drawing.Image)
        Me.lblPercent101_110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent101_110.Location = New System.Drawing.Point(624, 192)
        Me.lblPercent101_110.Name = "lblPercent101_110"
        Me.lblPercent101_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent101_110.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent101_110.TabIndex = 90
        Me.lblPercent101_110.Text = "0%"
        Me.lblPercent101_110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent131_140
        '
        Me.lblPercent131_140.BackColor = System.Drawing.Color.Black
        Me.lblPercent131_140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent131_140.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent131_140.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent131_140.ForeColor = System.Drawing.Color.White
        Me.lblPercent131_140.Image = CType(resources.GetObject("lblPercent131_140.Image"), System.Drawing.Image)
        Me.lblPercent131_140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent131_140.Location = New System.Drawing.Point(624, 240)
        Me.lblPercent131_140.Name = "lblPercent131_140"
        Me.lblPercent131_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent131_140.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent131_140.TabIndex = 90
        Me.lblPercent131_140.Text = "0%"
        Me.lblPercent131_140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbr121_130
        '
        Me.pbr121_130.Location = New System.Drawing.Point(368, 224)
        Me.pbr121_130.Name = "pbr121_130"
        Me.pbr121_130.Size = New System.Drawing.Size(218, 16)
        Me.pbr121_130.Step = 1
        Me.pbr121_130.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr121_130.TabIndex = 4
        '
        'pbr111_120
        '
        Me.pbr111_120.Location = New System.Drawing.Point(368, 208)
        Me.pbr111_120.Name = "pbr111_120"
        Me.pbr111_120.Size = New System.Drawing.Size(218, 16)
        Me.pbr111_120.Step = 1
        Me.pbr111_120.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr111_120.TabIndex = 4
        '
        'pbr101_110
        '
        Me.pbr101_110.Location = New System.Drawing.Point(368, 192)
        Me.pbr101_110.Name = "pbr101_110"
        Me.pbr101_110.Size = New System.Drawing.Size(218, 16)
        Me.pbr101_110.Step = 1
        Me.pbr101_110.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr101_110.TabIndex = 4
        '
        'pbr131_140
        '
        Me.pbr131_140.Location = New System.Drawing.Point(368, 240)
        Me.pbr131_140.Name = "pbr131_140"
        Me.pbr131_140.Size = New System.Drawing.Size(218, 16)
        Me.pbr131_140.Step = 1
        Me.pbr131_140.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr131_140.TabIndex = 4
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(568, 352)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 32)
        Me.cmdCancel.TabIndex = 229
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
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(472, 368)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(32, 16)
        Me.chkShowUpdateStatus.TabIndex = 232
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(632, 352)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(64, 32)
        Me.cmdExit.TabIndex = 230
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.Black
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(0, 368)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(472, 16)
        Me.lblProgress.TabIndex = 228
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(0, 352)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(504, 16)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 227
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
        Me.grpSource.TabIndex = 225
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
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(504, 352)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(64, 32)
        Me.cmdPause.TabIndex = 231
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        '
        'frm2PartSumDiff
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(698, 386)
        Me.Controls.Add(Me.chkShowBallEffect)
        Me.Controls.Add(Me.grpMaxMin)
        Me.Controls.Add(Me.grpSumStatistic)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.grpSource)
        Me.Controls.Add(Me.cmdPause)
        Me.Controls.Add(Me.rtbStatistic)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm2PartSumDiff"
        Me.Text = "有頭尾段總和相距9出現過嗎?"
        Me.grpMaxMin.ResumeLayout(False)
        Me.grpSumStatistic.ResumeLayout(False)
        Me.grpSource.ResumeLayout(False)
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
