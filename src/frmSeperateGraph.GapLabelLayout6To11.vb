Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " Windows 窗體設計工具產生的程式碼 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'lbl6_11
        '
        Me.lbl6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_11.ForeColor = System.Drawing.Color.Black
        Me.lbl6_11.Location = New System.Drawing.Point(376, 112)
        Me.lbl6_11.Name = "lbl6_11"
        Me.lbl6_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_11.TabIndex = 610
        Me.lbl6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_13
        '
        Me.lbl6_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_13.ForeColor = System.Drawing.Color.Black
        Me.lbl6_13.Location = New System.Drawing.Point(440, 112)
        Me.lbl6_13.Name = "lbl6_13"
        Me.lbl6_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_13.TabIndex = 610
        Me.lbl6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_12
        '
        Me.lbl6_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_12.ForeColor = System.Drawing.Color.Black
        Me.lbl6_12.Location = New System.Drawing.Point(408, 112)
        Me.lbl6_12.Name = "lbl6_12"
        Me.lbl6_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_12.TabIndex = 610
        Me.lbl6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_4
        '
        Me.lbl6_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_4.ForeColor = System.Drawing.Color.Black
        Me.lbl6_4.Location = New System.Drawing.Point(152, 112)
        Me.lbl6_4.Name = "lbl6_4"
        Me.lbl6_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_4.TabIndex = 610
        Me.lbl6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_2
        '
        Me.lbl6_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_2.ForeColor = System.Drawing.Color.Black
        Me.lbl6_2.Location = New System.Drawing.Point(88, 112)
        Me.lbl6_2.Name = "lbl6_2"
        Me.lbl6_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_2.TabIndex = 610
        Me.lbl6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_3
        '
        Me.lbl6_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6_3.ForeColor = System.Drawing.Color.Black
        Me.lbl6_3.Location = New System.Drawing.Point(120, 112)
        Me.lbl6_3.Name = "lbl6_3"
        Me.lbl6_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl6_3.TabIndex = 610
        Me.lbl6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_3
        '
        Me.lbl7_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_3.ForeColor = System.Drawing.Color.Black
        Me.lbl7_3.Location = New System.Drawing.Point(120, 128)
        Me.lbl7_3.Name = "lbl7_3"
        Me.lbl7_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_3.TabIndex = 610
        Me.lbl7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_2
        '
        Me.lbl7_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_2.ForeColor = System.Drawing.Color.Black
        Me.lbl7_2.Location = New System.Drawing.Point(88, 128)
        Me.lbl7_2.Name = "lbl7_2"
        Me.lbl7_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_2.TabIndex = 610
        Me.lbl7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_4
        '
        Me.lbl7_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_4.ForeColor = System.Drawing.Color.Black
        Me.lbl7_4.Location = New System.Drawing.Point(152, 128)
        Me.lbl7_4.Name = "lbl7_4"
        Me.lbl7_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_4.TabIndex = 610
        Me.lbl7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_12
        '
        Me.lbl7_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_12.ForeColor = System.Drawing.Color.Black
        Me.lbl7_12.Location = New System.Drawing.Point(408, 128)
        Me.lbl7_12.Name = "lbl7_12"
        Me.lbl7_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_12.TabIndex = 610
        Me.lbl7_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_13
        '
        Me.lbl7_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_13.ForeColor = System.Drawing.Color.Black
        Me.lbl7_13.Location = New System.Drawing.Point(440, 128)
        Me.lbl7_13.Name = "lbl7_13"
        Me.lbl7_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_13.TabIndex = 610
        Me.lbl7_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_11
        '
        Me.lbl7_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_11.ForeColor = System.Drawing.Color.Black
        Me.lbl7_11.Location = New System.Drawing.Point(376, 128)
        Me.lbl7_11.Name = "lbl7_11"
        Me.lbl7_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_11.TabIndex = 610
        Me.lbl7_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_9
        '
        Me.lbl7_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_9.ForeColor = System.Drawing.Color.Black
        Me.lbl7_9.Location = New System.Drawing.Point(312, 128)
        Me.lbl7_9.Name = "lbl7_9"
        Me.lbl7_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_9.TabIndex = 610
        Me.lbl7_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_10
        '
        Me.lbl7_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_10.ForeColor = System.Drawing.Color.Black
        Me.lbl7_10.Location = New System.Drawing.Point(344, 128)
        Me.lbl7_10.Name = "lbl7_10"
        Me.lbl7_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_10.TabIndex = 610
        Me.lbl7_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_1
        '
        Me.lbl7_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_1.ForeColor = System.Drawing.Color.Black
        Me.lbl7_1.Location = New System.Drawing.Point(56, 128)
        Me.lbl7_1.Name = "lbl7_1"
        Me.lbl7_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_1.TabIndex = 610
        Me.lbl7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_14
        '
        Me.lbl7_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_14.ForeColor = System.Drawing.Color.Black
        Me.lbl7_14.Location = New System.Drawing.Point(472, 128)
        Me.lbl7_14.Name = "lbl7_14"
        Me.lbl7_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_14.TabIndex = 610
        Me.lbl7_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_8
        '
        Me.lbl7_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_8.ForeColor = System.Drawing.Color.Black
        Me.lbl7_8.Location = New System.Drawing.Point(280, 128)
        Me.lbl7_8.Name = "lbl7_8"
        Me.lbl7_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_8.TabIndex = 610
        Me.lbl7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_7
        '
        Me.lbl7_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_7.ForeColor = System.Drawing.Color.Black
        Me.lbl7_7.Location = New System.Drawing.Point(248, 128)
        Me.lbl7_7.Name = "lbl7_7"
        Me.lbl7_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_7.TabIndex = 610
        Me.lbl7_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_6
        '
        Me.lbl7_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_6.ForeColor = System.Drawing.Color.Black
        Me.lbl7_6.Location = New System.Drawing.Point(216, 128)
        Me.lbl7_6.Name = "lbl7_6"
        Me.lbl7_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_6.TabIndex = 610
        Me.lbl7_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_5
        '
        Me.lbl7_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_5.ForeColor = System.Drawing.Color.Black
        Me.lbl7_5.Location = New System.Drawing.Point(184, 128)
        Me.lbl7_5.Name = "lbl7_5"
        Me.lbl7_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_5.TabIndex = 610
        Me.lbl7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7_0
        '
        Me.lbl7_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl7_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl7_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7_0.ForeColor = System.Drawing.Color.Black
        Me.lbl7_0.Location = New System.Drawing.Point(24, 128)
        Me.lbl7_0.Name = "lbl7_0"
        Me.lbl7_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl7_0.TabIndex = 610
        Me.lbl7_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_8
        '
        Me.lbl8_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_8.ForeColor = System.Drawing.Color.Black
        Me.lbl8_8.Location = New System.Drawing.Point(280, 144)
        Me.lbl8_8.Name = "lbl8_8"
        Me.lbl8_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_8.TabIndex = 610
        Me.lbl8_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_14
        '
        Me.lbl8_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_14.ForeColor = System.Drawing.Color.Black
        Me.lbl8_14.Location = New System.Drawing.Point(472, 144)
        Me.lbl8_14.Name = "lbl8_14"
        Me.lbl8_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_14.TabIndex = 610
        Me.lbl8_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_1
        '
        Me.lbl8_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_1.ForeColor = System.Drawing.Color.Black
        Me.lbl8_1.Location = New System.Drawing.Point(56, 144)
        Me.lbl8_1.Name = "lbl8_1"
        Me.lbl8_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_1.TabIndex = 610
        Me.lbl8_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_10
        '
        Me.lbl8_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_10.ForeColor = System.Drawing.Color.Black
        Me.lbl8_10.Location = New System.Drawing.Point(344, 144)
        Me.lbl8_10.Name = "lbl8_10"
        Me.lbl8_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_10.TabIndex = 610
        Me.lbl8_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_9
        '
        Me.lbl8_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_9.ForeColor = System.Drawing.Color.Black
        Me.lbl8_9.Location = New System.Drawing.Point(312, 144)
        Me.lbl8_9.Name = "lbl8_9"
        Me.lbl8_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_9.TabIndex = 610
        Me.lbl8_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_11
        '
        Me.lbl8_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_11.ForeColor = System.Drawing.Color.Black
        Me.lbl8_11.Location = New System.Drawing.Point(376, 144)
        Me.lbl8_11.Name = "lbl8_11"
        Me.lbl8_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_11.TabIndex = 610
        Me.lbl8_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_13
        '
        Me.lbl8_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_13.ForeColor = System.Drawing.Color.Black
        Me.lbl8_13.Location = New System.Drawing.Point(440, 144)
        Me.lbl8_13.Name = "lbl8_13"
        Me.lbl8_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_13.TabIndex = 610
        Me.lbl8_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_12
        '
        Me.lbl8_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_12.ForeColor = System.Drawing.Color.Black
        Me.lbl8_12.Location = New System.Drawing.Point(408, 144)
        Me.lbl8_12.Name = "lbl8_12"
        Me.lbl8_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_12.TabIndex = 610
        Me.lbl8_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_4
        '
        Me.lbl8_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_4.ForeColor = System.Drawing.Color.Black
        Me.lbl8_4.Location = New System.Drawing.Point(152, 144)
        Me.lbl8_4.Name = "lbl8_4"
        Me.lbl8_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_4.TabIndex = 610
        Me.lbl8_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_2
        '
        Me.lbl8_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_2.ForeColor = System.Drawing.Color.Black
        Me.lbl8_2.Location = New System.Drawing.Point(88, 144)
        Me.lbl8_2.Name = "lbl8_2"
        Me.lbl8_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_2.TabIndex = 610
        Me.lbl8_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_3
        '
        Me.lbl8_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_3.ForeColor = System.Drawing.Color.Black
        Me.lbl8_3.Location = New System.Drawing.Point(120, 144)
        Me.lbl8_3.Name = "lbl8_3"
        Me.lbl8_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_3.TabIndex = 610
        Me.lbl8_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_0
        '
        Me.lbl8_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_0.ForeColor = System.Drawing.Color.Black
        Me.lbl8_0.Location = New System.Drawing.Point(24, 144)
        Me.lbl8_0.Name = "lbl8_0"
        Me.lbl8_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_0.TabIndex = 610
        Me.lbl8_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_5
        '
        Me.lbl8_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_5.ForeColor = System.Drawing.Color.Black
        Me.lbl8_5.Location = New System.Drawing.Point(184, 144)
        Me.lbl8_5.Name = "lbl8_5"
        Me.lbl8_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_5.TabIndex = 610
        Me.lbl8_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_6
        '
        Me.lbl8_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_6.ForeColor = System.Drawing.Color.Black
        Me.lbl8_6.Location = New System.Drawing.Point(216, 144)
        Me.lbl8_6.Name = "lbl8_6"
        Me.lbl8_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_6.TabIndex = 610
        Me.lbl8_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8_7
        '
        Me.lbl8_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl8_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl8_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8_7.ForeColor = System.Drawing.Color.Black
        Me.lbl8_7.Location = New System.Drawing.Point(248, 144)
        Me.lbl8_7.Name = "lbl8_7"
        Me.lbl8_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl8_7.TabIndex = 610
        Me.lbl8_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_14
        '
        Me.lbl9_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_14.ForeColor = System.Drawing.Color.Black
        Me.lbl9_14.Location = New System.Drawing.Point(472, 160)
        Me.lbl9_14.Name = "lbl9_14"
        Me.lbl9_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_14.TabIndex = 610
        Me.lbl9_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_8
        '
        Me.lbl9_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_8.ForeColor = System.Drawing.Color.Black
        Me.lbl9_8.Location = New System.Drawing.Point(280, 160)
        Me.lbl9_8.Name = "lbl9_8"
        Me.lbl9_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_8.TabIndex = 610
        Me.lbl9_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_1
        '
        Me.lbl9_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_1.ForeColor = System.Drawing.Color.Black
        Me.lbl9_1.Location = New System.Drawing.Point(56, 160)
        Me.lbl9_1.Name = "lbl9_1"
        Me.lbl9_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_1.TabIndex = 610
        Me.lbl9_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_10
        '
        Me.lbl9_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_10.ForeColor = System.Drawing.Color.Black
        Me.lbl9_10.Location = New System.Drawing.Point(344, 160)
        Me.lbl9_10.Name = "lbl9_10"
        Me.lbl9_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_10.TabIndex = 610
        Me.lbl9_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_9
        '
        Me.lbl9_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_9.ForeColor = System.Drawing.Color.Black
        Me.lbl9_9.Location = New System.Drawing.Point(312, 160)
        Me.lbl9_9.Name = "lbl9_9"
        Me.lbl9_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_9.TabIndex = 610
        Me.lbl9_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_11
        '
        Me.lbl9_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_11.ForeColor = System.Drawing.Color.Black
        Me.lbl9_11.Location = New System.Drawing.Point(376, 160)
        Me.lbl9_11.Name = "lbl9_11"
        Me.lbl9_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_11.TabIndex = 610
        Me.lbl9_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_13
        '
        Me.lbl9_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_13.ForeColor = System.Drawing.Color.Black
        Me.lbl9_13.Location = New System.Drawing.Point(440, 160)
        Me.lbl9_13.Name = "lbl9_13"
        Me.lbl9_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_13.TabIndex = 610
        Me.lbl9_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_12
        '
        Me.lbl9_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_12.ForeColor = System.Drawing.Color.Black
        Me.lbl9_12.Location = New System.Drawing.Point(408, 160)
        Me.lbl9_12.Name = "lbl9_12"
        Me.lbl9_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_12.TabIndex = 610
        Me.lbl9_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_4
        '
        Me.lbl9_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_4.ForeColor = System.Drawing.Color.Black
        Me.lbl9_4.Location = New System.Drawing.Point(152, 160)
        Me.lbl9_4.Name = "lbl9_4"
        Me.lbl9_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_4.TabIndex = 610
        Me.lbl9_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_2
        '
        Me.lbl9_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_2.ForeColor = System.Drawing.Color.Black
        Me.lbl9_2.Location = New System.Drawing.Point(88, 160)
        Me.lbl9_2.Name = "lbl9_2"
        Me.lbl9_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_2.TabIndex = 610
        Me.lbl9_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_3
        '
        Me.lbl9_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_3.ForeColor = System.Drawing.Color.Black
        Me.lbl9_3.Location = New System.Drawing.Point(120, 160)
        Me.lbl9_3.Name = "lbl9_3"
        Me.lbl9_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_3.TabIndex = 610
        Me.lbl9_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_0
        '
        Me.lbl9_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_0.ForeColor = System.Drawing.Color.Black
        Me.lbl9_0.Location = New System.Drawing.Point(24, 160)
        Me.lbl9_0.Name = "lbl9_0"
        Me.lbl9_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_0.TabIndex = 610
        Me.lbl9_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_5
        '
        Me.lbl9_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_5.ForeColor = System.Drawing.Color.Black
        Me.lbl9_5.Location = New System.Drawing.Point(184, 160)
        Me.lbl9_5.Name = "lbl9_5"
        Me.lbl9_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_5.TabIndex = 610
        Me.lbl9_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_6
        '
        Me.lbl9_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_6.ForeColor = System.Drawing.Color.Black
        Me.lbl9_6.Location = New System.Drawing.Point(216, 160)
        Me.lbl9_6.Name = "lbl9_6"
        Me.lbl9_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_6.TabIndex = 610
        Me.lbl9_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9_7
        '
        Me.lbl9_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl9_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl9_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9_7.ForeColor = System.Drawing.Color.Black
        Me.lbl9_7.Location = New System.Drawing.Point(248, 160)
        Me.lbl9_7.Name = "lbl9_7"
        Me.lbl9_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl9_7.TabIndex = 610
        Me.lbl9_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_4
        '
        Me.lbl10_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_4.ForeColor = System.Drawing.Color.Black
        Me.lbl10_4.Location = New System.Drawing.Point(152, 176)
        Me.lbl10_4.Name = "lbl10_4"
        Me.lbl10_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_4.TabIndex = 610
        Me.lbl10_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_2
        '
        Me.lbl10_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_2.ForeColor = System.Drawing.Color.Black
        Me.lbl10_2.Location = New System.Drawing.Point(88, 176)
        Me.lbl10_2.Name = "lbl10_2"
        Me.lbl10_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_2.TabIndex = 610
        Me.lbl10_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_3
        '
        Me.lbl10_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_3.ForeColor = System.Drawing.Color.Black
        Me.lbl10_3.Location = New System.Drawing.Point(120, 176)
        Me.lbl10_3.Name = "lbl10_3"
        Me.lbl10_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_3.TabIndex = 610
        Me.lbl10_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_0
        '
        Me.lbl10_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_0.ForeColor = System.Drawing.Color.Black
        Me.lbl10_0.Location = New System.Drawing.Point(24, 176)
        Me.lbl10_0.Name = "lbl10_0"
        Me.lbl10_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_0.TabIndex = 610
        Me.lbl10_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_5
        '
        Me.lbl10_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_5.ForeColor = System.Drawing.Color.Black
        Me.lbl10_5.Location = New System.Drawing.Point(184, 176)
        Me.lbl10_5.Name = "lbl10_5"
        Me.lbl10_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_5.TabIndex = 610
        Me.lbl10_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_6
        '
        Me.lbl10_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_6.ForeColor = System.Drawing.Color.Black
        Me.lbl10_6.Location = New System.Drawing.Point(216, 176)
        Me.lbl10_6.Name = "lbl10_6"
        Me.lbl10_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_6.TabIndex = 610
        Me.lbl10_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_7
        '
        Me.lbl10_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_7.ForeColor = System.Drawing.Color.Black
        Me.lbl10_7.Location = New System.Drawing.Point(248, 176)
        Me.lbl10_7.Name = "lbl10_7"
        Me.lbl10_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_7.TabIndex = 610
        Me.lbl10_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_12
        '
        Me.lbl10_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_12.ForeColor = System.Drawing.Color.Black
        Me.lbl10_12.Location = New System.Drawing.Point(408, 176)
        Me.lbl10_12.Name = "lbl10_12"
        Me.lbl10_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_12.TabIndex = 610
        Me.lbl10_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_13
        '
        Me.lbl10_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_13.ForeColor = System.Drawing.Color.Black
        Me.lbl10_13.Location = New System.Drawing.Point(440, 176)
        Me.lbl10_13.Name = "lbl10_13"
        Me.lbl10_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_13.TabIndex = 610
        Me.lbl10_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_11
        '
        Me.lbl10_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_11.ForeColor = System.Drawing.Color.Black
        Me.lbl10_11.Location = New System.Drawing.Point(376, 176)
        Me.lbl10_11.Name = "lbl10_11"
        Me.lbl10_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_11.TabIndex = 610
        Me.lbl10_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_9
        '
        Me.lbl10_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_9.ForeColor = System.Drawing.Color.Black
        Me.lbl10_9.Location = New System.Drawing.Point(312, 176)
        Me.lbl10_9.Name = "lbl10_9"
        Me.lbl10_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_9.TabIndex = 610
        Me.lbl10_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_10
        '
        Me.lbl10_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_10.ForeColor = System.Drawing.Color.Black
        Me.lbl10_10.Location = New System.Drawing.Point(344, 176)
        Me.lbl10_10.Name = "lbl10_10"
        Me.lbl10_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_10.TabIndex = 610
        Me.lbl10_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_1
        '
        Me.lbl10_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_1.ForeColor = System.Drawing.Color.Black
        Me.lbl10_1.Location = New System.Drawing.Point(56, 176)
        Me.lbl10_1.Name = "lbl10_1"
        Me.lbl10_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_1.TabIndex = 610
        Me.lbl10_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_8
        '
        Me.lbl10_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_8.ForeColor = System.Drawing.Color.Black
        Me.lbl10_8.Location = New System.Drawing.Point(280, 176)
        Me.lbl10_8.Name = "lbl10_8"
        Me.lbl10_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_8.TabIndex = 610
        Me.lbl10_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_14
        '
        Me.lbl10_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10_14.ForeColor = System.Drawing.Color.Black
        Me.lbl10_14.Location = New System.Drawing.Point(472, 176)
        Me.lbl10_14.Name = "lbl10_14"
        Me.lbl10_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl10_14.TabIndex = 610
        Me.lbl10_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_4
        '
        Me.lbl11_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_4.ForeColor = System.Drawing.Color.Black
        Me.lbl11_4.Location = New System.Drawing.Point(152, 192)
        Me.lbl11_4.Name = "lbl11_4"
        Me.lbl11_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_4.TabIndex = 610
        Me.lbl11_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_2
        '
        Me.lbl11_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_2.ForeColor = System.Drawing.Color.Black
        Me.lbl11_2.Location = New System.Drawing.Point(88, 192)
        Me.lbl11_2.Name = "lbl11_2"
        Me.lbl11_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_2.TabIndex = 610
        Me.lbl11_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_3
        '
        Me.lbl11_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_3.ForeColor = System.Drawing.Color.Black
        Me.lbl11_3.Location = New System.Drawing.Point(120, 192)
        Me.lbl11_3.Name = "lbl11_3"
        Me.lbl11_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_3.TabIndex = 610
        Me.lbl11_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_0
        '
        Me.lbl11_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_0.ForeColor = System.Drawing.Color.Black
        Me.lbl11_0.Location = New System.Drawing.Point(24, 192)
        Me.lbl11_0.Name = "lbl11_0"
        Me.lbl11_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_0.TabIndex = 610
        Me.lbl11_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_5
        '
        Me.lbl11_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_5.ForeColor = System.Drawing.Color.Black
        Me.lbl11_5.Location = New System.Drawing.Point(184, 192)
        Me.lbl11_5.Name = "lbl11_5"
        Me.lbl11_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_5.TabIndex = 610
        Me.lbl11_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_6
        '
        Me.lbl11_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_6.ForeColor = System.Drawing.Color.Black
        Me.lbl11_6.Location = New System.Drawing.Point(216, 192)
        Me.lbl11_6.Name = "lbl11_6"
        Me.lbl11_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_6.TabIndex = 610
        Me.lbl11_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_7
        '
        Me.lbl11_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_7.ForeColor = System.Drawing.Color.Black
        Me.lbl11_7.Location = New System.Drawing.Point(248, 192)
        Me.lbl11_7.Name = "lbl11_7"
        Me.lbl11_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_7.TabIndex = 610
        Me.lbl11_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_12
        '
        Me.lbl11_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_12.ForeColor = System.Drawing.Color.Black
        Me.lbl11_12.Location = New System.Drawing.Point(408, 192)
        Me.lbl11_12.Name = "lbl11_12"
        Me.lbl11_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_12.TabIndex = 610
        Me.lbl11_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_13
        '
        Me.lbl11_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_13.ForeColor = System.Drawing.Color.Black
        Me.lbl11_13.Location = New System.Drawing.Point(440, 192)
        Me.lbl11_13.Name = "lbl11_13"
        Me.lbl11_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_13.TabIndex = 610
        Me.lbl11_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_11
        '
        Me.lbl11_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_11.ForeColor = System.Drawing.Color.Black
        Me.lbl11_11.Location = New System.Drawing.Point(376, 192)
        Me.lbl11_11.Name = "lbl11_11"
        Me.lbl11_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_11.TabIndex = 610
        Me.lbl11_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_9
        '
        Me.lbl11_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_9.ForeColor = System.Drawing.Color.Black
        Me.lbl11_9.Location = New System.Drawing.Point(312, 192)
        Me.lbl11_9.Name = "lbl11_9"
        Me.lbl11_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_9.TabIndex = 610
        Me.lbl11_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_10
        '
        Me.lbl11_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_10.ForeColor = System.Drawing.Color.Black
        Me.lbl11_10.Location = New System.Drawing.Point(344, 192)
        Me.lbl11_10.Name = "lbl11_10"
        Me.lbl11_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_10.TabIndex = 610
        Me.lbl11_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_1
        '
        Me.lbl11_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_1.ForeColor = System.Drawing.Color.Black
        Me.lbl11_1.Location = New System.Drawing.Point(56, 192)
        Me.lbl11_1.Name = "lbl11_1"
        Me.lbl11_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_1.TabIndex = 610
        Me.lbl11_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_8
        '
        Me.lbl11_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_8.ForeColor = System.Drawing.Color.Black
        Me.lbl11_8.Location = New System.Drawing.Point(280, 192)
        Me.lbl11_8.Name = "lbl11_8"
        Me.lbl11_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_8.TabIndex = 610
        Me.lbl11_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub

#End Region


End Class
