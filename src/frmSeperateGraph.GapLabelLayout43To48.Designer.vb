Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'lbl43_12
        '
        Me.lbl43_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_12.TabIndex = 610
        Me.lbl43_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_3
        '
        Me.lbl43_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_3.ForeColor = System.Drawing.Color.Black
        Me.lbl43_3.Location = New System.Drawing.Point(616, 304)
        Me.lbl43_3.Name = "lbl43_3"
        Me.lbl43_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_3.TabIndex = 610
        Me.lbl43_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_7
        '
        Me.lbl43_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_7.ForeColor = System.Drawing.Color.Black
        Me.lbl43_7.Location = New System.Drawing.Point(744, 304)
        Me.lbl43_7.Name = "lbl43_7"
        Me.lbl43_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_7.TabIndex = 610
        Me.lbl43_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_14
        '
        Me.lbl43_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_14.ForeColor = System.Drawing.Color.Black
        Me.lbl43_14.Location = New System.Drawing.Point(968, 304)
        Me.lbl43_14.Name = "lbl43_14"
        Me.lbl43_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_14.TabIndex = 610
        Me.lbl43_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_5
        '
        Me.lbl43_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_5.ForeColor = System.Drawing.Color.Black
        Me.lbl43_5.Location = New System.Drawing.Point(680, 304)
        Me.lbl43_5.Name = "lbl43_5"
        Me.lbl43_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_5.TabIndex = 610
        Me.lbl43_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_9
        '
        Me.lbl43_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_9.ForeColor = System.Drawing.Color.Black
        Me.lbl43_9.Location = New System.Drawing.Point(808, 304)
        Me.lbl43_9.Name = "lbl43_9"
        Me.lbl43_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_9.TabIndex = 610
        Me.lbl43_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_10
        '
        Me.lbl43_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_10.ForeColor = System.Drawing.Color.Black
        Me.lbl43_10.Location = New System.Drawing.Point(840, 304)
        Me.lbl43_10.Name = "lbl43_10"
        Me.lbl43_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_10.TabIndex = 610
        Me.lbl43_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_0
        '
        Me.lbl43_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43_0.ForeColor = System.Drawing.Color.Black
        Me.lbl43_0.Location = New System.Drawing.Point(520, 304)
        Me.lbl43_0.Name = "lbl43_0"
        Me.lbl43_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl43_0.TabIndex = 610
        Me.lbl43_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_6
        '
        Me.lbl44_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_6.ForeColor = System.Drawing.Color.Black
        Me.lbl44_6.Location = New System.Drawing.Point(712, 320)
        Me.lbl44_6.Name = "lbl44_6"
        Me.lbl44_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_6.TabIndex = 610
        Me.lbl44_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_2
        '
        Me.lbl44_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_2.ForeColor = System.Drawing.Color.Black
        Me.lbl44_2.Location = New System.Drawing.Point(584, 320)
        Me.lbl44_2.Name = "lbl44_2"
        Me.lbl44_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_2.TabIndex = 610
        Me.lbl44_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_1
        '
        Me.lbl44_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_1.ForeColor = System.Drawing.Color.Black
        Me.lbl44_1.Location = New System.Drawing.Point(552, 320)
        Me.lbl44_1.Name = "lbl44_1"
        Me.lbl44_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_1.TabIndex = 610
        Me.lbl44_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_13
        '
        Me.lbl44_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_13.ForeColor = System.Drawing.Color.Black
        Me.lbl44_13.Location = New System.Drawing.Point(936, 320)
        Me.lbl44_13.Name = "lbl44_13"
        Me.lbl44_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_13.TabIndex = 610
        Me.lbl44_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_11
        '
        Me.lbl44_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_11.ForeColor = System.Drawing.Color.Black
        Me.lbl44_11.Location = New System.Drawing.Point(872, 320)
        Me.lbl44_11.Name = "lbl44_11"
        Me.lbl44_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_11.TabIndex = 610
        Me.lbl44_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_12
        '
        Me.lbl44_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_12.ForeColor = System.Drawing.Color.Black
        Me.lbl44_12.Location = New System.Drawing.Point(904, 320)
        Me.lbl44_12.Name = "lbl44_12"
        Me.lbl44_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_12.TabIndex = 610
        Me.lbl44_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_3
        '
        Me.lbl44_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_3.ForeColor = System.Drawing.Color.Black
        Me.lbl44_3.Location = New System.Drawing.Point(616, 320)
        Me.lbl44_3.Name = "lbl44_3"
        Me.lbl44_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_3.TabIndex = 610
        Me.lbl44_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_7
        '
        Me.lbl44_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_7.ForeColor = System.Drawing.Color.Black
        Me.lbl44_7.Location = New System.Drawing.Point(744, 320)
        Me.lbl44_7.Name = "lbl44_7"
        Me.lbl44_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_7.TabIndex = 610
        Me.lbl44_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_14
        '
        Me.lbl44_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_14.ForeColor = System.Drawing.Color.Black
        Me.lbl44_14.Location = New System.Drawing.Point(968, 320)
        Me.lbl44_14.Name = "lbl44_14"
        Me.lbl44_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_14.TabIndex = 610
        Me.lbl44_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_5
        '
        Me.lbl44_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_5.ForeColor = System.Drawing.Color.Black
        Me.lbl44_5.Location = New System.Drawing.Point(680, 320)
        Me.lbl44_5.Name = "lbl44_5"
        Me.lbl44_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_5.TabIndex = 610
        Me.lbl44_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_9
        '
        Me.lbl44_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_9.ForeColor = System.Drawing.Color.Black
        Me.lbl44_9.Location = New System.Drawing.Point(808, 320)
        Me.lbl44_9.Name = "lbl44_9"
        Me.lbl44_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_9.TabIndex = 610
        Me.lbl44_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_10
        '
        Me.lbl44_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_10.ForeColor = System.Drawing.Color.Black
        Me.lbl44_10.Location = New System.Drawing.Point(840, 320)
        Me.lbl44_10.Name = "lbl44_10"
        Me.lbl44_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_10.TabIndex = 610
        Me.lbl44_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_0
        '
        Me.lbl44_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_0.ForeColor = System.Drawing.Color.Black
        Me.lbl44_0.Location = New System.Drawing.Point(520, 320)
        Me.lbl44_0.Name = "lbl44_0"
        Me.lbl44_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_0.TabIndex = 610
        Me.lbl44_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_8
        '
        Me.lbl44_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_8.ForeColor = System.Drawing.Color.Black
        Me.lbl44_8.Location = New System.Drawing.Point(776, 320)
        Me.lbl44_8.Name = "lbl44_8"
        Me.lbl44_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_8.TabIndex = 610
        Me.lbl44_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_4
        '
        Me.lbl44_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44_4.ForeColor = System.Drawing.Color.Black
        Me.lbl44_4.Location = New System.Drawing.Point(648, 320)
        Me.lbl44_4.Name = "lbl44_4"
        Me.lbl44_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl44_4.TabIndex = 610
        Me.lbl44_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_7
        '
        Me.lbl45_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_7.ForeColor = System.Drawing.Color.Black
        Me.lbl45_7.Location = New System.Drawing.Point(744, 336)
        Me.lbl45_7.Name = "lbl45_7"
        Me.lbl45_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_7.TabIndex = 610
        Me.lbl45_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_14
        '
        Me.lbl45_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_14.ForeColor = System.Drawing.Color.Black
        Me.lbl45_14.Location = New System.Drawing.Point(968, 336)
        Me.lbl45_14.Name = "lbl45_14"
        Me.lbl45_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_14.TabIndex = 610
        Me.lbl45_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_5
        '
        Me.lbl45_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_5.ForeColor = System.Drawing.Color.Black
        Me.lbl45_5.Location = New System.Drawing.Point(680, 336)
        Me.lbl45_5.Name = "lbl45_5"
        Me.lbl45_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_5.TabIndex = 610
        Me.lbl45_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_9
        '
        Me.lbl45_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_9.ForeColor = System.Drawing.Color.Black
        Me.lbl45_9.Location = New System.Drawing.Point(808, 336)
        Me.lbl45_9.Name = "lbl45_9"
        Me.lbl45_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_9.TabIndex = 610
        Me.lbl45_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_8
        '
        Me.lbl45_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_8.ForeColor = System.Drawing.Color.Black
        Me.lbl45_8.Location = New System.Drawing.Point(776, 336)
        Me.lbl45_8.Name = "lbl45_8"
        Me.lbl45_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_8.TabIndex = 610
        Me.lbl45_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_10
        '
        Me.lbl45_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_10.ForeColor = System.Drawing.Color.Black
        Me.lbl45_10.Location = New System.Drawing.Point(840, 336)
        Me.lbl45_10.Name = "lbl45_10"
        Me.lbl45_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_10.TabIndex = 610
        Me.lbl45_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_4
        '
        Me.lbl45_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_4.ForeColor = System.Drawing.Color.Black
        Me.lbl45_4.Location = New System.Drawing.Point(648, 336)
        Me.lbl45_4.Name = "lbl45_4"
        Me.lbl45_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_4.TabIndex = 610
        Me.lbl45_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_0
        '
        Me.lbl45_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_0.ForeColor = System.Drawing.Color.Black
        Me.lbl45_0.Location = New System.Drawing.Point(520, 336)
        Me.lbl45_0.Name = "lbl45_0"
        Me.lbl45_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_0.TabIndex = 610
        Me.lbl45_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_6
        '
        Me.lbl45_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_6.ForeColor = System.Drawing.Color.Black
        Me.lbl45_6.Location = New System.Drawing.Point(712, 336)
        Me.lbl45_6.Name = "lbl45_6"
        Me.lbl45_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_6.TabIndex = 610
        Me.lbl45_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_2
        '
        Me.lbl45_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_2.ForeColor = System.Drawing.Color.Black
        Me.lbl45_2.Location = New System.Drawing.Point(584, 336)
        Me.lbl45_2.Name = "lbl45_2"
        Me.lbl45_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_2.TabIndex = 610
        Me.lbl45_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_1
        '
        Me.lbl45_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_1.ForeColor = System.Drawing.Color.Black
        Me.lbl45_1.Location = New System.Drawing.Point(552, 336)
        Me.lbl45_1.Name = "lbl45_1"
        Me.lbl45_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_1.TabIndex = 610
        Me.lbl45_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_13
        '
        Me.lbl45_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_13.ForeColor = System.Drawing.Color.Black
        Me.lbl45_13.Location = New System.Drawing.Point(936, 336)
        Me.lbl45_13.Name = "lbl45_13"
        Me.lbl45_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_13.TabIndex = 610
        Me.lbl45_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_11
        '
        Me.lbl45_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_11.ForeColor = System.Drawing.Color.Black
        Me.lbl45_11.Location = New System.Drawing.Point(872, 336)
        Me.lbl45_11.Name = "lbl45_11"
        Me.lbl45_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_11.TabIndex = 610
        Me.lbl45_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_12
        '
        Me.lbl45_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_12.ForeColor = System.Drawing.Color.Black
        Me.lbl45_12.Location = New System.Drawing.Point(904, 336)
        Me.lbl45_12.Name = "lbl45_12"
        Me.lbl45_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_12.TabIndex = 610
        Me.lbl45_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_3
        '
        Me.lbl45_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45_3.ForeColor = System.Drawing.Color.Black
        Me.lbl45_3.Location = New System.Drawing.Point(616, 336)
        Me.lbl45_3.Name = "lbl45_3"
        Me.lbl45_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl45_3.TabIndex = 610
        Me.lbl45_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_7
        '
        Me.lbl46_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_7.ForeColor = System.Drawing.Color.Black
        Me.lbl46_7.Location = New System.Drawing.Point(744, 352)
        Me.lbl46_7.Name = "lbl46_7"
        Me.lbl46_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_7.TabIndex = 610
        Me.lbl46_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_14
        '
        Me.lbl46_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_14.ForeColor = System.Drawing.Color.Black
        Me.lbl46_14.Location = New System.Drawing.Point(968, 352)
        Me.lbl46_14.Name = "lbl46_14"
        Me.lbl46_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_14.TabIndex = 610
        Me.lbl46_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_5
        '
        Me.lbl46_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_5.ForeColor = System.Drawing.Color.Black
        Me.lbl46_5.Location = New System.Drawing.Point(680, 352)
        Me.lbl46_5.Name = "lbl46_5"
        Me.lbl46_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_5.TabIndex = 610
        Me.lbl46_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_9
        '
        Me.lbl46_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_9.ForeColor = System.Drawing.Color.Black
        Me.lbl46_9.Location = New System.Drawing.Point(808, 352)
        Me.lbl46_9.Name = "lbl46_9"
        Me.lbl46_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_9.TabIndex = 610
        Me.lbl46_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_8
        '
        Me.lbl46_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_8.ForeColor = System.Drawing.Color.Black
        Me.lbl46_8.Location = New System.Drawing.Point(776, 352)
        Me.lbl46_8.Name = "lbl46_8"
        Me.lbl46_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_8.TabIndex = 610
        Me.lbl46_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_10
        '
        Me.lbl46_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_10.ForeColor = System.Drawing.Color.Black
        Me.lbl46_10.Location = New System.Drawing.Point(840, 352)
        Me.lbl46_10.Name = "lbl46_10"
        Me.lbl46_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_10.TabIndex = 610
        Me.lbl46_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_4
        '
        Me.lbl46_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_4.ForeColor = System.Drawing.Color.Black
        Me.lbl46_4.Location = New System.Drawing.Point(648, 352)
        Me.lbl46_4.Name = "lbl46_4"
        Me.lbl46_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_4.TabIndex = 610
        Me.lbl46_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_0
        '
        Me.lbl46_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_0.ForeColor = System.Drawing.Color.Black
        Me.lbl46_0.Location = New System.Drawing.Point(520, 352)
        Me.lbl46_0.Name = "lbl46_0"
        Me.lbl46_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_0.TabIndex = 610
        Me.lbl46_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_6
        '
        Me.lbl46_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_6.ForeColor = System.Drawing.Color.Black
        Me.lbl46_6.Location = New System.Drawing.Point(712, 352)
        Me.lbl46_6.Name = "lbl46_6"
        Me.lbl46_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_6.TabIndex = 610
        Me.lbl46_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_2
        '
        Me.lbl46_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_2.ForeColor = System.Drawing.Color.Black
        Me.lbl46_2.Location = New System.Drawing.Point(584, 352)
        Me.lbl46_2.Name = "lbl46_2"
        Me.lbl46_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_2.TabIndex = 610
        Me.lbl46_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_1
        '
        Me.lbl46_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_1.ForeColor = System.Drawing.Color.Black
        Me.lbl46_1.Location = New System.Drawing.Point(552, 352)
        Me.lbl46_1.Name = "lbl46_1"
        Me.lbl46_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_1.TabIndex = 610
        Me.lbl46_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_13
        '
        Me.lbl46_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_13.ForeColor = System.Drawing.Color.Black
        Me.lbl46_13.Location = New System.Drawing.Point(936, 352)
        Me.lbl46_13.Name = "lbl46_13"
        Me.lbl46_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_13.TabIndex = 610
        Me.lbl46_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_11
        '
        Me.lbl46_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_11.ForeColor = System.Drawing.Color.Black
        Me.lbl46_11.Location = New System.Drawing.Point(872, 352)
        Me.lbl46_11.Name = "lbl46_11"
        Me.lbl46_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_11.TabIndex = 610
        Me.lbl46_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_12
        '
        Me.lbl46_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_12.ForeColor = System.Drawing.Color.Black
        Me.lbl46_12.Location = New System.Drawing.Point(904, 352)
        Me.lbl46_12.Name = "lbl46_12"
        Me.lbl46_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_12.TabIndex = 610
        Me.lbl46_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl46_3
        '
        Me.lbl46_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl46_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl46_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46_3.ForeColor = System.Drawing.Color.Black
        Me.lbl46_3.Location = New System.Drawing.Point(616, 352)
        Me.lbl46_3.Name = "lbl46_3"
        Me.lbl46_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl46_3.TabIndex = 610
        Me.lbl46_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_9
        '
        Me.lbl47_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_9.ForeColor = System.Drawing.Color.Black
        Me.lbl47_9.Location = New System.Drawing.Point(808, 368)
        Me.lbl47_9.Name = "lbl47_9"
        Me.lbl47_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_9.TabIndex = 610
        Me.lbl47_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_8
        '
        Me.lbl47_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_8.ForeColor = System.Drawing.Color.Black
        Me.lbl47_8.Location = New System.Drawing.Point(776, 368)
        Me.lbl47_8.Name = "lbl47_8"
        Me.lbl47_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_8.TabIndex = 610
        Me.lbl47_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_10
        '
        Me.lbl47_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_10.ForeColor = System.Drawing.Color.Black
        Me.lbl47_10.Location = New System.Drawing.Point(840, 368)
        Me.lbl47_10.Name = "lbl47_10"
        Me.lbl47_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_10.TabIndex = 610
        Me.lbl47_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_4
        '
        Me.lbl47_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_4.ForeColor = System.Drawing.Color.Black
        Me.lbl47_4.Location = New System.Drawing.Point(648, 368)
        Me.lbl47_4.Name = "lbl47_4"
        Me.lbl47_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_4.TabIndex = 610
        Me.lbl47_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_0
        '
        Me.lbl47_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_0.ForeColor = System.Drawing.Color.Black
        Me.lbl47_0.Location = New System.Drawing.Point(520, 368)
        Me.lbl47_0.Name = "lbl47_0"
        Me.lbl47_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_0.TabIndex = 610
        Me.lbl47_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_6
        '
        Me.lbl47_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_6.ForeColor = System.Drawing.Color.Black
        Me.lbl47_6.Location = New System.Drawing.Point(712, 368)
        Me.lbl47_6.Name = "lbl47_6"
        Me.lbl47_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_6.TabIndex = 610
        Me.lbl47_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_2
        '
        Me.lbl47_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_2.ForeColor = System.Drawing.Color.Black
        Me.lbl47_2.Location = New System.Drawing.Point(584, 368)
        Me.lbl47_2.Name = "lbl47_2"
        Me.lbl47_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_2.TabIndex = 610
        Me.lbl47_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_1
        '
        Me.lbl47_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_1.ForeColor = System.Drawing.Color.Black
        Me.lbl47_1.Location = New System.Drawing.Point(552, 368)
        Me.lbl47_1.Name = "lbl47_1"
        Me.lbl47_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_1.TabIndex = 610
        Me.lbl47_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_13
        '
        Me.lbl47_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_13.ForeColor = System.Drawing.Color.Black
        Me.lbl47_13.Location = New System.Drawing.Point(936, 368)
        Me.lbl47_13.Name = "lbl47_13"
        Me.lbl47_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_13.TabIndex = 610
        Me.lbl47_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_11
        '
        Me.lbl47_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_11.ForeColor = System.Drawing.Color.Black
        Me.lbl47_11.Location = New System.Drawing.Point(872, 368)
        Me.lbl47_11.Name = "lbl47_11"
        Me.lbl47_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_11.TabIndex = 610
        Me.lbl47_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_12
        '
        Me.lbl47_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_12.ForeColor = System.Drawing.Color.Black
        Me.lbl47_12.Location = New System.Drawing.Point(904, 368)
        Me.lbl47_12.Name = "lbl47_12"
        Me.lbl47_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_12.TabIndex = 610
        Me.lbl47_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_3
        '
        Me.lbl47_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_3.ForeColor = System.Drawing.Color.Black
        Me.lbl47_3.Location = New System.Drawing.Point(616, 368)
        Me.lbl47_3.Name = "lbl47_3"
        Me.lbl47_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_3.TabIndex = 610
        Me.lbl47_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_7
        '
        Me.lbl47_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_7.ForeColor = System.Drawing.Color.Black
        Me.lbl47_7.Location = New System.Drawing.Point(744, 368)
        Me.lbl47_7.Name = "lbl47_7"
        Me.lbl47_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_7.TabIndex = 610
        Me.lbl47_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_14
        '
        Me.lbl47_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_14.ForeColor = System.Drawing.Color.Black
        Me.lbl47_14.Location = New System.Drawing.Point(968, 368)
        Me.lbl47_14.Name = "lbl47_14"
        Me.lbl47_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_14.TabIndex = 610
        Me.lbl47_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl47_5
        '
        Me.lbl47_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl47_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl47_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47_5.ForeColor = System.Drawing.Color.Black
        Me.lbl47_5.Location = New System.Drawing.Point(680, 368)
        Me.lbl47_5.Name = "lbl47_5"
        Me.lbl47_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl47_5.TabIndex = 610
        Me.lbl47_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_4
        '
        Me.lbl48_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_4.ForeColor = System.Drawing.Color.Black
        Me.lbl48_4.Location = New System.Drawing.Point(648, 384)
        Me.lbl48_4.Name = "lbl48_4"
        Me.lbl48_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_4.TabIndex = 610
        Me.lbl48_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_0
        '
        Me.lbl48_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_0.ForeColor = System.Drawing.Color.Black
        Me.lbl48_0.Location = New System.Drawing.Point(520, 384)
        Me.lbl48_0.Name = "lbl48_0"
        Me.lbl48_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_0.TabIndex = 610
        Me.lbl48_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_6
        '
        Me.lbl48_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_6.ForeColor = System.Drawing.Color.Black
        Me.lbl48_6.Location = New System.Drawing.Point(712, 384)
        Me.lbl48_6.Name = "lbl48_6"
        Me.lbl48_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_6.TabIndex = 610
        Me.lbl48_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_2
        '
        Me.lbl48_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_2.ForeColor = System.Drawing.Color.Black
        Me.lbl48_2.Location = New System.Drawing.Point(584, 384)
        Me.lbl48_2.Name = "lbl48_2"
        Me.lbl48_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_2.TabIndex = 610
        Me.lbl48_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_9
        '
        Me.lbl48_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_9.ForeColor = System.Drawing.Color.Black
        Me.lbl48_9.Location = New System.Drawing.Point(808, 384)
        Me.lbl48_9.Name = "lbl48_9"
        Me.lbl48_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_9.TabIndex = 610
        Me.lbl48_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_8
        '
        Me.lbl48_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_8.ForeColor = System.Drawing.Color.Black
        Me.lbl48_8.Location = New System.Drawing.Point(776, 384)
        Me.lbl48_8.Name = "lbl48_8"
        Me.lbl48_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_8.TabIndex = 610
        Me.lbl48_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_1
        '
        Me.lbl48_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_1.ForeColor = System.Drawing.Color.Black
        Me.lbl48_1.Location = New System.Drawing.Point(552, 384)
        Me.lbl48_1.Name = "lbl48_1"
        Me.lbl48_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_1.TabIndex = 610
        Me.lbl48_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_10
        '
        Me.lbl48_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_10.ForeColor = System.Drawing.Color.Black
        Me.lbl48_10.Location = New System.Drawing.Point(840, 384)
        Me.lbl48_10.Name = "lbl48_10"
        Me.lbl48_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_10.TabIndex = 610
        Me.lbl48_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_13
        '
        Me.lbl48_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_13.ForeColor = System.Drawing.Color.Black
        Me.lbl48_13.Location = New System.Drawing.Point(936, 384)
        Me.lbl48_13.Name = "lbl48_13"
        Me.lbl48_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_13.TabIndex = 610
        Me.lbl48_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_11
        '
        Me.lbl48_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_11.ForeColor = System.Drawing.Color.Black
        Me.lbl48_11.Location = New System.Drawing.Point(872, 384)
        Me.lbl48_11.Name = "lbl48_11"
        Me.lbl48_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_11.TabIndex = 610
        Me.lbl48_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_12
        '
        Me.lbl48_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_12.ForeColor = System.Drawing.Color.Black
        Me.lbl48_12.Location = New System.Drawing.Point(904, 384)
        Me.lbl48_12.Name = "lbl48_12"
        Me.lbl48_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl48_12.TabIndex = 610
        Me.lbl48_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48_3
        '
        Me.lbl48_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl48_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl48_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48_3.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
