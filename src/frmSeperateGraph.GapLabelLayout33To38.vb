Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'lbl33_3
        '
        lbl33_3.BackColor = System.Drawing.SystemColors.Control
        lbl33_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_3.ForeColor = System.Drawing.Color.Black
        lbl33_3.Location = New System.Drawing.Point(616, 144)
        lbl33_3.Name = "lbl33_3"
        lbl33_3.Size = New System.Drawing.Size(32, 18)
        lbl33_3.TabIndex = 610
        lbl33_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_4
        '
        lbl33_4.BackColor = System.Drawing.SystemColors.Control
        lbl33_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_4.ForeColor = System.Drawing.Color.Black
        lbl33_4.Location = New System.Drawing.Point(648, 144)
        lbl33_4.Name = "lbl33_4"
        lbl33_4.Size = New System.Drawing.Size(32, 18)
        lbl33_4.TabIndex = 610
        lbl33_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_5
        '
        lbl33_5.BackColor = System.Drawing.SystemColors.Control
        lbl33_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_5.ForeColor = System.Drawing.Color.Black
        lbl33_5.Location = New System.Drawing.Point(680, 144)
        lbl33_5.Name = "lbl33_5"
        lbl33_5.Size = New System.Drawing.Size(32, 18)
        lbl33_5.TabIndex = 610
        lbl33_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_9
        '
        lbl33_9.BackColor = System.Drawing.SystemColors.Control
        lbl33_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_9.ForeColor = System.Drawing.Color.Black
        lbl33_9.Location = New System.Drawing.Point(808, 144)
        lbl33_9.Name = "lbl33_9"
        lbl33_9.Size = New System.Drawing.Size(32, 18)
        lbl33_9.TabIndex = 610
        lbl33_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_2
        '
        lbl33_2.BackColor = System.Drawing.SystemColors.Control
        lbl33_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_2.ForeColor = System.Drawing.Color.Black
        lbl33_2.Location = New System.Drawing.Point(584, 144)
        lbl33_2.Name = "lbl33_2"
        lbl33_2.Size = New System.Drawing.Size(32, 18)
        lbl33_2.TabIndex = 610
        lbl33_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_11
        '
        lbl33_11.BackColor = System.Drawing.SystemColors.Control
        lbl33_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_11.ForeColor = System.Drawing.Color.Black
        lbl33_11.Location = New System.Drawing.Point(872, 144)
        lbl33_11.Name = "lbl33_11"
        lbl33_11.Size = New System.Drawing.Size(32, 18)
        lbl33_11.TabIndex = 610
        lbl33_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_8
        '
        lbl33_8.BackColor = System.Drawing.SystemColors.Control
        lbl33_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_8.ForeColor = System.Drawing.Color.Black
        lbl33_8.Location = New System.Drawing.Point(776, 144)
        lbl33_8.Name = "lbl33_8"
        lbl33_8.Size = New System.Drawing.Size(32, 18)
        lbl33_8.TabIndex = 610
        lbl33_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_10
        '
        lbl33_10.BackColor = System.Drawing.SystemColors.Control
        lbl33_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_10.ForeColor = System.Drawing.Color.Black
        lbl33_10.Location = New System.Drawing.Point(840, 144)
        lbl33_10.Name = "lbl33_10"
        lbl33_10.Size = New System.Drawing.Size(32, 18)
        lbl33_10.TabIndex = 610
        lbl33_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_13
        '
        lbl33_13.BackColor = System.Drawing.SystemColors.Control
        lbl33_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_13.ForeColor = System.Drawing.Color.Black
        lbl33_13.Location = New System.Drawing.Point(936, 144)
        lbl33_13.Name = "lbl33_13"
        lbl33_13.Size = New System.Drawing.Size(32, 18)
        lbl33_13.TabIndex = 610
        lbl33_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_6
        '
        lbl33_6.BackColor = System.Drawing.SystemColors.Control
        lbl33_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_6.ForeColor = System.Drawing.Color.Black
        lbl33_6.Location = New System.Drawing.Point(712, 144)
        lbl33_6.Name = "lbl33_6"
        lbl33_6.Size = New System.Drawing.Size(32, 18)
        lbl33_6.TabIndex = 610
        lbl33_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_12
        '
        lbl33_12.BackColor = System.Drawing.SystemColors.Control
        lbl33_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_12.ForeColor = System.Drawing.Color.Black
        lbl33_12.Location = New System.Drawing.Point(904, 144)
        lbl33_12.Name = "lbl33_12"
        lbl33_12.Size = New System.Drawing.Size(32, 18)
        lbl33_12.TabIndex = 610
        lbl33_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_14
        '
        lbl33_14.BackColor = System.Drawing.SystemColors.Control
        lbl33_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_14.ForeColor = System.Drawing.Color.Black
        lbl33_14.Location = New System.Drawing.Point(968, 144)
        lbl33_14.Name = "lbl33_14"
        lbl33_14.Size = New System.Drawing.Size(32, 18)
        lbl33_14.TabIndex = 610
        lbl33_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_7
        '
        lbl33_7.BackColor = System.Drawing.SystemColors.Control
        lbl33_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_7.ForeColor = System.Drawing.Color.Black
        lbl33_7.Location = New System.Drawing.Point(744, 144)
        lbl33_7.Name = "lbl33_7"
        lbl33_7.Size = New System.Drawing.Size(32, 18)
        lbl33_7.TabIndex = 610
        lbl33_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_1
        '
        lbl33_1.BackColor = System.Drawing.SystemColors.Control
        lbl33_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_1.ForeColor = System.Drawing.Color.Black
        lbl33_1.Location = New System.Drawing.Point(552, 144)
        lbl33_1.Name = "lbl33_1"
        lbl33_1.Size = New System.Drawing.Size(32, 18)
        lbl33_1.TabIndex = 610
        lbl33_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl33_0
        '
        lbl33_0.BackColor = System.Drawing.SystemColors.Control
        lbl33_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl33_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl33_0.ForeColor = System.Drawing.Color.Black
        lbl33_0.Location = New System.Drawing.Point(520, 144)
        lbl33_0.Name = "lbl33_0"
        lbl33_0.Size = New System.Drawing.Size(32, 18)
        lbl33_0.TabIndex = 610
        lbl33_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_4
        '
        lbl34_4.BackColor = System.Drawing.SystemColors.Control
        lbl34_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_4.ForeColor = System.Drawing.Color.Black
        lbl34_4.Location = New System.Drawing.Point(648, 160)
        lbl34_4.Name = "lbl34_4"
        lbl34_4.Size = New System.Drawing.Size(32, 18)
        lbl34_4.TabIndex = 610
        lbl34_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_5
        '
        lbl34_5.BackColor = System.Drawing.SystemColors.Control
        lbl34_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_5.ForeColor = System.Drawing.Color.Black
        lbl34_5.Location = New System.Drawing.Point(680, 160)
        lbl34_5.Name = "lbl34_5"
        lbl34_5.Size = New System.Drawing.Size(32, 18)
        lbl34_5.TabIndex = 610
        lbl34_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_9
        '
        lbl34_9.BackColor = System.Drawing.SystemColors.Control
        lbl34_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_9.ForeColor = System.Drawing.Color.Black
        lbl34_9.Location = New System.Drawing.Point(808, 160)
        lbl34_9.Name = "lbl34_9"
        lbl34_9.Size = New System.Drawing.Size(32, 18)
        lbl34_9.TabIndex = 610
        lbl34_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_2
        '
        lbl34_2.BackColor = System.Drawing.SystemColors.Control
        lbl34_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_2.ForeColor = System.Drawing.Color.Black
        lbl34_2.Location = New System.Drawing.Point(584, 160)
        lbl34_2.Name = "lbl34_2"
        lbl34_2.Size = New System.Drawing.Size(32, 18)
        lbl34_2.TabIndex = 610
        lbl34_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_11
        '
        lbl34_11.BackColor = System.Drawing.SystemColors.Control
        lbl34_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_11.ForeColor = System.Drawing.Color.Black
        lbl34_11.Location = New System.Drawing.Point(872, 160)
        lbl34_11.Name = "lbl34_11"
        lbl34_11.Size = New System.Drawing.Size(32, 18)
        lbl34_11.TabIndex = 610
        lbl34_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_3
        '
        lbl34_3.BackColor = System.Drawing.SystemColors.Control
        lbl34_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_3.ForeColor = System.Drawing.Color.Black
        lbl34_3.Location = New System.Drawing.Point(616, 160)
        lbl34_3.Name = "lbl34_3"
        lbl34_3.Size = New System.Drawing.Size(32, 18)
        lbl34_3.TabIndex = 610
        lbl34_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_10
        '
        lbl34_10.BackColor = System.Drawing.SystemColors.Control
        lbl34_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_10.ForeColor = System.Drawing.Color.Black
        lbl34_10.Location = New System.Drawing.Point(840, 160)
        lbl34_10.Name = "lbl34_10"
        lbl34_10.Size = New System.Drawing.Size(32, 18)
        lbl34_10.TabIndex = 610
        lbl34_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_13
        '
        lbl34_13.BackColor = System.Drawing.SystemColors.Control
        lbl34_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_13.ForeColor = System.Drawing.Color.Black
        lbl34_13.Location = New System.Drawing.Point(936, 160)
        lbl34_13.Name = "lbl34_13"
        lbl34_13.Size = New System.Drawing.Size(32, 18)
        lbl34_13.TabIndex = 610
        lbl34_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_6
        '
        lbl34_6.BackColor = System.Drawing.SystemColors.Control
        lbl34_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_6.ForeColor = System.Drawing.Color.Black
        lbl34_6.Location = New System.Drawing.Point(712, 160)
        lbl34_6.Name = "lbl34_6"
        lbl34_6.Size = New System.Drawing.Size(32, 18)
        lbl34_6.TabIndex = 610
        lbl34_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_12
        '
        lbl34_12.BackColor = System.Drawing.SystemColors.Control
        lbl34_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_12.ForeColor = System.Drawing.Color.Black
        lbl34_12.Location = New System.Drawing.Point(904, 160)
        lbl34_12.Name = "lbl34_12"
        lbl34_12.Size = New System.Drawing.Size(32, 18)
        lbl34_12.TabIndex = 610
        lbl34_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_14
        '
        lbl34_14.BackColor = System.Drawing.SystemColors.Control
        lbl34_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_14.ForeColor = System.Drawing.Color.Black
        lbl34_14.Location = New System.Drawing.Point(968, 160)
        lbl34_14.Name = "lbl34_14"
        lbl34_14.Size = New System.Drawing.Size(32, 18)
        lbl34_14.TabIndex = 610
        lbl34_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_7
        '
        lbl34_7.BackColor = System.Drawing.SystemColors.Control
        lbl34_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_7.ForeColor = System.Drawing.Color.Black
        lbl34_7.Location = New System.Drawing.Point(744, 160)
        lbl34_7.Name = "lbl34_7"
        lbl34_7.Size = New System.Drawing.Size(32, 18)
        lbl34_7.TabIndex = 610
        lbl34_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_8
        '
        lbl34_8.BackColor = System.Drawing.SystemColors.Control
        lbl34_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_8.ForeColor = System.Drawing.Color.Black
        lbl34_8.Location = New System.Drawing.Point(776, 160)
        lbl34_8.Name = "lbl34_8"
        lbl34_8.Size = New System.Drawing.Size(32, 18)
        lbl34_8.TabIndex = 610
        lbl34_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_1
        '
        lbl34_1.BackColor = System.Drawing.SystemColors.Control
        lbl34_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_1.ForeColor = System.Drawing.Color.Black
        lbl34_1.Location = New System.Drawing.Point(552, 160)
        lbl34_1.Name = "lbl34_1"
        lbl34_1.Size = New System.Drawing.Size(32, 18)
        lbl34_1.TabIndex = 610
        lbl34_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34_0
        '
        lbl34_0.BackColor = System.Drawing.SystemColors.Control
        lbl34_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl34_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl34_0.ForeColor = System.Drawing.Color.Black
        lbl34_0.Location = New System.Drawing.Point(520, 160)
        lbl34_0.Name = "lbl34_0"
        lbl34_0.Size = New System.Drawing.Size(32, 18)
        lbl34_0.TabIndex = 610
        lbl34_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_13
        '
        lbl35_13.BackColor = System.Drawing.SystemColors.Control
        lbl35_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_13.ForeColor = System.Drawing.Color.Black
        lbl35_13.Location = New System.Drawing.Point(936, 176)
        lbl35_13.Name = "lbl35_13"
        lbl35_13.Size = New System.Drawing.Size(32, 18)
        lbl35_13.TabIndex = 610
        lbl35_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_0
        '
        lbl35_0.BackColor = System.Drawing.SystemColors.Control
        lbl35_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_0.ForeColor = System.Drawing.Color.Black
        lbl35_0.Location = New System.Drawing.Point(520, 176)
        lbl35_0.Name = "lbl35_0"
        lbl35_0.Size = New System.Drawing.Size(32, 18)
        lbl35_0.TabIndex = 610
        lbl35_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_6
        '
        lbl35_6.BackColor = System.Drawing.SystemColors.Control
        lbl35_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_6.ForeColor = System.Drawing.Color.Black
        lbl35_6.Location = New System.Drawing.Point(712, 176)
        lbl35_6.Name = "lbl35_6"
        lbl35_6.Size = New System.Drawing.Size(32, 18)
        lbl35_6.TabIndex = 610
        lbl35_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_12
        '
        lbl35_12.BackColor = System.Drawing.SystemColors.Control
        lbl35_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_12.ForeColor = System.Drawing.Color.Black
        lbl35_12.Location = New System.Drawing.Point(904, 176)
        lbl35_12.Name = "lbl35_12"
        lbl35_12.Size = New System.Drawing.Size(32, 18)
        lbl35_12.TabIndex = 610
        lbl35_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_14
        '
        lbl35_14.BackColor = System.Drawing.SystemColors.Control
        lbl35_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_14.ForeColor = System.Drawing.Color.Black
        lbl35_14.Location = New System.Drawing.Point(968, 176)
        lbl35_14.Name = "lbl35_14"
        lbl35_14.Size = New System.Drawing.Size(32, 18)
        lbl35_14.TabIndex = 610
        lbl35_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_7
        '
        lbl35_7.BackColor = System.Drawing.SystemColors.Control
        lbl35_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_7.ForeColor = System.Drawing.Color.Black
        lbl35_7.Location = New System.Drawing.Point(744, 176)
        lbl35_7.Name = "lbl35_7"
        lbl35_7.Size = New System.Drawing.Size(32, 18)
        lbl35_7.TabIndex = 610
        lbl35_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_8
        '
        lbl35_8.BackColor = System.Drawing.SystemColors.Control
        lbl35_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_8.ForeColor = System.Drawing.Color.Black
        lbl35_8.Location = New System.Drawing.Point(776, 176)
        lbl35_8.Name = "lbl35_8"
        lbl35_8.Size = New System.Drawing.Size(32, 18)
        lbl35_8.TabIndex = 610
        lbl35_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_1
        '
        lbl35_1.BackColor = System.Drawing.SystemColors.Control
        lbl35_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_1.ForeColor = System.Drawing.Color.Black
        lbl35_1.Location = New System.Drawing.Point(552, 176)
        lbl35_1.Name = "lbl35_1"
        lbl35_1.Size = New System.Drawing.Size(32, 18)
        lbl35_1.TabIndex = 610
        lbl35_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_4
        '
        lbl35_4.BackColor = System.Drawing.SystemColors.Control
        lbl35_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_4.ForeColor = System.Drawing.Color.Black
        lbl35_4.Location = New System.Drawing.Point(648, 176)
        lbl35_4.Name = "lbl35_4"
        lbl35_4.Size = New System.Drawing.Size(32, 18)
        lbl35_4.TabIndex = 610
        lbl35_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_5
        '
        lbl35_5.BackColor = System.Drawing.SystemColors.Control
        lbl35_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_5.ForeColor = System.Drawing.Color.Black
        lbl35_5.Location = New System.Drawing.Point(680, 176)
        lbl35_5.Name = "lbl35_5"
        lbl35_5.Size = New System.Drawing.Size(32, 18)
        lbl35_5.TabIndex = 610
        lbl35_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_9
        '
        lbl35_9.BackColor = System.Drawing.SystemColors.Control
        lbl35_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_9.ForeColor = System.Drawing.Color.Black
        lbl35_9.Location = New System.Drawing.Point(808, 176)
        lbl35_9.Name = "lbl35_9"
        lbl35_9.Size = New System.Drawing.Size(32, 18)
        lbl35_9.TabIndex = 610
        lbl35_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_2
        '
        lbl35_2.BackColor = System.Drawing.SystemColors.Control
        lbl35_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_2.ForeColor = System.Drawing.Color.Black
        lbl35_2.Location = New System.Drawing.Point(584, 176)
        lbl35_2.Name = "lbl35_2"
        lbl35_2.Size = New System.Drawing.Size(32, 18)
        lbl35_2.TabIndex = 610
        lbl35_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_11
        '
        lbl35_11.BackColor = System.Drawing.SystemColors.Control
        lbl35_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_11.ForeColor = System.Drawing.Color.Black
        lbl35_11.Location = New System.Drawing.Point(872, 176)
        lbl35_11.Name = "lbl35_11"
        lbl35_11.Size = New System.Drawing.Size(32, 18)
        lbl35_11.TabIndex = 610
        lbl35_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_3
        '
        lbl35_3.BackColor = System.Drawing.SystemColors.Control
        lbl35_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_3.ForeColor = System.Drawing.Color.Black
        lbl35_3.Location = New System.Drawing.Point(616, 176)
        lbl35_3.Name = "lbl35_3"
        lbl35_3.Size = New System.Drawing.Size(32, 18)
        lbl35_3.TabIndex = 610
        lbl35_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl35_10
        '
        lbl35_10.BackColor = System.Drawing.SystemColors.Control
        lbl35_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl35_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl35_10.ForeColor = System.Drawing.Color.Black
        lbl35_10.Location = New System.Drawing.Point(840, 176)
        lbl35_10.Name = "lbl35_10"
        lbl35_10.Size = New System.Drawing.Size(32, 18)
        lbl35_10.TabIndex = 610
        lbl35_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_13
        '
        lbl36_13.BackColor = System.Drawing.SystemColors.Control
        lbl36_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_13.ForeColor = System.Drawing.Color.Black
        lbl36_13.Location = New System.Drawing.Point(936, 192)
        lbl36_13.Name = "lbl36_13"
        lbl36_13.Size = New System.Drawing.Size(32, 18)
        lbl36_13.TabIndex = 610
        lbl36_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_0
        '
        lbl36_0.BackColor = System.Drawing.SystemColors.Control
        lbl36_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_0.ForeColor = System.Drawing.Color.Black
        lbl36_0.Location = New System.Drawing.Point(520, 192)
        lbl36_0.Name = "lbl36_0"
        lbl36_0.Size = New System.Drawing.Size(32, 18)
        lbl36_0.TabIndex = 610
        lbl36_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_6
        '
        lbl36_6.BackColor = System.Drawing.SystemColors.Control
        lbl36_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_6.ForeColor = System.Drawing.Color.Black
        lbl36_6.Location = New System.Drawing.Point(712, 192)
        lbl36_6.Name = "lbl36_6"
        lbl36_6.Size = New System.Drawing.Size(32, 18)
        lbl36_6.TabIndex = 610
        lbl36_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_12
        '
        lbl36_12.BackColor = System.Drawing.SystemColors.Control
        lbl36_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_12.ForeColor = System.Drawing.Color.Black
        lbl36_12.Location = New System.Drawing.Point(904, 192)
        lbl36_12.Name = "lbl36_12"
        lbl36_12.Size = New System.Drawing.Size(32, 18)
        lbl36_12.TabIndex = 610
        lbl36_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_14
        '
        lbl36_14.BackColor = System.Drawing.SystemColors.Control
        lbl36_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_14.ForeColor = System.Drawing.Color.Black
        lbl36_14.Location = New System.Drawing.Point(968, 192)
        lbl36_14.Name = "lbl36_14"
        lbl36_14.Size = New System.Drawing.Size(32, 18)
        lbl36_14.TabIndex = 610
        lbl36_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_7
        '
        lbl36_7.BackColor = System.Drawing.SystemColors.Control
        lbl36_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_7.ForeColor = System.Drawing.Color.Black
        lbl36_7.Location = New System.Drawing.Point(744, 192)
        lbl36_7.Name = "lbl36_7"
        lbl36_7.Size = New System.Drawing.Size(32, 18)
        lbl36_7.TabIndex = 610
        lbl36_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_8
        '
        lbl36_8.BackColor = System.Drawing.SystemColors.Control
        lbl36_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_8.ForeColor = System.Drawing.Color.Black
        lbl36_8.Location = New System.Drawing.Point(776, 192)
        lbl36_8.Name = "lbl36_8"
        lbl36_8.Size = New System.Drawing.Size(32, 18)
        lbl36_8.TabIndex = 610
        lbl36_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_1
        '
        lbl36_1.BackColor = System.Drawing.SystemColors.Control
        lbl36_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_1.ForeColor = System.Drawing.Color.Black
        lbl36_1.Location = New System.Drawing.Point(552, 192)
        lbl36_1.Name = "lbl36_1"
        lbl36_1.Size = New System.Drawing.Size(32, 18)
        lbl36_1.TabIndex = 610
        lbl36_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_4
        '
        lbl36_4.BackColor = System.Drawing.SystemColors.Control
        lbl36_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_4.ForeColor = System.Drawing.Color.Black
        lbl36_4.Location = New System.Drawing.Point(648, 192)
        lbl36_4.Name = "lbl36_4"
        lbl36_4.Size = New System.Drawing.Size(32, 18)
        lbl36_4.TabIndex = 610
        lbl36_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_5
        '
        lbl36_5.BackColor = System.Drawing.SystemColors.Control
        lbl36_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_5.ForeColor = System.Drawing.Color.Black
        lbl36_5.Location = New System.Drawing.Point(680, 192)
        lbl36_5.Name = "lbl36_5"
        lbl36_5.Size = New System.Drawing.Size(32, 18)
        lbl36_5.TabIndex = 610
        lbl36_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_9
        '
        lbl36_9.BackColor = System.Drawing.SystemColors.Control
        lbl36_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_9.ForeColor = System.Drawing.Color.Black
        lbl36_9.Location = New System.Drawing.Point(808, 192)
        lbl36_9.Name = "lbl36_9"
        lbl36_9.Size = New System.Drawing.Size(32, 18)
        lbl36_9.TabIndex = 610
        lbl36_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_2
        '
        lbl36_2.BackColor = System.Drawing.SystemColors.Control
        lbl36_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_2.ForeColor = System.Drawing.Color.Black
        lbl36_2.Location = New System.Drawing.Point(584, 192)
        lbl36_2.Name = "lbl36_2"
        lbl36_2.Size = New System.Drawing.Size(32, 18)
        lbl36_2.TabIndex = 610
        lbl36_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_11
        '
        lbl36_11.BackColor = System.Drawing.SystemColors.Control
        lbl36_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_11.ForeColor = System.Drawing.Color.Black
        lbl36_11.Location = New System.Drawing.Point(872, 192)
        lbl36_11.Name = "lbl36_11"
        lbl36_11.Size = New System.Drawing.Size(32, 18)
        lbl36_11.TabIndex = 610
        lbl36_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_3
        '
        lbl36_3.BackColor = System.Drawing.SystemColors.Control
        lbl36_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_3.ForeColor = System.Drawing.Color.Black
        lbl36_3.Location = New System.Drawing.Point(616, 192)
        lbl36_3.Name = "lbl36_3"
        lbl36_3.Size = New System.Drawing.Size(32, 18)
        lbl36_3.TabIndex = 610
        lbl36_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_10
        '
        lbl36_10.BackColor = System.Drawing.SystemColors.Control
        lbl36_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl36_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl36_10.ForeColor = System.Drawing.Color.Black
        lbl36_10.Location = New System.Drawing.Point(840, 192)
        lbl36_10.Name = "lbl36_10"
        lbl36_10.Size = New System.Drawing.Size(32, 18)
        lbl36_10.TabIndex = 610
        lbl36_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_0
        '
        lbl37_0.BackColor = System.Drawing.SystemColors.Control
        lbl37_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_0.ForeColor = System.Drawing.Color.Black
        lbl37_0.Location = New System.Drawing.Point(520, 208)
        lbl37_0.Name = "lbl37_0"
        lbl37_0.Size = New System.Drawing.Size(32, 18)
        lbl37_0.TabIndex = 610
        lbl37_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_8
        '
        lbl37_8.BackColor = System.Drawing.SystemColors.Control
        lbl37_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_8.ForeColor = System.Drawing.Color.Black
        lbl37_8.Location = New System.Drawing.Point(776, 208)
        lbl37_8.Name = "lbl37_8"
        lbl37_8.Size = New System.Drawing.Size(32, 18)
        lbl37_8.TabIndex = 610
        lbl37_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_1
        '
        lbl37_1.BackColor = System.Drawing.SystemColors.Control
        lbl37_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_1.ForeColor = System.Drawing.Color.Black
        lbl37_1.Location = New System.Drawing.Point(552, 208)
        lbl37_1.Name = "lbl37_1"
        lbl37_1.Size = New System.Drawing.Size(32, 18)
        lbl37_1.TabIndex = 610
        lbl37_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_4
        '
        lbl37_4.BackColor = System.Drawing.SystemColors.Control
        lbl37_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_4.ForeColor = System.Drawing.Color.Black
        lbl37_4.Location = New System.Drawing.Point(648, 208)
        lbl37_4.Name = "lbl37_4"
        lbl37_4.Size = New System.Drawing.Size(32, 18)
        lbl37_4.TabIndex = 610
        lbl37_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_6
        '
        lbl37_6.BackColor = System.Drawing.SystemColors.Control
        lbl37_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_6.ForeColor = System.Drawing.Color.Black
        lbl37_6.Location = New System.Drawing.Point(712, 208)
        lbl37_6.Name = "lbl37_6"
        lbl37_6.Size = New System.Drawing.Size(32, 18)
        lbl37_6.TabIndex = 610
        lbl37_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_12
        '
        lbl37_12.BackColor = System.Drawing.SystemColors.Control
        lbl37_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_12.ForeColor = System.Drawing.Color.Black
        lbl37_12.Location = New System.Drawing.Point(904, 208)
        lbl37_12.Name = "lbl37_12"
        lbl37_12.Size = New System.Drawing.Size(32, 18)
        lbl37_12.TabIndex = 610
        lbl37_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_9
        '
        lbl37_9.BackColor = System.Drawing.SystemColors.Control
        lbl37_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_9.ForeColor = System.Drawing.Color.Black
        lbl37_9.Location = New System.Drawing.Point(808, 208)
        lbl37_9.Name = "lbl37_9"
        lbl37_9.Size = New System.Drawing.Size(32, 18)
        lbl37_9.TabIndex = 610
        lbl37_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_2
        '
        lbl37_2.BackColor = System.Drawing.SystemColors.Control
        lbl37_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_2.ForeColor = System.Drawing.Color.Black
        lbl37_2.Location = New System.Drawing.Point(584, 208)
        lbl37_2.Name = "lbl37_2"
        lbl37_2.Size = New System.Drawing.Size(32, 18)
        lbl37_2.TabIndex = 610
        lbl37_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_11
        '
        lbl37_11.BackColor = System.Drawing.SystemColors.Control
        lbl37_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_11.ForeColor = System.Drawing.Color.Black
        lbl37_11.Location = New System.Drawing.Point(872, 208)
        lbl37_11.Name = "lbl37_11"
        lbl37_11.Size = New System.Drawing.Size(32, 18)
        lbl37_11.TabIndex = 610
        lbl37_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_3
        '
        lbl37_3.BackColor = System.Drawing.SystemColors.Control
        lbl37_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_3.ForeColor = System.Drawing.Color.Black
        lbl37_3.Location = New System.Drawing.Point(616, 208)
        lbl37_3.Name = "lbl37_3"
        lbl37_3.Size = New System.Drawing.Size(32, 18)
        lbl37_3.TabIndex = 610
        lbl37_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_10
        '
        lbl37_10.BackColor = System.Drawing.SystemColors.Control
        lbl37_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_10.ForeColor = System.Drawing.Color.Black
        lbl37_10.Location = New System.Drawing.Point(840, 208)
        lbl37_10.Name = "lbl37_10"
        lbl37_10.Size = New System.Drawing.Size(32, 18)
        lbl37_10.TabIndex = 610
        lbl37_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_14
        '
        lbl37_14.BackColor = System.Drawing.SystemColors.Control
        lbl37_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_14.ForeColor = System.Drawing.Color.Black
        lbl37_14.Location = New System.Drawing.Point(968, 208)
        lbl37_14.Name = "lbl37_14"
        lbl37_14.Size = New System.Drawing.Size(32, 18)
        lbl37_14.TabIndex = 610
        lbl37_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_5
        '
        lbl37_5.BackColor = System.Drawing.SystemColors.Control
        lbl37_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_5.ForeColor = System.Drawing.Color.Black
        lbl37_5.Location = New System.Drawing.Point(680, 208)
        lbl37_5.Name = "lbl37_5"
        lbl37_5.Size = New System.Drawing.Size(32, 18)
        lbl37_5.TabIndex = 610
        lbl37_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_7
        '
        lbl37_7.BackColor = System.Drawing.SystemColors.Control
        lbl37_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_7.ForeColor = System.Drawing.Color.Black
        lbl37_7.Location = New System.Drawing.Point(744, 208)
        lbl37_7.Name = "lbl37_7"
        lbl37_7.Size = New System.Drawing.Size(32, 18)
        lbl37_7.TabIndex = 610
        lbl37_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_13
        '
        lbl37_13.BackColor = System.Drawing.SystemColors.Control
        lbl37_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl37_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl37_13.ForeColor = System.Drawing.Color.Black
        lbl37_13.Location = New System.Drawing.Point(936, 208)
        lbl37_13.Name = "lbl37_13"
        lbl37_13.Size = New System.Drawing.Size(32, 18)
        lbl37_13.TabIndex = 610
        lbl37_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_0
        '
        lbl38_0.BackColor = System.Drawing.SystemColors.Control
        lbl38_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl38_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl38_0.ForeColor = System.Drawing.Color.Black
        lbl38_0.Location = New System.Drawing.Point(520, 224)
        lbl38_0.Name = "lbl38_0"
        lbl38_0.Size = New System.Drawing.Size(32, 18)
        lbl38_0.TabIndex = 610
        lbl38_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_8
        '
        lbl38_8.BackColor = System.Drawing.SystemColors.Control
        lbl38_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl38_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl38_8.ForeColor = System.Drawing.Color.Black
        lbl38_8.Location = New System.Drawing.Point(776, 224)
        lbl38_8.Name = "lbl38_8"
        lbl38_8.Size = New System.Drawing.Size(32, 18)
        lbl38_8.TabIndex = 610
        lbl38_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_1
        '
        lbl38_1.BackColor = System.Drawing.SystemColors.Control
        lbl38_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl38_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl38_1.ForeColor = System.Drawing.Color.Black
        lbl38_1.Location = New System.Drawing.Point(552, 224)
        lbl38_1.Name = "lbl38_1"
        lbl38_1.Size = New System.Drawing.Size(32, 18)
        lbl38_1.TabIndex = 610
        lbl38_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_4
        '
        lbl38_4.BackColor = System.Drawing.SystemColors.Control
        lbl38_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl38_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbl38_4.ForeColor = System.Drawing.Color.Black
        lbl38_4.Location = New System.Drawing.Point(648, 224)
        lbl38_4.Name = "lbl38_4"
        lbl38_4.Size = New System.Drawing.Size(32, 18)
        lbl38_4.TabIndex = 610
    End Sub


End Class
