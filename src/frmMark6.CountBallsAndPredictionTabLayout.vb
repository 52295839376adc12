Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        Me.imgBall29.Name = "imgBall29"
        Me.imgBall29.Size = New System.Drawing.Size(30, 29)
        Me.imgBall29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall29.TabIndex = 212
        Me.imgBall29.TabStop = False
        '
        'imgBall30
        '
        Me.imgBall30.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall30.Image = CType(resources.GetObject("imgBall30.Image"), System.Drawing.Image)
        Me.imgBall30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall30.Location = New System.Drawing.Point(226, 304)
        Me.imgBall30.Name = "imgBall30"
        Me.imgBall30.Size = New System.Drawing.Size(30, 28)
        Me.imgBall30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall30.TabIndex = 213
        Me.imgBall30.TabStop = False
        '
        'imgBall27
        '
        Me.imgBall27.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall27.Image = CType(resources.GetObject("imgBall27.Image"), System.Drawing.Image)
        Me.imgBall27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall27.Location = New System.Drawing.Point(226, 207)
        Me.imgBall27.Name = "imgBall27"
        Me.imgBall27.Size = New System.Drawing.Size(30, 28)
        Me.imgBall27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall27.TabIndex = 214
        Me.imgBall27.TabStop = False
        '
        'imgBall24
        '
        Me.imgBall24.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall24.Image = CType(resources.GetObject("imgBall24.Image"), System.Drawing.Image)
        Me.imgBall24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall24.Location = New System.Drawing.Point(226, 110)
        Me.imgBall24.Name = "imgBall24"
        Me.imgBall24.Size = New System.Drawing.Size(30, 29)
        Me.imgBall24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall24.TabIndex = 215
        Me.imgBall24.TabStop = False
        '
        'imgBall25
        '
        Me.imgBall25.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall25.Image = CType(resources.GetObject("imgBall25.Image"), System.Drawing.Image)
        Me.imgBall25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall25.Location = New System.Drawing.Point(226, 142)
        Me.imgBall25.Name = "imgBall25"
        Me.imgBall25.Size = New System.Drawing.Size(30, 28)
        Me.imgBall25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall25.TabIndex = 216
        Me.imgBall25.TabStop = False
        '
        'imgBall26
        '
        Me.imgBall26.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall26.Image = CType(resources.GetObject("imgBall26.Image"), System.Drawing.Image)
        Me.imgBall26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall26.Location = New System.Drawing.Point(226, 175)
        Me.imgBall26.Name = "imgBall26"
        Me.imgBall26.Size = New System.Drawing.Size(30, 28)
        Me.imgBall26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall26.TabIndex = 217
        Me.imgBall26.TabStop = False
        '
        'imgBall22
        '
        Me.imgBall22.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall22.Image = CType(resources.GetObject("imgBall22.Image"), System.Drawing.Image)
        Me.imgBall22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall22.Location = New System.Drawing.Point(226, 46)
        Me.imgBall22.Name = "imgBall22"
        Me.imgBall22.Size = New System.Drawing.Size(30, 28)
        Me.imgBall22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall22.TabIndex = 218
        Me.imgBall22.TabStop = False
        '
        'imgBall23
        '
        Me.imgBall23.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall23.Image = CType(resources.GetObject("imgBall23.Image"), System.Drawing.Image)
        Me.imgBall23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall23.Location = New System.Drawing.Point(226, 77)
        Me.imgBall23.Name = "imgBall23"
        Me.imgBall23.Size = New System.Drawing.Size(30, 29)
        Me.imgBall23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall23.TabIndex = 219
        Me.imgBall23.TabStop = False
        '
        'imgBall21
        '
        Me.imgBall21.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall21.Image = CType(resources.GetObject("imgBall21.Image"), System.Drawing.Image)
        Me.imgBall21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall21.Location = New System.Drawing.Point(226, 13)
        Me.imgBall21.Name = "imgBall21"
        Me.imgBall21.Size = New System.Drawing.Size(30, 28)
        Me.imgBall21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall21.TabIndex = 220
        Me.imgBall21.TabStop = False
        '
        'imgBall18
        '
        Me.imgBall18.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall18.Image = CType(resources.GetObject("imgBall18.Image"), System.Drawing.Image)
        Me.imgBall18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall18.Location = New System.Drawing.Point(121, 239)
        Me.imgBall18.Name = "imgBall18"
        Me.imgBall18.Size = New System.Drawing.Size(30, 29)
        Me.imgBall18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall18.TabIndex = 221
        Me.imgBall18.TabStop = False
        '
        'imgBall19
        '
        Me.imgBall19.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall19.Image = CType(resources.GetObject("imgBall19.Image"), System.Drawing.Image)
        Me.imgBall19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall19.Location = New System.Drawing.Point(121, 272)
        Me.imgBall19.Name = "imgBall19"
        Me.imgBall19.Size = New System.Drawing.Size(30, 29)
        Me.imgBall19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall19.TabIndex = 222
        Me.imgBall19.TabStop = False
        '
        'imgBall20
        '
        Me.imgBall20.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall20.Image = CType(resources.GetObject("imgBall20.Image"), System.Drawing.Image)
        Me.imgBall20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall20.Location = New System.Drawing.Point(121, 304)
        Me.imgBall20.Name = "imgBall20"
        Me.imgBall20.Size = New System.Drawing.Size(30, 28)
        Me.imgBall20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall20.TabIndex = 223
        Me.imgBall20.TabStop = False
        '
        'imgBall17
        '
        Me.imgBall17.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall17.Image = CType(resources.GetObject("imgBall17.Image"), System.Drawing.Image)
        Me.imgBall17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall17.Location = New System.Drawing.Point(121, 207)
        Me.imgBall17.Name = "imgBall17"
        Me.imgBall17.Size = New System.Drawing.Size(30, 28)
        Me.imgBall17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall17.TabIndex = 224
        Me.imgBall17.TabStop = False
        '
        'imgBall14
        '
        Me.imgBall14.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall14.Image = CType(resources.GetObject("imgBall14.Image"), System.Drawing.Image)
        Me.imgBall14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall14.Location = New System.Drawing.Point(121, 110)
        Me.imgBall14.Name = "imgBall14"
        Me.imgBall14.Size = New System.Drawing.Size(30, 29)
        Me.imgBall14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall14.TabIndex = 225
        Me.imgBall14.TabStop = False
        '
        'imgBall15
        '
        Me.imgBall15.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall15.Image = CType(resources.GetObject("imgBall15.Image"), System.Drawing.Image)
        Me.imgBall15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall15.Location = New System.Drawing.Point(121, 142)
        Me.imgBall15.Name = "imgBall15"
        Me.imgBall15.Size = New System.Drawing.Size(30, 28)
        Me.imgBall15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall15.TabIndex = 226
        Me.imgBall15.TabStop = False
        '
        'imgBall16
        '
        Me.imgBall16.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall16.Image = CType(resources.GetObject("imgBall16.Image"), System.Drawing.Image)
        Me.imgBall16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall16.Location = New System.Drawing.Point(121, 175)
        Me.imgBall16.Name = "imgBall16"
        Me.imgBall16.Size = New System.Drawing.Size(30, 28)
        Me.imgBall16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall16.TabIndex = 227
        Me.imgBall16.TabStop = False
        '
        'imgBall12
        '
        Me.imgBall12.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall12.Image = CType(resources.GetObject("imgBall12.Image"), System.Drawing.Image)
        Me.imgBall12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall12.Location = New System.Drawing.Point(121, 46)
        Me.imgBall12.Name = "imgBall12"
        Me.imgBall12.Size = New System.Drawing.Size(30, 28)
        Me.imgBall12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall12.TabIndex = 228
        Me.imgBall12.TabStop = False
        '
        'imgBall13
        '
        Me.imgBall13.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall13.Image = CType(resources.GetObject("imgBall13.Image"), System.Drawing.Image)
        Me.imgBall13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall13.Location = New System.Drawing.Point(121, 77)
        Me.imgBall13.Name = "imgBall13"
        Me.imgBall13.Size = New System.Drawing.Size(30, 29)
        Me.imgBall13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall13.TabIndex = 229
        Me.imgBall13.TabStop = False
        '
        'imgBall11
        '
        Me.imgBall11.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall11.Image = CType(resources.GetObject("imgBall11.Image"), System.Drawing.Image)
        Me.imgBall11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall11.Location = New System.Drawing.Point(121, 13)
        Me.imgBall11.Name = "imgBall11"
        Me.imgBall11.Size = New System.Drawing.Size(30, 28)
        Me.imgBall11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall11.TabIndex = 230
        Me.imgBall11.TabStop = False
        '
        'imgBall8
        '
        Me.imgBall8.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall8.Image = CType(resources.GetObject("imgBall8.Image"), System.Drawing.Image)
        Me.imgBall8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall8.Location = New System.Drawing.Point(16, 239)
        Me.imgBall8.Name = "imgBall8"
        Me.imgBall8.Size = New System.Drawing.Size(30, 29)
        Me.imgBall8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall8.TabIndex = 231
        Me.imgBall8.TabStop = False
        '
        'imgBall9
        '
        Me.imgBall9.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall9.Image = CType(resources.GetObject("imgBall9.Image"), System.Drawing.Image)
        Me.imgBall9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall9.Location = New System.Drawing.Point(16, 272)
        Me.imgBall9.Name = "imgBall9"
        Me.imgBall9.Size = New System.Drawing.Size(30, 29)
        Me.imgBall9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall9.TabIndex = 232
        Me.imgBall9.TabStop = False
        '
        'imgBall10
        '
        Me.imgBall10.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall10.Image = CType(resources.GetObject("imgBall10.Image"), System.Drawing.Image)
        Me.imgBall10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall10.Location = New System.Drawing.Point(16, 304)
        Me.imgBall10.Name = "imgBall10"
        Me.imgBall10.Size = New System.Drawing.Size(30, 28)
        Me.imgBall10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall10.TabIndex = 233
        Me.imgBall10.TabStop = False
        '
        'imgBall7
        '
        Me.imgBall7.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall7.Image = CType(resources.GetObject("imgBall7.Image"), System.Drawing.Image)
        Me.imgBall7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall7.Location = New System.Drawing.Point(16, 207)
        Me.imgBall7.Name = "imgBall7"
        Me.imgBall7.Size = New System.Drawing.Size(30, 28)
        Me.imgBall7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall7.TabIndex = 234
        Me.imgBall7.TabStop = False
        '
        'imgBall4
        '
        Me.imgBall4.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall4.Image = CType(resources.GetObject("imgBall4.Image"), System.Drawing.Image)
        Me.imgBall4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall4.Location = New System.Drawing.Point(16, 110)
        Me.imgBall4.Name = "imgBall4"
        Me.imgBall4.Size = New System.Drawing.Size(30, 29)
        Me.imgBall4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall4.TabIndex = 235
        Me.imgBall4.TabStop = False
        '
        'imgBall5
        '
        Me.imgBall5.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall5.Image = CType(resources.GetObject("imgBall5.Image"), System.Drawing.Image)
        Me.imgBall5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall5.Location = New System.Drawing.Point(16, 142)
        Me.imgBall5.Name = "imgBall5"
        Me.imgBall5.Size = New System.Drawing.Size(30, 28)
        Me.imgBall5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall5.TabIndex = 236
        Me.imgBall5.TabStop = False
        '
        'imgBall6
        '
        Me.imgBall6.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall6.Image = CType(resources.GetObject("imgBall6.Image"), System.Drawing.Image)
        Me.imgBall6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall6.Location = New System.Drawing.Point(16, 175)
        Me.imgBall6.Name = "imgBall6"
        Me.imgBall6.Size = New System.Drawing.Size(30, 28)
        Me.imgBall6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall6.TabIndex = 237
        Me.imgBall6.TabStop = False
        '
        'imgBall2
        '
        Me.imgBall2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall2.Image = CType(resources.GetObject("imgBall2.Image"), System.Drawing.Image)
        Me.imgBall2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall2.Location = New System.Drawing.Point(16, 46)
        Me.imgBall2.Name = "imgBall2"
        Me.imgBall2.Size = New System.Drawing.Size(30, 28)
        Me.imgBall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall2.TabIndex = 238
        Me.imgBall2.TabStop = False
        '
        'imgBall3
        '
        Me.imgBall3.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall3.Image = CType(resources.GetObject("imgBall3.Image"), System.Drawing.Image)
        Me.imgBall3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall3.Location = New System.Drawing.Point(16, 77)
        Me.imgBall3.Name = "imgBall3"
        Me.imgBall3.Size = New System.Drawing.Size(30, 29)
        Me.imgBall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall3.TabIndex = 239
        Me.imgBall3.TabStop = False
        '
        'btnClearTotalBalls
        '
        Me.btnClearTotalBalls.BackColor = System.Drawing.Color.Silver
        Me.btnClearTotalBalls.Enabled = False
        Me.btnClearTotalBalls.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnClearTotalBalls.ForeColor = System.Drawing.Color.Black
        Me.btnClearTotalBalls.Location = New System.Drawing.Point(450, 356)
        Me.btnClearTotalBalls.Name = "btnClearTotalBalls"
        Me.btnClearTotalBalls.Size = New System.Drawing.Size(89, 20)
        Me.btnClearTotalBalls.TabIndex = 261
        Me.btnClearTotalBalls.Text = "清除選波"
        Me.btnClearTotalBalls.UseVisualStyleBackColor = True
        '
        'lblHot
        '
        Me.lblHot.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblHot.ForeColor = System.Drawing.Color.Red
        Me.lblHot.Location = New System.Drawing.Point(446, 307)
        Me.lblHot.Name = "lblHot"
        Me.lblHot.Size = New System.Drawing.Size(40, 16)
        Me.lblHot.TabIndex = 199
        Me.lblHot.Text = "熱門"
        '
        'lblCold
        '
        Me.lblCold.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCold.ForeColor = System.Drawing.Color.Blue
        Me.lblCold.Location = New System.Drawing.Point(490, 307)
        Me.lblCold.Name = "lblCold"
        Me.lblCold.Size = New System.Drawing.Size(43, 16)
        Me.lblCold.TabIndex = 200
        Me.lblCold.Text = "冷門"
        '
        'nudLastSomething
        '
        Me.nudLastSomething.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudLastSomething.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudLastSomething.Location = New System.Drawing.Point(494, 334)
        Me.nudLastSomething.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.nudLastSomething.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLastSomething.Name = "nudLastSomething"
        Me.nudLastSomething.Size = New System.Drawing.Size(48, 19)
        Me.nudLastSomething.TabIndex = 260
        Me.nudLastSomething.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        '_tabMark6_TabPage5
        '
        Me._tabMark6_TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._tabMark6_TabPage5.Controls.Add(Me.grpAnalysisSpecialResult)
        Me._tabMark6_TabPage5.Controls.Add(Me.grpPeriod)
        Me._tabMark6_TabPage5.Controls.Add(Me.grpMust)
        Me._tabMark6_TabPage5.Controls.Add(Me.grpBelieve)
        Me._tabMark6_TabPage5.Controls.Add(Me.imgTips)
        Me._tabMark6_TabPage5.Controls.Add(Me.grpAnalysisResult)
        Me._tabMark6_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._tabMark6_TabPage5.Name = "_tabMark6_TabPage5"
        Me._tabMark6_TabPage5.Size = New System.Drawing.Size(874, 421)
        Me._tabMark6_TabPage5.TabIndex = 7
        Me._tabMark6_TabPage5.Text = "下期推測"
        '
        'grpAnalysisSpecialResult
        '
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial47)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial48)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial49)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial46)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial38)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial39)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial40)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial41)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial42)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial43)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial44)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial45)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial37)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial29)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial30)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial31)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial32)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial33)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial34)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial35)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial36)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial28)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial20)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial21)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial22)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial23)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial24)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial25)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial26)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial27)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial19)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial11)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial12)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial13)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial14)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial15)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial16)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial17)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial18)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial10)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial2)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial3)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial4)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial5)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial6)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial7)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial8)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial9)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.lblAnalysisSpecial1)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial49)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial48)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial46)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial47)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial44)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial43)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial45)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial41)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial40)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial42)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial39)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial37)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial38)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial17)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial16)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial18)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial14)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial13)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial15)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial12)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial10)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial11)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial35)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial34)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial36)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial32)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial31)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial33)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial30)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial28)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial29)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial26)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial25)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial27)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial23)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial22)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial24)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial21)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial19)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial20)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial8)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial7)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial9)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial5)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial4)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial6)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial3)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial1)
        Me.grpAnalysisSpecialResult.Controls.Add(Me.imgAnalysisSpecial2)
        Me.grpAnalysisSpecialResult.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpAnalysisSpecialResult.ForeColor = System.Drawing.Color.Blue
        Me.grpAnalysisSpecialResult.Location = New System.Drawing.Point(438, 166)
        Me.grpAnalysisSpecialResult.Name = "grpAnalysisSpecialResult"
        Me.grpAnalysisSpecialResult.Size = New System.Drawing.Size(382, 250)
        Me.grpAnalysisSpecialResult.TabIndex = 11
        Me.grpAnalysisSpecialResult.TabStop = False
        Me.grpAnalysisSpecialResult.Text = "特別號碼分析結果"
        '
        'lblAnalysisSpecial47
        '
        Me.lblAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial47.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial47.Location = New System.Drawing.Point(104, 220)
        Me.lblAnalysisSpecial47.Name = "lblAnalysisSpecial47"
        Me.lblAnalysisSpecial47.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial47.TabIndex = 113
        Me.lblAnalysisSpecial47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial48
        '
        Me.lblAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial48.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial48.Location = New System.Drawing.Point(178, 220)
        Me.lblAnalysisSpecial48.Name = "lblAnalysisSpecial48"
        Me.lblAnalysisSpecial48.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysisSpecial48.TabIndex = 112
        Me.lblAnalysisSpecial48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial49
        '
        Me.lblAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial49.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial49.Location = New System.Drawing.Point(253, 220)
        Me.lblAnalysisSpecial49.Name = "lblAnalysisSpecial49"
        Me.lblAnalysisSpecial49.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial49.TabIndex = 111
        Me.lblAnalysisSpecial49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial46
        '
        Me.lblAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial46.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial46.Location = New System.Drawing.Point(30, 220)
        Me.lblAnalysisSpecial46.Name = "lblAnalysisSpecial46"
        Me.lblAnalysisSpecial46.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial46.TabIndex = 110
        Me.lblAnalysisSpecial46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial38
        '
        Me.lblAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial38.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial38.Location = New System.Drawing.Point(178, 176)
        Me.lblAnalysisSpecial38.Name = "lblAnalysisSpecial38"
        Me.lblAnalysisSpecial38.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysisSpecial38.TabIndex = 109
        Me.lblAnalysisSpecial38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial39
        '
        Me.lblAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial39.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial39.Location = New System.Drawing.Point(253, 176)
        Me.lblAnalysisSpecial39.Name = "lblAnalysisSpecial39"
        Me.lblAnalysisSpecial39.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial39.TabIndex = 108
        Me.lblAnalysisSpecial39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial40
        '
        Me.lblAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial40.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial40.Location = New System.Drawing.Point(327, 176)
        Me.lblAnalysisSpecial40.Name = "lblAnalysisSpecial40"
        Me.lblAnalysisSpecial40.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial40.TabIndex = 107
        Me.lblAnalysisSpecial40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial41
        '
        Me.lblAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial41.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial41.Location = New System.Drawing.Point(30, 198)
        Me.lblAnalysisSpecial41.Name = "lblAnalysisSpecial41"
        Me.lblAnalysisSpecial41.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial41.TabIndex = 106
        Me.lblAnalysisSpecial41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial42
        '
        Me.lblAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial42.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial42.Location = New System.Drawing.Point(104, 198)
        Me.lblAnalysisSpecial42.Name = "lblAnalysisSpecial42"
        Me.lblAnalysisSpecial42.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial42.TabIndex = 105
        Me.lblAnalysisSpecial42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial43
        '
        Me.lblAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial43.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial43.Location = New System.Drawing.Point(178, 198)
        Me.lblAnalysisSpecial43.Name = "lblAnalysisSpecial43"
        Me.lblAnalysisSpecial43.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysisSpecial43.TabIndex = 104
        Me.lblAnalysisSpecial43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial44
        '
        Me.lblAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial44.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial44.Location = New System.Drawing.Point(253, 198)
        Me.lblAnalysisSpecial44.Name = "lblAnalysisSpecial44"
        Me.lblAnalysisSpecial44.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial44.TabIndex = 103
        Me.lblAnalysisSpecial44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial45
        '
        Me.lblAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial45.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial45.Location = New System.Drawing.Point(327, 198)
        Me.lblAnalysisSpecial45.Name = "lblAnalysisSpecial45"
        Me.lblAnalysisSpecial45.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial45.TabIndex = 102
        Me.lblAnalysisSpecial45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial37
        '
        Me.lblAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial37.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial37.Location = New System.Drawing.Point(104, 176)
        Me.lblAnalysisSpecial37.Name = "lblAnalysisSpecial37"
        Me.lblAnalysisSpecial37.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial37.TabIndex = 101
        Me.lblAnalysisSpecial37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial29
        '
        Me.lblAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial29.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial29.Location = New System.Drawing.Point(253, 131)
        Me.lblAnalysisSpecial29.Name = "lblAnalysisSpecial29"
        Me.lblAnalysisSpecial29.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial29.TabIndex = 100
        Me.lblAnalysisSpecial29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial30
        '
        Me.lblAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial30.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial30.Location = New System.Drawing.Point(327, 131)
        Me.lblAnalysisSpecial30.Name = "lblAnalysisSpecial30"
        Me.lblAnalysisSpecial30.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial30.TabIndex = 99
        Me.lblAnalysisSpecial30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial31
        '
        Me.lblAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial31.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial31.Location = New System.Drawing.Point(30, 153)
        Me.lblAnalysisSpecial31.Name = "lblAnalysisSpecial31"
        Me.lblAnalysisSpecial31.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial31.TabIndex = 98
        Me.lblAnalysisSpecial31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial32
        '
        Me.lblAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial32.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial32.Location = New System.Drawing.Point(104, 153)
        Me.lblAnalysisSpecial32.Name = "lblAnalysisSpecial32"
        Me.lblAnalysisSpecial32.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial32.TabIndex = 97
        Me.lblAnalysisSpecial32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial33
        '
        Me.lblAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial33.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial33.Location = New System.Drawing.Point(178, 153)
        Me.lblAnalysisSpecial33.Name = "lblAnalysisSpecial33"
        Me.lblAnalysisSpecial33.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysisSpecial33.TabIndex = 96
        Me.lblAnalysisSpecial33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial34
        '
        Me.lblAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial34.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial34.Location = New System.Drawing.Point(253, 153)
        Me.lblAnalysisSpecial34.Name = "lblAnalysisSpecial34"
        Me.lblAnalysisSpecial34.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial34.TabIndex = 95
        Me.lblAnalysisSpecial34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial35
        '
        Me.lblAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial35.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial35.Location = New System.Drawing.Point(327, 153)
        Me.lblAnalysisSpecial35.Name = "lblAnalysisSpecial35"
        Me.lblAnalysisSpecial35.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial35.TabIndex = 94
        Me.lblAnalysisSpecial35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial36
        '
        Me.lblAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial36.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial36.Location = New System.Drawing.Point(30, 176)
        Me.lblAnalysisSpecial36.Name = "lblAnalysisSpecial36"
        Me.lblAnalysisSpecial36.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial36.TabIndex = 93
        Me.lblAnalysisSpecial36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial28
        '
        Me.lblAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial28.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial28.Location = New System.Drawing.Point(178, 131)
        Me.lblAnalysisSpecial28.Name = "lblAnalysisSpecial28"
        Me.lblAnalysisSpecial28.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysisSpecial28.TabIndex = 92
        Me.lblAnalysisSpecial28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial20
        '
        Me.lblAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial20.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial20.Location = New System.Drawing.Point(327, 87)
        Me.lblAnalysisSpecial20.Name = "lblAnalysisSpecial20"
        Me.lblAnalysisSpecial20.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial20.TabIndex = 91
        Me.lblAnalysisSpecial20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial21
        '
        Me.lblAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial21.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial21.Location = New System.Drawing.Point(30, 109)
        Me.lblAnalysisSpecial21.Name = "lblAnalysisSpecial21"
        Me.lblAnalysisSpecial21.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial21.TabIndex = 90
        Me.lblAnalysisSpecial21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial22
        '
        Me.lblAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial22.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial22.Location = New System.Drawing.Point(104, 109)
        Me.lblAnalysisSpecial22.Name = "lblAnalysisSpecial22"
        Me.lblAnalysisSpecial22.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial22.TabIndex = 89
        Me.lblAnalysisSpecial22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial23
        '
        Me.lblAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial23.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial23.Location = New System.Drawing.Point(178, 109)
        Me.lblAnalysisSpecial23.Name = "lblAnalysisSpecial23"
        Me.lblAnalysisSpecial23.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysisSpecial23.TabIndex = 88
        Me.lblAnalysisSpecial23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial24
        '
        Me.lblAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial24.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial24.Location = New System.Drawing.Point(253, 109)
        Me.lblAnalysisSpecial24.Name = "lblAnalysisSpecial24"
        Me.lblAnalysisSpecial24.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial24.TabIndex = 87
        Me.lblAnalysisSpecial24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial25
        '
        Me.lblAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial25.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial25.Location = New System.Drawing.Point(327, 108)
        Me.lblAnalysisSpecial25.Name = "lblAnalysisSpecial25"
        Me.lblAnalysisSpecial25.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial25.TabIndex = 86
        Me.lblAnalysisSpecial25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial26
        '
        Me.lblAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial26.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial26.Location = New System.Drawing.Point(30, 130)
        Me.lblAnalysisSpecial26.Name = "lblAnalysisSpecial26"
        Me.lblAnalysisSpecial26.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial26.TabIndex = 85
        Me.lblAnalysisSpecial26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial27
        '
        Me.lblAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial27.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial27.Location = New System.Drawing.Point(104, 131)
        Me.lblAnalysisSpecial27.Name = "lblAnalysisSpecial27"
        Me.lblAnalysisSpecial27.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial27.TabIndex = 84
        Me.lblAnalysisSpecial27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial19
        '
        Me.lblAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial19.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial19.Location = New System.Drawing.Point(253, 87)
        Me.lblAnalysisSpecial19.Name = "lblAnalysisSpecial19"
        Me.lblAnalysisSpecial19.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial19.TabIndex = 83
        Me.lblAnalysisSpecial19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial11
        '
        Me.lblAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial11.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial11.Location = New System.Drawing.Point(30, 65)
        Me.lblAnalysisSpecial11.Name = "lblAnalysisSpecial11"
        Me.lblAnalysisSpecial11.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial11.TabIndex = 82
        Me.lblAnalysisSpecial11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial12
        '
        Me.lblAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial12.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial12.Location = New System.Drawing.Point(104, 65)
        Me.lblAnalysisSpecial12.Name = "lblAnalysisSpecial12"
        Me.lblAnalysisSpecial12.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial12.TabIndex = 81
        Me.lblAnalysisSpecial12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysisSpecial13
        '
        Me.lblAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial13.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial13.Location = New System.Drawing.Point(178, 65)
        Me.lblAnalysisSpecial13.Name = "lblAnalysisSpecial13"
    End Sub

End Class
