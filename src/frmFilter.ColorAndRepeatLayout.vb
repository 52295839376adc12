Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'grpColorAll
        '
        Me.grpColorAll.Controls.Add(Me.grpColorGreenStatistic)
        Me.grpColorAll.Controls.Add(Me.grpColorBlueStatistic)
        Me.grpColorAll.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpColorAll.ForeColor = System.Drawing.Color.Blue
        Me.grpColorAll.Location = New System.Drawing.Point(8, 7)
        Me.grpColorAll.Name = "grpColorAll"
        Me.grpColorAll.Size = New System.Drawing.Size(590, 231)
        Me.grpColorAll.TabIndex = 35
        Me.grpColorAll.TabStop = False
        Me.grpColorAll.Text = "顏色類"
        '
        'grpSuccessiveColorStatistic
        '
        Me.grpSuccessiveColorStatistic.Controls.Add(Me.btnSuccessiveColorStatistic)
        Me.grpSuccessiveColorStatistic.Location = New System.Drawing.Point(360, 182)
        Me.grpSuccessiveColorStatistic.Name = "grpSuccessiveColorStatistic"
        Me.grpSuccessiveColorStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSuccessiveColorStatistic.TabIndex = 34
        Me.grpSuccessiveColorStatistic.TabStop = False
        '
        'btnSuccessiveColorStatistic
        '
        Me.btnSuccessiveColorStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSuccessiveColorStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSuccessiveColorStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessiveColorStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSuccessiveColorStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSuccessiveColorStatistic.Name = "btnSuccessiveColorStatistic"
        Me.btnSuccessiveColorStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSuccessiveColorStatistic.TabIndex = 133
        Me.btnSuccessiveColorStatistic.Text = "有6個連續相同顏色出現過嗎?"
        Me.btnSuccessiveColorStatistic.UseVisualStyleBackColor = False
        '
        'grpSuccessiveColor
        '
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor3)
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor6)
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor2)
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor5)
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor0)
        Me.grpSuccessiveColor.Controls.Add(Me.optSuccessiveColor4)
        Me.grpSuccessiveColor.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpSuccessiveColor.ForeColor = System.Drawing.Color.Blue
        Me.grpSuccessiveColor.Location = New System.Drawing.Point(8, 182)
        Me.grpSuccessiveColor.Name = "grpSuccessiveColor"
        Me.grpSuccessiveColor.Size = New System.Drawing.Size(352, 42)
        Me.grpSuccessiveColor.TabIndex = 33
        Me.grpSuccessiveColor.TabStop = False
        Me.grpSuccessiveColor.Text = "連續相同顏色選擇 例如 : (1, 2, 8, 13, 18, 23)"
        '
        'optSuccessiveColor3
        '
        Me.optSuccessiveColor3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor3.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor3.Location = New System.Drawing.Point(120, 14)
        Me.optSuccessiveColor3.Name = "optSuccessiveColor3"
        Me.optSuccessiveColor3.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor3.TabIndex = 2
        Me.optSuccessiveColor3.Text = "無三連"
        Me.optSuccessiveColor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor3.UseVisualStyleBackColor = True
        '
        'optSuccessiveColor6
        '
        Me.optSuccessiveColor6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor6.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor6.Location = New System.Drawing.Point(288, 14)
        Me.optSuccessiveColor6.Name = "optSuccessiveColor6"
        Me.optSuccessiveColor6.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor6.TabIndex = 5
        Me.optSuccessiveColor6.Text = "無六連"
        Me.optSuccessiveColor6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor6.UseVisualStyleBackColor = True
        '
        'optSuccessiveColor2
        '
        Me.optSuccessiveColor2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor2.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor2.Location = New System.Drawing.Point(64, 14)
        Me.optSuccessiveColor2.Name = "optSuccessiveColor2"
        Me.optSuccessiveColor2.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor2.TabIndex = 1
        Me.optSuccessiveColor2.Text = "無二連"
        Me.optSuccessiveColor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor2.UseVisualStyleBackColor = True
        '
        'optSuccessiveColor5
        '
        Me.optSuccessiveColor5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor5.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor5.Location = New System.Drawing.Point(232, 14)
        Me.optSuccessiveColor5.Name = "optSuccessiveColor5"
        Me.optSuccessiveColor5.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor5.TabIndex = 4
        Me.optSuccessiveColor5.Text = "無五連"
        Me.optSuccessiveColor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor5.UseVisualStyleBackColor = True
        '
        'optSuccessiveColor0
        '
        Me.optSuccessiveColor0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor0.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor0.Location = New System.Drawing.Point(8, 14)
        Me.optSuccessiveColor0.Name = "optSuccessiveColor0"
        Me.optSuccessiveColor0.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor0.TabIndex = 0
        Me.optSuccessiveColor0.Text = "無限制"
        Me.optSuccessiveColor0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor0.UseVisualStyleBackColor = True
        '
        'optSuccessiveColor4
        '
        Me.optSuccessiveColor4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveColor4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveColor4.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveColor4.Location = New System.Drawing.Point(176, 14)
        Me.optSuccessiveColor4.Name = "optSuccessiveColor4"
        Me.optSuccessiveColor4.Size = New System.Drawing.Size(56, 21)
        Me.optSuccessiveColor4.TabIndex = 3
        Me.optSuccessiveColor4.Text = "無四連"
        Me.optSuccessiveColor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveColor4.UseVisualStyleBackColor = True
        '
        'grpColorStatistic
        '
        Me.grpColorStatistic.Controls.Add(Me.btnColorStatistic)
        Me.grpColorStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpColorStatistic.Name = "grpColorStatistic"
        Me.grpColorStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpColorStatistic.TabIndex = 32
        Me.grpColorStatistic.TabStop = False
        '
        'btnColorStatistic
        '
        Me.btnColorStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnColorStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnColorStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnColorStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnColorStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnColorStatistic.Name = "btnColorStatistic"
        Me.btnColorStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnColorStatistic.TabIndex = 132
        Me.btnColorStatistic.Text = "有1隻顏色波出現過嗎?"
        Me.btnColorStatistic.UseVisualStyleBackColor = False
        '
        'grpColorRed
        '
        Me.grpColorRed.Controls.Add(Me.optColorRed3)
        Me.grpColorRed.Controls.Add(Me.optColorRed6)
        Me.grpColorRed.Controls.Add(Me.optColorRed2)
        Me.grpColorRed.Controls.Add(Me.optColorRed5)
        Me.grpColorRed.Controls.Add(Me.optColorRed0)
        Me.grpColorRed.Controls.Add(Me.optColorRed4)
        Me.grpColorRed.Controls.Add(Me.optColorRed1)
        Me.grpColorRed.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpColorRed.ForeColor = System.Drawing.Color.Blue
        Me.grpColorRed.Location = New System.Drawing.Point(8, 56)
        Me.grpColorRed.Name = "grpColorRed"
        Me.grpColorRed.Size = New System.Drawing.Size(352, 42)
        Me.grpColorRed.TabIndex = 24
        Me.grpColorRed.TabStop = False
        Me.grpColorRed.Text = "紅色波數量選擇"
        '
        'optColorRed3
        '
        Me.optColorRed3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed3.ForeColor = System.Drawing.Color.Black
        Me.optColorRed3.Location = New System.Drawing.Point(152, 14)
        Me.optColorRed3.Name = "optColorRed3"
        Me.optColorRed3.Size = New System.Drawing.Size(48, 21)
        Me.optColorRed3.TabIndex = 2
        Me.optColorRed3.Text = "無三"
        Me.optColorRed3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed3.UseVisualStyleBackColor = True
        '
        'optColorRed6
        '
        Me.optColorRed6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed6.ForeColor = System.Drawing.Color.Black
        Me.optColorRed6.Location = New System.Drawing.Point(296, 14)
        Me.optColorRed6.Name = "optColorRed6"
        Me.optColorRed6.Size = New System.Drawing.Size(48, 21)
        Me.optColorRed6.TabIndex = 5
        Me.optColorRed6.Text = "無六"
        Me.optColorRed6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed6.UseVisualStyleBackColor = True
        '
        'optColorRed2
        '
        Me.optColorRed2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed2.ForeColor = System.Drawing.Color.Black
        Me.optColorRed2.Location = New System.Drawing.Point(104, 14)
        Me.optColorRed2.Name = "optColorRed2"
        Me.optColorRed2.Size = New System.Drawing.Size(48, 21)
        Me.optColorRed2.TabIndex = 1
        Me.optColorRed2.Text = "無二"
        Me.optColorRed2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed2.UseVisualStyleBackColor = True
        '
        'optColorRed5
        '
        Me.optColorRed5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed5.ForeColor = System.Drawing.Color.Black
        Me.optColorRed5.Location = New System.Drawing.Point(248, 14)
        Me.optColorRed5.Name = "optColorRed5"
        Me.optColorRed5.Size = New System.Drawing.Size(48, 21)
        Me.optColorRed5.TabIndex = 4
        Me.optColorRed5.Text = "無五"
        Me.optColorRed5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed5.UseVisualStyleBackColor = True
        '
        'optColorRed0
        '
        Me.optColorRed0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed0.ForeColor = System.Drawing.Color.Black
        Me.optColorRed0.Location = New System.Drawing.Point(8, 14)
        Me.optColorRed0.Name = "optColorRed0"
        Me.optColorRed0.Size = New System.Drawing.Size(56, 21)
        Me.optColorRed0.TabIndex = 0
        Me.optColorRed0.Text = "無限制"
        Me.optColorRed0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed0.UseVisualStyleBackColor = True
        '
        'optColorRed4
        '
        Me.optColorRed4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed4.ForeColor = System.Drawing.Color.Black
        Me.optColorRed4.Location = New System.Drawing.Point(200, 14)
        Me.optColorRed4.Name = "optColorRed4"
        Me.optColorRed4.Size = New System.Drawing.Size(48, 21)
        Me.optColorRed4.TabIndex = 3
        Me.optColorRed4.Text = "無四"
        Me.optColorRed4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed4.UseVisualStyleBackColor = True
        '
        'optColorRed1
        '
        Me.optColorRed1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorRed1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorRed1.ForeColor = System.Drawing.Color.Black
        Me.optColorRed1.Location = New System.Drawing.Point(64, 14)
        Me.optColorRed1.Name = "optColorRed1"
        Me.optColorRed1.Size = New System.Drawing.Size(40, 21)
        Me.optColorRed1.TabIndex = 1
        Me.optColorRed1.Text = "無"
        Me.optColorRed1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorRed1.UseVisualStyleBackColor = True
        '
        'grpColorGreen
        '
        Me.grpColorGreen.Controls.Add(Me.optColorGreen3)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen6)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen2)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen5)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen0)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen4)
        Me.grpColorGreen.Controls.Add(Me.optColorGreen1)
        Me.grpColorGreen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpColorGreen.ForeColor = System.Drawing.Color.Blue
        Me.grpColorGreen.Location = New System.Drawing.Point(8, 98)
        Me.grpColorGreen.Name = "grpColorGreen"
        Me.grpColorGreen.Size = New System.Drawing.Size(352, 42)
        Me.grpColorGreen.TabIndex = 24
        Me.grpColorGreen.TabStop = False
        Me.grpColorGreen.Text = "綠色波數量選擇"
        '
        'optColorGreen3
        '
        Me.optColorGreen3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen3.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen3.Location = New System.Drawing.Point(152, 14)
        Me.optColorGreen3.Name = "optColorGreen3"
        Me.optColorGreen3.Size = New System.Drawing.Size(48, 21)
        Me.optColorGreen3.TabIndex = 2
        Me.optColorGreen3.Text = "無三"
        Me.optColorGreen3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen3.UseVisualStyleBackColor = True
        '
        'optColorGreen6
        '
        Me.optColorGreen6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen6.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen6.Location = New System.Drawing.Point(296, 14)
        Me.optColorGreen6.Name = "optColorGreen6"
        Me.optColorGreen6.Size = New System.Drawing.Size(48, 21)
        Me.optColorGreen6.TabIndex = 5
        Me.optColorGreen6.Text = "無六"
        Me.optColorGreen6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen6.UseVisualStyleBackColor = True
        '
        'optColorGreen2
        '
        Me.optColorGreen2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen2.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen2.Location = New System.Drawing.Point(104, 14)
        Me.optColorGreen2.Name = "optColorGreen2"
        Me.optColorGreen2.Size = New System.Drawing.Size(48, 21)
        Me.optColorGreen2.TabIndex = 1
        Me.optColorGreen2.Text = "無二"
        Me.optColorGreen2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen2.UseVisualStyleBackColor = True
        '
        'optColorGreen5
        '
        Me.optColorGreen5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen5.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen5.Location = New System.Drawing.Point(248, 14)
        Me.optColorGreen5.Name = "optColorGreen5"
        Me.optColorGreen5.Size = New System.Drawing.Size(48, 21)
        Me.optColorGreen5.TabIndex = 4
        Me.optColorGreen5.Text = "無五"
        Me.optColorGreen5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen5.UseVisualStyleBackColor = True
        '
        'optColorGreen0
        '
        Me.optColorGreen0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen0.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen0.Location = New System.Drawing.Point(8, 14)
        Me.optColorGreen0.Name = "optColorGreen0"
        Me.optColorGreen0.Size = New System.Drawing.Size(56, 21)
        Me.optColorGreen0.TabIndex = 0
        Me.optColorGreen0.Text = "無限制"
        Me.optColorGreen0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen0.UseVisualStyleBackColor = True
        '
        'optColorGreen4
        '
        Me.optColorGreen4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen4.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen4.Location = New System.Drawing.Point(200, 14)
        Me.optColorGreen4.Name = "optColorGreen4"
        Me.optColorGreen4.Size = New System.Drawing.Size(48, 21)
        Me.optColorGreen4.TabIndex = 3
        Me.optColorGreen4.Text = "無四"
        Me.optColorGreen4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen4.UseVisualStyleBackColor = True
        '
        'optColorGreen1
        '
        Me.optColorGreen1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorGreen1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorGreen1.ForeColor = System.Drawing.Color.Black
        Me.optColorGreen1.Location = New System.Drawing.Point(64, 14)
        Me.optColorGreen1.Name = "optColorGreen1"
        Me.optColorGreen1.Size = New System.Drawing.Size(40, 21)
        Me.optColorGreen1.TabIndex = 1
        Me.optColorGreen1.Text = "無"
        Me.optColorGreen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorGreen1.UseVisualStyleBackColor = True
        '
        'grpColorBlue
        '
        Me.grpColorBlue.Controls.Add(Me.optColorBlue3)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue6)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue2)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue5)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue0)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue4)
        Me.grpColorBlue.Controls.Add(Me.optColorBlue1)
        Me.grpColorBlue.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpColorBlue.ForeColor = System.Drawing.Color.Blue
        Me.grpColorBlue.Location = New System.Drawing.Point(8, 140)
        Me.grpColorBlue.Name = "grpColorBlue"
        Me.grpColorBlue.Size = New System.Drawing.Size(352, 42)
        Me.grpColorBlue.TabIndex = 24
        Me.grpColorBlue.TabStop = False
        Me.grpColorBlue.Text = "藍色波數量選擇"
        '
        'optColorBlue3
        '
        Me.optColorBlue3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue3.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue3.Location = New System.Drawing.Point(152, 14)
        Me.optColorBlue3.Name = "optColorBlue3"
        Me.optColorBlue3.Size = New System.Drawing.Size(48, 21)
        Me.optColorBlue3.TabIndex = 2
        Me.optColorBlue3.Text = "無三"
        Me.optColorBlue3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue3.UseVisualStyleBackColor = True
        '
        'optColorBlue6
        '
        Me.optColorBlue6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue6.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue6.Location = New System.Drawing.Point(296, 14)
        Me.optColorBlue6.Name = "optColorBlue6"
        Me.optColorBlue6.Size = New System.Drawing.Size(48, 21)
        Me.optColorBlue6.TabIndex = 5
        Me.optColorBlue6.Text = "無六"
        Me.optColorBlue6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue6.UseVisualStyleBackColor = True
        '
        'optColorBlue2
        '
        Me.optColorBlue2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue2.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue2.Location = New System.Drawing.Point(104, 14)
        Me.optColorBlue2.Name = "optColorBlue2"
        Me.optColorBlue2.Size = New System.Drawing.Size(48, 21)
        Me.optColorBlue2.TabIndex = 1
        Me.optColorBlue2.Text = "無二"
        Me.optColorBlue2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue2.UseVisualStyleBackColor = True
        '
        'optColorBlue5
        '
        Me.optColorBlue5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue5.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue5.Location = New System.Drawing.Point(248, 14)
        Me.optColorBlue5.Name = "optColorBlue5"
        Me.optColorBlue5.Size = New System.Drawing.Size(48, 21)
        Me.optColorBlue5.TabIndex = 4
        Me.optColorBlue5.Text = "無五"
        Me.optColorBlue5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue5.UseVisualStyleBackColor = True
        '
        'optColorBlue0
        '
        Me.optColorBlue0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue0.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue0.Location = New System.Drawing.Point(8, 14)
        Me.optColorBlue0.Name = "optColorBlue0"
        Me.optColorBlue0.Size = New System.Drawing.Size(56, 21)
        Me.optColorBlue0.TabIndex = 0
        Me.optColorBlue0.Text = "無限制"
        Me.optColorBlue0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue0.UseVisualStyleBackColor = True
        '
        'optColorBlue4
        '
        Me.optColorBlue4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue4.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue4.Location = New System.Drawing.Point(200, 14)
        Me.optColorBlue4.Name = "optColorBlue4"
        Me.optColorBlue4.Size = New System.Drawing.Size(48, 21)
        Me.optColorBlue4.TabIndex = 3
        Me.optColorBlue4.Text = "無四"
        Me.optColorBlue4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue4.UseVisualStyleBackColor = True
        '
        'optColorBlue1
        '
        Me.optColorBlue1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optColorBlue1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optColorBlue1.ForeColor = System.Drawing.Color.Black
        Me.optColorBlue1.Location = New System.Drawing.Point(64, 14)
        Me.optColorBlue1.Name = "optColorBlue1"
        Me.optColorBlue1.Size = New System.Drawing.Size(40, 21)
        Me.optColorBlue1.TabIndex = 1
        Me.optColorBlue1.Text = "無"
        Me.optColorBlue1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optColorBlue1.UseVisualStyleBackColor = True
        '
        'grpColorRedStatistic
        '
        Me.grpColorRedStatistic.Controls.Add(Me.btnColorRedStatistic)
        Me.grpColorRedStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpColorRedStatistic.Name = "grpColorRedStatistic"
        Me.grpColorRedStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpColorRedStatistic.TabIndex = 32
        Me.grpColorRedStatistic.TabStop = False
        '
        'btnColorRedStatistic
        '
        Me.btnColorRedStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnColorRedStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnColorRedStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnColorRedStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnColorRedStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnColorRedStatistic.Name = "btnColorRedStatistic"
        Me.btnColorRedStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnColorRedStatistic.TabIndex = 132
        Me.btnColorRedStatistic.Text = "有6個紅色波出現過嗎?"
        Me.btnColorRedStatistic.UseVisualStyleBackColor = False
        '
        'grpColorGreenStatistic
        '
        Me.grpColorGreenStatistic.Controls.Add(Me.btnColorGreenStatistic)
        Me.grpColorGreenStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpColorGreenStatistic.Name = "grpColorGreenStatistic"
        Me.grpColorGreenStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpColorGreenStatistic.TabIndex = 32
        Me.grpColorGreenStatistic.TabStop = False
        '
        'btnColorGreenStatistic
        '
        Me.btnColorGreenStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnColorGreenStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnColorGreenStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnColorGreenStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnColorGreenStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnColorGreenStatistic.Name = "btnColorGreenStatistic"
        Me.btnColorGreenStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnColorGreenStatistic.TabIndex = 132
        Me.btnColorGreenStatistic.Text = "有6個綠色波出現過嗎?"
        Me.btnColorGreenStatistic.UseVisualStyleBackColor = False
        '
        'grpColorBlueStatistic
        '
        Me.grpColorBlueStatistic.Controls.Add(Me.btnColorBlueStatistic)
        Me.grpColorBlueStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpColorBlueStatistic.Name = "grpColorBlueStatistic"
        Me.grpColorBlueStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpColorBlueStatistic.TabIndex = 32
        Me.grpColorBlueStatistic.TabStop = False
        '
        'btnColorBlueStatistic
        '
        Me.btnColorBlueStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnColorBlueStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnColorBlueStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnColorBlueStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnColorBlueStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnColorBlueStatistic.Name = "btnColorBlueStatistic"
        Me.btnColorBlueStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnColorBlueStatistic.TabIndex = 132
        Me.btnColorBlueStatistic.Text = "有6個藍色波出現過嗎?"
        Me.btnColorBlueStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeat
        '
        Me.grpRepeat.Controls.Add(Me.grpRepeatSpecialStatistic)
        Me.grpRepeat.Controls.Add(Me.grpRepeatSpecial)
        Me.grpRepeat.Controls.Add(Me.grpDistributionStatistic)
        Me.grpRepeat.Controls.Add(Me.grpDistribution)
        Me.grpRepeat.Controls.Add(Me.grpRepeatLastStatistc)
        Me.grpRepeat.Controls.Add(Me.grpRepeatLast)
        Me.grpRepeat.Controls.Add(Me.grpRepeatAllRecord)
        Me.grpRepeat.Controls.Add(Me.grpRepeatAllRecordStatistic)
        Me.grpRepeat.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeat.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeat.Location = New System.Drawing.Point(8, 7)
        Me.grpRepeat.Name = "grpRepeat"
        Me.grpRepeat.Size = New System.Drawing.Size(590, 189)
        Me.grpRepeat.TabIndex = 34
        Me.grpRepeat.TabStop = False
        Me.grpRepeat.Text = "重複類"
        '
        'grpRepeatSpecialStatistic
        '
        Me.grpRepeatSpecialStatistic.Controls.Add(Me.btnRepeatSpecialStatistic)
        Me.grpRepeatSpecialStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpRepeatSpecialStatistic.Name = "grpRepeatSpecialStatistic"
        Me.grpRepeatSpecialStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatSpecialStatistic.TabIndex = 144
        Me.grpRepeatSpecialStatistic.TabStop = False
        '
        'btnRepeatSpecialStatistic
        '
        Me.btnRepeatSpecialStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeatSpecialStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatSpecialStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatSpecialStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatSpecialStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatSpecialStatistic.Name = "btnRepeatSpecialStatistic"
        Me.btnRepeatSpecialStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatSpecialStatistic.TabIndex = 132
        Me.btnRepeatSpecialStatistic.Text = "這期數內有重複特別號碼嗎?"
        Me.btnRepeatSpecialStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeatSpecial
        '
        Me.grpRepeatSpecial.Controls.Add(Me.optRepeatSpecial1)
        Me.grpRepeatSpecial.Controls.Add(Me.optRepeatSpecial0)
        Me.grpRepeatSpecial.Controls.Add(Me.nudRepeatSpecialDraw)
        Me.grpRepeatSpecial.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeatSpecial.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatSpecial.Location = New System.Drawing.Point(8, 140)
        Me.grpRepeatSpecial.Name = "grpRepeatSpecial"
        Me.grpRepeatSpecial.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatSpecial.TabIndex = 143
        Me.grpRepeatSpecial.TabStop = False
        Me.grpRepeatSpecial.Text = "重複近期特別號碼 (近1 至 156期)"
        '
        'optRepeatSpecial1
        '
        Me.optRepeatSpecial1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSpecial1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSpecial1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSpecial1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeatSpecial1.Name = "optRepeatSpecial1"
        Me.optRepeatSpecial1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeatSpecial1.TabIndex = 1
        Me.optRepeatSpecial1.Text = "無重複近 1 期特別號碼"
        Me.optRepeatSpecial1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSpecial1.UseVisualStyleBackColor = True
        '
        'optRepeatSpecial0
        '
        Me.optRepeatSpecial0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSpecial0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSpecial0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSpecial0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatSpecial0.Name = "optRepeatSpecial0"
        Me.optRepeatSpecial0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeatSpecial0.TabIndex = 0
        Me.optRepeatSpecial0.Text = "無限制"
        Me.optRepeatSpecial0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSpecial0.UseVisualStyleBackColor = True
        '
        'nudRepeatSpecialDraw
        '
        Me.nudRepeatSpecialDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatSpecialDraw.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudRepeatSpecialDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeatSpecialDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeatSpecialDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatSpecialDraw.Name = "nudRepeatSpecialDraw"
        Me.nudRepeatSpecialDraw.Size = New System.Drawing.Size(40, 19)
        Me.nudRepeatSpecialDraw.TabIndex = 2
        Me.nudRepeatSpecialDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grpDistributionStatistic
        '
        Me.grpDistributionStatistic.Controls.Add(Me.btnDistributionStatistic)
        Me.grpDistributionStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpDistributionStatistic.Name = "grpDistributionStatistic"
        Me.grpDistributionStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpDistributionStatistic.TabIndex = 137
        Me.grpDistributionStatistic.TabStop = False
        '
        'btnDistributionStatistic
        '
        Me.btnDistributionStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnDistributionStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDistributionStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnDistributionStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnDistributionStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnDistributionStatistic.Name = "btnDistributionStatistic"
        Me.btnDistributionStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnDistributionStatistic.TabIndex = 132
        Me.btnDistributionStatistic.Text = "相隔 0 期或以上中過6個號碼嗎?"
        Me.btnDistributionStatistic.UseVisualStyleBackColor = False
        '
        'grpDistribution
        '
        Me.grpDistribution.Controls.Add(Me.optDistribution4)
        Me.grpDistribution.Controls.Add(Me.optDistribution6)
        Me.grpDistribution.Controls.Add(Me.optDistribution5)
        Me.grpDistribution.Controls.Add(Me.optDistribution0)
        Me.grpDistribution.Controls.Add(Me.nudDistributionMean)
        Me.grpDistribution.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpDistribution.ForeColor = System.Drawing.Color.Blue
        Me.grpDistribution.Location = New System.Drawing.Point(8, 98)
        Me.grpDistribution.Name = "grpDistribution"
        Me.grpDistribution.Size = New System.Drawing.Size(352, 42)
        Me.grpDistribution.TabIndex = 136
        Me.grpDistribution.TabStop = False
        Me.grpDistribution.Text = "相隔期數分佈 (分隔位設定在 0 期)"
        '
        'optDistribution4
        '
        Me.optDistribution4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDistribution4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDistribution4.ForeColor = System.Drawing.Color.Black
        Me.optDistribution4.Location = New System.Drawing.Point(82, 14)
        Me.optDistribution4.Name = "optDistribution4"
        Me.optDistribution4.Size = New System.Drawing.Size(82, 21)
        Me.optDistribution4.TabIndex = 5
        Me.optDistribution4.Text = "無四重複"
        Me.optDistribution4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDistribution4.UseVisualStyleBackColor = True
        '
        'optDistribution6
        '
        Me.optDistribution6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDistribution6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDistribution6.ForeColor = System.Drawing.Color.Black
        Me.optDistribution6.Location = New System.Drawing.Point(246, 14)
        Me.optDistribution6.Name = "optDistribution6"
        Me.optDistribution6.Size = New System.Drawing.Size(82, 21)
        Me.optDistribution6.TabIndex = 7
        Me.optDistribution6.Text = "無六重複"
        Me.optDistribution6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDistribution6.UseVisualStyleBackColor = True
        '
        'optDistribution5
        '
        Me.optDistribution5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDistribution5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDistribution5.ForeColor = System.Drawing.Color.Black
        Me.optDistribution5.Location = New System.Drawing.Point(164, 14)
        Me.optDistribution5.Name = "optDistribution5"
        Me.optDistribution5.Size = New System.Drawing.Size(82, 21)
        Me.optDistribution5.TabIndex = 6
        Me.optDistribution5.Text = "無五重複"
        Me.optDistribution5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDistribution5.UseVisualStyleBackColor = True
        '
        'optDistribution0
        '
        Me.optDistribution0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDistribution0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDistribution0.ForeColor = System.Drawing.Color.Black
        Me.optDistribution0.Location = New System.Drawing.Point(8, 14)
        Me.optDistribution0.Name = "optDistribution0"
        Me.optDistribution0.Size = New System.Drawing.Size(74, 21)
        Me.optDistribution0.TabIndex = 0
        Me.optDistribution0.Text = "無限制"
        Me.optDistribution0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDistribution0.UseVisualStyleBackColor = True
        '
        'nudDistributionMean
        '
        Me.nudDistributionMean.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudDistributionMean.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudDistributionMean.Location = New System.Drawing.Point(304, 15)
        Me.nudDistributionMean.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudDistributionMean.Name = "nudDistributionMean"
        Me.nudDistributionMean.Size = New System.Drawing.Size(40, 19)
        Me.nudDistributionMean.TabIndex = 2
        '
        'grpRepeatLastStatistc
        '
        Me.grpRepeatLastStatistc.Controls.Add(Me.btnRepeatLastStatistic)
        Me.grpRepeatLastStatistc.Controls.Add(Me.nudRepeatLastStatistic)
        Me.grpRepeatLastStatistc.Location = New System.Drawing.Point(360, 14)
        Me.grpRepeatLastStatistc.Name = "grpRepeatLastStatistc"
        Me.grpRepeatLastStatistc.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatLastStatistc.TabIndex = 1
        Me.grpRepeatLastStatistc.TabStop = False
        '
        'btnRepeatLastStatistic
        '
        Me.btnRepeatLastStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnRepeatLastStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatLastStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatLastStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatLastStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatLastStatistic.Name = "btnRepeatLastStatistic"
        Me.btnRepeatLastStatistic.Size = New System.Drawing.Size(190, 21)
        Me.btnRepeatLastStatistic.TabIndex = 131
        Me.btnRepeatLastStatistic.Text = "有重複6個近1期號碼嗎?"
        Me.btnRepeatLastStatistic.UseVisualStyleBackColor = False
        '
        'nudRepeatLastStatistic
        '
        Me.nudRepeatLastStatistic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatLastStatistic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudRepeatLastStatistic.Location = New System.Drawing.Point(182, 14)
        Me.nudRepeatLastStatistic.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudRepeatLastStatistic.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatLastStatistic.Name = "nudRepeatLastStatistic"
        Me.nudRepeatLastStatistic.Size = New System.Drawing.Size(32, 21)
        Me.nudRepeatLastStatistic.TabIndex = 262
        Me.nudRepeatLastStatistic.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grpRepeatLast
        '
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast3)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast6)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast2)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast5)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast0)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast4)
        Me.grpRepeatLast.Controls.Add(Me.RadioButton10)
        Me.grpRepeatLast.Controls.Add(Me.optRepeatLast1)
        Me.grpRepeatLast.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeatLast.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatLast.Location = New System.Drawing.Point(8, 14)
        Me.grpRepeatLast.Name = "grpRepeatLast"
        Me.grpRepeatLast.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatLast.TabIndex = 0
        Me.grpRepeatLast.TabStop = False
        Me.grpRepeatLast.Text = "重複近1期號碼選擇 (比較6個號碼)"
        '
        'optRepeatLast3
        '
        Me.optRepeatLast3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast3.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast3.Location = New System.Drawing.Point(152, 14)
        Me.optRepeatLast3.Name = "optRepeatLast3"
        Me.optRepeatLast3.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatLast3.TabIndex = 10
        Me.optRepeatLast3.Text = "無三"
        Me.optRepeatLast3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast3.UseVisualStyleBackColor = True
        '
        'optRepeatLast6
        '
        Me.optRepeatLast6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast6.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast6.Location = New System.Drawing.Point(296, 14)
        Me.optRepeatLast6.Name = "optRepeatLast6"
        Me.optRepeatLast6.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatLast6.TabIndex = 13
        Me.optRepeatLast6.Text = "無六"
        Me.optRepeatLast6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast6.UseVisualStyleBackColor = True
        '
        'optRepeatLast2
        '
        Me.optRepeatLast2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast2.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast2.Location = New System.Drawing.Point(104, 14)
        Me.optRepeatLast2.Name = "optRepeatLast2"
        Me.optRepeatLast2.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatLast2.TabIndex = 8
        Me.optRepeatLast2.Text = "無二"
        Me.optRepeatLast2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast2.UseVisualStyleBackColor = True
        '
        'optRepeatLast5
        '
        Me.optRepeatLast5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast5.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast5.Location = New System.Drawing.Point(248, 14)
        Me.optRepeatLast5.Name = "optRepeatLast5"
        Me.optRepeatLast5.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatLast5.TabIndex = 12
        Me.optRepeatLast5.Text = "無五"
        Me.optRepeatLast5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast5.UseVisualStyleBackColor = True
        '
        'optRepeatLast0
        '
        Me.optRepeatLast0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatLast0.Name = "optRepeatLast0"
        Me.optRepeatLast0.Size = New System.Drawing.Size(56, 21)
        Me.optRepeatLast0.TabIndex = 7
        Me.optRepeatLast0.Text = "無限制"
        Me.optRepeatLast0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast0.UseVisualStyleBackColor = True
        '
        'optRepeatLast4
        '
        Me.optRepeatLast4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast4.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast4.Location = New System.Drawing.Point(200, 14)
        Me.optRepeatLast4.Name = "optRepeatLast4"
        Me.optRepeatLast4.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatLast4.TabIndex = 11
        Me.optRepeatLast4.Text = "無四"
        Me.optRepeatLast4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast4.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton10.ForeColor = System.Drawing.Color.Black
        Me.RadioButton10.Location = New System.Drawing.Point(40, 14)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(24, 21)
        Me.RadioButton10.TabIndex = 6
        Me.RadioButton10.Text = "無"
        Me.RadioButton10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'optRepeatLast1
        '
        Me.optRepeatLast1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatLast1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatLast1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatLast1.Location = New System.Drawing.Point(64, 14)
        Me.optRepeatLast1.Name = "optRepeatLast1"
        Me.optRepeatLast1.Size = New System.Drawing.Size(40, 21)
        Me.optRepeatLast1.TabIndex = 9
        Me.optRepeatLast1.Text = "無"
        Me.optRepeatLast1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatLast1.UseVisualStyleBackColor = True
        '
        'grpRepeatAllRecord
        '
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord3)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord6)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord2)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord5)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord0)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord4)
        Me.grpRepeatAllRecord.Controls.Add(Me.RadioButton11)
        Me.grpRepeatAllRecord.Controls.Add(Me.optRepeatAllRecord1)
        Me.grpRepeatAllRecord.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeatAllRecord.ForeColor = System.Drawing.Color.Red
        Me.grpRepeatAllRecord.Location = New System.Drawing.Point(8, 56)
        Me.grpRepeatAllRecord.Name = "grpRepeatAllRecord"
        Me.grpRepeatAllRecord.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatAllRecord.TabIndex = 0
        Me.grpRepeatAllRecord.TabStop = False
        Me.grpRepeatAllRecord.Text = "重複所有攪珠結果選擇 (比較6個號碼) (計算時間非常之長)"
        '
        'optRepeatAllRecord3
        '
        Me.optRepeatAllRecord3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord3.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord3.Location = New System.Drawing.Point(152, 14)
        Me.optRepeatAllRecord3.Name = "optRepeatAllRecord3"
        Me.optRepeatAllRecord3.Size = New System.Drawing.Size(48, 21)
    End Sub

#End Region

End Class
