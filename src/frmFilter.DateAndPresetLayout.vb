Partial Public Class frmFilter
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilter))
        Me.nudSeparateMax.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudSeparateMax.Name = "nudSeparateMax"
        Me.nudSeparateMax.Size = New System.Drawing.Size(40, 20)
        Me.nudSeparateMax.TabIndex = 2
        Me.nudSeparateMax.Value = New Decimal(New Integer() {156, 0, 0, 0})
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.grpDate)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(606, 403)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "日期類"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'grpDate
        '
        Me.grpDate.Controls.Add(Me.grpNextDrawDateStatistic)
        Me.grpDate.Controls.Add(Me.grpNextDrawDayStatistic)
        Me.grpDate.Controls.Add(Me.grpNextDrawDay)
        Me.grpDate.Controls.Add(Me.grpNextDrawDate)
        Me.grpDate.Controls.Add(Me.grpNextDrawMonthStatistic)
        Me.grpDate.Controls.Add(Me.grpNextDrawMonth)
        Me.grpDate.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpDate.ForeColor = System.Drawing.Color.Blue
        Me.grpDate.Location = New System.Drawing.Point(8, 7)
        Me.grpDate.Name = "grpDate"
        Me.grpDate.Size = New System.Drawing.Size(590, 147)
        Me.grpDate.TabIndex = 0
        Me.grpDate.TabStop = False
        Me.grpDate.Text = "日期類"
        '
        'grpNextDrawDateStatistic
        '
        Me.grpNextDrawDateStatistic.Controls.Add(Me.btnNextDrawDateStatistic)
        Me.grpNextDrawDateStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpNextDrawDateStatistic.Name = "grpNextDrawDateStatistic"
        Me.grpNextDrawDateStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpNextDrawDateStatistic.TabIndex = 148
        Me.grpNextDrawDateStatistic.TabStop = False
        '
        'btnNextDrawDateStatistic
        '
        Me.btnNextDrawDateStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnNextDrawDateStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnNextDrawDateStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnNextDrawDateStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnNextDrawDateStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnNextDrawDateStatistic.Name = "btnNextDrawDateStatistic"
        Me.btnNextDrawDateStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnNextDrawDateStatistic.TabIndex = 132
        Me.btnNextDrawDateStatistic.Text = "同時開出開獎月份和日期統計"
        Me.btnNextDrawDateStatistic.UseVisualStyleBackColor = False
        '
        'grpNextDrawDayStatistic
        '
        Me.grpNextDrawDayStatistic.Controls.Add(Me.btnNextDrawMDayStatistic)
        Me.grpNextDrawDayStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpNextDrawDayStatistic.Name = "grpNextDrawDayStatistic"
        Me.grpNextDrawDayStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpNextDrawDayStatistic.TabIndex = 146
        Me.grpNextDrawDayStatistic.TabStop = False
        '
        'btnNextDrawMDayStatistic
        '
        Me.btnNextDrawMDayStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnNextDrawMDayStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnNextDrawMDayStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnNextDrawMDayStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnNextDrawMDayStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnNextDrawMDayStatistic.Name = "btnNextDrawMDayStatistic"
        Me.btnNextDrawMDayStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnNextDrawMDayStatistic.TabIndex = 132
        Me.btnNextDrawMDayStatistic.Text = "開獎日期開出統計"
        Me.btnNextDrawMDayStatistic.UseVisualStyleBackColor = False
        '
        'grpNextDrawDay
        '
        Me.grpNextDrawDay.Controls.Add(Me.optNextDrawDay1)
        Me.grpNextDrawDay.Controls.Add(Me.optNextDrawDay0)
        Me.grpNextDrawDay.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpNextDrawDay.ForeColor = System.Drawing.Color.Blue
        Me.grpNextDrawDay.Location = New System.Drawing.Point(8, 56)
        Me.grpNextDrawDay.Name = "grpNextDrawDay"
        Me.grpNextDrawDay.Size = New System.Drawing.Size(352, 42)
        Me.grpNextDrawDay.TabIndex = 145
        Me.grpNextDrawDay.TabStop = False
        Me.grpNextDrawDay.Text = "下期開獎日期"
        '
        'optNextDrawDay1
        '
        Me.optNextDrawDay1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawDay1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawDay1.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawDay1.Location = New System.Drawing.Point(136, 14)
        Me.optNextDrawDay1.Name = "optNextDrawDay1"
        Me.optNextDrawDay1.Size = New System.Drawing.Size(208, 21)
        Me.optNextDrawDay1.TabIndex = 1
        Me.optNextDrawDay1.Text = "無下期開獎日期"
        Me.optNextDrawDay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawDay1.UseVisualStyleBackColor = True
        '
        'optNextDrawDay0
        '
        Me.optNextDrawDay0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawDay0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawDay0.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawDay0.Location = New System.Drawing.Point(8, 14)
        Me.optNextDrawDay0.Name = "optNextDrawDay0"
        Me.optNextDrawDay0.Size = New System.Drawing.Size(128, 21)
        Me.optNextDrawDay0.TabIndex = 0
        Me.optNextDrawDay0.Text = "無限制"
        Me.optNextDrawDay0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawDay0.UseVisualStyleBackColor = True
        '
        'grpNextDrawDate
        '
        Me.grpNextDrawDate.Controls.Add(Me.optNextDrawDate1)
        Me.grpNextDrawDate.Controls.Add(Me.optNextDrawDate0)
        Me.grpNextDrawDate.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpNextDrawDate.ForeColor = System.Drawing.Color.Blue
        Me.grpNextDrawDate.Location = New System.Drawing.Point(8, 98)
        Me.grpNextDrawDate.Name = "grpNextDrawDate"
        Me.grpNextDrawDate.Size = New System.Drawing.Size(352, 42)
        Me.grpNextDrawDate.TabIndex = 147
        Me.grpNextDrawDate.TabStop = False
        Me.grpNextDrawDate.Text = "同時開出下期開獎月份和日期"
        '
        'optNextDrawDate1
        '
        Me.optNextDrawDate1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawDate1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawDate1.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawDate1.Location = New System.Drawing.Point(136, 14)
        Me.optNextDrawDate1.Name = "optNextDrawDate1"
        Me.optNextDrawDate1.Size = New System.Drawing.Size(208, 21)
        Me.optNextDrawDate1.TabIndex = 1
        Me.optNextDrawDate1.Text = "無同時開出下期開獎月份和日期"
        Me.optNextDrawDate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawDate1.UseVisualStyleBackColor = True
        '
        'optNextDrawDate0
        '
        Me.optNextDrawDate0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawDate0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawDate0.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawDate0.Location = New System.Drawing.Point(8, 14)
        Me.optNextDrawDate0.Name = "optNextDrawDate0"
        Me.optNextDrawDate0.Size = New System.Drawing.Size(128, 21)
        Me.optNextDrawDate0.TabIndex = 0
        Me.optNextDrawDate0.Text = "無限制"
        Me.optNextDrawDate0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawDate0.UseVisualStyleBackColor = True
        '
        'grpNextDrawMonthStatistic
        '
        Me.grpNextDrawMonthStatistic.Controls.Add(Me.btnNextDrawMonthStatistic)
        Me.grpNextDrawMonthStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpNextDrawMonthStatistic.Name = "grpNextDrawMonthStatistic"
        Me.grpNextDrawMonthStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpNextDrawMonthStatistic.TabIndex = 144
        Me.grpNextDrawMonthStatistic.TabStop = False
        '
        'btnNextDrawMonthStatistic
        '
        Me.btnNextDrawMonthStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnNextDrawMonthStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnNextDrawMonthStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnNextDrawMonthStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnNextDrawMonthStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnNextDrawMonthStatistic.Name = "btnNextDrawMonthStatistic"
        Me.btnNextDrawMonthStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnNextDrawMonthStatistic.TabIndex = 132
        Me.btnNextDrawMonthStatistic.Text = "開獎月份開出統計"
        Me.btnNextDrawMonthStatistic.UseVisualStyleBackColor = False
        '
        'grpNextDrawMonth
        '
        Me.grpNextDrawMonth.Controls.Add(Me.optNextDrawMonth1)
        Me.grpNextDrawMonth.Controls.Add(Me.optNextDrawMonth0)
        Me.grpNextDrawMonth.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpNextDrawMonth.ForeColor = System.Drawing.Color.Blue
        Me.grpNextDrawMonth.Location = New System.Drawing.Point(8, 14)
        Me.grpNextDrawMonth.Name = "grpNextDrawMonth"
        Me.grpNextDrawMonth.Size = New System.Drawing.Size(352, 42)
        Me.grpNextDrawMonth.TabIndex = 143
        Me.grpNextDrawMonth.TabStop = False
        Me.grpNextDrawMonth.Text = "下期開獎月份"
        '
        'optNextDrawMonth1
        '
        Me.optNextDrawMonth1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawMonth1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawMonth1.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawMonth1.Location = New System.Drawing.Point(136, 14)
        Me.optNextDrawMonth1.Name = "optNextDrawMonth1"
        Me.optNextDrawMonth1.Size = New System.Drawing.Size(208, 21)
        Me.optNextDrawMonth1.TabIndex = 1
        Me.optNextDrawMonth1.Text = "無下期開獎月份"
        Me.optNextDrawMonth1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawMonth1.UseVisualStyleBackColor = True
        '
        'optNextDrawMonth0
        '
        Me.optNextDrawMonth0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optNextDrawMonth0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optNextDrawMonth0.ForeColor = System.Drawing.Color.Black
        Me.optNextDrawMonth0.Location = New System.Drawing.Point(8, 14)
        Me.optNextDrawMonth0.Name = "optNextDrawMonth0"
        Me.optNextDrawMonth0.Size = New System.Drawing.Size(128, 21)
        Me.optNextDrawMonth0.TabIndex = 0
        Me.optNextDrawMonth0.Text = "無限制"
        Me.optNextDrawMonth0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optNextDrawMonth0.UseVisualStyleBackColor = True
        '
        'btnFirstChance
        '
        Me.btnFirstChance.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnFirstChance.Image = CType(resources.GetObject("btnFirstChance.Image"), System.Drawing.Image)
        Me.btnFirstChance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFirstChance.Location = New System.Drawing.Point(8, 10)
        Me.btnFirstChance.Name = "btnFirstChance"
        Me.btnFirstChance.Size = New System.Drawing.Size(360, 28)
        Me.btnFirstChance.TabIndex = 37
        Me.btnFirstChance.Text = "       這個過濾器設定以往中頭獎的機會?"
        Me.btnFirstChance.UseVisualStyleBackColor = True
        '
        'grpFirstChance
        '
        Me.grpFirstChance.Controls.Add(Me.btnFirstChance)
        Me.grpFirstChance.Location = New System.Drawing.Point(4, 480)
        Me.grpFirstChance.Name = "grpFirstChance"
        Me.grpFirstChance.Size = New System.Drawing.Size(374, 42)
        Me.grpFirstChance.TabIndex = 38
        Me.grpFirstChance.TabStop = False
        '
        'grpFilterSetting
        '
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting7)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting10)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting3)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting6)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting9)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting2)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting5)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting8)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting1)
        Me.grpFilterSetting.Controls.Add(Me.optFilterSetting4)
        Me.grpFilterSetting.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFilterSetting.ForeColor = System.Drawing.Color.Blue
        Me.grpFilterSetting.Location = New System.Drawing.Point(4, 434)
        Me.grpFilterSetting.Name = "grpFilterSetting"
        Me.grpFilterSetting.Size = New System.Drawing.Size(606, 48)
        Me.grpFilterSetting.TabIndex = 39
        Me.grpFilterSetting.TabStop = False
        Me.grpFilterSetting.Text = "過濾器多設定選擇"
        '
        'optFilterSetting7
        '
        Me.optFilterSetting7.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting7.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting7.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting7.Location = New System.Drawing.Point(361, 19)
        Me.optFilterSetting7.Name = "optFilterSetting7"
        Me.optFilterSetting7.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting7.TabIndex = 9
        Me.optFilterSetting7.Text = "設定7"
        Me.optFilterSetting7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting7.UseVisualStyleBackColor = True
        '
        'optFilterSetting10
        '
        Me.optFilterSetting10.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting10.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting10.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting10.Location = New System.Drawing.Point(538, 19)
        Me.optFilterSetting10.Name = "optFilterSetting10"
        Me.optFilterSetting10.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting10.TabIndex = 12
        Me.optFilterSetting10.Text = "設定10"
        Me.optFilterSetting10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting10.UseVisualStyleBackColor = True
        '
        'optFilterSetting3
        '
        Me.optFilterSetting3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting3.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting3.Location = New System.Drawing.Point(125, 19)
        Me.optFilterSetting3.Name = "optFilterSetting3"
        Me.optFilterSetting3.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting3.TabIndex = 9
        Me.optFilterSetting3.Text = "設定3"
        Me.optFilterSetting3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting3.UseVisualStyleBackColor = True
        '
        'optFilterSetting6
        '
        Me.optFilterSetting6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting6.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting6.Location = New System.Drawing.Point(302, 19)
        Me.optFilterSetting6.Name = "optFilterSetting6"
        Me.optFilterSetting6.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting6.TabIndex = 12
        Me.optFilterSetting6.Text = "設定6"
        Me.optFilterSetting6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting6.UseVisualStyleBackColor = True
        '
        'optFilterSetting9
        '
        Me.optFilterSetting9.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting9.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting9.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting9.Location = New System.Drawing.Point(479, 19)
        Me.optFilterSetting9.Name = "optFilterSetting9"
        Me.optFilterSetting9.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting9.TabIndex = 11
        Me.optFilterSetting9.Text = "設定9"
        Me.optFilterSetting9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting9.UseVisualStyleBackColor = True
        '
        'optFilterSetting2
        '
        Me.optFilterSetting2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting2.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting2.Location = New System.Drawing.Point(66, 19)
        Me.optFilterSetting2.Name = "optFilterSetting2"
        Me.optFilterSetting2.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting2.TabIndex = 8
        Me.optFilterSetting2.Text = "設定2"
        Me.optFilterSetting2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting2.UseVisualStyleBackColor = True
        '
        'optFilterSetting5
        '
        Me.optFilterSetting5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting5.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting5.Location = New System.Drawing.Point(243, 19)
        Me.optFilterSetting5.Name = "optFilterSetting5"
        Me.optFilterSetting5.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting5.TabIndex = 11
        Me.optFilterSetting5.Text = "設定5"
        Me.optFilterSetting5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting5.UseVisualStyleBackColor = True
        '
        'optFilterSetting8
        '
        Me.optFilterSetting8.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting8.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting8.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting8.Location = New System.Drawing.Point(420, 19)
        Me.optFilterSetting8.Name = "optFilterSetting8"
        Me.optFilterSetting8.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting8.TabIndex = 10
        Me.optFilterSetting8.Text = "設定8"
        Me.optFilterSetting8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting8.UseVisualStyleBackColor = True
        '
        'optFilterSetting1
        '
        Me.optFilterSetting1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting1.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting1.Location = New System.Drawing.Point(7, 19)
        Me.optFilterSetting1.Name = "optFilterSetting1"
        Me.optFilterSetting1.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting1.TabIndex = 6
        Me.optFilterSetting1.Text = "設定1"
        Me.optFilterSetting1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting1.UseVisualStyleBackColor = True
        '
        'optFilterSetting4
        '
        Me.optFilterSetting4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFilterSetting4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFilterSetting4.ForeColor = System.Drawing.Color.Black
        Me.optFilterSetting4.Location = New System.Drawing.Point(184, 19)
        Me.optFilterSetting4.Name = "optFilterSetting4"
        Me.optFilterSetting4.Size = New System.Drawing.Size(60, 21)
        Me.optFilterSetting4.TabIndex = 10
        Me.optFilterSetting4.Text = "設定4"
        Me.optFilterSetting4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFilterSetting4.UseVisualStyleBackColor = True
        '
        'frmFilter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(612, 529)
        Me.Controls.Add(Me.grpFilterSetting)
        Me.Controls.Add(Me.grpFirstChance)
        Me.Controls.Add(Me.TabFilter)
        Me.Controls.Add(Me.grpButton)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmFilter"
        Me.Text = "過濾器設定"
        Me.grpButton.ResumeLayout(False)
        Me.grpSuccessive.ResumeLayout(False)
        Me.grpColor.ResumeLayout(False)
        Me.grpEvenOdd.ResumeLayout(False)
        Me.grpMultiple.ResumeLayout(False)
        Me.grpEvenOddCount.ResumeLayout(False)
        Me.grpPrimeCount.ResumeLayout(False)
        Me.grpInSequence.ResumeLayout(False)
        Me.grpSuccessiveTwoThreeStatistic.ResumeLayout(False)
        Me.grpSuccessiveTwoThree.ResumeLayout(False)
        Me.grpSuccessiveThreeStatistic.ResumeLayout(False)
        Me.grpSuccessiveThree.ResumeLayout(False)
        Me.grpSuccessiveTwoStatistic.ResumeLayout(False)
        Me.grpSuccessiveTwo.ResumeLayout(False)
        Me.grpSuccessiveStatistic.ResumeLayout(False)
        Me.grpLastDigit.ResumeLayout(False)
        Me.grpSecondDigit.ResumeLayout(False)
        Me.grpMultipleStatistic.ResumeLayout(False)
        Me.grpEvenOddStatistic.ResumeLayout(False)
        Me.grpLastDigitStatistic.ResumeLayout(False)
        Me.grpSecondDigitStatistic.ResumeLayout(False)
        Me.grpCount.ResumeLayout(False)
        Me.grpSideNumberCount.ResumeLayout(False)
        Me.grpSideNumberCountStatistic.ResumeLayout(False)
        Me.grpTeam12CountStatistic.ResumeLayout(False)
        Me.grpTeam12Count.ResumeLayout(False)
        Me.grpDiffSecondDigitCount.ResumeLayout(False)
        Me.grpDiffSecondDigitCountStatistic.ResumeLayout(False)
        Me.grpDiffLastDigitCountStatistic.ResumeLayout(False)
        Me.grpDiffLastDigitCount.ResumeLayout(False)
        Me.grpPrimeCountStatistic.ResumeLayout(False)
        Me.grpLastDigitCount.ResumeLayout(False)
        Me.grpSecondDigitCount.ResumeLayout(False)
        Me.grpEvenOddCountStatistic.ResumeLayout(False)
        Me.grpLastDigitCountStatistic.ResumeLayout(False)
        Me.grpSecondDigitCountStatistic.ResumeLayout(False)
        Me.grpSum.ResumeLayout(False)
        Me.grpRepeatSumLastDigitStatistic.ResumeLayout(False)
        Me.grpRepeatSumLastDigit.ResumeLayout(False)
        DirectCast(Me.nudRepeatSumLastDigitDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRepeatSumStatistic.ResumeLayout(False)
        Me.grpRepeatSum.ResumeLayout(False)
        DirectCast(Me.nudRepeatSumDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSumEvenOddStatistic.ResumeLayout(False)
        Me.grpSumEvenOdd.ResumeLayout(False)
        Me.grpLargeSmallStatistic.ResumeLayout(False)
        Me.grpSumStatistic.ResumeLayout(False)
        Me.grpLargeSmall.ResumeLayout(False)
        Me.grpSum6.ResumeLayout(False)
        DirectCast(Me.nudSumMin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nudSumMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpColorAll.ResumeLayout(False)
        Me.grpSuccessiveColorStatistic.ResumeLayout(False)
        Me.grpSuccessiveColor.ResumeLayout(False)
        Me.grpColorStatistic.ResumeLayout(False)
        Me.grpColorRed.ResumeLayout(False)
        Me.grpColorGreen.ResumeLayout(False)
        Me.grpColorBlue.ResumeLayout(False)
        Me.grpColorRedStatistic.ResumeLayout(False)
        Me.grpColorGreenStatistic.ResumeLayout(False)
        Me.grpColorBlueStatistic.ResumeLayout(False)
        Me.grpRepeat.ResumeLayout(False)
        Me.grpRepeatSpecialStatistic.ResumeLayout(False)
        Me.grpRepeatSpecial.ResumeLayout(False)
        DirectCast(Me.nudRepeatSpecialDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDistributionStatistic.ResumeLayout(False)
        Me.grpDistribution.ResumeLayout(False)
        DirectCast(Me.nudDistributionMean, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRepeatLastStatistc.ResumeLayout(False)
        DirectCast(Me.nudRepeatLastStatistic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRepeatLast.ResumeLayout(False)
        Me.grpRepeatAllRecord.ResumeLayout(False)
        Me.grpRepeatAllRecordStatistic.ResumeLayout(False)
        Me.TabFilter.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.grpDistance.ResumeLayout(False)
        Me.grpRepeatThreePartDiffSumStatistic.ResumeLayout(False)
        Me.grpRepeatThreePartDiffSum.ResumeLayout(False)
        DirectCast(Me.nudRepeatThreePartDiffSumDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpThreePartDiffSumStatistic.ResumeLayout(False)
        Me.grpThreePartDiffSum.ResumeLayout(False)
        DirectCast(Me.nudThreePartDiffSumMin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nudThreePartDiffSumMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRepeat2PartSumDiffStatistic.ResumeLayout(False)
        Me.grpRepeatHeadTailStatistic.ResumeLayout(False)
        Me.grpRepeatHeadTail.ResumeLayout(False)
        DirectCast(Me.nudRepeatHeadTailDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHeadTail.ResumeLayout(False)
        DirectCast(Me.nudHeadTailMin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nudHeadTailMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHeadTailStatistic.ResumeLayout(False)
        Me.grpRepeat2PartSumDiff.ResumeLayout(False)
        DirectCast(Me.nudRepeat2PartSumDiffDraw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp2PartSumDiffStatistic.ResumeLayout(False)
        Me.grp2PartSumDiff.ResumeLayout(False)
        DirectCast(Me.nud2PartSumDiffMin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nud2PartSumDiffMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpSeparateMostStatistic.ResumeLayout(False)
        Me.grpSeparateMost.ResumeLayout(False)
        Me.grpSeparateStatistic.ResumeLayout(False)
        Me.grpSeparate.ResumeLayout(False)
        DirectCast(Me.nudSeparateMin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.nudSeparateMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.grpDate.ResumeLayout(False)
        Me.grpNextDrawDateStatistic.ResumeLayout(False)
        Me.grpNextDrawDayStatistic.ResumeLayout(False)
        Me.grpNextDrawDay.ResumeLayout(False)
        Me.grpNextDrawDate.ResumeLayout(False)
        Me.grpNextDrawMonthStatistic.ResumeLayout(False)
        Me.grpNextDrawMonth.ResumeLayout(False)
        Me.grpFirstChance.ResumeLayout(False)
        Me.grpFilterSetting.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
