Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'lbl48_3
        '
        Me.lbl48_3.Location = New System.Drawing.Point(616, 384)
        Me.lbl48_3.Name = "lbl48_3"
        Me.lbl48_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_3.TabIndex = 610
        Me.lbl48_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_7
        '
        Me.lbl48_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_7.ForeColor = System.Drawing.Color.Black
        Me.lbl48_7.Location = New System.Drawing.Point(744, 384)
        Me.lbl48_7.Name = "lbl48_7"
        Me.lbl48_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_7.TabIndex = 610
        Me.lbl48_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_14
        '
        Me.lbl48_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_14.ForeColor = System.Drawing.Color.Black
        Me.lbl48_14.Location = New System.Drawing.Point(968, 384)
        Me.lbl48_14.Name = "lbl48_14"
        Me.lbl48_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_14.TabIndex = 610
        Me.lbl48_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_5
        '
        Me.lbl48_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_5.ForeColor = System.Drawing.Color.Black
        Me.lbl48_5.Location = New System.Drawing.Point(680, 384)
        Me.lbl48_5.Name = "lbl48_5"
        Me.lbl48_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_5.TabIndex = 610
        Me.lbl48_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_4
        '
        Me.lbl49_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_4.ForeColor = System.Drawing.Color.Black
        Me.lbl49_4.Location = New System.Drawing.Point(648, 400)
        Me.lbl49_4.Name = "lbl49_4"
        Me.lbl49_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_4.TabIndex = 610
        Me.lbl49_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_13
        '
        Me.lbl49_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_13.ForeColor = System.Drawing.Color.Black
        Me.lbl49_13.Location = New System.Drawing.Point(936, 400)
        Me.lbl49_13.Name = "lbl49_13"
        Me.lbl49_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_13.TabIndex = 610
        Me.lbl49_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_11
        '
        Me.lbl49_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_11.ForeColor = System.Drawing.Color.Black
        Me.lbl49_11.Location = New System.Drawing.Point(872, 400)
        Me.lbl49_11.Name = "lbl49_11"
        Me.lbl49_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_11.TabIndex = 610
        Me.lbl49_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_12
        '
        Me.lbl49_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_12.ForeColor = System.Drawing.Color.Black
        Me.lbl49_12.Location = New System.Drawing.Point(904, 400)
        Me.lbl49_12.Name = "lbl49_12"
        Me.lbl49_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_12.TabIndex = 610
        Me.lbl49_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_3
        '
        Me.lbl49_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_3.ForeColor = System.Drawing.Color.Black
        Me.lbl49_3.Location = New System.Drawing.Point(616, 400)
        Me.lbl49_3.Name = "lbl49_3"
        Me.lbl49_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_3.TabIndex = 610
        Me.lbl49_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_0
        '
        Me.lbl49_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_0.ForeColor = System.Drawing.Color.Black
        Me.lbl49_0.Location = New System.Drawing.Point(520, 400)
        Me.lbl49_0.Name = "lbl49_0"
        Me.lbl49_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_0.TabIndex = 610
        Me.lbl49_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_6
        '
        Me.lbl49_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_6.ForeColor = System.Drawing.Color.Black
        Me.lbl49_6.Location = New System.Drawing.Point(712, 400)
        Me.lbl49_6.Name = "lbl49_6"
        Me.lbl49_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_6.TabIndex = 610
        Me.lbl49_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_2
        '
        Me.lbl49_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_2.ForeColor = System.Drawing.Color.Black
        Me.lbl49_2.Location = New System.Drawing.Point(584, 400)
        Me.lbl49_2.Name = "lbl49_2"
        Me.lbl49_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_2.TabIndex = 610
        Me.lbl49_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_14
        '
        Me.lbl49_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_14.ForeColor = System.Drawing.Color.Black
        Me.lbl49_14.Location = New System.Drawing.Point(968, 400)
        Me.lbl49_14.Name = "lbl49_14"
        Me.lbl49_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_14.TabIndex = 610
        Me.lbl49_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_9
        '
        Me.lbl49_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_9.ForeColor = System.Drawing.Color.Black
        Me.lbl49_9.Location = New System.Drawing.Point(808, 400)
        Me.lbl49_9.Name = "lbl49_9"
        Me.lbl49_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_9.TabIndex = 610
        Me.lbl49_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_7
        '
        Me.lbl49_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_7.ForeColor = System.Drawing.Color.Black
        Me.lbl49_7.Location = New System.Drawing.Point(744, 400)
        Me.lbl49_7.Name = "lbl49_7"
        Me.lbl49_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_7.TabIndex = 610
        Me.lbl49_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_8
        '
        Me.lbl49_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_8.ForeColor = System.Drawing.Color.Black
        Me.lbl49_8.Location = New System.Drawing.Point(776, 400)
        Me.lbl49_8.Name = "lbl49_8"
        Me.lbl49_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_8.TabIndex = 610
        Me.lbl49_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_1
        '
        Me.lbl49_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_1.ForeColor = System.Drawing.Color.Black
        Me.lbl49_1.Location = New System.Drawing.Point(552, 400)
        Me.lbl49_1.Name = "lbl49_1"
        Me.lbl49_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_1.TabIndex = 610
        Me.lbl49_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_10
        '
        Me.lbl49_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_10.ForeColor = System.Drawing.Color.Black
        Me.lbl49_10.Location = New System.Drawing.Point(840, 400)
        Me.lbl49_10.Name = "lbl49_10"
        Me.lbl49_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_10.TabIndex = 610
        Me.lbl49_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl49_5
        '
        Me.lbl49_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl49_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl49_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49_5.ForeColor = System.Drawing.Color.Black
        Me.lbl49_5.Location = New System.Drawing.Point(680, 400)
        Me.lbl49_5.Name = "lbl49_5"
        Me.lbl49_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl49_5.TabIndex = 610
        Me.lbl49_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRed
        '
        Me.lblRed.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblRed.ForeColor = System.Drawing.Color.Red
        Me.lblRed.Location = New System.Drawing.Point(720, 90)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(42, 18)
        Me.lblRed.TabIndex = 1043
        Me.lblRed.Text = "紅字"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(754, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 19)
        Me.Label1.TabIndex = 1042
        Me.Label1.Text = "為最高紀錄"
        '
        'opt49
        '
        Me.opt49.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt49.BackColor = System.Drawing.Color.Silver
        Me.opt49.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt49.ForeColor = System.Drawing.Color.Black
        Me.opt49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt49.Location = New System.Drawing.Point(936, 88)
        Me.opt49.Name = "opt49"
        Me.opt49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt49.Size = New System.Drawing.Size(64, 24)
        Me.opt49.TabIndex = 2
        Me.opt49.Text = "49時期"
        Me.opt49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt49.UseVisualStyleBackColor = True
        '
        'optALL
        '
        Me.optALL.Appearance = System.Windows.Forms.Appearance.Button
        Me.optALL.BackColor = System.Drawing.Color.Silver
        Me.optALL.Cursor = System.Windows.Forms.Cursors.Default
        Me.optALL.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optALL.ForeColor = System.Drawing.Color.Black
        Me.optALL.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optALL.Location = New System.Drawing.Point(856, 88)
        Me.optALL.Name = "optALL"
        Me.optALL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optALL.Size = New System.Drawing.Size(80, 24)
        Me.optALL.TabIndex = 1
        Me.optALL.Text = "1976-2007"
        Me.optALL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optALL.UseVisualStyleBackColor = True
        '
        'btnSum0
        '
        Me.btnSum0.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum0.ForeColor = System.Drawing.Color.Black
        Me.btnSum0.Location = New System.Drawing.Point(8, 16)
        Me.btnSum0.Name = "btnSum0"
        Me.btnSum0.Size = New System.Drawing.Size(32, 16)
        Me.btnSum0.TabIndex = 1039
        Me.btnSum0.Text = "0"
        '
        'btnSum12
        '
        Me.btnSum12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum12.ForeColor = System.Drawing.Color.Black
        Me.btnSum12.Location = New System.Drawing.Point(392, 16)
        Me.btnSum12.Name = "btnSum12"
        Me.btnSum12.Size = New System.Drawing.Size(32, 16)
        Me.btnSum12.TabIndex = 1037
        Me.btnSum12.Text = "12"
        '
        'btnSum1
        '
        Me.btnSum1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum1.ForeColor = System.Drawing.Color.Black
        Me.btnSum1.Location = New System.Drawing.Point(40, 16)
        Me.btnSum1.Name = "btnSum1"
        Me.btnSum1.Size = New System.Drawing.Size(32, 16)
        Me.btnSum1.TabIndex = 1039
        Me.btnSum1.Text = "1"
        '
        'btnSum2
        '
        Me.btnSum2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum2.ForeColor = System.Drawing.Color.Black
        Me.btnSum2.Location = New System.Drawing.Point(72, 16)
        Me.btnSum2.Name = "btnSum2"
        Me.btnSum2.Size = New System.Drawing.Size(32, 16)
        Me.btnSum2.TabIndex = 1040
        Me.btnSum2.Text = "2"
        '
        'btnSum3
        '
        Me.btnSum3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum3.ForeColor = System.Drawing.Color.Black
        Me.btnSum3.Location = New System.Drawing.Point(104, 16)
        Me.btnSum3.Name = "btnSum3"
        Me.btnSum3.Size = New System.Drawing.Size(32, 16)
        Me.btnSum3.TabIndex = 1041
        Me.btnSum3.Text = "3"
        '
        'btnSum4
        '
        Me.btnSum4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum4.ForeColor = System.Drawing.Color.Black
        Me.btnSum4.Location = New System.Drawing.Point(136, 16)
        Me.btnSum4.Name = "btnSum4"
        Me.btnSum4.Size = New System.Drawing.Size(32, 16)
        Me.btnSum4.TabIndex = 1036
        Me.btnSum4.Text = "4"
        '
        'btnSum5
        '
        Me.btnSum5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum5.ForeColor = System.Drawing.Color.Black
        Me.btnSum5.Location = New System.Drawing.Point(168, 16)
        Me.btnSum5.Name = "btnSum5"
        Me.btnSum5.Size = New System.Drawing.Size(32, 16)
        Me.btnSum5.TabIndex = 1037
        Me.btnSum5.Text = "5"
        '
        'btnSum6
        '
        Me.btnSum6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum6.ForeColor = System.Drawing.Color.Black
        Me.btnSum6.Location = New System.Drawing.Point(200, 16)
        Me.btnSum6.Name = "btnSum6"
        Me.btnSum6.Size = New System.Drawing.Size(32, 16)
        Me.btnSum6.TabIndex = 1037
        Me.btnSum6.Text = "6"
        '
        'btnSum7
        '
        Me.btnSum7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum7.ForeColor = System.Drawing.Color.Black
        Me.btnSum7.Location = New System.Drawing.Point(232, 16)
        Me.btnSum7.Name = "btnSum7"
        Me.btnSum7.Size = New System.Drawing.Size(32, 16)
        Me.btnSum7.TabIndex = 1037
        Me.btnSum7.Text = "7"
        '
        'btnSum8
        '
        Me.btnSum8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum8.ForeColor = System.Drawing.Color.Black
        Me.btnSum8.Location = New System.Drawing.Point(264, 16)
        Me.btnSum8.Name = "btnSum8"
        Me.btnSum8.Size = New System.Drawing.Size(32, 16)
        Me.btnSum8.TabIndex = 1037
        Me.btnSum8.Text = "8"
        '
        'btnSum9
        '
        Me.btnSum9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum9.ForeColor = System.Drawing.Color.Black
        Me.btnSum9.Location = New System.Drawing.Point(296, 16)
        Me.btnSum9.Name = "btnSum9"
        Me.btnSum9.Size = New System.Drawing.Size(32, 16)
        Me.btnSum9.TabIndex = 1037
        Me.btnSum9.Text = "9"
        '
        'btnSum10
        '
        Me.btnSum10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum10.ForeColor = System.Drawing.Color.Black
        Me.btnSum10.Location = New System.Drawing.Point(328, 16)
        Me.btnSum10.Name = "btnSum10"
        Me.btnSum10.Size = New System.Drawing.Size(32, 16)
        Me.btnSum10.TabIndex = 1037
        Me.btnSum10.Text = "10"
        '
        'btnSum11
        '
        Me.btnSum11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum11.ForeColor = System.Drawing.Color.Black
        Me.btnSum11.Location = New System.Drawing.Point(360, 16)
        Me.btnSum11.Name = "btnSum11"
        Me.btnSum11.Size = New System.Drawing.Size(32, 16)
        Me.btnSum11.TabIndex = 1037
        Me.btnSum11.Text = "11"
        '
        'grpSeperateSumGraph
        '
        Me.grpSeperateSumGraph.Controls.Add(Me.Label1)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblRed)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum10)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum11)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum0)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum12)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum1)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum2)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum3)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum4)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum9)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum5)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum6)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum7)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum8)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum23)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum24)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum13)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum25)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum14)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum15)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum16)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum17)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum22)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum18)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum19)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum20)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum21)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum26)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum27)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum28)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum29)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum30)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum76)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum73)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum74)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum72)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum71)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum66)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum65)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum64)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum63)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum67)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum62)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum70)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum69)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum68)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum75)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum77)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum81)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum83)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum82)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum79)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum80)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum78)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum48)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum49)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum50)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum57)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum46)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum39)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum40)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum55)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum41)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum54)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum31)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum32)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum33)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum38)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum34)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum35)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum36)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum37)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum56)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum52)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum53)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum42)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum43)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum45)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum44)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum51)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum47)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum61)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum60)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum59)
        Me.grpSeperateSumGraph.Controls.Add(Me.btnSum58)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum0)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum1)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum2)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum3)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum4)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum5)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum6)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum7)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum8)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum9)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum10)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum11)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum12)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum23)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum20)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum14)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum17)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum13)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum21)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum22)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum15)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum25)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum16)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum19)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum18)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum24)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum27)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum26)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum28)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum45)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum48)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum39)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum53)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum36)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum30)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum33)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum57)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum54)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum29)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum37)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum38)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum55)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum56)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum47)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum31)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum41)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum52)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum49)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum43)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum46)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum42)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum50)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum51)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum32)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum44)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum35)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum34)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum40)
        Me.grpSeperateSumGraph.Controls.Add(Me.optALL)
        Me.grpSeperateSumGraph.Controls.Add(Me.opt49)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum59)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum65)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum68)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum74)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum69)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum63)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum64)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum73)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum61)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum71)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum75)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum72)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum70)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum60)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum76)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum67)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum66)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum58)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum62)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum77)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum82)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum83)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum80)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum79)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum81)
        Me.grpSeperateSumGraph.Controls.Add(Me.lblSum78)
        Me.grpSeperateSumGraph.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSeperateSumGraph.ForeColor = System.Drawing.Color.Blue
        Me.grpSeperateSumGraph.Location = New System.Drawing.Point(8, 456)
        Me.grpSeperateSumGraph.Name = "grpSeperateSumGraph"
        Me.grpSeperateSumGraph.Size = New System.Drawing.Size(1008, 120)
        Me.grpSeperateSumGraph.TabIndex = 1044
        Me.grpSeperateSumGraph.TabStop = False
        Me.grpSeperateSumGraph.Text = "整體相隔期數統計"
        '
        'btnSum23
        '
        Me.btnSum23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum23.ForeColor = System.Drawing.Color.Black
        Me.btnSum23.Location = New System.Drawing.Point(744, 16)
        Me.btnSum23.Name = "btnSum23"
        Me.btnSum23.Size = New System.Drawing.Size(32, 16)
        Me.btnSum23.TabIndex = 1037
        Me.btnSum23.Text = "23"
        '
        'btnSum24
        '
        Me.btnSum24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum24.ForeColor = System.Drawing.Color.Black
        Me.btnSum24.Location = New System.Drawing.Point(776, 16)
        Me.btnSum24.Name = "btnSum24"
        Me.btnSum24.Size = New System.Drawing.Size(32, 16)
        Me.btnSum24.TabIndex = 1037
        Me.btnSum24.Text = "24"
        '
        'btnSum13
        '
        Me.btnSum13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum13.ForeColor = System.Drawing.Color.Black
        Me.btnSum13.Location = New System.Drawing.Point(424, 16)
        Me.btnSum13.Name = "btnSum13"
        Me.btnSum13.Size = New System.Drawing.Size(32, 16)
        Me.btnSum13.TabIndex = 1039
        Me.btnSum13.Text = "13"
        '
        'btnSum25
        '
        Me.btnSum25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum25.ForeColor = System.Drawing.Color.Black
        Me.btnSum25.Location = New System.Drawing.Point(808, 16)
        Me.btnSum25.Name = "btnSum25"
        Me.btnSum25.Size = New System.Drawing.Size(32, 16)
        Me.btnSum25.TabIndex = 1037
        Me.btnSum25.Text = "25"
        '
        'btnSum14
        '
        Me.btnSum14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum14.ForeColor = System.Drawing.Color.Black
        Me.btnSum14.Location = New System.Drawing.Point(456, 16)
        Me.btnSum14.Name = "btnSum14"
        Me.btnSum14.Size = New System.Drawing.Size(32, 16)
        Me.btnSum14.TabIndex = 1039
        Me.btnSum14.Text = "14"
        '
        'btnSum15
        '
        Me.btnSum15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum15.ForeColor = System.Drawing.Color.Black
        Me.btnSum15.Location = New System.Drawing.Point(488, 16)
        Me.btnSum15.Name = "btnSum15"
        Me.btnSum15.Size = New System.Drawing.Size(32, 16)
        Me.btnSum15.TabIndex = 1040
        Me.btnSum15.Text = "15"
        '
        'btnSum16
        '
        Me.btnSum16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum16.ForeColor = System.Drawing.Color.Black
        Me.btnSum16.Location = New System.Drawing.Point(520, 16)
        Me.btnSum16.Name = "btnSum16"
        Me.btnSum16.Size = New System.Drawing.Size(32, 16)
        Me.btnSum16.TabIndex = 1041
        Me.btnSum16.Text = "16"
        '
        'btnSum17
        '
        Me.btnSum17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum17.ForeColor = System.Drawing.Color.Black
        Me.btnSum17.Location = New System.Drawing.Point(552, 16)
        Me.btnSum17.Name = "btnSum17"
        Me.btnSum17.Size = New System.Drawing.Size(32, 16)
        Me.btnSum17.TabIndex = 1036
        Me.btnSum17.Text = "17"
        '
        'btnSum22
        '
        Me.btnSum22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum22.ForeColor = System.Drawing.Color.Black
        Me.btnSum22.Location = New System.Drawing.Point(712, 16)
        Me.btnSum22.Name = "btnSum22"
        Me.btnSum22.Size = New System.Drawing.Size(32, 16)
        Me.btnSum22.TabIndex = 1037
        Me.btnSum22.Text = "22"
        '
        'btnSum18
        '
        Me.btnSum18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum18.ForeColor = System.Drawing.Color.Black
        Me.btnSum18.Location = New System.Drawing.Point(584, 16)
        Me.btnSum18.Name = "btnSum18"
        Me.btnSum18.Size = New System.Drawing.Size(32, 16)
        Me.btnSum18.TabIndex = 1037
        Me.btnSum18.Text = "18"
        '
        'btnSum19
        '
        Me.btnSum19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum19.ForeColor = System.Drawing.Color.Black
        Me.btnSum19.Location = New System.Drawing.Point(616, 16)
        Me.btnSum19.Name = "btnSum19"
        Me.btnSum19.Size = New System.Drawing.Size(32, 16)
        Me.btnSum19.TabIndex = 1037
        Me.btnSum19.Text = "19"
        '
        'btnSum20
        '
        Me.btnSum20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum20.ForeColor = System.Drawing.Color.Black
        Me.btnSum20.Location = New System.Drawing.Point(648, 16)
        Me.btnSum20.Name = "btnSum20"
        Me.btnSum20.Size = New System.Drawing.Size(32, 16)
        Me.btnSum20.TabIndex = 1037
        Me.btnSum20.Text = "20"
        '
        'btnSum21
        '
        Me.btnSum21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum21.ForeColor = System.Drawing.Color.Black
        Me.btnSum21.Location = New System.Drawing.Point(680, 16)
        Me.btnSum21.Name = "btnSum21"
        Me.btnSum21.Size = New System.Drawing.Size(32, 16)
        Me.btnSum21.TabIndex = 1037
        Me.btnSum21.Text = "21"
        '
        'btnSum26
        '
        Me.btnSum26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum26.ForeColor = System.Drawing.Color.Black
        Me.btnSum26.Location = New System.Drawing.Point(840, 16)
        Me.btnSum26.Name = "btnSum26"
        Me.btnSum26.Size = New System.Drawing.Size(32, 16)
        Me.btnSum26.TabIndex = 1037
        Me.btnSum26.Text = "26"
        '
        'btnSum27
        '
        Me.btnSum27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum27.ForeColor = System.Drawing.Color.Black
        Me.btnSum27.Location = New System.Drawing.Point(872, 16)
        Me.btnSum27.Name = "btnSum27"
        Me.btnSum27.Size = New System.Drawing.Size(32, 16)
        Me.btnSum27.TabIndex = 1037
        Me.btnSum27.Text = "27"
        '
        'btnSum28
        '
        Me.btnSum28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum28.ForeColor = System.Drawing.Color.Black
        Me.btnSum28.Location = New System.Drawing.Point(904, 16)
        Me.btnSum28.Name = "btnSum28"
        Me.btnSum28.Size = New System.Drawing.Size(32, 16)
        Me.btnSum28.TabIndex = 1037
        Me.btnSum28.Text = "28"
        '
        'btnSum29
        '
        Me.btnSum29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum29.ForeColor = System.Drawing.Color.Black
        Me.btnSum29.Location = New System.Drawing.Point(936, 16)
        Me.btnSum29.Name = "btnSum29"
        Me.btnSum29.Size = New System.Drawing.Size(32, 16)
        Me.btnSum29.TabIndex = 1039
        Me.btnSum29.Text = "29"
        '
        'btnSum30
        '
        Me.btnSum30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum30.ForeColor = System.Drawing.Color.Black
        Me.btnSum30.Location = New System.Drawing.Point(968, 16)
        Me.btnSum30.Name = "btnSum30"
        Me.btnSum30.Size = New System.Drawing.Size(32, 16)
        Me.btnSum30.TabIndex = 1039
        Me.btnSum30.Text = "30"
        '
        'btnSum76
        '
        Me.btnSum76.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum76.ForeColor = System.Drawing.Color.Black
        Me.btnSum76.Location = New System.Drawing.Point(456, 80)
        Me.btnSum76.Name = "btnSum76"
        Me.btnSum76.Size = New System.Drawing.Size(32, 16)
        Me.btnSum76.TabIndex = 1037
        Me.btnSum76.Text = "76"
        '
        'btnSum73
        '
        Me.btnSum73.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum73.ForeColor = System.Drawing.Color.Black
        Me.btnSum73.Location = New System.Drawing.Point(360, 80)
        Me.btnSum73.Name = "btnSum73"
        Me.btnSum73.Size = New System.Drawing.Size(32, 16)
        Me.btnSum73.TabIndex = 1040
        Me.btnSum73.Text = "73"
        '
        'btnSum74
        '
        Me.btnSum74.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum74.ForeColor = System.Drawing.Color.Black
        Me.btnSum74.Location = New System.Drawing.Point(392, 80)
        Me.btnSum74.Name = "btnSum74"
        Me.btnSum74.Size = New System.Drawing.Size(32, 16)
        Me.btnSum74.TabIndex = 1041
        Me.btnSum74.Text = "74"
        '
        'btnSum72
        '
        Me.btnSum72.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum72.ForeColor = System.Drawing.Color.Black
        Me.btnSum72.Location = New System.Drawing.Point(328, 80)
        Me.btnSum72.Name = "btnSum72"
        Me.btnSum72.Size = New System.Drawing.Size(32, 16)
        Me.btnSum72.TabIndex = 1039
        Me.btnSum72.Text = "72"
        '
        'btnSum71
        '
        Me.btnSum71.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum71.ForeColor = System.Drawing.Color.Black
        Me.btnSum71.Location = New System.Drawing.Point(296, 80)
        Me.btnSum71.Name = "btnSum71"
        Me.btnSum71.Size = New System.Drawing.Size(32, 16)
        Me.btnSum71.TabIndex = 1039
        Me.btnSum71.Text = "71"
        '
        'btnSum66
        '
        Me.btnSum66.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum66.ForeColor = System.Drawing.Color.Black
        Me.btnSum66.Location = New System.Drawing.Point(136, 80)
        Me.btnSum66.Name = "btnSum66"
        Me.btnSum66.Size = New System.Drawing.Size(32, 16)
        Me.btnSum66.TabIndex = 1037
        Me.btnSum66.Text = "66"
        '
        'btnSum65
        '
        Me.btnSum65.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum65.ForeColor = System.Drawing.Color.Black
        Me.btnSum65.Location = New System.Drawing.Point(104, 80)
        Me.btnSum65.Name = "btnSum65"
        Me.btnSum65.Size = New System.Drawing.Size(32, 16)
        Me.btnSum65.TabIndex = 1037
        Me.btnSum65.Text = "65"
        '
        'btnSum64
        '
        Me.btnSum64.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum64.ForeColor = System.Drawing.Color.Black
        Me.btnSum64.Location = New System.Drawing.Point(72, 80)
        Me.btnSum64.Name = "btnSum64"
        Me.btnSum64.Size = New System.Drawing.Size(32, 16)
        Me.btnSum64.TabIndex = 1037
        Me.btnSum64.Text = "64"
        '
        'btnSum63
        '
        Me.btnSum63.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum63.ForeColor = System.Drawing.Color.Black
        Me.btnSum63.Location = New System.Drawing.Point(40, 80)
        Me.btnSum63.Name = "btnSum63"
        Me.btnSum63.Size = New System.Drawing.Size(32, 16)
        Me.btnSum63.TabIndex = 1037
        Me.btnSum63.Text = "63"
        '
        'btnSum67
        '
        Me.btnSum67.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum67.ForeColor = System.Drawing.Color.Black
        Me.btnSum67.Location = New System.Drawing.Point(168, 80)
        Me.btnSum67.Name = "btnSum67"
        Me.btnSum67.Size = New System.Drawing.Size(32, 16)
        Me.btnSum67.TabIndex = 1037
        Me.btnSum67.Text = "67"
        '
        'btnSum62
        '
        Me.btnSum62.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum62.ForeColor = System.Drawing.Color.Black
        Me.btnSum62.Location = New System.Drawing.Point(8, 80)
        Me.btnSum62.Name = "btnSum62"
        Me.btnSum62.Size = New System.Drawing.Size(32, 16)
        Me.btnSum62.TabIndex = 1036
        Me.btnSum62.Text = "62"
        '
        'btnSum70
        '
        Me.btnSum70.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum70.ForeColor = System.Drawing.Color.Black
        Me.btnSum70.Location = New System.Drawing.Point(264, 80)
        Me.btnSum70.Name = "btnSum70"
        Me.btnSum70.Size = New System.Drawing.Size(32, 16)
        Me.btnSum70.TabIndex = 1037
        Me.btnSum70.Text = "70"
        '
        'btnSum69
        '
        Me.btnSum69.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum69.ForeColor = System.Drawing.Color.Black
        Me.btnSum69.Location = New System.Drawing.Point(232, 80)
        Me.btnSum69.Name = "btnSum69"
        Me.btnSum69.Size = New System.Drawing.Size(32, 16)
        Me.btnSum69.TabIndex = 1037
        Me.btnSum69.Text = "69"
        '
        'btnSum68
        '
        Me.btnSum68.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum68.ForeColor = System.Drawing.Color.Black
        Me.btnSum68.Location = New System.Drawing.Point(200, 80)
        Me.btnSum68.Name = "btnSum68"
        Me.btnSum68.Size = New System.Drawing.Size(32, 16)
        Me.btnSum68.TabIndex = 1037
        Me.btnSum68.Text = "68"
        '
        'btnSum75
        '
        Me.btnSum75.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum75.ForeColor = System.Drawing.Color.Black
        Me.btnSum75.Location = New System.Drawing.Point(424, 80)
        Me.btnSum75.Name = "btnSum75"
        Me.btnSum75.Size = New System.Drawing.Size(32, 16)
        Me.btnSum75.TabIndex = 1036
        Me.btnSum75.Text = "75"
        '
        'btnSum77
        '
        Me.btnSum77.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum77.ForeColor = System.Drawing.Color.Black
        Me.btnSum77.Location = New System.Drawing.Point(488, 80)
        Me.btnSum77.Name = "btnSum77"
        Me.btnSum77.Size = New System.Drawing.Size(32, 16)
        Me.btnSum77.TabIndex = 1037
        Me.btnSum77.Text = "77"
        '
        'btnSum81
        '
        Me.btnSum81.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSum81.ForeColor = System.Drawing.Color.Black
        Me.btnSum81.Location = New System.Drawing.Point(616, 80)
        Me.btnSum81.Name = "btnSum81"
    End Sub

#End Region

End Class
