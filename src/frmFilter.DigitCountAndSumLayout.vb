Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        'optDiffSecondDigitCount3
        Me.optDiffSecondDigitCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffSecondDigitCount3.ForeColor = System.Drawing.Color.Black
        Me.optDiffSecondDigitCount3.Location = New System.Drawing.Point(152, 14)
        Me.optDiffSecondDigitCount3.Name = "optDiffSecondDigitCount3"
        Me.optDiffSecondDigitCount3.Size = New System.Drawing.Size(64, 21)
        Me.optDiffSecondDigitCount3.TabIndex = 2
        Me.optDiffSecondDigitCount3.Text = "有三不同"
        Me.optDiffSecondDigitCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffSecondDigitCount3.UseVisualStyleBackColor = True
        'optDiffSecondDigitCount2
        Me.optDiffSecondDigitCount2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffSecondDigitCount2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffSecondDigitCount2.ForeColor = System.Drawing.Color.Black
        Me.optDiffSecondDigitCount2.Location = New System.Drawing.Point(88, 14)
        Me.optDiffSecondDigitCount2.Name = "optDiffSecondDigitCount2"
        Me.optDiffSecondDigitCount2.Size = New System.Drawing.Size(64, 21)
        Me.optDiffSecondDigitCount2.TabIndex = 1
        Me.optDiffSecondDigitCount2.Text = "有二不同"
        Me.optDiffSecondDigitCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffSecondDigitCount2.UseVisualStyleBackColor = True
        'optDiffSecondDigitCount5
        Me.optDiffSecondDigitCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffSecondDigitCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffSecondDigitCount5.ForeColor = System.Drawing.Color.Black
        Me.optDiffSecondDigitCount5.Location = New System.Drawing.Point(280, 14)
        Me.optDiffSecondDigitCount5.Name = "optDiffSecondDigitCount5"
        Me.optDiffSecondDigitCount5.Size = New System.Drawing.Size(64, 21)
        Me.optDiffSecondDigitCount5.TabIndex = 4
        Me.optDiffSecondDigitCount5.Text = "有五不同"
        Me.optDiffSecondDigitCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffSecondDigitCount5.UseVisualStyleBackColor = True
        'optDiffSecondDigitCount0
        Me.optDiffSecondDigitCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffSecondDigitCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffSecondDigitCount0.ForeColor = System.Drawing.Color.Black
        Me.optDiffSecondDigitCount0.Location = New System.Drawing.Point(8, 14)
        Me.optDiffSecondDigitCount0.Name = "optDiffSecondDigitCount0"
        Me.optDiffSecondDigitCount0.Size = New System.Drawing.Size(80, 21)
        Me.optDiffSecondDigitCount0.TabIndex = 0
        Me.optDiffSecondDigitCount0.Text = "無限制"
        Me.optDiffSecondDigitCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffSecondDigitCount0.UseVisualStyleBackColor = True
        'optDiffSecondDigitCount4
        Me.optDiffSecondDigitCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffSecondDigitCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffSecondDigitCount4.ForeColor = System.Drawing.Color.Black
        Me.optDiffSecondDigitCount4.Location = New System.Drawing.Point(216, 14)
        Me.optDiffSecondDigitCount4.Name = "optDiffSecondDigitCount4"
        Me.optDiffSecondDigitCount4.Size = New System.Drawing.Size(64, 21)
        Me.optDiffSecondDigitCount4.TabIndex = 3
        Me.optDiffSecondDigitCount4.Text = "有四不同"
        Me.optDiffSecondDigitCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffSecondDigitCount4.UseVisualStyleBackColor = True
        'grpDiffSecondDigitCountStatistic
        Me.grpDiffSecondDigitCountStatistic.Controls.Add(Me.btnDiffSecondDigitCountStatistic)
        Me.grpDiffSecondDigitCountStatistic.Location = New System.Drawing.Point(358, 224)
        Me.grpDiffSecondDigitCountStatistic.Name = "grpDiffSecondDigitCountStatistic"
        Me.grpDiffSecondDigitCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpDiffSecondDigitCountStatistic.TabIndex = 30
        Me.grpDiffSecondDigitCountStatistic.TabStop = False
        'btnDiffSecondDigitCountStatistic
        Me.btnDiffSecondDigitCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnDiffSecondDigitCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDiffSecondDigitCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnDiffSecondDigitCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnDiffSecondDigitCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnDiffSecondDigitCountStatistic.Name = "btnDiffSecondDigitCountStatistic"
        Me.btnDiffSecondDigitCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnDiffSecondDigitCountStatistic.TabIndex = 134
        Me.btnDiffSecondDigitCountStatistic.Text = "有5個不同十位同時出現過嗎?"
        Me.btnDiffSecondDigitCountStatistic.UseVisualStyleBackColor = False
        'grpDiffLastDigitCountStatistic
        Me.grpDiffLastDigitCountStatistic.Controls.Add(Me.btnDiffLastDigitCountStatistic)
        Me.grpDiffLastDigitCountStatistic.Location = New System.Drawing.Point(360, 182)
        Me.grpDiffLastDigitCountStatistic.Name = "grpDiffLastDigitCountStatistic"
        Me.grpDiffLastDigitCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpDiffLastDigitCountStatistic.TabIndex = 28
        Me.grpDiffLastDigitCountStatistic.TabStop = False
        'btnDiffLastDigitCountStatistic
        Me.btnDiffLastDigitCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnDiffLastDigitCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDiffLastDigitCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnDiffLastDigitCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnDiffLastDigitCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnDiffLastDigitCountStatistic.Name = "btnDiffLastDigitCountStatistic"
        Me.btnDiffLastDigitCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnDiffLastDigitCountStatistic.TabIndex = 134
        Me.btnDiffLastDigitCountStatistic.Text = "有6個不同個位同時出現過嗎?"
        Me.btnDiffLastDigitCountStatistic.UseVisualStyleBackColor = False
        'grpDiffLastDigitCount
        Me.grpDiffLastDigitCount.Controls.Add(Me.optDiffLastDigitCount3)
        Me.grpDiffLastDigitCount.Controls.Add(Me.optDiffLastDigitCount6)
        Me.grpDiffLastDigitCount.Controls.Add(Me.optDiffLastDigitCount5)
        Me.grpDiffLastDigitCount.Controls.Add(Me.optDiffLastDigitCount0)
        Me.grpDiffLastDigitCount.Controls.Add(Me.optDiffLastDigitCount4)
        Me.grpDiffLastDigitCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDiffLastDigitCount.ForeColor = System.Drawing.Color.Blue
        Me.grpDiffLastDigitCount.Location = New System.Drawing.Point(8, 182)
        Me.grpDiffLastDigitCount.Name = "grpDiffLastDigitCount"
        Me.grpDiffLastDigitCount.Size = New System.Drawing.Size(352, 42)
        Me.grpDiffLastDigitCount.TabIndex = 27
        Me.grpDiffLastDigitCount.TabStop = False
        Me.grpDiffLastDigitCount.Text = "不同個位數量選擇 例如 : (1, 12, 23, 34, 45)"
        'optDiffLastDigitCount3
        Me.optDiffLastDigitCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffLastDigitCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffLastDigitCount3.ForeColor = System.Drawing.Color.Black
        Me.optDiffLastDigitCount3.Location = New System.Drawing.Point(88, 14)
        Me.optDiffLastDigitCount3.Name = "optDiffLastDigitCount3"
        Me.optDiffLastDigitCount3.Size = New System.Drawing.Size(64, 21)
        Me.optDiffLastDigitCount3.TabIndex = 2
        Me.optDiffLastDigitCount3.Text = "有三不同"
        Me.optDiffLastDigitCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffLastDigitCount3.UseVisualStyleBackColor = True
        'optDiffLastDigitCount6
        Me.optDiffLastDigitCount6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffLastDigitCount6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffLastDigitCount6.ForeColor = System.Drawing.Color.Black
        Me.optDiffLastDigitCount6.Location = New System.Drawing.Point(280, 14)
        Me.optDiffLastDigitCount6.Name = "optDiffLastDigitCount6"
        Me.optDiffLastDigitCount6.Size = New System.Drawing.Size(64, 21)
        Me.optDiffLastDigitCount6.TabIndex = 5
        Me.optDiffLastDigitCount6.Text = "有六不同"
        Me.optDiffLastDigitCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffLastDigitCount6.UseVisualStyleBackColor = True
        'optDiffLastDigitCount5
        Me.optDiffLastDigitCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffLastDigitCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffLastDigitCount5.ForeColor = System.Drawing.Color.Black
        Me.optDiffLastDigitCount5.Location = New System.Drawing.Point(216, 14)
        Me.optDiffLastDigitCount5.Name = "optDiffLastDigitCount5"
        Me.optDiffLastDigitCount5.Size = New System.Drawing.Size(64, 21)
        Me.optDiffLastDigitCount5.TabIndex = 4
        Me.optDiffLastDigitCount5.Text = "有五不同"
        Me.optDiffLastDigitCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffLastDigitCount5.UseVisualStyleBackColor = True
        'optDiffLastDigitCount0
        Me.optDiffLastDigitCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffLastDigitCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffLastDigitCount0.ForeColor = System.Drawing.Color.Black
        Me.optDiffLastDigitCount0.Location = New System.Drawing.Point(8, 14)
        Me.optDiffLastDigitCount0.Name = "optDiffLastDigitCount0"
        Me.optDiffLastDigitCount0.Size = New System.Drawing.Size(80, 21)
        Me.optDiffLastDigitCount0.TabIndex = 0
        Me.optDiffLastDigitCount0.Text = "無限制"
        Me.optDiffLastDigitCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffLastDigitCount0.UseVisualStyleBackColor = True
        'optDiffLastDigitCount4
        Me.optDiffLastDigitCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optDiffLastDigitCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optDiffLastDigitCount4.ForeColor = System.Drawing.Color.Black
        Me.optDiffLastDigitCount4.Location = New System.Drawing.Point(152, 14)
        Me.optDiffLastDigitCount4.Name = "optDiffLastDigitCount4"
        Me.optDiffLastDigitCount4.Size = New System.Drawing.Size(64, 21)
        Me.optDiffLastDigitCount4.TabIndex = 3
        Me.optDiffLastDigitCount4.Text = "有四不同"
        Me.optDiffLastDigitCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optDiffLastDigitCount4.UseVisualStyleBackColor = True
        'grpPrimeCountStatistic
        Me.grpPrimeCountStatistic.Controls.Add(Me.btnPrimeCountStatistic)
        Me.grpPrimeCountStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpPrimeCountStatistic.Name = "grpPrimeCountStatistic"
        Me.grpPrimeCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpPrimeCountStatistic.TabIndex = 26
        Me.grpPrimeCountStatistic.TabStop = False
        'btnPrimeCountStatistic
        Me.btnPrimeCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnPrimeCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnPrimeCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnPrimeCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnPrimeCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnPrimeCountStatistic.Name = "btnPrimeCountStatistic"
        Me.btnPrimeCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnPrimeCountStatistic.TabIndex = 134
        Me.btnPrimeCountStatistic.Text = "有6個質數同時出現過嗎?"
        Me.btnPrimeCountStatistic.UseVisualStyleBackColor = False
        'grpLastDigitCount
        Me.grpLastDigitCount.Controls.Add(Me.optLastDigitCount3)
        Me.grpLastDigitCount.Controls.Add(Me.optLastDigitCount2)
        Me.grpLastDigitCount.Controls.Add(Me.optLastDigitCount5)
        Me.grpLastDigitCount.Controls.Add(Me.optLastDigitCount0)
        Me.grpLastDigitCount.Controls.Add(Me.optLastDigitCount4)
        Me.grpLastDigitCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLastDigitCount.ForeColor = System.Drawing.Color.Blue
        Me.grpLastDigitCount.Location = New System.Drawing.Point(8, 98)
        Me.grpLastDigitCount.Name = "grpLastDigitCount"
        Me.grpLastDigitCount.Size = New System.Drawing.Size(352, 42)
        Me.grpLastDigitCount.TabIndex = 24
        Me.grpLastDigitCount.TabStop = False
        Me.grpLastDigitCount.Text = "相同個位數量選擇 例如 : (3, 23, 43)"
        'optLastDigitCount3
        Me.optLastDigitCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigitCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigitCount3.ForeColor = System.Drawing.Color.Black
        Me.optLastDigitCount3.Location = New System.Drawing.Point(152, 14)
        Me.optLastDigitCount3.Name = "optLastDigitCount3"
        Me.optLastDigitCount3.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigitCount3.TabIndex = 2
        Me.optLastDigitCount3.Text = "無三相同"
        Me.optLastDigitCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigitCount3.UseVisualStyleBackColor = True
        'optLastDigitCount2
        Me.optLastDigitCount2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigitCount2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigitCount2.ForeColor = System.Drawing.Color.Black
        Me.optLastDigitCount2.Location = New System.Drawing.Point(88, 14)
        Me.optLastDigitCount2.Name = "optLastDigitCount2"
        Me.optLastDigitCount2.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigitCount2.TabIndex = 1
        Me.optLastDigitCount2.Text = "無二相同"
        Me.optLastDigitCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigitCount2.UseVisualStyleBackColor = True
        'optLastDigitCount5
        Me.optLastDigitCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigitCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigitCount5.ForeColor = System.Drawing.Color.Black
        Me.optLastDigitCount5.Location = New System.Drawing.Point(280, 14)
        Me.optLastDigitCount5.Name = "optLastDigitCount5"
        Me.optLastDigitCount5.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigitCount5.TabIndex = 4
        Me.optLastDigitCount5.Text = "無五相同"
        Me.optLastDigitCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigitCount5.UseVisualStyleBackColor = True
        'optLastDigitCount0
        Me.optLastDigitCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigitCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigitCount0.ForeColor = System.Drawing.Color.Black
        Me.optLastDigitCount0.Location = New System.Drawing.Point(8, 14)
        Me.optLastDigitCount0.Name = "optLastDigitCount0"
        Me.optLastDigitCount0.Size = New System.Drawing.Size(80, 21)
        Me.optLastDigitCount0.TabIndex = 0
        Me.optLastDigitCount0.Text = "無限制"
        Me.optLastDigitCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigitCount0.UseVisualStyleBackColor = True
        'optLastDigitCount4
        Me.optLastDigitCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigitCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigitCount4.ForeColor = System.Drawing.Color.Black
        Me.optLastDigitCount4.Location = New System.Drawing.Point(216, 14)
        Me.optLastDigitCount4.Name = "optLastDigitCount4"
        Me.optLastDigitCount4.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigitCount4.TabIndex = 3
        Me.optLastDigitCount4.Text = "無四相同"
        Me.optLastDigitCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigitCount4.UseVisualStyleBackColor = True
        'grpSecondDigitCount
        Me.grpSecondDigitCount.Controls.Add(Me.optSecondDigitCount4)
        Me.grpSecondDigitCount.Controls.Add(Me.optSecondDigitCount3)
        Me.grpSecondDigitCount.Controls.Add(Me.optSecondDigitCount6)
        Me.grpSecondDigitCount.Controls.Add(Me.optSecondDigitCount0)
        Me.grpSecondDigitCount.Controls.Add(Me.optSecondDigitCount5)
        Me.grpSecondDigitCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSecondDigitCount.ForeColor = System.Drawing.Color.Blue
        Me.grpSecondDigitCount.Location = New System.Drawing.Point(8, 140)
        Me.grpSecondDigitCount.Name = "grpSecondDigitCount"
        Me.grpSecondDigitCount.Size = New System.Drawing.Size(352, 42)
        Me.grpSecondDigitCount.TabIndex = 24
        Me.grpSecondDigitCount.TabStop = False
        Me.grpSecondDigitCount.Text = "相同十位數量選擇 例如 : (41, 44, 45, 47)"
        'optSecondDigitCount4
        Me.optSecondDigitCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigitCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigitCount4.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigitCount4.Location = New System.Drawing.Point(152, 14)
        Me.optSecondDigitCount4.Name = "optSecondDigitCount4"
        Me.optSecondDigitCount4.Size = New System.Drawing.Size(64, 21)
        Me.optSecondDigitCount4.TabIndex = 2
        Me.optSecondDigitCount4.Text = "無四相同"
        Me.optSecondDigitCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigitCount4.UseVisualStyleBackColor = True
        'optSecondDigitCount3
        Me.optSecondDigitCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigitCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigitCount3.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigitCount3.Location = New System.Drawing.Point(88, 14)
        Me.optSecondDigitCount3.Name = "optSecondDigitCount3"
        Me.optSecondDigitCount3.Size = New System.Drawing.Size(64, 21)
        Me.optSecondDigitCount3.TabIndex = 1
        Me.optSecondDigitCount3.Text = "無三相同"
        Me.optSecondDigitCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigitCount3.UseVisualStyleBackColor = True
        'optSecondDigitCount6
        Me.optSecondDigitCount6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigitCount6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigitCount6.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigitCount6.Location = New System.Drawing.Point(280, 14)
        Me.optSecondDigitCount6.Name = "optSecondDigitCount6"
        Me.optSecondDigitCount6.Size = New System.Drawing.Size(64, 21)
        Me.optSecondDigitCount6.TabIndex = 4
        Me.optSecondDigitCount6.Text = "無六相同"
        Me.optSecondDigitCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigitCount6.UseVisualStyleBackColor = True
        'optSecondDigitCount0
        Me.optSecondDigitCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigitCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigitCount0.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigitCount0.Location = New System.Drawing.Point(8, 14)
        Me.optSecondDigitCount0.Name = "optSecondDigitCount0"
        Me.optSecondDigitCount0.Size = New System.Drawing.Size(80, 21)
        Me.optSecondDigitCount0.TabIndex = 0
        Me.optSecondDigitCount0.Text = "無限制"
        Me.optSecondDigitCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigitCount0.UseVisualStyleBackColor = True
        'optSecondDigitCount5
        Me.optSecondDigitCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigitCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigitCount5.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigitCount5.Location = New System.Drawing.Point(216, 14)
        Me.optSecondDigitCount5.Name = "optSecondDigitCount5"
        Me.optSecondDigitCount5.Size = New System.Drawing.Size(64, 21)
        Me.optSecondDigitCount5.TabIndex = 3
        Me.optSecondDigitCount5.Text = "無五相同"
        Me.optSecondDigitCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigitCount5.UseVisualStyleBackColor = True
        'grpEvenOddCountStatistic
        Me.grpEvenOddCountStatistic.Controls.Add(Me.btnEvenOddCountStatistic)
        Me.grpEvenOddCountStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpEvenOddCountStatistic.Name = "grpEvenOddCountStatistic"
        Me.grpEvenOddCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpEvenOddCountStatistic.TabIndex = 26
        Me.grpEvenOddCountStatistic.TabStop = False
        'btnEvenOddCountStatistic
        Me.btnEvenOddCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnEvenOddCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnEvenOddCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnEvenOddCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnEvenOddCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnEvenOddCountStatistic.Name = "btnEvenOddCountStatistic"
        Me.btnEvenOddCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnEvenOddCountStatistic.TabIndex = 134
        Me.btnEvenOddCountStatistic.Text = "有6個雙或單同時出現過嗎?"
        Me.btnEvenOddCountStatistic.UseVisualStyleBackColor = False
        'grpLastDigitCountStatistic
        Me.grpLastDigitCountStatistic.Controls.Add(Me.btnLastDigitCountStatistic)
        Me.grpLastDigitCountStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpLastDigitCountStatistic.Name = "grpLastDigitCountStatistic"
        Me.grpLastDigitCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpLastDigitCountStatistic.TabIndex = 26
        Me.grpLastDigitCountStatistic.TabStop = False
        'btnLastDigitCountStatistic
        Me.btnLastDigitCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnLastDigitCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnLastDigitCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnLastDigitCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLastDigitCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnLastDigitCountStatistic.Name = "btnLastDigitCountStatistic"
        Me.btnLastDigitCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnLastDigitCountStatistic.TabIndex = 134
        Me.btnLastDigitCountStatistic.Text = "有5個相同個位同時出現過嗎?"
        Me.btnLastDigitCountStatistic.UseVisualStyleBackColor = False
        'grpSecondDigitCountStatistic
        Me.grpSecondDigitCountStatistic.Controls.Add(Me.btnSecondDigitCountStatistic)
        Me.grpSecondDigitCountStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpSecondDigitCountStatistic.Name = "grpSecondDigitCountStatistic"
        Me.grpSecondDigitCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSecondDigitCountStatistic.TabIndex = 26
        Me.grpSecondDigitCountStatistic.TabStop = False
        'btnSecondDigitCountStatistic
        Me.btnSecondDigitCountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSecondDigitCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSecondDigitCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSecondDigitCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSecondDigitCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSecondDigitCountStatistic.Name = "btnSecondDigitCountStatistic"
        Me.btnSecondDigitCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSecondDigitCountStatistic.TabIndex = 134
        Me.btnSecondDigitCountStatistic.Text = "有6個相同十位同時出現過嗎?"
        Me.btnSecondDigitCountStatistic.UseVisualStyleBackColor = False
        'grpSum
        Me.grpSum.Controls.Add(Me.grpRepeatSumLastDigitStatistic)
        Me.grpSum.Controls.Add(Me.grpRepeatSumLastDigit)
        Me.grpSum.Controls.Add(Me.grpRepeatSumStatistic)
        Me.grpSum.Controls.Add(Me.grpRepeatSum)
        Me.grpSum.Controls.Add(Me.grpSumEvenOddStatistic)
        Me.grpSum.Controls.Add(Me.grpSumEvenOdd)
        Me.grpSum.Controls.Add(Me.grpLargeSmallStatistic)
        Me.grpSum.Controls.Add(Me.grpSumStatistic)
        Me.grpSum.Controls.Add(Me.grpLargeSmall)
        Me.grpSum.Controls.Add(Me.grpSum6)
        Me.grpSum.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpSum.ForeColor = System.Drawing.Color.Blue
        Me.grpSum.Location = New System.Drawing.Point(8, 7)
        Me.grpSum.Name = "grpSum"
        Me.grpSum.Size = New System.Drawing.Size(590, 231)
        Me.grpSum.TabIndex = 34
        Me.grpSum.TabStop = False
        Me.grpSum.Text = "總和類"
        'grpRepeatSumLastDigitStatistic
        Me.grpRepeatSumLastDigitStatistic.Controls.Add(Me.btnRepeatSumLastDigitStatistic)
        Me.grpRepeatSumLastDigitStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpRepeatSumLastDigitStatistic.Name = "grpRepeatSumLastDigitStatistic"
        Me.grpRepeatSumLastDigitStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatSumLastDigitStatistic.TabIndex = 145
        Me.grpRepeatSumLastDigitStatistic.TabStop = False
        'btnRepeatSumLastDigitStatistic
        Me.btnRepeatSumLastDigitStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeatSumLastDigitStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatSumLastDigitStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatSumLastDigitStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatSumLastDigitStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatSumLastDigitStatistic.Name = "btnRepeatSumLastDigitStatistic"
        Me.btnRepeatSumLastDigitStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatSumLastDigitStatistic.TabIndex = 132
        Me.btnRepeatSumLastDigitStatistic.Text = "這期數內有重複總和尾數嗎?"
        Me.btnRepeatSumLastDigitStatistic.UseVisualStyleBackColor = False
        'grpRepeatSumLastDigit
        Me.grpRepeatSumLastDigit.Controls.Add(Me.optRepeatSumLastDigit1)
        Me.grpRepeatSumLastDigit.Controls.Add(Me.optRepeatSumLastDigit0)
        Me.grpRepeatSumLastDigit.Controls.Add(Me.nudRepeatSumLastDigitDraw)
        Me.grpRepeatSumLastDigit.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeatSumLastDigit.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatSumLastDigit.Location = New System.Drawing.Point(8, 98)
        Me.grpRepeatSumLastDigit.Name = "grpRepeatSumLastDigit"
        Me.grpRepeatSumLastDigit.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatSumLastDigit.TabIndex = 144
        Me.grpRepeatSumLastDigit.TabStop = False
        Me.grpRepeatSumLastDigit.Text = "重複近期總和尾數 (近1 至 156期)"
        'optRepeatSumLastDigit1
        Me.optRepeatSumLastDigit1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSumLastDigit1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSumLastDigit1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSumLastDigit1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeatSumLastDigit1.Name = "optRepeatSumLastDigit1"
        Me.optRepeatSumLastDigit1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeatSumLastDigit1.TabIndex = 1
        Me.optRepeatSumLastDigit1.Text = "無重複近 1 期總和尾數"
        Me.optRepeatSumLastDigit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSumLastDigit1.UseVisualStyleBackColor = True
        'optRepeatSumLastDigit0
        Me.optRepeatSumLastDigit0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSumLastDigit0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSumLastDigit0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSumLastDigit0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatSumLastDigit0.Name = "optRepeatSumLastDigit0"
        Me.optRepeatSumLastDigit0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeatSumLastDigit0.TabIndex = 0
        Me.optRepeatSumLastDigit0.Text = "無限制"
        Me.optRepeatSumLastDigit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSumLastDigit0.UseVisualStyleBackColor = True
        'nudRepeatSumLastDigitDraw
        Me.nudRepeatSumLastDigitDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatSumLastDigitDraw.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudRepeatSumLastDigitDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeatSumLastDigitDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeatSumLastDigitDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatSumLastDigitDraw.Name = "nudRepeatSumLastDigitDraw"
        Me.nudRepeatSumLastDigitDraw.Size = New System.Drawing.Size(40, 20)
        Me.nudRepeatSumLastDigitDraw.TabIndex = 2
        Me.nudRepeatSumLastDigitDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'grpRepeatSumStatistic
        Me.grpRepeatSumStatistic.Controls.Add(Me.btnRepeatSumStatistic)
        Me.grpRepeatSumStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpRepeatSumStatistic.Name = "grpRepeatSumStatistic"
        Me.grpRepeatSumStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatSumStatistic.TabIndex = 143
        Me.grpRepeatSumStatistic.TabStop = False
        'btnRepeatSumStatistic
        Me.btnRepeatSumStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeatSumStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatSumStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatSumStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatSumStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatSumStatistic.Name = "btnRepeatSumStatistic"
        Me.btnRepeatSumStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatSumStatistic.TabIndex = 132
        Me.btnRepeatSumStatistic.Text = "這期數內有重複總和嗎?"
        Me.btnRepeatSumStatistic.UseVisualStyleBackColor = False
        'grpRepeatSum
        Me.grpRepeatSum.Controls.Add(Me.optRepeatSum1)
        Me.grpRepeatSum.Controls.Add(Me.optRepeatSum0)
        Me.grpRepeatSum.Controls.Add(Me.nudRepeatSumDraw)
        Me.grpRepeatSum.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpRepeatSum.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatSum.Location = New System.Drawing.Point(8, 56)
        Me.grpRepeatSum.Name = "grpRepeatSum"
        Me.grpRepeatSum.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatSum.TabIndex = 142
        Me.grpRepeatSum.TabStop = False
        Me.grpRepeatSum.Text = "重複近期總和 (近1 至 156期)"
        'optRepeatSum1
        Me.optRepeatSum1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSum1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSum1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSum1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeatSum1.Name = "optRepeatSum1"
        Me.optRepeatSum1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeatSum1.TabIndex = 1
        Me.optRepeatSum1.Text = "無重複近 1 期總和"
        Me.optRepeatSum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSum1.UseVisualStyleBackColor = True
        'optRepeatSum0
        Me.optRepeatSum0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatSum0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatSum0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatSum0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatSum0.Name = "optRepeatSum0"
        Me.optRepeatSum0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeatSum0.TabIndex = 0
        Me.optRepeatSum0.Text = "無限制"
        Me.optRepeatSum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatSum0.UseVisualStyleBackColor = True
        'nudRepeatSumDraw
        Me.nudRepeatSumDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatSumDraw.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudRepeatSumDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeatSumDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeatSumDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatSumDraw.Name = "nudRepeatSumDraw"
        Me.nudRepeatSumDraw.Size = New System.Drawing.Size(40, 20)
        Me.nudRepeatSumDraw.TabIndex = 2
        Me.nudRepeatSumDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'grpSumEvenOddStatistic
        Me.grpSumEvenOddStatistic.Controls.Add(Me.btnSumEvenOddStatistic2)
        Me.grpSumEvenOddStatistic.Controls.Add(Me.btnSumEvenOddStatistic)
        Me.grpSumEvenOddStatistic.Location = New System.Drawing.Point(360, 182)
        Me.grpSumEvenOddStatistic.Name = "grpSumEvenOddStatistic"
        Me.grpSumEvenOddStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSumEvenOddStatistic.TabIndex = 4
        Me.grpSumEvenOddStatistic.TabStop = False
        'btnSumEvenOddStatistic2
        Me.btnSumEvenOddStatistic2.BackColor = System.Drawing.Color.Transparent
        Me.btnSumEvenOddStatistic2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSumEvenOddStatistic2.ForeColor = System.Drawing.Color.Black
        Me.btnSumEvenOddStatistic2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSumEvenOddStatistic2.Location = New System.Drawing.Point(111, 14)
        Me.btnSumEvenOddStatistic2.Name = "btnSumEvenOddStatistic2"
        Me.btnSumEvenOddStatistic2.Size = New System.Drawing.Size(103, 21)
        Me.btnSumEvenOddStatistic2.TabIndex = 133
        Me.btnSumEvenOddStatistic2.Text = "連續雙單統計"
        Me.btnSumEvenOddStatistic2.UseVisualStyleBackColor = False
        'btnSumEvenOddStatistic
        Me.btnSumEvenOddStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSumEvenOddStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSumEvenOddStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSumEvenOddStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSumEvenOddStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSumEvenOddStatistic.Name = "btnSumEvenOddStatistic"
        Me.btnSumEvenOddStatistic.Size = New System.Drawing.Size(103, 21)
        Me.btnSumEvenOddStatistic.TabIndex = 132
        Me.btnSumEvenOddStatistic.Text = "總和雙單統計"
        Me.btnSumEvenOddStatistic.UseVisualStyleBackColor = False
        'grpSumEvenOdd
        Me.grpSumEvenOdd.Controls.Add(Me.optSumEvenOdd2)
        Me.grpSumEvenOdd.Controls.Add(Me.optSumEvenOdd1)
        Me.grpSumEvenOdd.Controls.Add(Me.optSumEvenOdd0)
        Me.grpSumEvenOdd.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpSumEvenOdd.ForeColor = System.Drawing.Color.Blue
        Me.grpSumEvenOdd.Location = New System.Drawing.Point(8, 182)
        Me.grpSumEvenOdd.Name = "grpSumEvenOdd"
        Me.grpSumEvenOdd.Size = New System.Drawing.Size(352, 42)
        Me.grpSumEvenOdd.TabIndex = 3
        Me.grpSumEvenOdd.TabStop = False
        Me.grpSumEvenOdd.Text = "六個號碼的總和雙單"
        'optSumEvenOdd2
        Me.optSumEvenOdd2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSumEvenOdd2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSumEvenOdd2.ForeColor = System.Drawing.Color.Black
        Me.optSumEvenOdd2.Location = New System.Drawing.Point(240, 14)
        Me.optSumEvenOdd2.Name = "optSumEvenOdd2"
        Me.optSumEvenOdd2.Size = New System.Drawing.Size(104, 21)
        Me.optSumEvenOdd2.TabIndex = 1
        Me.optSumEvenOdd2.Text = "無單"
        Me.optSumEvenOdd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSumEvenOdd2.UseVisualStyleBackColor = True
        'optSumEvenOdd1
        Me.optSumEvenOdd1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSumEvenOdd1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSumEvenOdd1.ForeColor = System.Drawing.Color.Black
        Me.optSumEvenOdd1.Location = New System.Drawing.Point(136, 14)
        Me.optSumEvenOdd1.Name = "optSumEvenOdd1"
        Me.optSumEvenOdd1.Size = New System.Drawing.Size(104, 21)
        Me.optSumEvenOdd1.TabIndex = 1
        Me.optSumEvenOdd1.Text = "無雙"
        Me.optSumEvenOdd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSumEvenOdd1.UseVisualStyleBackColor = True
        'optSumEvenOdd0
        Me.optSumEvenOdd0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSumEvenOdd0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSumEvenOdd0.ForeColor = System.Drawing.Color.Black
        Me.optSumEvenOdd0.Location = New System.Drawing.Point(8, 14)
        Me.optSumEvenOdd0.Name = "optSumEvenOdd0"
        Me.optSumEvenOdd0.Size = New System.Drawing.Size(128, 21)
        Me.optSumEvenOdd0.TabIndex = 0
        Me.optSumEvenOdd0.Text = "無限制"
        Me.optSumEvenOdd0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSumEvenOdd0.UseVisualStyleBackColor = True
        'grpLargeSmallStatistic
        Me.grpLargeSmallStatistic.Controls.Add(Me.btnLargeSmallStatistic2)
        Me.grpLargeSmallStatistic.Controls.Add(Me.btnLargeSmallStatistic)
        Me.grpLargeSmallStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpLargeSmallStatistic.Name = "grpLargeSmallStatistic"
        Me.grpLargeSmallStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpLargeSmallStatistic.TabIndex = 2
        Me.grpLargeSmallStatistic.TabStop = False
        'btnLargeSmallStatistic2
        Me.btnLargeSmallStatistic2.BackColor = System.Drawing.Color.Transparent
        Me.btnLargeSmallStatistic2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnLargeSmallStatistic2.ForeColor = System.Drawing.Color.Black
        Me.btnLargeSmallStatistic2.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLargeSmallStatistic2.Location = New System.Drawing.Point(111, 14)
        Me.btnLargeSmallStatistic2.Name = "btnLargeSmallStatistic2"
        Me.btnLargeSmallStatistic2.Size = New System.Drawing.Size(103, 21)
        Me.btnLargeSmallStatistic2.TabIndex = 132
        Me.btnLargeSmallStatistic2.Text = "連續大小統計"
        Me.btnLargeSmallStatistic2.UseVisualStyleBackColor = False
        'btnLargeSmallStatistic
        Me.btnLargeSmallStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnLargeSmallStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnLargeSmallStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnLargeSmallStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLargeSmallStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnLargeSmallStatistic.Name = "btnLargeSmallStatistic"
        Me.btnLargeSmallStatistic.Size = New System.Drawing.Size(103, 21)
        Me.btnLargeSmallStatistic.TabIndex = 132
        Me.btnLargeSmallStatistic.Text = "總和大小統計"
        Me.btnLargeSmallStatistic.UseVisualStyleBackColor = False
        'grpSumStatistic
        Me.grpSumStatistic.Controls.Add(Me.btnSumStatistic)
        Me.grpSumStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpSumStatistic.Name = "grpSumStatistic"
        Me.grpSumStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSumStatistic.TabIndex = 2
        Me.grpSumStatistic.TabStop = False
        'btnSumStatistic
        Me.btnSumStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnSumStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSumStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSumStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSumStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSumStatistic.Name = "btnSumStatistic"
        Me.btnSumStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSumStatistic.TabIndex = 132
        Me.btnSumStatistic.Text = "有六個號碼總和279出現過嗎?"
        Me.btnSumStatistic.UseVisualStyleBackColor = False
        'grpLargeSmall
        Me.grpLargeSmall.Controls.Add(Me.optLargeSmall2)
        Me.grpLargeSmall.Controls.Add(Me.optLargeSmall1)
        Me.grpLargeSmall.Controls.Add(Me.optLargeSmall0)
        Me.grpLargeSmall.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpLargeSmall.ForeColor = System.Drawing.Color.Blue
        Me.grpLargeSmall.Location = New System.Drawing.Point(8, 140)
        Me.grpLargeSmall.Name = "grpLargeSmall"
        Me.grpLargeSmall.Size = New System.Drawing.Size(352, 42)
        Me.grpLargeSmall.TabIndex = 0
        Me.grpLargeSmall.TabStop = False
        Me.grpLargeSmall.Text = "六個號碼的總和大小 (小:21至150) (大:151至279)"
        'optLargeSmall2
        Me.optLargeSmall2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLargeSmall2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLargeSmall2.ForeColor = System.Drawing.Color.Black
        Me.optLargeSmall2.Location = New System.Drawing.Point(240, 14)
        Me.optLargeSmall2.Name = "optLargeSmall2"
        Me.optLargeSmall2.Size = New System.Drawing.Size(104, 21)
        Me.optLargeSmall2.TabIndex = 1
        Me.optLargeSmall2.Text = "無大"
        Me.optLargeSmall2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLargeSmall2.UseVisualStyleBackColor = True
        'optLargeSmall1
        Me.optLargeSmall1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLargeSmall1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLargeSmall1.ForeColor = System.Drawing.Color.Black
        Me.optLargeSmall1.Location = New System.Drawing.Point(136, 14)
        Me.optLargeSmall1.Name = "optLargeSmall1"
        Me.optLargeSmall1.Size = New System.Drawing.Size(104, 21)
        Me.optLargeSmall1.TabIndex = 1
        Me.optLargeSmall1.Text = "無小"
        Me.optLargeSmall1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLargeSmall1.UseVisualStyleBackColor = True
        'optLargeSmall0
        Me.optLargeSmall0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLargeSmall0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLargeSmall0.ForeColor = System.Drawing.Color.Black
        Me.optLargeSmall0.Location = New System.Drawing.Point(8, 14)
        Me.optLargeSmall0.Name = "optLargeSmall0"
        Me.optLargeSmall0.Size = New System.Drawing.Size(128, 21)
        Me.optLargeSmall0.TabIndex = 0
        Me.optLargeSmall0.Text = "無限制"
        Me.optLargeSmall0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLargeSmall0.UseVisualStyleBackColor = True
        'grpSum6
        Me.grpSum6.Controls.Add(Me.optSum1)
        Me.grpSum6.Controls.Add(Me.nudSumMin)
        Me.grpSum6.Controls.Add(Me.optSum0)
        Me.grpSum6.Controls.Add(Me.nudSumMax)
        Me.grpSum6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpSum6.ForeColor = System.Drawing.Color.Blue
        Me.grpSum6.Location = New System.Drawing.Point(8, 14)
        Me.grpSum6.Name = "grpSum6"
        Me.grpSum6.Size = New System.Drawing.Size(352, 42)
        Me.grpSum6.TabIndex = 0
        Me.grpSum6.TabStop = False
        Me.grpSum6.Text = "六個號碼的總和 (21 至 279)"
        'optSum1
        Me.optSum1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSum1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSum1.ForeColor = System.Drawing.Color.Black
        Me.optSum1.Location = New System.Drawing.Point(136, 14)
        Me.optSum1.Name = "optSum1"
        Me.optSum1.Size = New System.Drawing.Size(176, 21)
        Me.optSum1.TabIndex = 1
        Me.optSum1.Text = "總和限制在 21 至 279 之間"
        Me.optSum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSum1.UseVisualStyleBackColor = True
        'nudSumMin
        Me.nudSumMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSumMin.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudSumMin.Location = New System.Drawing.Point(288, 15)
        Me.nudSumMin.Maximum = New Decimal(New Integer() {279, 0, 0, 0})
        Me.nudSumMin.Minimum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.nudSumMin.Name = "nudSumMin"
        Me.nudSumMin.Size = New System.Drawing.Size(40, 19)
        Me.nudSumMin.TabIndex = 2
        Me.nudSumMin.Value = New Decimal(New Integer() {21, 0, 0, 0})
        'optSum0
        Me.optSum0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSum0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSum0.ForeColor = System.Drawing.Color.Black
        Me.optSum0.Location = New System.Drawing.Point(8, 14)
        Me.optSum0.Name = "optSum0"
        Me.optSum0.Size = New System.Drawing.Size(128, 21)
        Me.optSum0.TabIndex = 0
        Me.optSum0.Text = "無限制"
        Me.optSum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSum0.UseVisualStyleBackColor = True
        'nudSumMax
        Me.nudSumMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSumMax.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudSumMax.Location = New System.Drawing.Point(304, 15)
        Me.nudSumMax.Maximum = New Decimal(New Integer() {279, 0, 0, 0})
        Me.nudSumMax.Minimum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.nudSumMax.Name = "nudSumMax"
        Me.nudSumMax.Size = New System.Drawing.Size(40, 20)
        Me.nudSumMax.TabIndex = 2
        Me.nudSumMax.Value = New Decimal(New Integer() {279, 0, 0, 0})
        'grpColorAll
        Me.grpColorAll.Controls.Add(Me.grpSuccessiveColorStatistic)
        Me.grpColorAll.Controls.Add(Me.grpSuccessiveColor)
        Me.grpColorAll.Controls.Add(Me.grpColorStatistic)
        Me.grpColorAll.Controls.Add(Me.grpColor)
        Me.grpColorAll.Controls.Add(Me.grpColorRed)
        Me.grpColorAll.Controls.Add(Me.grpColorGreen)
        Me.grpColorAll.Controls.Add(Me.grpColorBlue)
        Me.grpColorAll.Controls.Add(Me.grpColorRedStatistic)
    End Sub

End Class
