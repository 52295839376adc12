Partial Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        '
        'lbl27_10
        '
        Me.lbl27_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_10.ForeColor = System.Drawing.Color.Black
        Me.lbl27_10.Location = New System.Drawing.Point(840, 48)
        Me.lbl27_10.Name = "lbl27_10"
        Me.lbl27_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_10.TabIndex = 610
        Me.lbl27_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_1
        '
        Me.lbl27_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_1.ForeColor = System.Drawing.Color.Black
        Me.lbl27_1.Location = New System.Drawing.Point(552, 48)
        Me.lbl27_1.Name = "lbl27_1"
        Me.lbl27_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_1.TabIndex = 610
        Me.lbl27_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_14
        '
        Me.lbl27_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_14.ForeColor = System.Drawing.Color.Black
        Me.lbl27_14.Location = New System.Drawing.Point(968, 48)
        Me.lbl27_14.Name = "lbl27_14"
        Me.lbl27_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_14.TabIndex = 610
        Me.lbl27_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_4
        '
        Me.lbl27_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_4.ForeColor = System.Drawing.Color.Black
        Me.lbl27_4.Location = New System.Drawing.Point(648, 48)
        Me.lbl27_4.Name = "lbl27_4"
        Me.lbl27_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_4.TabIndex = 610
        Me.lbl27_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_8
        '
        Me.lbl28_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_8.ForeColor = System.Drawing.Color.Black
        Me.lbl28_8.Location = New System.Drawing.Point(776, 64)
        Me.lbl28_8.Name = "lbl28_8"
        Me.lbl28_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_8.TabIndex = 610
        Me.lbl28_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_13
        '
        Me.lbl28_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_13.ForeColor = System.Drawing.Color.Black
        Me.lbl28_13.Location = New System.Drawing.Point(936, 64)
        Me.lbl28_13.Name = "lbl28_13"
        Me.lbl28_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_13.TabIndex = 610
        Me.lbl28_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_12
        '
        Me.lbl28_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_12.ForeColor = System.Drawing.Color.Black
        Me.lbl28_12.Location = New System.Drawing.Point(904, 64)
        Me.lbl28_12.Name = "lbl28_12"
        Me.lbl28_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_12.TabIndex = 610
        Me.lbl28_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_0
        '
        Me.lbl28_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_0.ForeColor = System.Drawing.Color.Black
        Me.lbl28_0.Location = New System.Drawing.Point(520, 64)
        Me.lbl28_0.Name = "lbl28_0"
        Me.lbl28_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_0.TabIndex = 610
        Me.lbl28_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_11
        '
        Me.lbl28_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_11.ForeColor = System.Drawing.Color.Black
        Me.lbl28_11.Location = New System.Drawing.Point(872, 64)
        Me.lbl28_11.Name = "lbl28_11"
        Me.lbl28_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_11.TabIndex = 610
        Me.lbl28_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_9
        '
        Me.lbl28_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_9.ForeColor = System.Drawing.Color.Black
        Me.lbl28_9.Location = New System.Drawing.Point(808, 64)
        Me.lbl28_9.Name = "lbl28_9"
        Me.lbl28_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_9.TabIndex = 610
        Me.lbl28_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_10
        '
        Me.lbl28_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_10.ForeColor = System.Drawing.Color.Black
        Me.lbl28_10.Location = New System.Drawing.Point(840, 64)
        Me.lbl28_10.Name = "lbl28_10"
        Me.lbl28_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_10.TabIndex = 610
        Me.lbl28_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_1
        '
        Me.lbl28_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_1.ForeColor = System.Drawing.Color.Black
        Me.lbl28_1.Location = New System.Drawing.Point(552, 64)
        Me.lbl28_1.Name = "lbl28_1"
        Me.lbl28_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_1.TabIndex = 610
        Me.lbl28_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_14
        '
        Me.lbl28_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_14.ForeColor = System.Drawing.Color.Black
        Me.lbl28_14.Location = New System.Drawing.Point(968, 64)
        Me.lbl28_14.Name = "lbl28_14"
        Me.lbl28_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_14.TabIndex = 610
        Me.lbl28_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_4
        '
        Me.lbl28_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_4.ForeColor = System.Drawing.Color.Black
        Me.lbl28_4.Location = New System.Drawing.Point(648, 64)
        Me.lbl28_4.Name = "lbl28_4"
        Me.lbl28_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_4.TabIndex = 610
        Me.lbl28_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_2
        '
        Me.lbl28_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_2.ForeColor = System.Drawing.Color.Black
        Me.lbl28_2.Location = New System.Drawing.Point(584, 64)
        Me.lbl28_2.Name = "lbl28_2"
        Me.lbl28_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_2.TabIndex = 610
        Me.lbl28_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_7
        '
        Me.lbl28_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_7.ForeColor = System.Drawing.Color.Black
        Me.lbl28_7.Location = New System.Drawing.Point(744, 64)
        Me.lbl28_7.Name = "lbl28_7"
        Me.lbl28_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_7.TabIndex = 610
        Me.lbl28_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_6
        '
        Me.lbl28_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_6.ForeColor = System.Drawing.Color.Black
        Me.lbl28_6.Location = New System.Drawing.Point(712, 64)
        Me.lbl28_6.Name = "lbl28_6"
        Me.lbl28_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_6.TabIndex = 610
        Me.lbl28_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_5
        '
        Me.lbl28_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_5.ForeColor = System.Drawing.Color.Black
        Me.lbl28_5.Location = New System.Drawing.Point(680, 64)
        Me.lbl28_5.Name = "lbl28_5"
        Me.lbl28_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_5.TabIndex = 610
        Me.lbl28_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_3
        '
        Me.lbl28_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28_3.ForeColor = System.Drawing.Color.Black
        Me.lbl28_3.Location = New System.Drawing.Point(616, 64)
        Me.lbl28_3.Name = "lbl28_3"
        Me.lbl28_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl28_3.TabIndex = 610
        Me.lbl28_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_1
        '
        Me.lbl29_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_1.ForeColor = System.Drawing.Color.Black
        Me.lbl29_1.Location = New System.Drawing.Point(552, 80)
        Me.lbl29_1.Name = "lbl29_1"
        Me.lbl29_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_1.TabIndex = 610
        Me.lbl29_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_4
        '
        Me.lbl29_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_4.ForeColor = System.Drawing.Color.Black
        Me.lbl29_4.Location = New System.Drawing.Point(648, 80)
        Me.lbl29_4.Name = "lbl29_4"
        Me.lbl29_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_4.TabIndex = 610
        Me.lbl29_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_2
        '
        Me.lbl29_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_2.ForeColor = System.Drawing.Color.Black
        Me.lbl29_2.Location = New System.Drawing.Point(584, 80)
        Me.lbl29_2.Name = "lbl29_2"
        Me.lbl29_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_2.TabIndex = 610
        Me.lbl29_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_0
        '
        Me.lbl29_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_0.ForeColor = System.Drawing.Color.Black
        Me.lbl29_0.Location = New System.Drawing.Point(520, 80)
        Me.lbl29_0.Name = "lbl29_0"
        Me.lbl29_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_0.TabIndex = 610
        Me.lbl29_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_14
        '
        Me.lbl29_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_14.ForeColor = System.Drawing.Color.Black
        Me.lbl29_14.Location = New System.Drawing.Point(968, 80)
        Me.lbl29_14.Name = "lbl29_14"
        Me.lbl29_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_14.TabIndex = 610
        Me.lbl29_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_11
        '
        Me.lbl29_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_11.ForeColor = System.Drawing.Color.Black
        Me.lbl29_11.Location = New System.Drawing.Point(872, 80)
        Me.lbl29_11.Name = "lbl29_11"
        Me.lbl29_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_11.TabIndex = 610
        Me.lbl29_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_7
        '
        Me.lbl29_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_7.ForeColor = System.Drawing.Color.Black
        Me.lbl29_7.Location = New System.Drawing.Point(744, 80)
        Me.lbl29_7.Name = "lbl29_7"
        Me.lbl29_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_7.TabIndex = 610
        Me.lbl29_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_6
        '
        Me.lbl29_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_6.ForeColor = System.Drawing.Color.Black
        Me.lbl29_6.Location = New System.Drawing.Point(712, 80)
        Me.lbl29_6.Name = "lbl29_6"
        Me.lbl29_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_6.TabIndex = 610
        Me.lbl29_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_5
        '
        Me.lbl29_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_5.ForeColor = System.Drawing.Color.Black
        Me.lbl29_5.Location = New System.Drawing.Point(680, 80)
        Me.lbl29_5.Name = "lbl29_5"
        Me.lbl29_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_5.TabIndex = 610
        Me.lbl29_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_9
        '
        Me.lbl29_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_9.ForeColor = System.Drawing.Color.Black
        Me.lbl29_9.Location = New System.Drawing.Point(808, 80)
        Me.lbl29_9.Name = "lbl29_9"
        Me.lbl29_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_9.TabIndex = 610
        Me.lbl29_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_3
        '
        Me.lbl29_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_3.ForeColor = System.Drawing.Color.Black
        Me.lbl29_3.Location = New System.Drawing.Point(616, 80)
        Me.lbl29_3.Name = "lbl29_3"
        Me.lbl29_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_3.TabIndex = 610
        Me.lbl29_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_8
        '
        Me.lbl29_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_8.ForeColor = System.Drawing.Color.Black
        Me.lbl29_8.Location = New System.Drawing.Point(776, 80)
        Me.lbl29_8.Name = "lbl29_8"
        Me.lbl29_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_8.TabIndex = 610
        Me.lbl29_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_10
        '
        Me.lbl29_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_10.ForeColor = System.Drawing.Color.Black
        Me.lbl29_10.Location = New System.Drawing.Point(840, 80)
        Me.lbl29_10.Name = "lbl29_10"
        Me.lbl29_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_10.TabIndex = 610
        Me.lbl29_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_13
        '
        Me.lbl29_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_13.ForeColor = System.Drawing.Color.Black
        Me.lbl29_13.Location = New System.Drawing.Point(936, 80)
        Me.lbl29_13.Name = "lbl29_13"
        Me.lbl29_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_13.TabIndex = 610
        Me.lbl29_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_12
        '
        Me.lbl29_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29_12.ForeColor = System.Drawing.Color.Black
        Me.lbl29_12.Location = New System.Drawing.Point(904, 80)
        Me.lbl29_12.Name = "lbl29_12"
        Me.lbl29_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl29_12.TabIndex = 610
        Me.lbl29_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_4
        '
        Me.lbl30_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_4.ForeColor = System.Drawing.Color.Black
        Me.lbl30_4.Location = New System.Drawing.Point(648, 96)
        Me.lbl30_4.Name = "lbl30_4"
        Me.lbl30_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_4.TabIndex = 610
        Me.lbl30_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_2
        '
        Me.lbl30_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_2.ForeColor = System.Drawing.Color.Black
        Me.lbl30_2.Location = New System.Drawing.Point(584, 96)
        Me.lbl30_2.Name = "lbl30_2"
        Me.lbl30_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_2.TabIndex = 610
        Me.lbl30_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_0
        '
        Me.lbl30_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_0.ForeColor = System.Drawing.Color.Black
        Me.lbl30_0.Location = New System.Drawing.Point(520, 96)
        Me.lbl30_0.Name = "lbl30_0"
        Me.lbl30_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_0.TabIndex = 610
        Me.lbl30_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_5
        '
        Me.lbl30_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_5.ForeColor = System.Drawing.Color.Black
        Me.lbl30_5.Location = New System.Drawing.Point(680, 96)
        Me.lbl30_5.Name = "lbl30_5"
        Me.lbl30_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_5.TabIndex = 610
        Me.lbl30_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_9
        '
        Me.lbl30_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_9.ForeColor = System.Drawing.Color.Black
        Me.lbl30_9.Location = New System.Drawing.Point(808, 96)
        Me.lbl30_9.Name = "lbl30_9"
        Me.lbl30_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_9.TabIndex = 610
        Me.lbl30_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_3
        '
        Me.lbl30_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_3.ForeColor = System.Drawing.Color.Black
        Me.lbl30_3.Location = New System.Drawing.Point(616, 96)
        Me.lbl30_3.Name = "lbl30_3"
        Me.lbl30_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_3.TabIndex = 610
        Me.lbl30_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_8
        '
        Me.lbl30_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_8.ForeColor = System.Drawing.Color.Black
        Me.lbl30_8.Location = New System.Drawing.Point(776, 96)
        Me.lbl30_8.Name = "lbl30_8"
        Me.lbl30_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_8.TabIndex = 610
        Me.lbl30_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_10
        '
        Me.lbl30_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_10.ForeColor = System.Drawing.Color.Black
        Me.lbl30_10.Location = New System.Drawing.Point(840, 96)
        Me.lbl30_10.Name = "lbl30_10"
        Me.lbl30_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_10.TabIndex = 610
        Me.lbl30_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_13
        '
        Me.lbl30_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_13.ForeColor = System.Drawing.Color.Black
        Me.lbl30_13.Location = New System.Drawing.Point(936, 96)
        Me.lbl30_13.Name = "lbl30_13"
        Me.lbl30_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_13.TabIndex = 610
        Me.lbl30_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_12
        '
        Me.lbl30_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_12.ForeColor = System.Drawing.Color.Black
        Me.lbl30_12.Location = New System.Drawing.Point(904, 96)
        Me.lbl30_12.Name = "lbl30_12"
        Me.lbl30_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_12.TabIndex = 610
        Me.lbl30_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_14
        '
        Me.lbl30_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_14.ForeColor = System.Drawing.Color.Black
        Me.lbl30_14.Location = New System.Drawing.Point(968, 96)
        Me.lbl30_14.Name = "lbl30_14"
        Me.lbl30_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_14.TabIndex = 610
        Me.lbl30_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_11
        '
        Me.lbl30_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_11.ForeColor = System.Drawing.Color.Black
        Me.lbl30_11.Location = New System.Drawing.Point(872, 96)
        Me.lbl30_11.Name = "lbl30_11"
        Me.lbl30_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_11.TabIndex = 610
        Me.lbl30_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_7
        '
        Me.lbl30_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_7.ForeColor = System.Drawing.Color.Black
        Me.lbl30_7.Location = New System.Drawing.Point(744, 96)
        Me.lbl30_7.Name = "lbl30_7"
        Me.lbl30_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_7.TabIndex = 610
        Me.lbl30_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_1
        '
        Me.lbl30_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_1.ForeColor = System.Drawing.Color.Black
        Me.lbl30_1.Location = New System.Drawing.Point(552, 96)
        Me.lbl30_1.Name = "lbl30_1"
        Me.lbl30_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_1.TabIndex = 610
        Me.lbl30_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_6
        '
        Me.lbl30_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30_6.ForeColor = System.Drawing.Color.Black
        Me.lbl30_6.Location = New System.Drawing.Point(712, 96)
        Me.lbl30_6.Name = "lbl30_6"
        Me.lbl30_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl30_6.TabIndex = 610
        Me.lbl30_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_4
        '
        Me.lbl31_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_4.ForeColor = System.Drawing.Color.Black
        Me.lbl31_4.Location = New System.Drawing.Point(648, 112)
        Me.lbl31_4.Name = "lbl31_4"
        Me.lbl31_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_4.TabIndex = 610
        Me.lbl31_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_2
        '
        Me.lbl31_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_2.ForeColor = System.Drawing.Color.Black
        Me.lbl31_2.Location = New System.Drawing.Point(584, 112)
        Me.lbl31_2.Name = "lbl31_2"
        Me.lbl31_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_2.TabIndex = 610
        Me.lbl31_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_11
        '
        Me.lbl31_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_11.ForeColor = System.Drawing.Color.Black
        Me.lbl31_11.Location = New System.Drawing.Point(872, 112)
        Me.lbl31_11.Name = "lbl31_11"
        Me.lbl31_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_11.TabIndex = 610
        Me.lbl31_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_7
        '
        Me.lbl31_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_7.ForeColor = System.Drawing.Color.Black
        Me.lbl31_7.Location = New System.Drawing.Point(744, 112)
        Me.lbl31_7.Name = "lbl31_7"
        Me.lbl31_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_7.TabIndex = 610
        Me.lbl31_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_1
        '
        Me.lbl31_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_1.ForeColor = System.Drawing.Color.Black
        Me.lbl31_1.Location = New System.Drawing.Point(552, 112)
        Me.lbl31_1.Name = "lbl31_1"
        Me.lbl31_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_1.TabIndex = 610
        Me.lbl31_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_0
        '
        Me.lbl31_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_0.ForeColor = System.Drawing.Color.Black
        Me.lbl31_0.Location = New System.Drawing.Point(520, 112)
        Me.lbl31_0.Name = "lbl31_0"
        Me.lbl31_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_0.TabIndex = 610
        Me.lbl31_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_5
        '
        Me.lbl31_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_5.ForeColor = System.Drawing.Color.Black
        Me.lbl31_5.Location = New System.Drawing.Point(680, 112)
        Me.lbl31_5.Name = "lbl31_5"
        Me.lbl31_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_5.TabIndex = 610
        Me.lbl31_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_9
        '
        Me.lbl31_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_9.ForeColor = System.Drawing.Color.Black
        Me.lbl31_9.Location = New System.Drawing.Point(808, 112)
        Me.lbl31_9.Name = "lbl31_9"
        Me.lbl31_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_9.TabIndex = 610
        Me.lbl31_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_3
        '
        Me.lbl31_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_3.ForeColor = System.Drawing.Color.Black
        Me.lbl31_3.Location = New System.Drawing.Point(616, 112)
        Me.lbl31_3.Name = "lbl31_3"
        Me.lbl31_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_3.TabIndex = 610
        Me.lbl31_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_8
        '
        Me.lbl31_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_8.ForeColor = System.Drawing.Color.Black
        Me.lbl31_8.Location = New System.Drawing.Point(776, 112)
        Me.lbl31_8.Name = "lbl31_8"
        Me.lbl31_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_8.TabIndex = 610
        Me.lbl31_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_10
        '
        Me.lbl31_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_10.ForeColor = System.Drawing.Color.Black
        Me.lbl31_10.Location = New System.Drawing.Point(840, 112)
        Me.lbl31_10.Name = "lbl31_10"
        Me.lbl31_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_10.TabIndex = 610
        Me.lbl31_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_13
        '
        Me.lbl31_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_13.ForeColor = System.Drawing.Color.Black
        Me.lbl31_13.Location = New System.Drawing.Point(936, 112)
        Me.lbl31_13.Name = "lbl31_13"
        Me.lbl31_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_13.TabIndex = 610
        Me.lbl31_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_6
        '
        Me.lbl31_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_6.ForeColor = System.Drawing.Color.Black
        Me.lbl31_6.Location = New System.Drawing.Point(712, 112)
        Me.lbl31_6.Name = "lbl31_6"
        Me.lbl31_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_6.TabIndex = 610
        Me.lbl31_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_12
        '
        Me.lbl31_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_12.ForeColor = System.Drawing.Color.Black
        Me.lbl31_12.Location = New System.Drawing.Point(904, 112)
        Me.lbl31_12.Name = "lbl31_12"
        Me.lbl31_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_12.TabIndex = 610
        Me.lbl31_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_14
        '
        Me.lbl31_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31_14.ForeColor = System.Drawing.Color.Black
        Me.lbl31_14.Location = New System.Drawing.Point(968, 112)
        Me.lbl31_14.Name = "lbl31_14"
        Me.lbl31_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl31_14.TabIndex = 610
        Me.lbl31_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_5
        '
        Me.lbl32_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_5.ForeColor = System.Drawing.Color.Black
        Me.lbl32_5.Location = New System.Drawing.Point(680, 128)
        Me.lbl32_5.Name = "lbl32_5"
        Me.lbl32_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_5.TabIndex = 610
        Me.lbl32_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_9
        '
        Me.lbl32_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_9.ForeColor = System.Drawing.Color.Black
        Me.lbl32_9.Location = New System.Drawing.Point(808, 128)
        Me.lbl32_9.Name = "lbl32_9"
        Me.lbl32_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_9.TabIndex = 610
        Me.lbl32_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_2
        '
        Me.lbl32_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_2.ForeColor = System.Drawing.Color.Black
        Me.lbl32_2.Location = New System.Drawing.Point(584, 128)
        Me.lbl32_2.Name = "lbl32_2"
        Me.lbl32_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_2.TabIndex = 610
        Me.lbl32_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_11
        '
        Me.lbl32_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_11.ForeColor = System.Drawing.Color.Black
        Me.lbl32_11.Location = New System.Drawing.Point(872, 128)
        Me.lbl32_11.Name = "lbl32_11"
        Me.lbl32_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_11.TabIndex = 610
        Me.lbl32_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_8
        '
        Me.lbl32_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_8.ForeColor = System.Drawing.Color.Black
        Me.lbl32_8.Location = New System.Drawing.Point(776, 128)
        Me.lbl32_8.Name = "lbl32_8"
        Me.lbl32_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_8.TabIndex = 610
        Me.lbl32_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_10
        '
        Me.lbl32_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_10.ForeColor = System.Drawing.Color.Black
        Me.lbl32_10.Location = New System.Drawing.Point(840, 128)
        Me.lbl32_10.Name = "lbl32_10"
        Me.lbl32_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_10.TabIndex = 610
        Me.lbl32_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_13
        '
        Me.lbl32_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_13.ForeColor = System.Drawing.Color.Black
        Me.lbl32_13.Location = New System.Drawing.Point(936, 128)
        Me.lbl32_13.Name = "lbl32_13"
        Me.lbl32_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_13.TabIndex = 610
        Me.lbl32_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_6
        '
        Me.lbl32_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_6.ForeColor = System.Drawing.Color.Black
        Me.lbl32_6.Location = New System.Drawing.Point(712, 128)
        Me.lbl32_6.Name = "lbl32_6"
        Me.lbl32_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_6.TabIndex = 610
        Me.lbl32_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_12
        '
        Me.lbl32_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_12.ForeColor = System.Drawing.Color.Black
        Me.lbl32_12.Location = New System.Drawing.Point(904, 128)
        Me.lbl32_12.Name = "lbl32_12"
        Me.lbl32_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_12.TabIndex = 610
        Me.lbl32_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_14
        '
        Me.lbl32_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_14.ForeColor = System.Drawing.Color.Black
        Me.lbl32_14.Location = New System.Drawing.Point(968, 128)
        Me.lbl32_14.Name = "lbl32_14"
        Me.lbl32_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_14.TabIndex = 610
        Me.lbl32_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_7
        '
        Me.lbl32_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_7.ForeColor = System.Drawing.Color.Black
        Me.lbl32_7.Location = New System.Drawing.Point(744, 128)
        Me.lbl32_7.Name = "lbl32_7"
        Me.lbl32_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_7.TabIndex = 610
        Me.lbl32_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_1
        '
        Me.lbl32_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_1.ForeColor = System.Drawing.Color.Black
        Me.lbl32_1.Location = New System.Drawing.Point(552, 128)
        Me.lbl32_1.Name = "lbl32_1"
        Me.lbl32_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_1.TabIndex = 610
        Me.lbl32_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_0
        '
        Me.lbl32_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_0.ForeColor = System.Drawing.Color.Black
        Me.lbl32_0.Location = New System.Drawing.Point(520, 128)
        Me.lbl32_0.Name = "lbl32_0"
        Me.lbl32_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_0.TabIndex = 610
        Me.lbl32_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_3
        '
        Me.lbl32_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_3.ForeColor = System.Drawing.Color.Black
        Me.lbl32_3.Location = New System.Drawing.Point(616, 128)
        Me.lbl32_3.Name = "lbl32_3"
        Me.lbl32_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_3.TabIndex = 610
        Me.lbl32_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl32_4
        '
        Me.lbl32_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32_4.ForeColor = System.Drawing.Color.Black
        Me.lbl32_4.Location = New System.Drawing.Point(648, 128)
        Me.lbl32_4.Name = "lbl32_4"
        Me.lbl32_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl32_4.TabIndex = 610
        Me.lbl32_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
