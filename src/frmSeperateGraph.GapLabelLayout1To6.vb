Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " Windows 表單設計工具產生的程式碼 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me.lbl1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_11.ForeColor = System.Drawing.Color.Black
        Me.lbl1_11.Location = New System.Drawing.Point(376, 32)
        Me.lbl1_11.Name = "lbl1_11"
        Me.lbl1_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_11.TabIndex = 610
        Me.lbl1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup0
        '
        Me.btnGroup0.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup0.ForeColor = System.Drawing.Color.Black
        Me.btnGroup0.Location = New System.Drawing.Point(24, 16)
        Me.btnGroup0.Name = "btnGroup0"
        Me.btnGroup0.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup0.TabIndex = 1039
        Me.btnGroup0.Text = "0"
        '
        'btnGroup0_2
        '
        Me.btnGroup0_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup0_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup0_2.Location = New System.Drawing.Point(520, 16)
        Me.btnGroup0_2.Name = "btnGroup0_2"
        Me.btnGroup0_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup0_2.TabIndex = 1039
        Me.btnGroup0_2.Text = "0"
        '
        'lbl1_0
        '
        Me.lbl1_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_0.ForeColor = System.Drawing.Color.Black
        Me.lbl1_0.Location = New System.Drawing.Point(24, 32)
        Me.lbl1_0.Name = "lbl1_0"
        Me.lbl1_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_0.TabIndex = 610
        Me.lbl1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup12
        '
        Me.btnGroup12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup12.ForeColor = System.Drawing.Color.Black
        Me.btnGroup12.Location = New System.Drawing.Point(408, 16)
        Me.btnGroup12.Name = "btnGroup12"
        Me.btnGroup12.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup12.TabIndex = 1037
        Me.btnGroup12.Text = "12"
        '
        'lbl1_12
        '
        Me.lbl1_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_12.ForeColor = System.Drawing.Color.Black
        Me.lbl1_12.Location = New System.Drawing.Point(408, 32)
        Me.lbl1_12.Name = "lbl1_12"
        Me.lbl1_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_12.TabIndex = 610
        Me.lbl1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup12_2
        '
        Me.btnGroup12_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup12_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup12_2.Location = New System.Drawing.Point(904, 16)
        Me.btnGroup12_2.Name = "btnGroup12_2"
        Me.btnGroup12_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup12_2.TabIndex = 1037
        Me.btnGroup12_2.Text = "12"
        '
        'btnGroup13
        '
        Me.btnGroup13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup13.ForeColor = System.Drawing.Color.Black
        Me.btnGroup13.Location = New System.Drawing.Point(440, 16)
        Me.btnGroup13.Name = "btnGroup13"
        Me.btnGroup13.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup13.TabIndex = 1037
        Me.btnGroup13.Text = "13"
        '
        'lbl1_13
        '
        Me.lbl1_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_13.ForeColor = System.Drawing.Color.Black
        Me.lbl1_13.Location = New System.Drawing.Point(440, 32)
        Me.lbl1_13.Name = "lbl1_13"
        Me.lbl1_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_13.TabIndex = 610
        Me.lbl1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup13_2
        '
        Me.btnGroup13_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup13_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup13_2.Location = New System.Drawing.Point(936, 16)
        Me.btnGroup13_2.Name = "btnGroup13_2"
        Me.btnGroup13_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup13_2.TabIndex = 1037
        Me.btnGroup13_2.Text = "13"
        '
        'btnGroup14
        '
        Me.btnGroup14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup14.ForeColor = System.Drawing.Color.Black
        Me.btnGroup14.Location = New System.Drawing.Point(472, 16)
        Me.btnGroup14.Name = "btnGroup14"
        Me.btnGroup14.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup14.TabIndex = 1037
        Me.btnGroup14.Text = ">"
        '
        'lbl1_14
        '
        Me.lbl1_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_14.ForeColor = System.Drawing.Color.Black
        Me.lbl1_14.Location = New System.Drawing.Point(472, 32)
        Me.lbl1_14.Name = "lbl1_14"
        Me.lbl1_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_14.TabIndex = 610
        Me.lbl1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup14_2
        '
        Me.btnGroup14_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup14_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup14_2.Location = New System.Drawing.Point(968, 16)
        Me.btnGroup14_2.Name = "btnGroup14_2"
        Me.btnGroup14_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup14_2.TabIndex = 1037
        Me.btnGroup14_2.Text = ">"
        '
        'lbl2_4
        '
        Me.lbl2_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_4.ForeColor = System.Drawing.Color.Black
        Me.lbl2_4.Location = New System.Drawing.Point(152, 48)
        Me.lbl2_4.Name = "lbl2_4"
        Me.lbl2_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_4.TabIndex = 610
        Me.lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2
        '
        Me.lbl2_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_2.ForeColor = System.Drawing.Color.Black
        Me.lbl2_2.Location = New System.Drawing.Point(88, 48)
        Me.lbl2_2.Name = "lbl2_2"
        Me.lbl2_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_2.TabIndex = 610
        Me.lbl2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3
        '
        Me.lbl2_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_3.ForeColor = System.Drawing.Color.Black
        Me.lbl2_3.Location = New System.Drawing.Point(120, 48)
        Me.lbl2_3.Name = "lbl2_3"
        Me.lbl2_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_3.TabIndex = 610
        Me.lbl2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_5
        '
        Me.lbl2_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_5.ForeColor = System.Drawing.Color.Black
        Me.lbl2_5.Location = New System.Drawing.Point(184, 48)
        Me.lbl2_5.Name = "lbl2_5"
        Me.lbl2_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_5.TabIndex = 610
        Me.lbl2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_6
        '
        Me.lbl2_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_6.ForeColor = System.Drawing.Color.Black
        Me.lbl2_6.Location = New System.Drawing.Point(216, 48)
        Me.lbl2_6.Name = "lbl2_6"
        Me.lbl2_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_6.TabIndex = 610
        Me.lbl2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_7
        '
        Me.lbl2_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_7.ForeColor = System.Drawing.Color.Black
        Me.lbl2_7.Location = New System.Drawing.Point(248, 48)
        Me.lbl2_7.Name = "lbl2_7"
        Me.lbl2_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_7.TabIndex = 610
        Me.lbl2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_8
        '
        Me.lbl2_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_8.ForeColor = System.Drawing.Color.Black
        Me.lbl2_8.Location = New System.Drawing.Point(280, 48)
        Me.lbl2_8.Name = "lbl2_8"
        Me.lbl2_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_8.TabIndex = 610
        Me.lbl2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_9
        '
        Me.lbl2_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_9.ForeColor = System.Drawing.Color.Black
        Me.lbl2_9.Location = New System.Drawing.Point(312, 48)
        Me.lbl2_9.Name = "lbl2_9"
        Me.lbl2_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_9.TabIndex = 610
        Me.lbl2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_10
        '
        Me.lbl2_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_10.ForeColor = System.Drawing.Color.Black
        Me.lbl2_10.Location = New System.Drawing.Point(344, 48)
        Me.lbl2_10.Name = "lbl2_10"
        Me.lbl2_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_10.TabIndex = 610
        Me.lbl2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_11
        '
        Me.lbl2_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_11.ForeColor = System.Drawing.Color.Black
        Me.lbl2_11.Location = New System.Drawing.Point(376, 48)
        Me.lbl2_11.Name = "lbl2_11"
        Me.lbl2_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_11.TabIndex = 610
        Me.lbl2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_0
        '
        Me.lbl2_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_0.ForeColor = System.Drawing.Color.Black
        Me.lbl2_0.Location = New System.Drawing.Point(24, 48)
        Me.lbl2_0.Name = "lbl2_0"
        Me.lbl2_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_0.TabIndex = 610
        Me.lbl2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_12
        '
        Me.lbl2_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_12.ForeColor = System.Drawing.Color.Black
        Me.lbl2_12.Location = New System.Drawing.Point(408, 48)
        Me.lbl2_12.Name = "lbl2_12"
        Me.lbl2_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_12.TabIndex = 610
        Me.lbl2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_13
        '
        Me.lbl2_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_13.ForeColor = System.Drawing.Color.Black
        Me.lbl2_13.Location = New System.Drawing.Point(440, 48)
        Me.lbl2_13.Name = "lbl2_13"
        Me.lbl2_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_13.TabIndex = 610
        Me.lbl2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_14
        '
        Me.lbl2_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_14.ForeColor = System.Drawing.Color.Black
        Me.lbl2_14.Location = New System.Drawing.Point(472, 48)
        Me.lbl2_14.Name = "lbl2_14"
        Me.lbl2_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_14.TabIndex = 610
        Me.lbl2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1
        '
        Me.lbl2_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2_1.ForeColor = System.Drawing.Color.Black
        Me.lbl2_1.Location = New System.Drawing.Point(56, 48)
        Me.lbl2_1.Name = "lbl2_1"
        Me.lbl2_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl2_1.TabIndex = 610
        Me.lbl2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_5
        '
        Me.lbl3_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_5.ForeColor = System.Drawing.Color.Black
        Me.lbl3_5.Location = New System.Drawing.Point(184, 64)
        Me.lbl3_5.Name = "lbl3_5"
        Me.lbl3_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_5.TabIndex = 610
        Me.lbl3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_6
        '
        Me.lbl3_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_6.ForeColor = System.Drawing.Color.Black
        Me.lbl3_6.Location = New System.Drawing.Point(216, 64)
        Me.lbl3_6.Name = "lbl3_6"
        Me.lbl3_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_6.TabIndex = 610
        Me.lbl3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_7
        '
        Me.lbl3_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_7.ForeColor = System.Drawing.Color.Black
        Me.lbl3_7.Location = New System.Drawing.Point(248, 64)
        Me.lbl3_7.Name = "lbl3_7"
        Me.lbl3_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_7.TabIndex = 610
        Me.lbl3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_8
        '
        Me.lbl3_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_8.ForeColor = System.Drawing.Color.Black
        Me.lbl3_8.Location = New System.Drawing.Point(280, 64)
        Me.lbl3_8.Name = "lbl3_8"
        Me.lbl3_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_8.TabIndex = 610
        Me.lbl3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_9
        '
        Me.lbl3_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_9.ForeColor = System.Drawing.Color.Black
        Me.lbl3_9.Location = New System.Drawing.Point(312, 64)
        Me.lbl3_9.Name = "lbl3_9"
        Me.lbl3_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_9.TabIndex = 610
        Me.lbl3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_10
        '
        Me.lbl3_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_10.ForeColor = System.Drawing.Color.Black
        Me.lbl3_10.Location = New System.Drawing.Point(344, 64)
        Me.lbl3_10.Name = "lbl3_10"
        Me.lbl3_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_10.TabIndex = 610
        Me.lbl3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1
        '
        Me.lbl3_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_1.ForeColor = System.Drawing.Color.Black
        Me.lbl3_1.Location = New System.Drawing.Point(56, 64)
        Me.lbl3_1.Name = "lbl3_1"
        Me.lbl3_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_1.TabIndex = 610
        Me.lbl3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_14
        '
        Me.lbl3_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_14.ForeColor = System.Drawing.Color.Black
        Me.lbl3_14.Location = New System.Drawing.Point(472, 64)
        Me.lbl3_14.Name = "lbl3_14"
        Me.lbl3_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_14.TabIndex = 610
        Me.lbl3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_13
        '
        Me.lbl3_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_13.ForeColor = System.Drawing.Color.Black
        Me.lbl3_13.Location = New System.Drawing.Point(440, 64)
        Me.lbl3_13.Name = "lbl3_13"
        Me.lbl3_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_13.TabIndex = 610
        Me.lbl3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_12
        '
        Me.lbl3_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_12.ForeColor = System.Drawing.Color.Black
        Me.lbl3_12.Location = New System.Drawing.Point(408, 64)
        Me.lbl3_12.Name = "lbl3_12"
        Me.lbl3_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_12.TabIndex = 610
        Me.lbl3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_0
        '
        Me.lbl3_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_0.ForeColor = System.Drawing.Color.Black
        Me.lbl3_0.Location = New System.Drawing.Point(24, 64)
        Me.lbl3_0.Name = "lbl3_0"
        Me.lbl3_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_0.TabIndex = 610
        Me.lbl3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_11
        '
        Me.lbl3_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_11.ForeColor = System.Drawing.Color.Black
        Me.lbl3_11.Location = New System.Drawing.Point(376, 64)
        Me.lbl3_11.Name = "lbl3_11"
        Me.lbl3_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_11.TabIndex = 610
        Me.lbl3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4
        '
        Me.lbl3_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_4.ForeColor = System.Drawing.Color.Black
        Me.lbl3_4.Location = New System.Drawing.Point(152, 64)
        Me.lbl3_4.Name = "lbl3_4"
        Me.lbl3_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_4.TabIndex = 610
        Me.lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2
        '
        Me.lbl3_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_2.ForeColor = System.Drawing.Color.Black
        Me.lbl3_2.Location = New System.Drawing.Point(88, 64)
        Me.lbl3_2.Name = "lbl3_2"
        Me.lbl3_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_2.TabIndex = 610
        Me.lbl3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3
        '
        Me.lbl3_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_3.ForeColor = System.Drawing.Color.Black
        Me.lbl3_3.Location = New System.Drawing.Point(120, 64)
        Me.lbl3_3.Name = "lbl3_3"
        Me.lbl3_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl3_3.TabIndex = 610
        Me.lbl3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_5
        '
        Me.lbl4_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_5.ForeColor = System.Drawing.Color.Black
        Me.lbl4_5.Location = New System.Drawing.Point(184, 80)
        Me.lbl4_5.Name = "lbl4_5"
        Me.lbl4_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_5.TabIndex = 610
        Me.lbl4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_6
        '
        Me.lbl4_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_6.ForeColor = System.Drawing.Color.Black
        Me.lbl4_6.Location = New System.Drawing.Point(216, 80)
        Me.lbl4_6.Name = "lbl4_6"
        Me.lbl4_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_6.TabIndex = 610
        Me.lbl4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_7
        '
        Me.lbl4_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_7.ForeColor = System.Drawing.Color.Black
        Me.lbl4_7.Location = New System.Drawing.Point(248, 80)
        Me.lbl4_7.Name = "lbl4_7"
        Me.lbl4_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_7.TabIndex = 610
        Me.lbl4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_8
        '
        Me.lbl4_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_8.ForeColor = System.Drawing.Color.Black
        Me.lbl4_8.Location = New System.Drawing.Point(280, 80)
        Me.lbl4_8.Name = "lbl4_8"
        Me.lbl4_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_8.TabIndex = 610
        Me.lbl4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_9
        '
        Me.lbl4_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_9.ForeColor = System.Drawing.Color.Black
        Me.lbl4_9.Location = New System.Drawing.Point(312, 80)
        Me.lbl4_9.Name = "lbl4_9"
        Me.lbl4_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_9.TabIndex = 610
        Me.lbl4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_10
        '
        Me.lbl4_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_10.ForeColor = System.Drawing.Color.Black
        Me.lbl4_10.Location = New System.Drawing.Point(344, 80)
        Me.lbl4_10.Name = "lbl4_10"
        Me.lbl4_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_10.TabIndex = 610
        Me.lbl4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_1
        '
        Me.lbl4_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_1.ForeColor = System.Drawing.Color.Black
        Me.lbl4_1.Location = New System.Drawing.Point(56, 80)
        Me.lbl4_1.Name = "lbl4_1"
        Me.lbl4_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_1.TabIndex = 610
        Me.lbl4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_14
        '
        Me.lbl4_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_14.ForeColor = System.Drawing.Color.Black
        Me.lbl4_14.Location = New System.Drawing.Point(472, 80)
        Me.lbl4_14.Name = "lbl4_14"
        Me.lbl4_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_14.TabIndex = 610
        Me.lbl4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_3
        '
        Me.lbl4_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_3.ForeColor = System.Drawing.Color.Black
        Me.lbl4_3.Location = New System.Drawing.Point(120, 80)
        Me.lbl4_3.Name = "lbl4_3"
        Me.lbl4_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_3.TabIndex = 610
        Me.lbl4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_2
        '
        Me.lbl4_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_2.ForeColor = System.Drawing.Color.Black
        Me.lbl4_2.Location = New System.Drawing.Point(88, 80)
        Me.lbl4_2.Name = "lbl4_2"
        Me.lbl4_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_2.TabIndex = 610
        Me.lbl4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_4
        '
        Me.lbl4_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_4.ForeColor = System.Drawing.Color.Black
        Me.lbl4_4.Location = New System.Drawing.Point(152, 80)
        Me.lbl4_4.Name = "lbl4_4"
        Me.lbl4_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_4.TabIndex = 610
        Me.lbl4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_11
        '
        Me.lbl4_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_11.ForeColor = System.Drawing.Color.Black
        Me.lbl4_11.Location = New System.Drawing.Point(376, 80)
        Me.lbl4_11.Name = "lbl4_11"
        Me.lbl4_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_11.TabIndex = 610
        Me.lbl4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_13
        '
        Me.lbl4_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_13.ForeColor = System.Drawing.Color.Black
        Me.lbl4_13.Location = New System.Drawing.Point(440, 80)
        Me.lbl4_13.Name = "lbl4_13"
        Me.lbl4_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_13.TabIndex = 610
        Me.lbl4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_12
        '
        Me.lbl4_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_12.ForeColor = System.Drawing.Color.Black
        Me.lbl4_12.Location = New System.Drawing.Point(408, 80)
        Me.lbl4_12.Name = "lbl4_12"
        Me.lbl4_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_12.TabIndex = 610
        Me.lbl4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_0
        '
        Me.lbl4_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_0.ForeColor = System.Drawing.Color.Black
        Me.lbl4_0.Location = New System.Drawing.Point(24, 80)
        Me.lbl4_0.Name = "lbl4_0"
        Me.lbl4_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl4_0.TabIndex = 610
        Me.lbl4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_3
        '
        Me.lbl5_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_3.ForeColor = System.Drawing.Color.Black
        Me.lbl5_3.Location = New System.Drawing.Point(120, 96)
        Me.lbl5_3.Name = "lbl5_3"
        Me.lbl5_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_3.TabIndex = 610
        Me.lbl5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_2
        '
        Me.lbl5_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_2.ForeColor = System.Drawing.Color.Black
        Me.lbl5_2.Location = New System.Drawing.Point(88, 96)
        Me.lbl5_2.Name = "lbl5_2"
        Me.lbl5_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_2.TabIndex = 610
        Me.lbl5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_4
        '
        Me.lbl5_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_4.ForeColor = System.Drawing.Color.Black
        Me.lbl5_4.Location = New System.Drawing.Point(152, 96)
        Me.lbl5_4.Name = "lbl5_4"
        Me.lbl5_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_4.TabIndex = 610
        Me.lbl5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_12
        '
        Me.lbl5_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_12.ForeColor = System.Drawing.Color.Black
        Me.lbl5_12.Location = New System.Drawing.Point(408, 96)
        Me.lbl5_12.Name = "lbl5_12"
        Me.lbl5_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_12.TabIndex = 610
        Me.lbl5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_13
        '
        Me.lbl5_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_13.ForeColor = System.Drawing.Color.Black
        Me.lbl5_13.Location = New System.Drawing.Point(440, 96)
        Me.lbl5_13.Name = "lbl5_13"
        Me.lbl5_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_13.TabIndex = 610
        Me.lbl5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_11
        '
        Me.lbl5_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_11.ForeColor = System.Drawing.Color.Black
        Me.lbl5_11.Location = New System.Drawing.Point(376, 96)
        Me.lbl5_11.Name = "lbl5_11"
        Me.lbl5_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_11.TabIndex = 610
        Me.lbl5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_9
        '
        Me.lbl5_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_9.ForeColor = System.Drawing.Color.Black
        Me.lbl5_9.Location = New System.Drawing.Point(312, 96)
        Me.lbl5_9.Name = "lbl5_9"
        Me.lbl5_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_9.TabIndex = 610
        Me.lbl5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_10
        '
        Me.lbl5_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_10.ForeColor = System.Drawing.Color.Black
        Me.lbl5_10.Location = New System.Drawing.Point(344, 96)
        Me.lbl5_10.Name = "lbl5_10"
        Me.lbl5_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_10.TabIndex = 610
        Me.lbl5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_1
        '
        Me.lbl5_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_1.ForeColor = System.Drawing.Color.Black
        Me.lbl5_1.Location = New System.Drawing.Point(56, 96)
        Me.lbl5_1.Name = "lbl5_1"
        Me.lbl5_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_1.TabIndex = 610
        Me.lbl5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_14
        '
        Me.lbl5_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_14.ForeColor = System.Drawing.Color.Black
        Me.lbl5_14.Location = New System.Drawing.Point(472, 96)
        Me.lbl5_14.Name = "lbl5_14"
        Me.lbl5_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_14.TabIndex = 610
        Me.lbl5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_8
        '
        Me.lbl5_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_8.ForeColor = System.Drawing.Color.Black
        Me.lbl5_8.Location = New System.Drawing.Point(280, 96)
        Me.lbl5_8.Name = "lbl5_8"
        Me.lbl5_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_8.TabIndex = 610
        Me.lbl5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_7
        '
        Me.lbl5_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_7.ForeColor = System.Drawing.Color.Black
        Me.lbl5_7.Location = New System.Drawing.Point(248, 96)
        Me.lbl5_7.Name = "lbl5_7"
        Me.lbl5_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_7.TabIndex = 610
        Me.lbl5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_6
        '
        Me.lbl5_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_6.ForeColor = System.Drawing.Color.Black
        Me.lbl5_6.Location = New System.Drawing.Point(216, 96)
        Me.lbl5_6.Name = "lbl5_6"
        Me.lbl5_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_6.TabIndex = 610
        Me.lbl5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_5
        '
        Me.lbl5_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_5.ForeColor = System.Drawing.Color.Black
        Me.lbl5_5.Location = New System.Drawing.Point(184, 96)
        Me.lbl5_5.Name = "lbl5_5"
        Me.lbl5_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_5.TabIndex = 610
        Me.lbl5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_0
        '
        Me.lbl5_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5_0.ForeColor = System.Drawing.Color.Black
        Me.lbl5_0.Location = New System.Drawing.Point(24, 96)
        Me.lbl5_0.Name = "lbl5_0"
        Me.lbl5_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl5_0.TabIndex = 610
        Me.lbl5_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_0
        '
        Me.lbl6_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_0.ForeColor = System.Drawing.Color.Black
        Me.lbl6_0.Location = New System.Drawing.Point(24, 112)
        Me.lbl6_0.Name = "lbl6_0"
        Me.lbl6_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_0.TabIndex = 610
        Me.lbl6_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_5
        '
        Me.lbl6_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_5.ForeColor = System.Drawing.Color.Black
        Me.lbl6_5.Location = New System.Drawing.Point(184, 112)
        Me.lbl6_5.Name = "lbl6_5"
        Me.lbl6_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_5.TabIndex = 610
        Me.lbl6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_6
        '
        Me.lbl6_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_6.ForeColor = System.Drawing.Color.Black
        Me.lbl6_6.Location = New System.Drawing.Point(216, 112)
        Me.lbl6_6.Name = "lbl6_6"
        Me.lbl6_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_6.TabIndex = 610
        Me.lbl6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_7
        '
        Me.lbl6_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_7.ForeColor = System.Drawing.Color.Black
        Me.lbl6_7.Location = New System.Drawing.Point(248, 112)
        Me.lbl6_7.Name = "lbl6_7"
        Me.lbl6_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_7.TabIndex = 610
        Me.lbl6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_8
        '
        Me.lbl6_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_8.ForeColor = System.Drawing.Color.Black
        Me.lbl6_8.Location = New System.Drawing.Point(280, 112)
        Me.lbl6_8.Name = "lbl6_8"
        Me.lbl6_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_8.TabIndex = 610
        Me.lbl6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_14
        '
        Me.lbl6_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_14.ForeColor = System.Drawing.Color.Black
        Me.lbl6_14.Location = New System.Drawing.Point(472, 112)
        Me.lbl6_14.Name = "lbl6_14"
        Me.lbl6_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_14.TabIndex = 610
        Me.lbl6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_1
        '
        Me.lbl6_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_1.ForeColor = System.Drawing.Color.Black
        Me.lbl6_1.Location = New System.Drawing.Point(56, 112)
        Me.lbl6_1.Name = "lbl6_1"
        Me.lbl6_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_1.TabIndex = 610
        Me.lbl6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_10
        '
        Me.lbl6_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_10.ForeColor = System.Drawing.Color.Black
        Me.lbl6_10.Location = New System.Drawing.Point(344, 112)
        Me.lbl6_10.Name = "lbl6_10"
        Me.lbl6_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_10.TabIndex = 610
        Me.lbl6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_9
        '
        Me.lbl6_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_9.ForeColor = System.Drawing.Color.Black
        Me.lbl6_9.Location = New System.Drawing.Point(312, 112)
        Me.lbl6_9.Name = "lbl6_9"
        Me.lbl6_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_9.TabIndex = 610
        Me.lbl6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_11
        '
        Me.lbl6_11.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region

End Class
