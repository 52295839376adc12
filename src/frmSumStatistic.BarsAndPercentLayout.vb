Option Strict Off
Option Explicit On

Partial Public Class frmSumStatistic
	Inherits System.Windows.Forms.Form
	
	
	'**********************************************************************************
	'
	'  Visual Basic Form: 和值統計表單
	'
	'**********************************************************************************
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSumStatistic))
        Me.grpSumStatistic.Controls.Add(Me.lblSum221)
        Me.grpSumStatistic.Controls.Add(Me.lblSum224)
        Me.grpSumStatistic.Controls.Add(Me.lblSum223)
        Me.grpSumStatistic.Controls.Add(Me.lblSum232)
        Me.grpSumStatistic.Controls.Add(Me.lblSum239)
        Me.grpSumStatistic.Controls.Add(Me.lblSum231)
        Me.grpSumStatistic.Controls.Add(Me.lblSum234)
        Me.grpSumStatistic.Controls.Add(Me.lblSum233)
        Me.grpSumStatistic.Controls.Add(Me.lblSum238)
        Me.grpSumStatistic.Controls.Add(Me.lblSum237)
        Me.grpSumStatistic.Controls.Add(Me.lblSum236)
        Me.grpSumStatistic.Controls.Add(Me.lblSum235)
        Me.grpSumStatistic.Controls.Add(Me.lblSum240)
        Me.grpSumStatistic.Controls.Add(Me.lblSum242)
        Me.grpSumStatistic.Controls.Add(Me.lblSum249)
        Me.grpSumStatistic.Controls.Add(Me.lblSum245)
        Me.grpSumStatistic.Controls.Add(Me.lblSum241)
        Me.grpSumStatistic.Controls.Add(Me.lblSum244)
        Me.grpSumStatistic.Controls.Add(Me.lblSum243)
        Me.grpSumStatistic.Controls.Add(Me.lblSum248)
        Me.grpSumStatistic.Controls.Add(Me.lblSum250)
        Me.grpSumStatistic.Controls.Add(Me.lblSum247)
        Me.grpSumStatistic.Controls.Add(Me.lblSum246)
        Me.grpSumStatistic.Controls.Add(Me.lblSum252)
        Me.grpSumStatistic.Controls.Add(Me.lblSum259)
        Me.grpSumStatistic.Controls.Add(Me.lblSum255)
        Me.grpSumStatistic.Controls.Add(Me.lblSum251)
        Me.grpSumStatistic.Controls.Add(Me.lblSum254)
        Me.grpSumStatistic.Controls.Add(Me.lblSum253)
        Me.grpSumStatistic.Controls.Add(Me.lblSum258)
        Me.grpSumStatistic.Controls.Add(Me.lblSum260)
        Me.grpSumStatistic.Controls.Add(Me.lblSum257)
        Me.grpSumStatistic.Controls.Add(Me.lblSum256)
        Me.grpSumStatistic.Controls.Add(Me.lblSum270)
        Me.grpSumStatistic.Controls.Add(Me.lblSum267)
        Me.grpSumStatistic.Controls.Add(Me.lblSum262)
        Me.grpSumStatistic.Controls.Add(Me.lblSum269)
        Me.grpSumStatistic.Controls.Add(Me.lblSum265)
        Me.grpSumStatistic.Controls.Add(Me.lblSum261)
        Me.grpSumStatistic.Controls.Add(Me.lblSum266)
        Me.grpSumStatistic.Controls.Add(Me.lblSum264)
        Me.grpSumStatistic.Controls.Add(Me.lblSum263)
        Me.grpSumStatistic.Controls.Add(Me.lblSum268)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_9)
        Me.grpSumStatistic.Controls.Add(Me.lblSum279)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_5)
        Me.grpSumStatistic.Controls.Add(Me.lblSum275)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_1)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_6)
        Me.grpSumStatistic.Controls.Add(Me.lblSum271)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_4)
        Me.grpSumStatistic.Controls.Add(Me.lblSum276)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_3)
        Me.grpSumStatistic.Controls.Add(Me.lblSum274)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_0)
        Me.grpSumStatistic.Controls.Add(Me.lblSum273)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_8)
        Me.grpSumStatistic.Controls.Add(Me.lblSum280)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_7)
        Me.grpSumStatistic.Controls.Add(Me.lblSum278)
        Me.grpSumStatistic.Controls.Add(Me.lblSum_2)
        Me.grpSumStatistic.Controls.Add(Me.lblSum277)
        Me.grpSumStatistic.Controls.Add(Me.lblSum272)
        Me.grpSumStatistic.Controls.Add(Me.lblSum21_30)
        Me.grpSumStatistic.Controls.Add(Me.lblSum31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblSum41_50)
        Me.grpSumStatistic.Controls.Add(Me.lblSum51_60)
        Me.grpSumStatistic.Controls.Add(Me.lblSum61_70)
        Me.grpSumStatistic.Controls.Add(Me.lblSum71_80)
        Me.grpSumStatistic.Controls.Add(Me.lblSum81_90)
        Me.grpSumStatistic.Controls.Add(Me.lblSum91_100)
        Me.grpSumStatistic.Controls.Add(Me.lblSum101_110)
        Me.grpSumStatistic.Controls.Add(Me.lblSum111_120)
        Me.grpSumStatistic.Controls.Add(Me.lblSum121_130)
        Me.grpSumStatistic.Controls.Add(Me.lblSum131_140)
        Me.grpSumStatistic.Controls.Add(Me.lblSum141_150)
        Me.grpSumStatistic.Controls.Add(Me.lblSum151_160)
        Me.grpSumStatistic.Controls.Add(Me.lblSum161_170)
        Me.grpSumStatistic.Controls.Add(Me.lblSum171_180)
        Me.grpSumStatistic.Controls.Add(Me.lblSum181_190)
        Me.grpSumStatistic.Controls.Add(Me.lblSum191_200)
        Me.grpSumStatistic.Controls.Add(Me.lblSum201_210)
        Me.grpSumStatistic.Controls.Add(Me.lblSum211_220)
        Me.grpSumStatistic.Controls.Add(Me.lblSum221_230)
        Me.grpSumStatistic.Controls.Add(Me.lblSum231_240)
        Me.grpSumStatistic.Controls.Add(Me.lblSum241_250)
        Me.grpSumStatistic.Controls.Add(Me.lblSum251_260)
        Me.grpSumStatistic.Controls.Add(Me.lblSum261_270)
        Me.grpSumStatistic.Controls.Add(Me.lblSum271_279)
        Me.grpSumStatistic.Location = New System.Drawing.Point(8, 80)
        Me.grpSumStatistic.Name = "grpSumStatistic"
        Me.grpSumStatistic.Size = New System.Drawing.Size(688, 472)
        Me.grpSumStatistic.TabIndex = 213
        Me.grpSumStatistic.TabStop = False
        '
        'pbr21_30
        '
        Me.pbr21_30.Location = New System.Drawing.Point(366, 32)
        Me.pbr21_30.Name = "pbr21_30"
        Me.pbr21_30.Size = New System.Drawing.Size(226, 16)
        Me.pbr21_30.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr21_30.TabIndex = 4
        '
        'pbr91_100
        '
        Me.pbr91_100.Location = New System.Drawing.Point(366, 144)
        Me.pbr91_100.Name = "pbr91_100"
        Me.pbr91_100.Size = New System.Drawing.Size(226, 16)
        Me.pbr91_100.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr91_100.TabIndex = 4
        '
        'pbr61_70
        '
        Me.pbr61_70.Location = New System.Drawing.Point(366, 96)
        Me.pbr61_70.Name = "pbr61_70"
        Me.pbr61_70.Size = New System.Drawing.Size(226, 16)
        Me.pbr61_70.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr61_70.TabIndex = 4
        '
        'pbr81_90
        '
        Me.pbr81_90.Location = New System.Drawing.Point(366, 128)
        Me.pbr81_90.Name = "pbr81_90"
        Me.pbr81_90.Size = New System.Drawing.Size(226, 16)
        Me.pbr81_90.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr81_90.TabIndex = 4
        '
        'pbr101_110
        '
        Me.pbr101_110.Location = New System.Drawing.Point(366, 160)
        Me.pbr101_110.Name = "pbr101_110"
        Me.pbr101_110.Size = New System.Drawing.Size(226, 16)
        Me.pbr101_110.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr101_110.TabIndex = 4
        '
        'pbr111_120
        '
        Me.pbr111_120.Location = New System.Drawing.Point(366, 176)
        Me.pbr111_120.Name = "pbr111_120"
        Me.pbr111_120.Size = New System.Drawing.Size(226, 16)
        Me.pbr111_120.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr111_120.TabIndex = 4
        '
        'pbr121_130
        '
        Me.pbr121_130.Location = New System.Drawing.Point(366, 192)
        Me.pbr121_130.Name = "pbr121_130"
        Me.pbr121_130.Size = New System.Drawing.Size(226, 16)
        Me.pbr121_130.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr121_130.TabIndex = 4
        '
        'pbr131_140
        '
        Me.pbr131_140.Location = New System.Drawing.Point(366, 208)
        Me.pbr131_140.Name = "pbr131_140"
        Me.pbr131_140.Size = New System.Drawing.Size(226, 16)
        Me.pbr131_140.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr131_140.TabIndex = 4
        '
        'pbr141_150
        '
        Me.pbr141_150.Location = New System.Drawing.Point(366, 224)
        Me.pbr141_150.Name = "pbr141_150"
        Me.pbr141_150.Size = New System.Drawing.Size(226, 16)
        Me.pbr141_150.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr141_150.TabIndex = 4
        '
        'pbr151_160
        '
        Me.pbr151_160.Location = New System.Drawing.Point(366, 240)
        Me.pbr151_160.Name = "pbr151_160"
        Me.pbr151_160.Size = New System.Drawing.Size(226, 16)
        Me.pbr151_160.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr151_160.TabIndex = 4
        '
        'pbr161_170
        '
        Me.pbr161_170.Location = New System.Drawing.Point(366, 256)
        Me.pbr161_170.Name = "pbr161_170"
        Me.pbr161_170.Size = New System.Drawing.Size(226, 16)
        Me.pbr161_170.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr161_170.TabIndex = 4
        '
        'pbr171_180
        '
        Me.pbr171_180.Location = New System.Drawing.Point(366, 272)
        Me.pbr171_180.Name = "pbr171_180"
        Me.pbr171_180.Size = New System.Drawing.Size(226, 16)
        Me.pbr171_180.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr171_180.TabIndex = 4
        '
        'pbr31_40
        '
        Me.pbr31_40.Location = New System.Drawing.Point(366, 48)
        Me.pbr31_40.Name = "pbr31_40"
        Me.pbr31_40.Size = New System.Drawing.Size(226, 16)
        Me.pbr31_40.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr31_40.TabIndex = 4
        '
        'pbr41_50
        '
        Me.pbr41_50.Location = New System.Drawing.Point(366, 64)
        Me.pbr41_50.Name = "pbr41_50"
        Me.pbr41_50.Size = New System.Drawing.Size(226, 16)
        Me.pbr41_50.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr41_50.TabIndex = 4
        '
        'pbr51_60
        '
        Me.pbr51_60.Location = New System.Drawing.Point(366, 80)
        Me.pbr51_60.Name = "pbr51_60"
        Me.pbr51_60.Size = New System.Drawing.Size(226, 16)
        Me.pbr51_60.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr51_60.TabIndex = 4
        '
        'pbr71_80
        '
        Me.pbr71_80.Location = New System.Drawing.Point(366, 112)
        Me.pbr71_80.Name = "pbr71_80"
        Me.pbr71_80.Size = New System.Drawing.Size(226, 16)
        Me.pbr71_80.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr71_80.TabIndex = 4
        '
        'pbr181_190
        '
        Me.pbr181_190.Location = New System.Drawing.Point(366, 288)
        Me.pbr181_190.Name = "pbr181_190"
        Me.pbr181_190.Size = New System.Drawing.Size(226, 16)
        Me.pbr181_190.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr181_190.TabIndex = 4
        '
        'pbr191_200
        '
        Me.pbr191_200.Location = New System.Drawing.Point(366, 304)
        Me.pbr191_200.Name = "pbr191_200"
        Me.pbr191_200.Size = New System.Drawing.Size(226, 16)
        Me.pbr191_200.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr191_200.TabIndex = 4
        '
        'pbr201_210
        '
        Me.pbr201_210.Location = New System.Drawing.Point(366, 320)
        Me.pbr201_210.Name = "pbr201_210"
        Me.pbr201_210.Size = New System.Drawing.Size(226, 16)
        Me.pbr201_210.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr201_210.TabIndex = 4
        '
        'pbr211_220
        '
        Me.pbr211_220.Location = New System.Drawing.Point(366, 336)
        Me.pbr211_220.Name = "pbr211_220"
        Me.pbr211_220.Size = New System.Drawing.Size(226, 16)
        Me.pbr211_220.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr211_220.TabIndex = 4
        '
        'pbr221_230
        '
        Me.pbr221_230.Location = New System.Drawing.Point(366, 352)
        Me.pbr221_230.Name = "pbr221_230"
        Me.pbr221_230.Size = New System.Drawing.Size(226, 16)
        Me.pbr221_230.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr221_230.TabIndex = 4
        '
        'pbr231_240
        '
        Me.pbr231_240.Location = New System.Drawing.Point(366, 368)
        Me.pbr231_240.Name = "pbr231_240"
        Me.pbr231_240.Size = New System.Drawing.Size(226, 16)
        Me.pbr231_240.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr231_240.TabIndex = 4
        '
        'pbr241_250
        '
        Me.pbr241_250.Location = New System.Drawing.Point(366, 384)
        Me.pbr241_250.Name = "pbr241_250"
        Me.pbr241_250.Size = New System.Drawing.Size(226, 16)
        Me.pbr241_250.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr241_250.TabIndex = 4
        '
        'pbr251_260
        '
        Me.pbr251_260.Location = New System.Drawing.Point(366, 400)
        Me.pbr251_260.Name = "pbr251_260"
        Me.pbr251_260.Size = New System.Drawing.Size(226, 16)
        Me.pbr251_260.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr251_260.TabIndex = 4
        '
        'pbr261_270
        '
        Me.pbr261_270.Location = New System.Drawing.Point(366, 416)
        Me.pbr261_270.Name = "pbr261_270"
        Me.pbr261_270.Size = New System.Drawing.Size(226, 16)
        Me.pbr261_270.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr261_270.TabIndex = 4
        '
        'pbr271_279
        '
        Me.pbr271_279.Location = New System.Drawing.Point(366, 432)
        Me.pbr271_279.Name = "pbr271_279"
        Me.pbr271_279.Size = New System.Drawing.Size(226, 16)
        Me.pbr271_279.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr271_279.TabIndex = 4
        '
        'lblSum21
        '
        Me.lblSum21.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum21.ForeColor = System.Drawing.Color.Black
        Me.lblSum21.Location = New System.Drawing.Point(40, 32)
        Me.lblSum21.Name = "lblSum21"
        Me.lblSum21.Size = New System.Drawing.Size(32, 16)
        Me.lblSum21.TabIndex = 395
        Me.lblSum21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum31
        '
        Me.lblSum31.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum31.ForeColor = System.Drawing.Color.Black
        Me.lblSum31.Location = New System.Drawing.Point(40, 48)
        Me.lblSum31.Name = "lblSum31"
        Me.lblSum31.Size = New System.Drawing.Size(32, 16)
        Me.lblSum31.TabIndex = 395
        Me.lblSum31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lblPercent101_110.Location = New System.Drawing.Point(630, 160)
        Me.lblPercent101_110.Name = "lblPercent101_110"
        Me.lblPercent101_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent101_110.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent101_110.TabIndex = 90
        Me.lblPercent101_110.Text = "0%"
        Me.lblPercent101_110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent91_100.Location = New System.Drawing.Point(630, 144)
        Me.lblPercent91_100.Name = "lblPercent91_100"
        Me.lblPercent91_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent91_100.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent91_100.TabIndex = 90
        Me.lblPercent91_100.Text = "0%"
        Me.lblPercent91_100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent81_90.Location = New System.Drawing.Point(630, 128)
        Me.lblPercent81_90.Name = "lblPercent81_90"
        Me.lblPercent81_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent81_90.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent81_90.TabIndex = 90
        Me.lblPercent81_90.Text = "0%"
        Me.lblPercent81_90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent61_70.Location = New System.Drawing.Point(630, 96)
        Me.lblPercent61_70.Name = "lblPercent61_70"
        Me.lblPercent61_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent61_70.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent61_70.TabIndex = 90
        Me.lblPercent61_70.Text = "0%"
        Me.lblPercent61_70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent161_170
        '
        Me.lblPercent161_170.BackColor = System.Drawing.Color.Black
        Me.lblPercent161_170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent161_170.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent161_170.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent161_170.ForeColor = System.Drawing.Color.White
        Me.lblPercent161_170.Image = CType(resources.GetObject("lblPercent161_170.Image"), System.Drawing.Image)
        Me.lblPercent161_170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent161_170.Location = New System.Drawing.Point(630, 256)
        Me.lblPercent161_170.Name = "lblPercent161_170"
        Me.lblPercent161_170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent161_170.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent161_170.TabIndex = 90
        Me.lblPercent161_170.Text = "0%"
        Me.lblPercent161_170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent111_120.Location = New System.Drawing.Point(630, 176)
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
        Me.lblPercent121_130.Location = New System.Drawing.Point(630, 192)
        Me.lblPercent121_130.Name = "lblPercent121_130"
        Me.lblPercent121_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent121_130.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent121_130.TabIndex = 90
        Me.lblPercent121_130.Text = "0%"
        Me.lblPercent121_130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent131_140.Location = New System.Drawing.Point(630, 208)
        Me.lblPercent131_140.Name = "lblPercent131_140"
        Me.lblPercent131_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent131_140.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent131_140.TabIndex = 90
        Me.lblPercent131_140.Text = "0%"
        Me.lblPercent131_140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent141_150
        '
        Me.lblPercent141_150.BackColor = System.Drawing.Color.Black
        Me.lblPercent141_150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent141_150.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent141_150.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent141_150.ForeColor = System.Drawing.Color.White
        Me.lblPercent141_150.Image = CType(resources.GetObject("lblPercent141_150.Image"), System.Drawing.Image)
        Me.lblPercent141_150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent141_150.Location = New System.Drawing.Point(630, 224)
        Me.lblPercent141_150.Name = "lblPercent141_150"
        Me.lblPercent141_150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent141_150.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent141_150.TabIndex = 90
        Me.lblPercent141_150.Text = "0%"
        Me.lblPercent141_150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent151_160
        '
        Me.lblPercent151_160.BackColor = System.Drawing.Color.Black
        Me.lblPercent151_160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent151_160.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent151_160.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent151_160.ForeColor = System.Drawing.Color.White
        Me.lblPercent151_160.Image = CType(resources.GetObject("lblPercent151_160.Image"), System.Drawing.Image)
        Me.lblPercent151_160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent151_160.Location = New System.Drawing.Point(630, 240)
        Me.lblPercent151_160.Name = "lblPercent151_160"
        Me.lblPercent151_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent151_160.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent151_160.TabIndex = 90
        Me.lblPercent151_160.Text = "0%"
        Me.lblPercent151_160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent171_180
        '
        Me.lblPercent171_180.BackColor = System.Drawing.Color.Black
        Me.lblPercent171_180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent171_180.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent171_180.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent171_180.ForeColor = System.Drawing.Color.White
        Me.lblPercent171_180.Image = CType(resources.GetObject("lblPercent171_180.Image"), System.Drawing.Image)
        Me.lblPercent171_180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent171_180.Location = New System.Drawing.Point(630, 272)
        Me.lblPercent171_180.Name = "lblPercent171_180"
        Me.lblPercent171_180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent171_180.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent171_180.TabIndex = 90
        Me.lblPercent171_180.Text = "0%"
        Me.lblPercent171_180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblPercent21_30.Location = New System.Drawing.Point(630, 32)
        Me.lblPercent21_30.Name = "lblPercent21_30"
        Me.lblPercent21_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent21_30.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent21_30.TabIndex = 90
        Me.lblPercent21_30.Text = "0%"
        Me.lblPercent21_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSum22
        '
        Me.lblSum22.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum22.ForeColor = System.Drawing.Color.Black
        Me.lblSum22.Location = New System.Drawing.Point(72, 32)
        Me.lblSum22.Name = "lblSum22"
        Me.lblSum22.Size = New System.Drawing.Size(32, 16)
        Me.lblSum22.TabIndex = 395
        Me.lblSum22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum23
        '
        Me.lblSum23.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum23.ForeColor = System.Drawing.Color.Black
        Me.lblSum23.Location = New System.Drawing.Point(104, 32)
        Me.lblSum23.Name = "lblSum23"
        Me.lblSum23.Size = New System.Drawing.Size(32, 16)
        Me.lblSum23.TabIndex = 395
        Me.lblSum23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum24
        '
        Me.lblSum24.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum24.ForeColor = System.Drawing.Color.Black
        Me.lblSum24.Location = New System.Drawing.Point(136, 32)
        Me.lblSum24.Name = "lblSum24"
        Me.lblSum24.Size = New System.Drawing.Size(32, 16)
        Me.lblSum24.TabIndex = 395
        Me.lblSum24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum25
        '
        Me.lblSum25.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum25.ForeColor = System.Drawing.Color.Black
        Me.lblSum25.Location = New System.Drawing.Point(168, 32)
        Me.lblSum25.Name = "lblSum25"
        Me.lblSum25.Size = New System.Drawing.Size(32, 16)
        Me.lblSum25.TabIndex = 395
        Me.lblSum25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum26
        '
        Me.lblSum26.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum26.ForeColor = System.Drawing.Color.Black
        Me.lblSum26.Location = New System.Drawing.Point(200, 32)
        Me.lblSum26.Name = "lblSum26"
        Me.lblSum26.Size = New System.Drawing.Size(32, 16)
        Me.lblSum26.TabIndex = 395
        Me.lblSum26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum27
        '
        Me.lblSum27.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum27.ForeColor = System.Drawing.Color.Black
        Me.lblSum27.Location = New System.Drawing.Point(232, 32)
        Me.lblSum27.Name = "lblSum27"
        Me.lblSum27.Size = New System.Drawing.Size(32, 16)
        Me.lblSum27.TabIndex = 395
        Me.lblSum27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum28
        '
        Me.lblSum28.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum28.ForeColor = System.Drawing.Color.Black
        Me.lblSum28.Location = New System.Drawing.Point(264, 32)
        Me.lblSum28.Name = "lblSum28"
        Me.lblSum28.Size = New System.Drawing.Size(32, 16)
        Me.lblSum28.TabIndex = 395
        Me.lblSum28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum29
        '
        Me.lblSum29.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum29.ForeColor = System.Drawing.Color.Black
        Me.lblSum29.Location = New System.Drawing.Point(296, 32)
        Me.lblSum29.Name = "lblSum29"
        Me.lblSum29.Size = New System.Drawing.Size(32, 16)
        Me.lblSum29.TabIndex = 395
        Me.lblSum29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum30
        '
        Me.lblSum30.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum30.ForeColor = System.Drawing.Color.Black
        Me.lblSum30.Location = New System.Drawing.Point(328, 32)
        Me.lblSum30.Name = "lblSum30"
        Me.lblSum30.Size = New System.Drawing.Size(32, 16)
        Me.lblSum30.TabIndex = 395
        Me.lblSum30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum38
        '
        Me.lblSum38.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum38.ForeColor = System.Drawing.Color.Black
        Me.lblSum38.Location = New System.Drawing.Point(264, 48)
        Me.lblSum38.Name = "lblSum38"
        Me.lblSum38.Size = New System.Drawing.Size(32, 16)
        Me.lblSum38.TabIndex = 395
        Me.lblSum38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum32
        '
        Me.lblSum32.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum32.ForeColor = System.Drawing.Color.Black
        Me.lblSum32.Location = New System.Drawing.Point(72, 48)
        Me.lblSum32.Name = "lblSum32"
        Me.lblSum32.Size = New System.Drawing.Size(32, 16)
        Me.lblSum32.TabIndex = 395
        Me.lblSum32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum39
        '
        Me.lblSum39.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum39.ForeColor = System.Drawing.Color.Black
        Me.lblSum39.Location = New System.Drawing.Point(296, 48)
        Me.lblSum39.Name = "lblSum39"
        Me.lblSum39.Size = New System.Drawing.Size(32, 16)
        Me.lblSum39.TabIndex = 395
        Me.lblSum39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum35
        '
        Me.lblSum35.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum35.ForeColor = System.Drawing.Color.Black
        Me.lblSum35.Location = New System.Drawing.Point(168, 48)
        Me.lblSum35.Name = "lblSum35"
        Me.lblSum35.Size = New System.Drawing.Size(32, 16)
        Me.lblSum35.TabIndex = 395
        Me.lblSum35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum40
        '
        Me.lblSum40.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum40.ForeColor = System.Drawing.Color.Black
        Me.lblSum40.Location = New System.Drawing.Point(328, 48)
        Me.lblSum40.Name = "lblSum40"
        Me.lblSum40.Size = New System.Drawing.Size(32, 16)
        Me.lblSum40.TabIndex = 395
        Me.lblSum40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lblPercent31_40.Location = New System.Drawing.Point(630, 48)
        Me.lblPercent31_40.Name = "lblPercent31_40"
        Me.lblPercent31_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent31_40.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent31_40.TabIndex = 90
        Me.lblPercent31_40.Text = "0%"
        Me.lblPercent31_40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSum33
        '
        Me.lblSum33.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum33.ForeColor = System.Drawing.Color.Black
        Me.lblSum33.Location = New System.Drawing.Point(104, 48)
        Me.lblSum33.Name = "lblSum33"
        Me.lblSum33.Size = New System.Drawing.Size(32, 16)
        Me.lblSum33.TabIndex = 395
        Me.lblSum33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum37
        '
        Me.lblSum37.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum37.ForeColor = System.Drawing.Color.Black
        Me.lblSum37.Location = New System.Drawing.Point(232, 48)
        Me.lblSum37.Name = "lblSum37"
        Me.lblSum37.Size = New System.Drawing.Size(32, 16)
        Me.lblSum37.TabIndex = 395
        Me.lblSum37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum34
        '
        Me.lblSum34.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum34.ForeColor = System.Drawing.Color.Black
        Me.lblSum34.Location = New System.Drawing.Point(136, 48)
        Me.lblSum34.Name = "lblSum34"
        Me.lblSum34.Size = New System.Drawing.Size(32, 16)
        Me.lblSum34.TabIndex = 395
        Me.lblSum34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum36
        '
        Me.lblSum36.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum36.ForeColor = System.Drawing.Color.Black
        Me.lblSum36.Location = New System.Drawing.Point(200, 48)
        Me.lblSum36.Name = "lblSum36"
        Me.lblSum36.Size = New System.Drawing.Size(32, 16)
        Me.lblSum36.TabIndex = 395
        Me.lblSum36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum44
        '
        Me.lblSum44.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum44.ForeColor = System.Drawing.Color.Black
        Me.lblSum44.Location = New System.Drawing.Point(136, 64)
        Me.lblSum44.Name = "lblSum44"
        Me.lblSum44.Size = New System.Drawing.Size(32, 16)
        Me.lblSum44.TabIndex = 395
        Me.lblSum44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum47
        '
        Me.lblSum47.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum47.ForeColor = System.Drawing.Color.Black
        Me.lblSum47.Location = New System.Drawing.Point(232, 64)
        Me.lblSum47.Name = "lblSum47"
        Me.lblSum47.Size = New System.Drawing.Size(32, 16)
        Me.lblSum47.TabIndex = 395
        Me.lblSum47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum43
        '
        Me.lblSum43.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum43.ForeColor = System.Drawing.Color.Black
        Me.lblSum43.Location = New System.Drawing.Point(104, 64)
        Me.lblSum43.Name = "lblSum43"
        Me.lblSum43.Size = New System.Drawing.Size(32, 16)
        Me.lblSum43.TabIndex = 395
        Me.lblSum43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum41
        '
        Me.lblSum41.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum41.ForeColor = System.Drawing.Color.Black
        Me.lblSum41.Location = New System.Drawing.Point(40, 64)
        Me.lblSum41.Name = "lblSum41"
        Me.lblSum41.Size = New System.Drawing.Size(32, 16)
        Me.lblSum41.TabIndex = 395
        Me.lblSum41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lblPercent41_50.Location = New System.Drawing.Point(630, 64)
        Me.lblPercent41_50.Name = "lblPercent41_50"
        Me.lblPercent41_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent41_50.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent41_50.TabIndex = 90
        Me.lblPercent41_50.Text = "0%"
        Me.lblPercent41_50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSum50
        '
        Me.lblSum50.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum50.ForeColor = System.Drawing.Color.Black
        Me.lblSum50.Location = New System.Drawing.Point(328, 64)
        Me.lblSum50.Name = "lblSum50"
        Me.lblSum50.Size = New System.Drawing.Size(32, 16)
        Me.lblSum50.TabIndex = 395
        Me.lblSum50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum45
        '
        Me.lblSum45.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum45.ForeColor = System.Drawing.Color.Black
        Me.lblSum45.Location = New System.Drawing.Point(168, 64)
        Me.lblSum45.Name = "lblSum45"
        Me.lblSum45.Size = New System.Drawing.Size(32, 16)
        Me.lblSum45.TabIndex = 395
        Me.lblSum45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum49
        '
        Me.lblSum49.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum49.ForeColor = System.Drawing.Color.Black
        Me.lblSum49.Location = New System.Drawing.Point(296, 64)
        Me.lblSum49.Name = "lblSum49"
        Me.lblSum49.Size = New System.Drawing.Size(32, 16)
        Me.lblSum49.TabIndex = 395
        Me.lblSum49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum42
        '
        Me.lblSum42.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum42.ForeColor = System.Drawing.Color.Black
        Me.lblSum42.Location = New System.Drawing.Point(72, 64)
        Me.lblSum42.Name = "lblSum42"
        Me.lblSum42.Size = New System.Drawing.Size(32, 16)
        Me.lblSum42.TabIndex = 395
        Me.lblSum42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum48
        '
        Me.lblSum48.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum48.ForeColor = System.Drawing.Color.Black
        Me.lblSum48.Location = New System.Drawing.Point(264, 64)
        Me.lblSum48.Name = "lblSum48"
        Me.lblSum48.Size = New System.Drawing.Size(32, 16)
        Me.lblSum48.TabIndex = 395
        Me.lblSum48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum46
        '
        Me.lblSum46.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum46.ForeColor = System.Drawing.Color.Black
        Me.lblSum46.Location = New System.Drawing.Point(200, 64)
        Me.lblSum46.Name = "lblSum46"
        Me.lblSum46.Size = New System.Drawing.Size(32, 16)
        Me.lblSum46.TabIndex = 395
        Me.lblSum46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSum60
        '
        Me.btnSum60.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSum60.ForeColor = System.Drawing.Color.Black
        Me.btnSum60.Location = New System.Drawing.Point(8, 96)
        Me.btnSum60.Name = "btnSum60"
        Me.btnSum60.Size = New System.Drawing.Size(32, 16)
        Me.btnSum60.TabIndex = 91
        Me.btnSum60.Text = "60"
        '
        'lblSum53
        '
        Me.lblSum53.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum53.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
    End Sub
End Class
