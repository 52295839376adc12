Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'optRepeatAllRecord3
        '
        Me.optRepeatAllRecord3.TabIndex = 10
        Me.optRepeatAllRecord3.Text = "無三"
        Me.optRepeatAllRecord3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord3.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord6
        '
        Me.optRepeatAllRecord6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord6.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord6.Location = New System.Drawing.Point(296, 14)
        Me.optRepeatAllRecord6.Name = "optRepeatAllRecord6"
        Me.optRepeatAllRecord6.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatAllRecord6.TabIndex = 13
        Me.optRepeatAllRecord6.Text = "無六"
        Me.optRepeatAllRecord6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord6.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord2
        '
        Me.optRepeatAllRecord2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord2.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord2.Location = New System.Drawing.Point(104, 14)
        Me.optRepeatAllRecord2.Name = "optRepeatAllRecord2"
        Me.optRepeatAllRecord2.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatAllRecord2.TabIndex = 8
        Me.optRepeatAllRecord2.Text = "無二"
        Me.optRepeatAllRecord2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord2.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord5
        '
        Me.optRepeatAllRecord5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord5.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord5.Location = New System.Drawing.Point(248, 14)
        Me.optRepeatAllRecord5.Name = "optRepeatAllRecord5"
        Me.optRepeatAllRecord5.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatAllRecord5.TabIndex = 12
        Me.optRepeatAllRecord5.Text = "無五"
        Me.optRepeatAllRecord5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord5.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord0
        '
        Me.optRepeatAllRecord0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatAllRecord0.Name = "optRepeatAllRecord0"
        Me.optRepeatAllRecord0.Size = New System.Drawing.Size(56, 21)
        Me.optRepeatAllRecord0.TabIndex = 7
        Me.optRepeatAllRecord0.Text = "無限制"
        Me.optRepeatAllRecord0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord0.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord4
        '
        Me.optRepeatAllRecord4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord4.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord4.Location = New System.Drawing.Point(200, 14)
        Me.optRepeatAllRecord4.Name = "optRepeatAllRecord4"
        Me.optRepeatAllRecord4.Size = New System.Drawing.Size(48, 21)
        Me.optRepeatAllRecord4.TabIndex = 11
        Me.optRepeatAllRecord4.Text = "無四"
        Me.optRepeatAllRecord4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord4.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton11.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RadioButton11.ForeColor = System.Drawing.Color.Black
        Me.RadioButton11.Location = New System.Drawing.Point(40, 14)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(24, 21)
        Me.RadioButton11.TabIndex = 6
        Me.RadioButton11.Text = "無"
        Me.RadioButton11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'optRepeatAllRecord1
        '
        Me.optRepeatAllRecord1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatAllRecord1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatAllRecord1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatAllRecord1.Location = New System.Drawing.Point(64, 14)
        Me.optRepeatAllRecord1.Name = "optRepeatAllRecord1"
        Me.optRepeatAllRecord1.Size = New System.Drawing.Size(40, 21)
        Me.optRepeatAllRecord1.TabIndex = 9
        Me.optRepeatAllRecord1.Text = "無"
        Me.optRepeatAllRecord1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatAllRecord1.UseVisualStyleBackColor = True
        '
        'grpRepeatAllRecordStatistic
        '
        Me.grpRepeatAllRecordStatistic.Controls.Add(Me.btnRepeatAllRecordStatistic)
        Me.grpRepeatAllRecordStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpRepeatAllRecordStatistic.Name = "grpRepeatAllRecordStatistic"
        Me.grpRepeatAllRecordStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatAllRecordStatistic.TabIndex = 1
        Me.grpRepeatAllRecordStatistic.TabStop = False
        '
        'btnRepeatAllRecordStatistic
        '
        Me.btnRepeatAllRecordStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnRepeatAllRecordStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatAllRecordStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatAllRecordStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatAllRecordStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatAllRecordStatistic.Name = "btnRepeatAllRecordStatistic"
        Me.btnRepeatAllRecordStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatAllRecordStatistic.TabIndex = 131
        Me.btnRepeatAllRecordStatistic.Text = "頭獎結果有重複過嗎?"
        Me.btnRepeatAllRecordStatistic.UseVisualStyleBackColor = False
        '
        'TabFilter
        '
        Me.TabFilter.Controls.Add(Me.TabPage1)
        Me.TabFilter.Controls.Add(Me.TabPage2)
        Me.TabFilter.Controls.Add(Me.TabPage3)
        Me.TabFilter.Controls.Add(Me.TabPage4)
        Me.TabFilter.Controls.Add(Me.TabPage5)
        Me.TabFilter.Controls.Add(Me.TabPage6)
        Me.TabFilter.Controls.Add(Me.TabPage8)
        Me.TabFilter.Controls.Add(Me.TabPage7)
        Me.TabFilter.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabFilter.Location = New System.Drawing.Point(0, 0)
        Me.TabFilter.Name = "TabFilter"
        Me.TabFilter.SelectedIndex = 0
        Me.TabFilter.Size = New System.Drawing.Size(614, 432)
        Me.TabFilter.TabIndex = 36
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpInSequence)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(606, 403)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "連續類"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grpCount)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(606, 403)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "數量類"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.grpColorAll)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(606, 403)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "顏色類"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.grpRepeat)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(606, 403)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "重複類"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.grpSum)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(606, 403)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "總和類"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.grpDistance)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(606, 403)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "相距類"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'grpDistance
        '
        Me.grpDistance.Controls.Add(Me.grpRepeatThreePartDiffSumStatistic)
        Me.grpDistance.Controls.Add(Me.grpRepeatThreePartDiffSum)
        Me.grpDistance.Controls.Add(Me.grpThreePartDiffSumStatistic)
        Me.grpDistance.Controls.Add(Me.grpThreePartDiffSum)
        Me.grpDistance.Controls.Add(Me.grpRepeat2PartSumDiffStatistic)
        Me.grpDistance.Controls.Add(Me.grpRepeatHeadTailStatistic)
        Me.grpDistance.Controls.Add(Me.grpRepeatHeadTail)
        Me.grpDistance.Controls.Add(Me.grpHeadTail)
        Me.grpDistance.Controls.Add(Me.grpHeadTailStatistic)
        Me.grpDistance.Controls.Add(Me.grpRepeat2PartSumDiff)
        Me.grpDistance.Controls.Add(Me.grp2PartSumDiffStatistic)
        Me.grpDistance.Controls.Add(Me.grp2PartSumDiff)
        Me.grpDistance.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpDistance.ForeColor = System.Drawing.Color.Blue
        Me.grpDistance.Location = New System.Drawing.Point(8, 7)
        Me.grpDistance.Name = "grpDistance"
        Me.grpDistance.Size = New System.Drawing.Size(590, 271)
        Me.grpDistance.TabIndex = 35
        Me.grpDistance.TabStop = False
        Me.grpDistance.Text = "相距類"
        '
        'grpRepeatThreePartDiffSumStatistic
        '
        Me.grpRepeatThreePartDiffSumStatistic.Controls.Add(Me.btnRepeatThreePartDiffSumStatistic)
        Me.grpRepeatThreePartDiffSumStatistic.Location = New System.Drawing.Point(360, 224)
        Me.grpRepeatThreePartDiffSumStatistic.Name = "grpRepeatThreePartDiffSumStatistic"
        Me.grpRepeatThreePartDiffSumStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatThreePartDiffSumStatistic.TabIndex = 145
        Me.grpRepeatThreePartDiffSumStatistic.TabStop = False
        '
        'btnRepeatThreePartDiffSumStatistic
        '
        Me.btnRepeatThreePartDiffSumStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeatThreePartDiffSumStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatThreePartDiffSumStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatThreePartDiffSumStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatThreePartDiffSumStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatThreePartDiffSumStatistic.Name = "btnRepeatThreePartDiffSumStatistic"
        Me.btnRepeatThreePartDiffSumStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatThreePartDiffSumStatistic.TabIndex = 132
        Me.btnRepeatThreePartDiffSumStatistic.Text = "這期數內有重複三段相距總和嗎?"
        Me.btnRepeatThreePartDiffSumStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeatThreePartDiffSum
        '
        Me.grpRepeatThreePartDiffSum.Controls.Add(Me.optRepeatThreePartDiffSum1)
        Me.grpRepeatThreePartDiffSum.Controls.Add(Me.optRepeatThreePartDiffSum0)
        Me.grpRepeatThreePartDiffSum.Controls.Add(Me.nudRepeatThreePartDiffSumDraw)
        Me.grpRepeatThreePartDiffSum.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpRepeatThreePartDiffSum.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatThreePartDiffSum.Location = New System.Drawing.Point(8, 224)
        Me.grpRepeatThreePartDiffSum.Name = "grpRepeatThreePartDiffSum"
        Me.grpRepeatThreePartDiffSum.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatThreePartDiffSum.TabIndex = 144
        Me.grpRepeatThreePartDiffSum.TabStop = False
        Me.grpRepeatThreePartDiffSum.Text = "重複近期三段相距總和 (近1 至 156期)"
        '
        'optRepeatThreePartDiffSum1
        '
        Me.optRepeatThreePartDiffSum1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatThreePartDiffSum1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatThreePartDiffSum1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatThreePartDiffSum1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeatThreePartDiffSum1.Name = "optRepeatThreePartDiffSum1"
        Me.optRepeatThreePartDiffSum1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeatThreePartDiffSum1.TabIndex = 1
        Me.optRepeatThreePartDiffSum1.Text = "無重複近 1 期頭尾段總和相距"
        Me.optRepeatThreePartDiffSum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatThreePartDiffSum1.UseVisualStyleBackColor = True
        '
        'optRepeatThreePartDiffSum0
        '
        Me.optRepeatThreePartDiffSum0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatThreePartDiffSum0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatThreePartDiffSum0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatThreePartDiffSum0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatThreePartDiffSum0.Name = "optRepeatThreePartDiffSum0"
        Me.optRepeatThreePartDiffSum0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeatThreePartDiffSum0.TabIndex = 0
        Me.optRepeatThreePartDiffSum0.Text = "無限制"
        Me.optRepeatThreePartDiffSum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatThreePartDiffSum0.UseVisualStyleBackColor = True
        '
        'nudRepeatThreePartDiffSumDraw
        '
        Me.nudRepeatThreePartDiffSumDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatThreePartDiffSumDraw.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudRepeatThreePartDiffSumDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeatThreePartDiffSumDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeatThreePartDiffSumDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatThreePartDiffSumDraw.Name = "nudRepeatThreePartDiffSumDraw"
        Me.nudRepeatThreePartDiffSumDraw.Size = New System.Drawing.Size(40, 20)
        Me.nudRepeatThreePartDiffSumDraw.TabIndex = 2
        Me.nudRepeatThreePartDiffSumDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grpThreePartDiffSumStatistic
        '
        Me.grpThreePartDiffSumStatistic.Controls.Add(Me.btnThreePartDiffSumStatistic)
        Me.grpThreePartDiffSumStatistic.Location = New System.Drawing.Point(360, 182)
        Me.grpThreePartDiffSumStatistic.Name = "grpThreePartDiffSumStatistic"
        Me.grpThreePartDiffSumStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpThreePartDiffSumStatistic.TabIndex = 143
        Me.grpThreePartDiffSumStatistic.TabStop = False
        '
        'btnThreePartDiffSumStatistic
        '
        Me.btnThreePartDiffSumStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnThreePartDiffSumStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnThreePartDiffSumStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnThreePartDiffSumStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnThreePartDiffSumStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnThreePartDiffSumStatistic.Name = "btnThreePartDiffSumStatistic"
        Me.btnThreePartDiffSumStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnThreePartDiffSumStatistic.TabIndex = 132
        Me.btnThreePartDiffSumStatistic.Text = "有三段相距總和3出現過嗎?"
        Me.btnThreePartDiffSumStatistic.UseVisualStyleBackColor = False
        '
        'grpThreePartDiffSum
        '
        Me.grpThreePartDiffSum.Controls.Add(Me.optThreePartDiffSum1)
        Me.grpThreePartDiffSum.Controls.Add(Me.optThreePartDiffSum0)
        Me.grpThreePartDiffSum.Controls.Add(Me.nudThreePartDiffSumMin)
        Me.grpThreePartDiffSum.Controls.Add(Me.nudThreePartDiffSumMax)
        Me.grpThreePartDiffSum.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpThreePartDiffSum.ForeColor = System.Drawing.Color.Blue
        Me.grpThreePartDiffSum.Location = New System.Drawing.Point(8, 182)
        Me.grpThreePartDiffSum.Name = "grpThreePartDiffSum"
        Me.grpThreePartDiffSum.Size = New System.Drawing.Size(352, 42)
        Me.grpThreePartDiffSum.TabIndex = 142
        Me.grpThreePartDiffSum.TabStop = False
        Me.grpThreePartDiffSum.Text = "三段相距總和 (3 至 46) 解釋 : (2-1) + (4-3) + (6-5)"
        '
        'optThreePartDiffSum1
        '
        Me.optThreePartDiffSum1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optThreePartDiffSum1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optThreePartDiffSum1.ForeColor = System.Drawing.Color.Black
        Me.optThreePartDiffSum1.Location = New System.Drawing.Point(136, 14)
        Me.optThreePartDiffSum1.Name = "optThreePartDiffSum1"
        Me.optThreePartDiffSum1.Size = New System.Drawing.Size(176, 21)
        Me.optThreePartDiffSum1.TabIndex = 1
        Me.optThreePartDiffSum1.Text = "總和限制在 3 至 46 之間"
        Me.optThreePartDiffSum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optThreePartDiffSum1.UseVisualStyleBackColor = True
        '
        'optThreePartDiffSum0
        '
        Me.optThreePartDiffSum0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optThreePartDiffSum0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optThreePartDiffSum0.ForeColor = System.Drawing.Color.Black
        Me.optThreePartDiffSum0.Location = New System.Drawing.Point(8, 14)
        Me.optThreePartDiffSum0.Name = "optThreePartDiffSum0"
        Me.optThreePartDiffSum0.Size = New System.Drawing.Size(128, 21)
        Me.optThreePartDiffSum0.TabIndex = 0
        Me.optThreePartDiffSum0.Text = "無限制"
        Me.optThreePartDiffSum0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optThreePartDiffSum0.UseVisualStyleBackColor = True
        '
        'nudThreePartDiffSumMin
        '
        Me.nudThreePartDiffSumMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudThreePartDiffSumMin.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudThreePartDiffSumMin.Location = New System.Drawing.Point(288, 15)
        Me.nudThreePartDiffSumMin.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.nudThreePartDiffSumMin.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudThreePartDiffSumMin.Name = "nudThreePartDiffSumMin"
        Me.nudThreePartDiffSumMin.Size = New System.Drawing.Size(40, 20)
        Me.nudThreePartDiffSumMin.TabIndex = 2
        Me.nudThreePartDiffSumMin.Value = New Decimal(New Integer() {21, 0, 0, 0})
        '
        'nudThreePartDiffSumMax
        '
        Me.nudThreePartDiffSumMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudThreePartDiffSumMax.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudThreePartDiffSumMax.Location = New System.Drawing.Point(304, 15)
        Me.nudThreePartDiffSumMax.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.nudThreePartDiffSumMax.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudThreePartDiffSumMax.Name = "nudThreePartDiffSumMax"
        Me.nudThreePartDiffSumMax.Size = New System.Drawing.Size(40, 20)
        Me.nudThreePartDiffSumMax.TabIndex = 2
        Me.nudThreePartDiffSumMax.Value = New Decimal(New Integer() {46, 0, 0, 0})
        '
        'grpRepeat2PartSumDiffStatistic
        '
        Me.grpRepeat2PartSumDiffStatistic.Controls.Add(Me.btnRepeat2PartSumDiffStatistic)
        Me.grpRepeat2PartSumDiffStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpRepeat2PartSumDiffStatistic.Name = "grpRepeat2PartSumDiffStatistic"
        Me.grpRepeat2PartSumDiffStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeat2PartSumDiffStatistic.TabIndex = 141
        Me.grpRepeat2PartSumDiffStatistic.TabStop = False
        '
        'btnRepeat2PartSumDiffStatistic
        '
        Me.btnRepeat2PartSumDiffStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeat2PartSumDiffStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeat2PartSumDiffStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat2PartSumDiffStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeat2PartSumDiffStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeat2PartSumDiffStatistic.Name = "btnRepeat2PartSumDiffStatistic"
        Me.btnRepeat2PartSumDiffStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeat2PartSumDiffStatistic.TabIndex = 132
        Me.btnRepeat2PartSumDiffStatistic.Text = "這期數內有重複頭尾段總和相距嗎?"
        Me.btnRepeat2PartSumDiffStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeatHeadTailStatistic
        '
        Me.grpRepeatHeadTailStatistic.Controls.Add(Me.btnRepeatHeadTailStatistic)
        Me.grpRepeatHeadTailStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpRepeatHeadTailStatistic.Name = "grpRepeatHeadTailStatistic"
        Me.grpRepeatHeadTailStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpRepeatHeadTailStatistic.TabIndex = 139
        Me.grpRepeatHeadTailStatistic.TabStop = False
        '
        'btnRepeatHeadTailStatistic
        '
        Me.btnRepeatHeadTailStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnRepeatHeadTailStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRepeatHeadTailStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnRepeatHeadTailStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnRepeatHeadTailStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnRepeatHeadTailStatistic.Name = "btnRepeatHeadTailStatistic"
        Me.btnRepeatHeadTailStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnRepeatHeadTailStatistic.TabIndex = 132
        Me.btnRepeatHeadTailStatistic.Text = "這期數內有重複頭尾號碼相距嗎?"
        Me.btnRepeatHeadTailStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeatHeadTail
        '
        Me.grpRepeatHeadTail.Controls.Add(Me.optRepeatHeadTail1)
        Me.grpRepeatHeadTail.Controls.Add(Me.optRepeatHeadTail0)
        Me.grpRepeatHeadTail.Controls.Add(Me.nudRepeatHeadTailDraw)
        Me.grpRepeatHeadTail.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpRepeatHeadTail.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeatHeadTail.Location = New System.Drawing.Point(8, 56)
        Me.grpRepeatHeadTail.Name = "grpRepeatHeadTail"
        Me.grpRepeatHeadTail.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeatHeadTail.TabIndex = 138
        Me.grpRepeatHeadTail.TabStop = False
        Me.grpRepeatHeadTail.Text = "重複近期頭尾號碼相距 (近1 至 156期)"
        '
        'optRepeatHeadTail1
        '
        Me.optRepeatHeadTail1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatHeadTail1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatHeadTail1.ForeColor = System.Drawing.Color.Black
        Me.optRepeatHeadTail1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeatHeadTail1.Name = "optRepeatHeadTail1"
        Me.optRepeatHeadTail1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeatHeadTail1.TabIndex = 1
        Me.optRepeatHeadTail1.Text = "無重複近 1 期頭尾號碼相距"
        Me.optRepeatHeadTail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatHeadTail1.UseVisualStyleBackColor = True
        '
        'optRepeatHeadTail0
        '
        Me.optRepeatHeadTail0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeatHeadTail0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeatHeadTail0.ForeColor = System.Drawing.Color.Black
        Me.optRepeatHeadTail0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeatHeadTail0.Name = "optRepeatHeadTail0"
        Me.optRepeatHeadTail0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeatHeadTail0.TabIndex = 0
        Me.optRepeatHeadTail0.Text = "無限制"
        Me.optRepeatHeadTail0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeatHeadTail0.UseVisualStyleBackColor = True
        '
        'nudRepeatHeadTailDraw
        '
        Me.nudRepeatHeadTailDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeatHeadTailDraw.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudRepeatHeadTailDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeatHeadTailDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeatHeadTailDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeatHeadTailDraw.Name = "nudRepeatHeadTailDraw"
        Me.nudRepeatHeadTailDraw.Size = New System.Drawing.Size(40, 20)
        Me.nudRepeatHeadTailDraw.TabIndex = 2
        Me.nudRepeatHeadTailDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grpHeadTail
        '
        Me.grpHeadTail.Controls.Add(Me.optHeadTail1)
        Me.grpHeadTail.Controls.Add(Me.nudHeadTailMin)
        Me.grpHeadTail.Controls.Add(Me.optHeadTail0)
        Me.grpHeadTail.Controls.Add(Me.nudHeadTailMax)
        Me.grpHeadTail.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpHeadTail.ForeColor = System.Drawing.Color.Blue
        Me.grpHeadTail.Location = New System.Drawing.Point(8, 14)
        Me.grpHeadTail.Name = "grpHeadTail"
        Me.grpHeadTail.Size = New System.Drawing.Size(352, 42)
        Me.grpHeadTail.TabIndex = 0
        Me.grpHeadTail.TabStop = False
        Me.grpHeadTail.Text = "頭尾號碼相距 (5 至 48)"
        '
        'optHeadTail1
        '
        Me.optHeadTail1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optHeadTail1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optHeadTail1.ForeColor = System.Drawing.Color.Black
        Me.optHeadTail1.Location = New System.Drawing.Point(136, 14)
        Me.optHeadTail1.Name = "optHeadTail1"
        Me.optHeadTail1.Size = New System.Drawing.Size(176, 21)
        Me.optHeadTail1.TabIndex = 1
        Me.optHeadTail1.Text = "相距限制在 5 至 48 之間"
        Me.optHeadTail1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optHeadTail1.UseVisualStyleBackColor = True
        '
        'nudHeadTailMin
        '
        Me.nudHeadTailMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudHeadTailMin.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudHeadTailMin.Location = New System.Drawing.Point(288, 15)
        Me.nudHeadTailMin.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.nudHeadTailMin.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudHeadTailMin.Name = "nudHeadTailMin"
        Me.nudHeadTailMin.Size = New System.Drawing.Size(40, 20)
        Me.nudHeadTailMin.TabIndex = 2
        Me.nudHeadTailMin.Value = New Decimal(New Integer() {21, 0, 0, 0})
        '
        'optHeadTail0
        '
        Me.optHeadTail0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optHeadTail0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optHeadTail0.ForeColor = System.Drawing.Color.Black
        Me.optHeadTail0.Location = New System.Drawing.Point(8, 14)
        Me.optHeadTail0.Name = "optHeadTail0"
        Me.optHeadTail0.Size = New System.Drawing.Size(128, 21)
        Me.optHeadTail0.TabIndex = 0
        Me.optHeadTail0.Text = "無限制"
        Me.optHeadTail0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optHeadTail0.UseVisualStyleBackColor = True
        '
        'nudHeadTailMax
        '
        Me.nudHeadTailMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudHeadTailMax.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudHeadTailMax.Location = New System.Drawing.Point(304, 15)
        Me.nudHeadTailMax.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.nudHeadTailMax.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudHeadTailMax.Name = "nudHeadTailMax"
        Me.nudHeadTailMax.Size = New System.Drawing.Size(40, 20)
        Me.nudHeadTailMax.TabIndex = 2
        Me.nudHeadTailMax.Value = New Decimal(New Integer() {48, 0, 0, 0})
        '
        'grpHeadTailStatistic
        '
        Me.grpHeadTailStatistic.Controls.Add(Me.btnHeadTailStatistic)
        Me.grpHeadTailStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpHeadTailStatistic.Name = "grpHeadTailStatistic"
        Me.grpHeadTailStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpHeadTailStatistic.TabIndex = 2
        Me.grpHeadTailStatistic.TabStop = False
        '
        'btnHeadTailStatistic
        '
        Me.btnHeadTailStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnHeadTailStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnHeadTailStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnHeadTailStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnHeadTailStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnHeadTailStatistic.Name = "btnHeadTailStatistic"
        Me.btnHeadTailStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnHeadTailStatistic.TabIndex = 132
        Me.btnHeadTailStatistic.Text = "有頭尾號碼相距5出現過嗎?"
        Me.btnHeadTailStatistic.UseVisualStyleBackColor = False
        '
        'grpRepeat2PartSumDiff
        '
        Me.grpRepeat2PartSumDiff.Controls.Add(Me.optRepeat2PartSumDiff1)
        Me.grpRepeat2PartSumDiff.Controls.Add(Me.optRepeat2PartSumDiff0)
        Me.grpRepeat2PartSumDiff.Controls.Add(Me.nudRepeat2PartSumDiffDraw)
        Me.grpRepeat2PartSumDiff.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpRepeat2PartSumDiff.ForeColor = System.Drawing.Color.Blue
        Me.grpRepeat2PartSumDiff.Location = New System.Drawing.Point(8, 140)
        Me.grpRepeat2PartSumDiff.Name = "grpRepeat2PartSumDiff"
        Me.grpRepeat2PartSumDiff.Size = New System.Drawing.Size(352, 42)
        Me.grpRepeat2PartSumDiff.TabIndex = 140
        Me.grpRepeat2PartSumDiff.TabStop = False
        Me.grpRepeat2PartSumDiff.Text = "重複近期頭尾段總和相距 (近1 至 156期)"
        '
        'optRepeat2PartSumDiff1
        '
        Me.optRepeat2PartSumDiff1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeat2PartSumDiff1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeat2PartSumDiff1.ForeColor = System.Drawing.Color.Black
        Me.optRepeat2PartSumDiff1.Location = New System.Drawing.Point(136, 14)
        Me.optRepeat2PartSumDiff1.Name = "optRepeat2PartSumDiff1"
        Me.optRepeat2PartSumDiff1.Size = New System.Drawing.Size(192, 21)
        Me.optRepeat2PartSumDiff1.TabIndex = 1
        Me.optRepeat2PartSumDiff1.Text = "無重複近 1 期頭尾段總和相距"
        Me.optRepeat2PartSumDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeat2PartSumDiff1.UseVisualStyleBackColor = True
        '
        'optRepeat2PartSumDiff0
        '
        Me.optRepeat2PartSumDiff0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optRepeat2PartSumDiff0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optRepeat2PartSumDiff0.ForeColor = System.Drawing.Color.Black
        Me.optRepeat2PartSumDiff0.Location = New System.Drawing.Point(8, 14)
        Me.optRepeat2PartSumDiff0.Name = "optRepeat2PartSumDiff0"
        Me.optRepeat2PartSumDiff0.Size = New System.Drawing.Size(128, 21)
        Me.optRepeat2PartSumDiff0.TabIndex = 0
        Me.optRepeat2PartSumDiff0.Text = "無限制"
        Me.optRepeat2PartSumDiff0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optRepeat2PartSumDiff0.UseVisualStyleBackColor = True
        '
        'nudRepeat2PartSumDiffDraw
        '
        Me.nudRepeat2PartSumDiffDraw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudRepeat2PartSumDiffDraw.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudRepeat2PartSumDiffDraw.Location = New System.Drawing.Point(304, 15)
        Me.nudRepeat2PartSumDiffDraw.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudRepeat2PartSumDiffDraw.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRepeat2PartSumDiffDraw.Name = "nudRepeat2PartSumDiffDraw"
        Me.nudRepeat2PartSumDiffDraw.Size = New System.Drawing.Size(40, 20)
        Me.nudRepeat2PartSumDiffDraw.TabIndex = 2
        Me.nudRepeat2PartSumDiffDraw.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grp2PartSumDiffStatistic
        '
        Me.grp2PartSumDiffStatistic.Controls.Add(Me.btn2PartSumDiffStatistic)
        Me.grp2PartSumDiffStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grp2PartSumDiffStatistic.Name = "grp2PartSumDiffStatistic"
        Me.grp2PartSumDiffStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grp2PartSumDiffStatistic.TabIndex = 2
        Me.grp2PartSumDiffStatistic.TabStop = False
        '
        'btn2PartSumDiffStatistic
        '
        Me.btn2PartSumDiffStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btn2PartSumDiffStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btn2PartSumDiffStatistic.ForeColor = System.Drawing.Color.Black
        Me.btn2PartSumDiffStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btn2PartSumDiffStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btn2PartSumDiffStatistic.Name = "btn2PartSumDiffStatistic"
        Me.btn2PartSumDiffStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btn2PartSumDiffStatistic.TabIndex = 132
        Me.btn2PartSumDiffStatistic.Text = "有頭尾段總和相距9出現過嗎?"
        Me.btn2PartSumDiffStatistic.UseVisualStyleBackColor = False
        '
        'grp2PartSumDiff
        '
        Me.grp2PartSumDiff.Controls.Add(Me.opt2PartSumDiff1)
        Me.grp2PartSumDiff.Controls.Add(Me.opt2PartSumDiff0)
        Me.grp2PartSumDiff.Controls.Add(Me.nud2PartSumDiffMin)
        Me.grp2PartSumDiff.Controls.Add(Me.nud2PartSumDiffMax)
        Me.grp2PartSumDiff.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grp2PartSumDiff.ForeColor = System.Drawing.Color.Blue
        Me.grp2PartSumDiff.Location = New System.Drawing.Point(8, 98)
        Me.grp2PartSumDiff.Name = "grp2PartSumDiff"
        Me.grp2PartSumDiff.Size = New System.Drawing.Size(352, 42)
        Me.grp2PartSumDiff.TabIndex = 0
        Me.grp2PartSumDiff.TabStop = False
        Me.grp2PartSumDiff.Text = "頭尾段總和相距 (9 至 138) 解釋 : 尾(4+5+6) - 頭(1+2+3)"
        '
        'opt2PartSumDiff1
        '
        Me.opt2PartSumDiff1.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt2PartSumDiff1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opt2PartSumDiff1.ForeColor = System.Drawing.Color.Black
        Me.opt2PartSumDiff1.Location = New System.Drawing.Point(136, 14)
        Me.opt2PartSumDiff1.Name = "opt2PartSumDiff1"
        Me.opt2PartSumDiff1.Size = New System.Drawing.Size(176, 21)
        Me.opt2PartSumDiff1.TabIndex = 1
        Me.opt2PartSumDiff1.Text = "相距限制在 9 至 138 之間"
        Me.opt2PartSumDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt2PartSumDiff1.UseVisualStyleBackColor = True
        '
        'opt2PartSumDiff0
        '
        Me.opt2PartSumDiff0.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt2PartSumDiff0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opt2PartSumDiff0.ForeColor = System.Drawing.Color.Black
        Me.opt2PartSumDiff0.Location = New System.Drawing.Point(8, 14)
        Me.opt2PartSumDiff0.Name = "opt2PartSumDiff0"
        Me.opt2PartSumDiff0.Size = New System.Drawing.Size(128, 21)
        Me.opt2PartSumDiff0.TabIndex = 0
        Me.opt2PartSumDiff0.Text = "無限制"
        Me.opt2PartSumDiff0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt2PartSumDiff0.UseVisualStyleBackColor = True
        '
        'nud2PartSumDiffMin
        '
        Me.nud2PartSumDiffMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nud2PartSumDiffMin.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nud2PartSumDiffMin.Location = New System.Drawing.Point(288, 15)
        Me.nud2PartSumDiffMin.Maximum = New Decimal(New Integer() {138, 0, 0, 0})
        Me.nud2PartSumDiffMin.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nud2PartSumDiffMin.Name = "nud2PartSumDiffMin"
        Me.nud2PartSumDiffMin.Size = New System.Drawing.Size(40, 20)
        Me.nud2PartSumDiffMin.TabIndex = 2
        Me.nud2PartSumDiffMin.Value = New Decimal(New Integer() {21, 0, 0, 0})
        '
        'nud2PartSumDiffMax
        '
        Me.nud2PartSumDiffMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nud2PartSumDiffMax.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nud2PartSumDiffMax.Location = New System.Drawing.Point(304, 15)
        Me.nud2PartSumDiffMax.Maximum = New Decimal(New Integer() {138, 0, 0, 0})
        Me.nud2PartSumDiffMax.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.nud2PartSumDiffMax.Name = "nud2PartSumDiffMax"
        Me.nud2PartSumDiffMax.Size = New System.Drawing.Size(40, 20)
        Me.nud2PartSumDiffMax.TabIndex = 2
        Me.nud2PartSumDiffMax.Value = New Decimal(New Integer() {138, 0, 0, 0})
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(606, 403)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "相隔類"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.grpSeparateMostStatistic)
        Me.GroupBox2.Controls.Add(Me.grpSeparateMost)
        Me.GroupBox2.Controls.Add(Me.grpSeparateStatistic)
        Me.GroupBox2.Controls.Add(Me.grpSeparate)
        Me.GroupBox2.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(590, 105)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "相隔類"
        '
        'grpSeparateMostStatistic
        '
        Me.grpSeparateMostStatistic.Controls.Add(Me.btnSeparateMostStatistic)
        Me.grpSeparateMostStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpSeparateMostStatistic.Name = "grpSeparateMostStatistic"
        Me.grpSeparateMostStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSeparateMostStatistic.TabIndex = 141
        Me.grpSeparateMostStatistic.TabStop = False
        '
        'btnSeparateMostStatistic
        '
        Me.btnSeparateMostStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSeparateMostStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSeparateMostStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSeparateMostStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSeparateMostStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSeparateMostStatistic.Name = "btnSeparateMostStatistic"
        Me.btnSeparateMostStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSeparateMostStatistic.TabIndex = 132
        Me.btnSeparateMostStatistic.Text = "相隔最耐的號碼開出統計"
        Me.btnSeparateMostStatistic.UseVisualStyleBackColor = False
        '
        'grpSeparateMost
        '
        Me.grpSeparateMost.Controls.Add(Me.optSeparateMost1)
        Me.grpSeparateMost.Controls.Add(Me.optSeparateMost0)
        Me.grpSeparateMost.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSeparateMost.ForeColor = System.Drawing.Color.Blue
        Me.grpSeparateMost.Location = New System.Drawing.Point(8, 56)
        Me.grpSeparateMost.Name = "grpSeparateMost"
        Me.grpSeparateMost.Size = New System.Drawing.Size(352, 42)
        Me.grpSeparateMost.TabIndex = 140
        Me.grpSeparateMost.TabStop = False
        Me.grpSeparateMost.Text = "相隔最耐的號碼"
        '
        'optSeparateMost1
        '
        Me.optSeparateMost1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSeparateMost1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSeparateMost1.ForeColor = System.Drawing.Color.Black
        Me.optSeparateMost1.Location = New System.Drawing.Point(136, 14)
        Me.optSeparateMost1.Name = "optSeparateMost1"
        Me.optSeparateMost1.Size = New System.Drawing.Size(208, 21)
        Me.optSeparateMost1.TabIndex = 1
        Me.optSeparateMost1.Text = "無相隔最耐的號碼"
        Me.optSeparateMost1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSeparateMost1.UseVisualStyleBackColor = True
        '
        'optSeparateMost0
        '
        Me.optSeparateMost0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSeparateMost0.BackColor = System.Drawing.SystemColors.Control
        Me.optSeparateMost0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSeparateMost0.ForeColor = System.Drawing.Color.Black
        Me.optSeparateMost0.Location = New System.Drawing.Point(8, 14)
        Me.optSeparateMost0.Name = "optSeparateMost0"
        Me.optSeparateMost0.Size = New System.Drawing.Size(128, 21)
        Me.optSeparateMost0.TabIndex = 0
        Me.optSeparateMost0.Text = "無限制"
        Me.optSeparateMost0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSeparateMost0.UseVisualStyleBackColor = True
        '
        'grpSeparateStatistic
        '
        Me.grpSeparateStatistic.Controls.Add(Me.btnSeparateStatistic)
        Me.grpSeparateStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpSeparateStatistic.Name = "grpSeparateStatistic"
        Me.grpSeparateStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSeparateStatistic.TabIndex = 139
        Me.grpSeparateStatistic.TabStop = False
        '
        'btnSeparateStatistic
        '
        Me.btnSeparateStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSeparateStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSeparateStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSeparateStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSeparateStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSeparateStatistic.Name = "btnSeparateStatistic"
        Me.btnSeparateStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSeparateStatistic.TabIndex = 132
        Me.btnSeparateStatistic.Text = "這相隔期數內中過6個號碼嗎?"
        Me.btnSeparateStatistic.UseVisualStyleBackColor = False
        '
        'grpSeparate
        '
        Me.grpSeparate.Controls.Add(Me.optSeparate1)
        Me.grpSeparate.Controls.Add(Me.optSeparate0)
        Me.grpSeparate.Controls.Add(Me.nudSeparateMin)
        Me.grpSeparate.Controls.Add(Me.nudSeparateMax)
        Me.grpSeparate.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSeparate.ForeColor = System.Drawing.Color.Blue
        Me.grpSeparate.Location = New System.Drawing.Point(8, 14)
        Me.grpSeparate.Name = "grpSeparate"
        Me.grpSeparate.Size = New System.Drawing.Size(352, 42)
        Me.grpSeparate.TabIndex = 138
        Me.grpSeparate.TabStop = False
        Me.grpSeparate.Text = "相隔期數 (0 至 156)"
        '
        'optSeparate1
        '
        Me.optSeparate1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSeparate1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSeparate1.ForeColor = System.Drawing.Color.Black
        Me.optSeparate1.Location = New System.Drawing.Point(136, 14)
        Me.optSeparate1.Name = "optSeparate1"
        Me.optSeparate1.Size = New System.Drawing.Size(176, 21)
        Me.optSeparate1.TabIndex = 1
        Me.optSeparate1.Text = "相隔期數限制在 0 至 156 之間"
        Me.optSeparate1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSeparate1.UseVisualStyleBackColor = True
        '
        'optSeparate0
        '
        Me.optSeparate0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSeparate0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSeparate0.ForeColor = System.Drawing.Color.Black
        Me.optSeparate0.Location = New System.Drawing.Point(8, 14)
        Me.optSeparate0.Name = "optSeparate0"
        Me.optSeparate0.Size = New System.Drawing.Size(128, 21)
        Me.optSeparate0.TabIndex = 0
        Me.optSeparate0.Text = "無限制"
        Me.optSeparate0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSeparate0.UseVisualStyleBackColor = True
        '
        'nudSeparateMin
        '
        Me.nudSeparateMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSeparateMin.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudSeparateMin.Location = New System.Drawing.Point(288, 15)
        Me.nudSeparateMin.Maximum = New Decimal(New Integer() {156, 0, 0, 0})
        Me.nudSeparateMin.Name = "nudSeparateMin"
        Me.nudSeparateMin.Size = New System.Drawing.Size(40, 20)
        Me.nudSeparateMin.TabIndex = 2
        '
        'nudSeparateMax
        '
        Me.nudSeparateMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudSeparateMax.Font = New System.Drawing.Font("微軟正黑體", 7.0!)
        Me.nudSeparateMax.Location = New System.Drawing.Point(304, 15)
    End Sub

#End Region

End Class
