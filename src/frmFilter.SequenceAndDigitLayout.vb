Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'optPrimeCount3
        '
        Me.optPrimeCount3.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount3.TabIndex = 2
        Me.optPrimeCount3.Text = "無三個"
        Me.optPrimeCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount3.UseVisualStyleBackColor = True
        '
        'optPrimeCount6
        '
        Me.optPrimeCount6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount6.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount6.Location = New System.Drawing.Point(288, 14)
        Me.optPrimeCount6.Name = "optPrimeCount6"
        Me.optPrimeCount6.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount6.TabIndex = 5
        Me.optPrimeCount6.Text = "無六個"
        Me.optPrimeCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount6.UseVisualStyleBackColor = True
        '
        'optPrimeCount2
        '
        Me.optPrimeCount2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount2.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount2.Location = New System.Drawing.Point(64, 14)
        Me.optPrimeCount2.Name = "optPrimeCount2"
        Me.optPrimeCount2.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount2.TabIndex = 1
        Me.optPrimeCount2.Text = "無二個"
        Me.optPrimeCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount2.UseVisualStyleBackColor = True
        '
        'optPrimeCount5
        '
        Me.optPrimeCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount5.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount5.Location = New System.Drawing.Point(232, 14)
        Me.optPrimeCount5.Name = "optPrimeCount5"
        Me.optPrimeCount5.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount5.TabIndex = 4
        Me.optPrimeCount5.Text = "無五個"
        Me.optPrimeCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount5.UseVisualStyleBackColor = True
        '
        'optPrimeCount0
        '
        Me.optPrimeCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount0.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount0.Location = New System.Drawing.Point(8, 14)
        Me.optPrimeCount0.Name = "optPrimeCount0"
        Me.optPrimeCount0.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount0.TabIndex = 0
        Me.optPrimeCount0.Text = "無限制"
        Me.optPrimeCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount0.UseVisualStyleBackColor = True
        '
        'optPrimeCount4
        '
        Me.optPrimeCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrimeCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPrimeCount4.ForeColor = System.Drawing.Color.Black
        Me.optPrimeCount4.Location = New System.Drawing.Point(176, 14)
        Me.optPrimeCount4.Name = "optPrimeCount4"
        Me.optPrimeCount4.Size = New System.Drawing.Size(56, 21)
        Me.optPrimeCount4.TabIndex = 3
        Me.optPrimeCount4.Text = "無四個"
        Me.optPrimeCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrimeCount4.UseVisualStyleBackColor = True
        '
        'grpInSequence
        '
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveTwoThreeStatistic)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveTwoThree)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveThreeStatistic)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveThree)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveTwoStatistic)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveTwo)
        Me.grpInSequence.Controls.Add(Me.grpSuccessiveStatistic)
        Me.grpInSequence.Controls.Add(Me.grpSuccessive)
        Me.grpInSequence.Controls.Add(Me.grpEvenOdd)
        Me.grpInSequence.Controls.Add(Me.grpMultiple)
        Me.grpInSequence.Controls.Add(Me.grpLastDigit)
        Me.grpInSequence.Controls.Add(Me.grpSecondDigit)
        Me.grpInSequence.Controls.Add(Me.grpMultipleStatistic)
        Me.grpInSequence.Controls.Add(Me.grpEvenOddStatistic)
        Me.grpInSequence.Controls.Add(Me.grpLastDigitStatistic)
        Me.grpInSequence.Controls.Add(Me.grpSecondDigitStatistic)
        Me.grpInSequence.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInSequence.ForeColor = System.Drawing.Color.Blue
        Me.grpInSequence.Location = New System.Drawing.Point(8, 7)
        Me.grpInSequence.Name = "grpInSequence"
        Me.grpInSequence.Size = New System.Drawing.Size(590, 354)
        Me.grpInSequence.TabIndex = 32
        Me.grpInSequence.TabStop = False
        Me.grpInSequence.Text = "連續類"
        '
        'grpSuccessiveTwoThreeStatistic
        '
        Me.grpSuccessiveTwoThreeStatistic.Controls.Add(Me.btnSuccessiveTwoThreeStatistic)
        Me.grpSuccessiveTwoThreeStatistic.Location = New System.Drawing.Point(360, 308)
        Me.grpSuccessiveTwoThreeStatistic.Name = "grpSuccessiveTwoThreeStatistic"
        Me.grpSuccessiveTwoThreeStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSuccessiveTwoThreeStatistic.TabIndex = 135
        Me.grpSuccessiveTwoThreeStatistic.TabStop = False
        '
        'btnSuccessiveTwoThreeStatistic
        '
        Me.btnSuccessiveTwoThreeStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSuccessiveTwoThreeStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSuccessiveTwoThreeStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessiveTwoThreeStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSuccessiveTwoThreeStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSuccessiveTwoThreeStatistic.Name = "btnSuccessiveTwoThreeStatistic"
        Me.btnSuccessiveTwoThreeStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSuccessiveTwoThreeStatistic.TabIndex = 133
        Me.btnSuccessiveTwoThreeStatistic.Text = "有二連+三連出現過嗎?"
        Me.btnSuccessiveTwoThreeStatistic.UseVisualStyleBackColor = False
        '
        'grpSuccessiveTwoThree
        '
        Me.grpSuccessiveTwoThree.Controls.Add(Me.optSuccessiveTwoThree1)
        Me.grpSuccessiveTwoThree.Controls.Add(Me.optSuccessiveTwoThree0)
        Me.grpSuccessiveTwoThree.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSuccessiveTwoThree.ForeColor = System.Drawing.Color.Blue
        Me.grpSuccessiveTwoThree.Location = New System.Drawing.Point(8, 308)
        Me.grpSuccessiveTwoThree.Name = "grpSuccessiveTwoThree"
        Me.grpSuccessiveTwoThree.Size = New System.Drawing.Size(352, 42)
        Me.grpSuccessiveTwoThree.TabIndex = 135
        Me.grpSuccessiveTwoThree.TabStop = False
        Me.grpSuccessiveTwoThree.Text = "二連+三連號碼選擇 例如 : (27, 28, 47, 48, 49)"
        '
        'optSuccessiveTwoThree1
        '
        Me.optSuccessiveTwoThree1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwoThree1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwoThree1.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwoThree1.Location = New System.Drawing.Point(136, 14)
        Me.optSuccessiveTwoThree1.Name = "optSuccessiveTwoThree1"
        Me.optSuccessiveTwoThree1.Size = New System.Drawing.Size(208, 21)
        Me.optSuccessiveTwoThree1.TabIndex = 1
        Me.optSuccessiveTwoThree1.Text = "無二連+三連"
        Me.optSuccessiveTwoThree1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwoThree1.UseVisualStyleBackColor = True
        '
        'optSuccessiveTwoThree0
        '
        Me.optSuccessiveTwoThree0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwoThree0.BackColor = System.Drawing.SystemColors.Control
        Me.optSuccessiveTwoThree0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwoThree0.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwoThree0.Location = New System.Drawing.Point(8, 14)
        Me.optSuccessiveTwoThree0.Name = "optSuccessiveTwoThree0"
        Me.optSuccessiveTwoThree0.Size = New System.Drawing.Size(128, 21)
        Me.optSuccessiveTwoThree0.TabIndex = 0
        Me.optSuccessiveTwoThree0.Text = "無限制"
        Me.optSuccessiveTwoThree0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwoThree0.UseVisualStyleBackColor = True
        '
        'grpSuccessiveThreeStatistic
        '
        Me.grpSuccessiveThreeStatistic.Controls.Add(Me.btnSuccessiveThreeStatistic)
        Me.grpSuccessiveThreeStatistic.Location = New System.Drawing.Point(360, 266)
        Me.grpSuccessiveThreeStatistic.Name = "grpSuccessiveThreeStatistic"
        Me.grpSuccessiveThreeStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSuccessiveThreeStatistic.TabIndex = 134
        Me.grpSuccessiveThreeStatistic.TabStop = False
        '
        'btnSuccessiveThreeStatistic
        '
        Me.btnSuccessiveThreeStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSuccessiveThreeStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSuccessiveThreeStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessiveThreeStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSuccessiveThreeStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSuccessiveThreeStatistic.Name = "btnSuccessiveThreeStatistic"
        Me.btnSuccessiveThreeStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSuccessiveThreeStatistic.TabIndex = 133
        Me.btnSuccessiveThreeStatistic.Text = "有2對三連出現過嗎?"
        Me.btnSuccessiveThreeStatistic.UseVisualStyleBackColor = False
        '
        'grpSuccessiveThree
        '
        Me.grpSuccessiveThree.Controls.Add(Me.optSuccessiveThree1)
        Me.grpSuccessiveThree.Controls.Add(Me.optSuccessiveThree2)
        Me.grpSuccessiveThree.Controls.Add(Me.optSuccessiveThree0)
        Me.grpSuccessiveThree.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSuccessiveThree.ForeColor = System.Drawing.Color.Blue
        Me.grpSuccessiveThree.Location = New System.Drawing.Point(8, 266)
        Me.grpSuccessiveThree.Name = "grpSuccessiveThree"
        Me.grpSuccessiveThree.Size = New System.Drawing.Size(352, 42)
        Me.grpSuccessiveThree.TabIndex = 28
        Me.grpSuccessiveThree.TabStop = False
        Me.grpSuccessiveThree.Text = "三連號碼選擇 例如 : (1, 2, 3, 24, 25, 26)"
        '
        'optSuccessiveThree1
        '
        Me.optSuccessiveThree1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveThree1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveThree1.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveThree1.Location = New System.Drawing.Point(136, 14)
        Me.optSuccessiveThree1.Name = "optSuccessiveThree1"
        Me.optSuccessiveThree1.Size = New System.Drawing.Size(104, 21)
        Me.optSuccessiveThree1.TabIndex = 1
        Me.optSuccessiveThree1.Text = "無一對三連"
        Me.optSuccessiveThree1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveThree1.UseVisualStyleBackColor = True
        '
        'optSuccessiveThree2
        '
        Me.optSuccessiveThree2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveThree2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveThree2.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveThree2.Location = New System.Drawing.Point(240, 14)
        Me.optSuccessiveThree2.Name = "optSuccessiveThree2"
        Me.optSuccessiveThree2.Size = New System.Drawing.Size(104, 21)
        Me.optSuccessiveThree2.TabIndex = 1
        Me.optSuccessiveThree2.Text = "無二對三連"
        Me.optSuccessiveThree2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveThree2.UseVisualStyleBackColor = True
        '
        'optSuccessiveThree0
        '
        Me.optSuccessiveThree0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveThree0.BackColor = System.Drawing.SystemColors.Control
        Me.optSuccessiveThree0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveThree0.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveThree0.Location = New System.Drawing.Point(8, 14)
        Me.optSuccessiveThree0.Name = "optSuccessiveThree0"
        Me.optSuccessiveThree0.Size = New System.Drawing.Size(128, 21)
        Me.optSuccessiveThree0.TabIndex = 0
        Me.optSuccessiveThree0.Text = "無限制"
        Me.optSuccessiveThree0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveThree0.UseVisualStyleBackColor = True
        '
        'grpSuccessiveTwoStatistic
        '
        Me.grpSuccessiveTwoStatistic.Controls.Add(Me.btnSuccessiveTwoStatistic)
        Me.grpSuccessiveTwoStatistic.Location = New System.Drawing.Point(360, 224)
        Me.grpSuccessiveTwoStatistic.Name = "grpSuccessiveTwoStatistic"
        Me.grpSuccessiveTwoStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSuccessiveTwoStatistic.TabIndex = 27
        Me.grpSuccessiveTwoStatistic.TabStop = False
        '
        'btnSuccessiveTwoStatistic
        '
        Me.btnSuccessiveTwoStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSuccessiveTwoStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSuccessiveTwoStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessiveTwoStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSuccessiveTwoStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSuccessiveTwoStatistic.Name = "btnSuccessiveTwoStatistic"
        Me.btnSuccessiveTwoStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSuccessiveTwoStatistic.TabIndex = 133
        Me.btnSuccessiveTwoStatistic.Text = "有3對二連出現過嗎?"
        Me.btnSuccessiveTwoStatistic.UseVisualStyleBackColor = False
        '
        'grpSuccessiveTwo
        '
        Me.grpSuccessiveTwo.Controls.Add(Me.optSuccessiveTwo3)
        Me.grpSuccessiveTwo.Controls.Add(Me.optSuccessiveTwo1)
        Me.grpSuccessiveTwo.Controls.Add(Me.optSuccessiveTwo2)
        Me.grpSuccessiveTwo.Controls.Add(Me.optSuccessiveTwo0)
        Me.grpSuccessiveTwo.ForeColor = System.Drawing.Color.Blue
        Me.grpSuccessiveTwo.Location = New System.Drawing.Point(8, 224)
        Me.grpSuccessiveTwo.Name = "grpSuccessiveTwo"
        Me.grpSuccessiveTwo.Size = New System.Drawing.Size(352, 42)
        Me.grpSuccessiveTwo.TabIndex = 26
        Me.grpSuccessiveTwo.TabStop = False
        Me.grpSuccessiveTwo.Text = "二連號碼選擇 例如 : (1, 2, 13, 14, 25, 26)"
        '
        'optSuccessiveTwo3
        '
        Me.optSuccessiveTwo3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwo3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwo3.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwo3.Location = New System.Drawing.Point(256, 14)
        Me.optSuccessiveTwo3.Name = "optSuccessiveTwo3"
        Me.optSuccessiveTwo3.Size = New System.Drawing.Size(88, 21)
        Me.optSuccessiveTwo3.TabIndex = 2
        Me.optSuccessiveTwo3.Text = "無三對二連"
        Me.optSuccessiveTwo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwo3.UseVisualStyleBackColor = True
        '
        'optSuccessiveTwo1
        '
        Me.optSuccessiveTwo1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwo1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwo1.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwo1.Location = New System.Drawing.Point(80, 14)
        Me.optSuccessiveTwo1.Name = "optSuccessiveTwo1"
        Me.optSuccessiveTwo1.Size = New System.Drawing.Size(88, 21)
        Me.optSuccessiveTwo1.TabIndex = 1
        Me.optSuccessiveTwo1.Text = "無一對二連"
        Me.optSuccessiveTwo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwo1.UseVisualStyleBackColor = True
        '
        'optSuccessiveTwo2
        '
        Me.optSuccessiveTwo2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwo2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwo2.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwo2.Location = New System.Drawing.Point(168, 14)
        Me.optSuccessiveTwo2.Name = "optSuccessiveTwo2"
        Me.optSuccessiveTwo2.Size = New System.Drawing.Size(88, 21)
        Me.optSuccessiveTwo2.TabIndex = 1
        Me.optSuccessiveTwo2.Text = "無二對二連"
        Me.optSuccessiveTwo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwo2.UseVisualStyleBackColor = True
        '
        'optSuccessiveTwo0
        '
        Me.optSuccessiveTwo0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSuccessiveTwo0.BackColor = System.Drawing.SystemColors.Control
        Me.optSuccessiveTwo0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSuccessiveTwo0.ForeColor = System.Drawing.Color.Black
        Me.optSuccessiveTwo0.Location = New System.Drawing.Point(8, 14)
        Me.optSuccessiveTwo0.Name = "optSuccessiveTwo0"
        Me.optSuccessiveTwo0.Size = New System.Drawing.Size(72, 21)
        Me.optSuccessiveTwo0.TabIndex = 0
        Me.optSuccessiveTwo0.Text = "無限制"
        Me.optSuccessiveTwo0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSuccessiveTwo0.UseVisualStyleBackColor = True
        '
        'grpSuccessiveStatistic
        '
        Me.grpSuccessiveStatistic.Controls.Add(Me.btnSuccessiveStatistic)
        Me.grpSuccessiveStatistic.Location = New System.Drawing.Point(360, 14)
        Me.grpSuccessiveStatistic.Name = "grpSuccessiveStatistic"
        Me.grpSuccessiveStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSuccessiveStatistic.TabIndex = 25
        Me.grpSuccessiveStatistic.TabStop = False
        '
        'btnSuccessiveStatistic
        '
        Me.btnSuccessiveStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSuccessiveStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSuccessiveStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSuccessiveStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSuccessiveStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSuccessiveStatistic.Name = "btnSuccessiveStatistic"
        Me.btnSuccessiveStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSuccessiveStatistic.TabIndex = 133
        Me.btnSuccessiveStatistic.Text = "有6個連續號碼出現過嗎?"
        Me.btnSuccessiveStatistic.UseVisualStyleBackColor = False
        '
        'grpLastDigit
        '
        Me.grpLastDigit.Controls.Add(Me.optLastDigit3)
        Me.grpLastDigit.Controls.Add(Me.optLastDigit2)
        Me.grpLastDigit.Controls.Add(Me.optLastDigit5)
        Me.grpLastDigit.Controls.Add(Me.optLastDigit0)
        Me.grpLastDigit.Controls.Add(Me.optLastDigit4)
        Me.grpLastDigit.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLastDigit.ForeColor = System.Drawing.Color.Blue
        Me.grpLastDigit.Location = New System.Drawing.Point(8, 140)
        Me.grpLastDigit.Name = "grpLastDigit"
        Me.grpLastDigit.Size = New System.Drawing.Size(352, 42)
        Me.grpLastDigit.TabIndex = 24
        Me.grpLastDigit.TabStop = False
        Me.grpLastDigit.Text = "連續相同個位選擇 例如 : (1, 11, 21, 31)"
        '
        'optLastDigit3
        '
        Me.optLastDigit3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigit3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigit3.ForeColor = System.Drawing.Color.Black
        Me.optLastDigit3.Location = New System.Drawing.Point(152, 14)
        Me.optLastDigit3.Name = "optLastDigit3"
        Me.optLastDigit3.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigit3.TabIndex = 2
        Me.optLastDigit3.Text = "無三連"
        Me.optLastDigit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigit3.UseVisualStyleBackColor = True
        '
        'optLastDigit2
        '
        Me.optLastDigit2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigit2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigit2.ForeColor = System.Drawing.Color.Black
        Me.optLastDigit2.Location = New System.Drawing.Point(88, 14)
        Me.optLastDigit2.Name = "optLastDigit2"
        Me.optLastDigit2.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigit2.TabIndex = 1
        Me.optLastDigit2.Text = "無二連"
        Me.optLastDigit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigit2.UseVisualStyleBackColor = True
        '
        'optLastDigit5
        '
        Me.optLastDigit5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigit5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigit5.ForeColor = System.Drawing.Color.Black
        Me.optLastDigit5.Location = New System.Drawing.Point(280, 14)
        Me.optLastDigit5.Name = "optLastDigit5"
        Me.optLastDigit5.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigit5.TabIndex = 4
        Me.optLastDigit5.Text = "無五連"
        Me.optLastDigit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigit5.UseVisualStyleBackColor = True
        '
        'optLastDigit0
        '
        Me.optLastDigit0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigit0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigit0.ForeColor = System.Drawing.Color.Black
        Me.optLastDigit0.Location = New System.Drawing.Point(8, 14)
        Me.optLastDigit0.Name = "optLastDigit0"
        Me.optLastDigit0.Size = New System.Drawing.Size(80, 21)
        Me.optLastDigit0.TabIndex = 0
        Me.optLastDigit0.Text = "無限制"
        Me.optLastDigit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigit0.UseVisualStyleBackColor = True
        '
        'optLastDigit4
        '
        Me.optLastDigit4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastDigit4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLastDigit4.ForeColor = System.Drawing.Color.Black
        Me.optLastDigit4.Location = New System.Drawing.Point(216, 14)
        Me.optLastDigit4.Name = "optLastDigit4"
        Me.optLastDigit4.Size = New System.Drawing.Size(64, 21)
        Me.optLastDigit4.TabIndex = 3
        Me.optLastDigit4.Text = "無四連"
        Me.optLastDigit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastDigit4.UseVisualStyleBackColor = True
        '
        'grpSecondDigit
        '
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit3)
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit6)
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit2)
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit5)
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit0)
        Me.grpSecondDigit.Controls.Add(Me.optSecondDigit4)
        Me.grpSecondDigit.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSecondDigit.ForeColor = System.Drawing.Color.Blue
        Me.grpSecondDigit.Location = New System.Drawing.Point(8, 182)
        Me.grpSecondDigit.Name = "grpSecondDigit"
        Me.grpSecondDigit.Size = New System.Drawing.Size(352, 42)
        Me.grpSecondDigit.TabIndex = 24
        Me.grpSecondDigit.TabStop = False
        Me.grpSecondDigit.Text = "連續相同十位選擇 例如 : (44, 45, 46, 47, 48)"
        '
        'optSecondDigit3
        '
        Me.optSecondDigit3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit3.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit3.Location = New System.Drawing.Point(120, 14)
        Me.optSecondDigit3.Name = "optSecondDigit3"
        Me.optSecondDigit3.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit3.TabIndex = 2
        Me.optSecondDigit3.Text = "無三連"
        Me.optSecondDigit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit3.UseVisualStyleBackColor = True
        '
        'optSecondDigit6
        '
        Me.optSecondDigit6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit6.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit6.Location = New System.Drawing.Point(288, 14)
        Me.optSecondDigit6.Name = "optSecondDigit6"
        Me.optSecondDigit6.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit6.TabIndex = 5
        Me.optSecondDigit6.Text = "無六連"
        Me.optSecondDigit6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit6.UseVisualStyleBackColor = True
        '
        'optSecondDigit2
        '
        Me.optSecondDigit2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit2.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit2.Location = New System.Drawing.Point(64, 14)
        Me.optSecondDigit2.Name = "optSecondDigit2"
        Me.optSecondDigit2.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit2.TabIndex = 1
        Me.optSecondDigit2.Text = "無二連"
        Me.optSecondDigit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit2.UseVisualStyleBackColor = True
        '
        'optSecondDigit5
        '
        Me.optSecondDigit5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit5.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit5.Location = New System.Drawing.Point(232, 14)
        Me.optSecondDigit5.Name = "optSecondDigit5"
        Me.optSecondDigit5.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit5.TabIndex = 4
        Me.optSecondDigit5.Text = "無五連"
        Me.optSecondDigit5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit5.UseVisualStyleBackColor = True
        '
        'optSecondDigit0
        '
        Me.optSecondDigit0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit0.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit0.Location = New System.Drawing.Point(8, 14)
        Me.optSecondDigit0.Name = "optSecondDigit0"
        Me.optSecondDigit0.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit0.TabIndex = 0
        Me.optSecondDigit0.Text = "無限制"
        Me.optSecondDigit0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit0.UseVisualStyleBackColor = True
        '
        'optSecondDigit4
        '
        Me.optSecondDigit4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSecondDigit4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optSecondDigit4.ForeColor = System.Drawing.Color.Black
        Me.optSecondDigit4.Location = New System.Drawing.Point(176, 14)
        Me.optSecondDigit4.Name = "optSecondDigit4"
        Me.optSecondDigit4.Size = New System.Drawing.Size(56, 21)
        Me.optSecondDigit4.TabIndex = 3
        Me.optSecondDigit4.Text = "無四連"
        Me.optSecondDigit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSecondDigit4.UseVisualStyleBackColor = True
        '
        'grpMultipleStatistic
        '
        Me.grpMultipleStatistic.Controls.Add(Me.btnMultipleStatistic)
        Me.grpMultipleStatistic.Location = New System.Drawing.Point(360, 56)
        Me.grpMultipleStatistic.Name = "grpMultipleStatistic"
        Me.grpMultipleStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpMultipleStatistic.TabIndex = 25
        Me.grpMultipleStatistic.TabStop = False
        '
        'btnMultipleStatistic
        '
        Me.btnMultipleStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnMultipleStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnMultipleStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnMultipleStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnMultipleStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnMultipleStatistic.Name = "btnMultipleStatistic"
        Me.btnMultipleStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnMultipleStatistic.TabIndex = 133
        Me.btnMultipleStatistic.Text = "有6個連續倍數出現過嗎?"
        Me.btnMultipleStatistic.UseVisualStyleBackColor = False
        '
        'grpEvenOddStatistic
        '
        Me.grpEvenOddStatistic.Controls.Add(Me.btnEvenOddStatistic)
        Me.grpEvenOddStatistic.Location = New System.Drawing.Point(360, 98)
        Me.grpEvenOddStatistic.Name = "grpEvenOddStatistic"
        Me.grpEvenOddStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpEvenOddStatistic.TabIndex = 25
        Me.grpEvenOddStatistic.TabStop = False
        '
        'btnEvenOddStatistic
        '
        Me.btnEvenOddStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnEvenOddStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnEvenOddStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnEvenOddStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnEvenOddStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnEvenOddStatistic.Name = "btnEvenOddStatistic"
        Me.btnEvenOddStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnEvenOddStatistic.TabIndex = 133
        Me.btnEvenOddStatistic.Text = "有6個連續雙或單出現過嗎?"
        Me.btnEvenOddStatistic.UseVisualStyleBackColor = False
        '
        'grpLastDigitStatistic
        '
        Me.grpLastDigitStatistic.Controls.Add(Me.btnLastDigitStatistic)
        Me.grpLastDigitStatistic.Location = New System.Drawing.Point(360, 140)
        Me.grpLastDigitStatistic.Name = "grpLastDigitStatistic"
        Me.grpLastDigitStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpLastDigitStatistic.TabIndex = 25
        Me.grpLastDigitStatistic.TabStop = False
        '
        'btnLastDigitStatistic
        '
        Me.btnLastDigitStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnLastDigitStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLastDigitStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnLastDigitStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnLastDigitStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnLastDigitStatistic.Name = "btnLastDigitStatistic"
        Me.btnLastDigitStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnLastDigitStatistic.TabIndex = 133
        Me.btnLastDigitStatistic.Text = "有5個連續相同個位出現過嗎?"
        Me.btnLastDigitStatistic.UseVisualStyleBackColor = False
        '
        'grpSecondDigitStatistic
        '
        Me.grpSecondDigitStatistic.Controls.Add(Me.btnSecondDigitStatistic)
        Me.grpSecondDigitStatistic.Location = New System.Drawing.Point(360, 182)
        Me.grpSecondDigitStatistic.Name = "grpSecondDigitStatistic"
        Me.grpSecondDigitStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSecondDigitStatistic.TabIndex = 25
        Me.grpSecondDigitStatistic.TabStop = False
        '
        'btnSecondDigitStatistic
        '
        Me.btnSecondDigitStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnSecondDigitStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSecondDigitStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSecondDigitStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSecondDigitStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSecondDigitStatistic.Name = "btnSecondDigitStatistic"
        Me.btnSecondDigitStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSecondDigitStatistic.TabIndex = 133
        Me.btnSecondDigitStatistic.Text = "有6個連續相同十位出現過嗎?"
        Me.btnSecondDigitStatistic.UseVisualStyleBackColor = False
        '
        'grpCount
        '
        Me.grpCount.Controls.Add(Me.grpSideNumberCount)
        Me.grpCount.Controls.Add(Me.grpSideNumberCountStatistic)
        Me.grpCount.Controls.Add(Me.grpTeam12CountStatistic)
        Me.grpCount.Controls.Add(Me.grpTeam12Count)
        Me.grpCount.Controls.Add(Me.grpDiffSecondDigitCount)
        Me.grpCount.Controls.Add(Me.grpDiffSecondDigitCountStatistic)
        Me.grpCount.Controls.Add(Me.grpDiffLastDigitCountStatistic)
        Me.grpCount.Controls.Add(Me.grpDiffLastDigitCount)
        Me.grpCount.Controls.Add(Me.grpPrimeCountStatistic)
        Me.grpCount.Controls.Add(Me.grpPrimeCount)
        Me.grpCount.Controls.Add(Me.grpEvenOddCount)
        Me.grpCount.Controls.Add(Me.grpLastDigitCount)
        Me.grpCount.Controls.Add(Me.grpSecondDigitCount)
        Me.grpCount.Controls.Add(Me.grpEvenOddCountStatistic)
        Me.grpCount.Controls.Add(Me.grpLastDigitCountStatistic)
        Me.grpCount.Controls.Add(Me.grpSecondDigitCountStatistic)
        Me.grpCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCount.ForeColor = System.Drawing.Color.Blue
        Me.grpCount.Location = New System.Drawing.Point(8, 7)
        Me.grpCount.Name = "grpCount"
        Me.grpCount.Size = New System.Drawing.Size(590, 355)
        Me.grpCount.TabIndex = 33
        Me.grpCount.TabStop = False
        Me.grpCount.Text = "數量類"
        '
        'grpSideNumberCount
        '
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount0)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount6)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount5)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount4)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount2)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount3)
        Me.grpSideNumberCount.Controls.Add(Me.chkSideNumberCount1)
        Me.grpSideNumberCount.Controls.Add(Me.btnSideNumberCountAll)
        Me.grpSideNumberCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSideNumberCount.ForeColor = System.Drawing.Color.Blue
        Me.grpSideNumberCount.Location = New System.Drawing.Point(8, 308)
        Me.grpSideNumberCount.Name = "grpSideNumberCount"
        Me.grpSideNumberCount.Size = New System.Drawing.Size(352, 42)
        Me.grpSideNumberCount.TabIndex = 36
        Me.grpSideNumberCount.TabStop = False
        Me.grpSideNumberCount.Text = "邊緣號碼數量選擇 例如 : (1 - 10, 19, 20, 29, 30, 39 - 49)"
        '
        'chkSideNumberCount0
        '
        Me.chkSideNumberCount0.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount0.Checked = True
        Me.chkSideNumberCount0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount0.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount0.Location = New System.Drawing.Point(8, 14)
        Me.chkSideNumberCount0.Name = "chkSideNumberCount0"
        Me.chkSideNumberCount0.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount0.TabIndex = 44
        Me.chkSideNumberCount0.Text = "有0"
        Me.chkSideNumberCount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount0.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount6
        '
        Me.chkSideNumberCount6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount6.Checked = True
        Me.chkSideNumberCount6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount6.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount6.Location = New System.Drawing.Point(272, 14)
        Me.chkSideNumberCount6.Name = "chkSideNumberCount6"
        Me.chkSideNumberCount6.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount6.TabIndex = 43
        Me.chkSideNumberCount6.Text = "有6"
        Me.chkSideNumberCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount6.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount5
        '
        Me.chkSideNumberCount5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount5.Checked = True
        Me.chkSideNumberCount5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount5.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount5.Location = New System.Drawing.Point(228, 14)
        Me.chkSideNumberCount5.Name = "chkSideNumberCount5"
        Me.chkSideNumberCount5.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount5.TabIndex = 42
        Me.chkSideNumberCount5.Text = "有5"
        Me.chkSideNumberCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount5.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount4
        '
        Me.chkSideNumberCount4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount4.Checked = True
        Me.chkSideNumberCount4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount4.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount4.Location = New System.Drawing.Point(184, 14)
        Me.chkSideNumberCount4.Name = "chkSideNumberCount4"
        Me.chkSideNumberCount4.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount4.TabIndex = 41
        Me.chkSideNumberCount4.Text = "有4"
        Me.chkSideNumberCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount4.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount2
        '
        Me.chkSideNumberCount2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount2.Checked = True
        Me.chkSideNumberCount2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount2.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount2.Location = New System.Drawing.Point(96, 14)
        Me.chkSideNumberCount2.Name = "chkSideNumberCount2"
        Me.chkSideNumberCount2.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount2.TabIndex = 40
        Me.chkSideNumberCount2.Text = "有2"
        Me.chkSideNumberCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount2.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount3
        '
        Me.chkSideNumberCount3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount3.Checked = True
        Me.chkSideNumberCount3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount3.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount3.Location = New System.Drawing.Point(140, 14)
        Me.chkSideNumberCount3.Name = "chkSideNumberCount3"
        Me.chkSideNumberCount3.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount3.TabIndex = 39
        Me.chkSideNumberCount3.Text = "有3"
        Me.chkSideNumberCount3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount3.UseVisualStyleBackColor = True
        '
        'chkSideNumberCount1
        '
        Me.chkSideNumberCount1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSideNumberCount1.Checked = True
        Me.chkSideNumberCount1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSideNumberCount1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkSideNumberCount1.ForeColor = System.Drawing.Color.Black
        Me.chkSideNumberCount1.Location = New System.Drawing.Point(52, 14)
        Me.chkSideNumberCount1.Name = "chkSideNumberCount1"
        Me.chkSideNumberCount1.Size = New System.Drawing.Size(44, 21)
        Me.chkSideNumberCount1.TabIndex = 37
        Me.chkSideNumberCount1.Text = "有1"
        Me.chkSideNumberCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSideNumberCount1.UseVisualStyleBackColor = True
        '
        'btnSideNumberCountAll
        '
        Me.btnSideNumberCountAll.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSideNumberCountAll.ForeColor = System.Drawing.Color.Black
        Me.btnSideNumberCountAll.Location = New System.Drawing.Point(316, 14)
        Me.btnSideNumberCountAll.Name = "btnSideNumberCountAll"
        Me.btnSideNumberCountAll.Size = New System.Drawing.Size(28, 21)
        Me.btnSideNumberCountAll.TabIndex = 38
        Me.btnSideNumberCountAll.Text = "全"
        Me.btnSideNumberCountAll.UseVisualStyleBackColor = True
        '
        'grpSideNumberCountStatistic
        '
        Me.grpSideNumberCountStatistic.Controls.Add(Me.btnSideNumberCountStatistic)
        Me.grpSideNumberCountStatistic.Location = New System.Drawing.Point(360, 308)
        Me.grpSideNumberCountStatistic.Name = "grpSideNumberCountStatistic"
        Me.grpSideNumberCountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpSideNumberCountStatistic.TabIndex = 35
        Me.grpSideNumberCountStatistic.TabStop = False
        '
        'btnSideNumberCountStatistic
        '
        Me.btnSideNumberCountStatistic.BackColor = System.Drawing.Color.Transparent
        Me.btnSideNumberCountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSideNumberCountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnSideNumberCountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnSideNumberCountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnSideNumberCountStatistic.Name = "btnSideNumberCountStatistic"
        Me.btnSideNumberCountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnSideNumberCountStatistic.TabIndex = 132
        Me.btnSideNumberCountStatistic.Text = "有6個邊緣號碼同時出現過嗎?"
        Me.btnSideNumberCountStatistic.UseVisualStyleBackColor = False
        '
        'grpTeam12CountStatistic
        '
        Me.grpTeam12CountStatistic.Controls.Add(Me.btnTeam12CountStatistic)
        Me.grpTeam12CountStatistic.Location = New System.Drawing.Point(360, 266)
        Me.grpTeam12CountStatistic.Name = "grpTeam12CountStatistic"
        Me.grpTeam12CountStatistic.Size = New System.Drawing.Size(222, 42)
        Me.grpTeam12CountStatistic.TabIndex = 33
        Me.grpTeam12CountStatistic.TabStop = False
        '
        'btnTeam12CountStatistic
        '
        Me.btnTeam12CountStatistic.BackColor = System.Drawing.Color.Yellow
        Me.btnTeam12CountStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnTeam12CountStatistic.ForeColor = System.Drawing.Color.Black
        Me.btnTeam12CountStatistic.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.btnTeam12CountStatistic.Location = New System.Drawing.Point(8, 14)
        Me.btnTeam12CountStatistic.Name = "btnTeam12CountStatistic"
        Me.btnTeam12CountStatistic.Size = New System.Drawing.Size(206, 21)
        Me.btnTeam12CountStatistic.TabIndex = 134
        Me.btnTeam12CountStatistic.Text = "有5個相同生肖同時出現過嗎?"
        Me.btnTeam12CountStatistic.UseVisualStyleBackColor = False
        '
        'grpTeam12Count
        '
        Me.grpTeam12Count.Controls.Add(Me.optTeam12Count3)
        Me.grpTeam12Count.Controls.Add(Me.optTeam12Count2)
        Me.grpTeam12Count.Controls.Add(Me.optTeam12Count5)
        Me.grpTeam12Count.Controls.Add(Me.optTeam12Count0)
        Me.grpTeam12Count.Controls.Add(Me.optTeam12Count4)
        Me.grpTeam12Count.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTeam12Count.ForeColor = System.Drawing.Color.Blue
        Me.grpTeam12Count.Location = New System.Drawing.Point(8, 266)
        Me.grpTeam12Count.Name = "grpTeam12Count"
        Me.grpTeam12Count.Size = New System.Drawing.Size(352, 42)
        Me.grpTeam12Count.TabIndex = 32
        Me.grpTeam12Count.TabStop = False
        Me.grpTeam12Count.Text = "相同十二生肖號碼數量選擇 例如 : (1, 13, 25, 37, 49)"
        '
        'optTeam12Count3
        '
        Me.optTeam12Count3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optTeam12Count3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTeam12Count3.ForeColor = System.Drawing.Color.Black
        Me.optTeam12Count3.Location = New System.Drawing.Point(152, 14)
        Me.optTeam12Count3.Name = "optTeam12Count3"
        Me.optTeam12Count3.Size = New System.Drawing.Size(64, 21)
        Me.optTeam12Count3.TabIndex = 7
        Me.optTeam12Count3.Text = "無三相同"
        Me.optTeam12Count3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optTeam12Count3.UseVisualStyleBackColor = True
        '
        'optTeam12Count2
        '
        Me.optTeam12Count2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optTeam12Count2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTeam12Count2.ForeColor = System.Drawing.Color.Black
        Me.optTeam12Count2.Location = New System.Drawing.Point(88, 14)
        Me.optTeam12Count2.Name = "optTeam12Count2"
        Me.optTeam12Count2.Size = New System.Drawing.Size(64, 21)
        Me.optTeam12Count2.TabIndex = 6
        Me.optTeam12Count2.Text = "無二相同"
        Me.optTeam12Count2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optTeam12Count2.UseVisualStyleBackColor = True
        '
        'optTeam12Count5
        '
        Me.optTeam12Count5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optTeam12Count5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTeam12Count5.ForeColor = System.Drawing.Color.Black
        Me.optTeam12Count5.Location = New System.Drawing.Point(280, 14)
        Me.optTeam12Count5.Name = "optTeam12Count5"
        Me.optTeam12Count5.Size = New System.Drawing.Size(64, 21)
        Me.optTeam12Count5.TabIndex = 9
        Me.optTeam12Count5.Text = "無五相同"
        Me.optTeam12Count5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optTeam12Count5.UseVisualStyleBackColor = True
        '
        'optTeam12Count0
        '
        Me.optTeam12Count0.Appearance = System.Windows.Forms.Appearance.Button
        Me.optTeam12Count0.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTeam12Count0.ForeColor = System.Drawing.Color.Black
        Me.optTeam12Count0.Location = New System.Drawing.Point(8, 14)
        Me.optTeam12Count0.Name = "optTeam12Count0"
        Me.optTeam12Count0.Size = New System.Drawing.Size(80, 21)
        Me.optTeam12Count0.TabIndex = 5
        Me.optTeam12Count0.Text = "無限制"
        Me.optTeam12Count0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optTeam12Count0.UseVisualStyleBackColor = True
        '
        'optTeam12Count4
        '
        Me.optTeam12Count4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optTeam12Count4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTeam12Count4.ForeColor = System.Drawing.Color.Black
        Me.optTeam12Count4.Location = New System.Drawing.Point(216, 14)
        Me.optTeam12Count4.Name = "optTeam12Count4"
        Me.optTeam12Count4.Size = New System.Drawing.Size(64, 21)
        Me.optTeam12Count4.TabIndex = 8
        Me.optTeam12Count4.Text = "無四相同"
        Me.optTeam12Count4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optTeam12Count4.UseVisualStyleBackColor = True
        '
        'grpDiffSecondDigitCount
        '
        Me.grpDiffSecondDigitCount.Controls.Add(Me.optDiffSecondDigitCount3)
        Me.grpDiffSecondDigitCount.Controls.Add(Me.optDiffSecondDigitCount2)
        Me.grpDiffSecondDigitCount.Controls.Add(Me.optDiffSecondDigitCount5)
        Me.grpDiffSecondDigitCount.Controls.Add(Me.optDiffSecondDigitCount0)
        Me.grpDiffSecondDigitCount.Controls.Add(Me.optDiffSecondDigitCount4)
        Me.grpDiffSecondDigitCount.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDiffSecondDigitCount.ForeColor = System.Drawing.Color.Blue
        Me.grpDiffSecondDigitCount.Location = New System.Drawing.Point(8, 224)
        Me.grpDiffSecondDigitCount.Name = "grpDiffSecondDigitCount"
        Me.grpDiffSecondDigitCount.Size = New System.Drawing.Size(352, 42)
        Me.grpDiffSecondDigitCount.TabIndex = 31
        Me.grpDiffSecondDigitCount.TabStop = False
        Me.grpDiffSecondDigitCount.Text = "不同十位數量選擇 例如 : (1, 11, 21, 31, 41)"
        '
        'optDiffSecondDigitCount3
        '
        Me.optDiffSecondDigitCount3.Appearance = System.Windows.Forms.Appearance.Button
    End Sub

End Class
