Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.lbl17_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_6.ForeColor = System.Drawing.Color.Black
        Me.lbl17_6.Location = New System.Drawing.Point(216, 288)
        Me.lbl17_6.Name = "lbl17_6"
        Me.lbl17_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_6.TabIndex = 610
        Me.lbl17_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_7
        '
        Me.lbl17_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_7.ForeColor = System.Drawing.Color.Black
        Me.lbl17_7.Location = New System.Drawing.Point(248, 288)
        Me.lbl17_7.Name = "lbl17_7"
        Me.lbl17_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_7.TabIndex = 610
        Me.lbl17_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_2
        '
        Me.lbl17_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_2.ForeColor = System.Drawing.Color.Black
        Me.lbl17_2.Location = New System.Drawing.Point(88, 288)
        Me.lbl17_2.Name = "lbl17_2"
        Me.lbl17_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_2.TabIndex = 610
        Me.lbl17_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_4
        '
        Me.lbl17_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_4.ForeColor = System.Drawing.Color.Black
        Me.lbl17_4.Location = New System.Drawing.Point(152, 288)
        Me.lbl17_4.Name = "lbl17_4"
        Me.lbl17_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_4.TabIndex = 610
        Me.lbl17_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_13
        '
        Me.lbl17_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_13.ForeColor = System.Drawing.Color.Black
        Me.lbl17_13.Location = New System.Drawing.Point(440, 288)
        Me.lbl17_13.Name = "lbl17_13"
        Me.lbl17_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_13.TabIndex = 610
        Me.lbl17_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_12
        '
        Me.lbl17_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_12.ForeColor = System.Drawing.Color.Black
        Me.lbl17_12.Location = New System.Drawing.Point(408, 288)
        Me.lbl17_12.Name = "lbl17_12"
        Me.lbl17_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_12.TabIndex = 610
        Me.lbl17_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_8
        '
        Me.lbl17_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_8.ForeColor = System.Drawing.Color.Black
        Me.lbl17_8.Location = New System.Drawing.Point(280, 288)
        Me.lbl17_8.Name = "lbl17_8"
        Me.lbl17_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_8.TabIndex = 610
        Me.lbl17_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_14
        '
        Me.lbl17_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_14.ForeColor = System.Drawing.Color.Black
        Me.lbl17_14.Location = New System.Drawing.Point(472, 288)
        Me.lbl17_14.Name = "lbl17_14"
        Me.lbl17_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_14.TabIndex = 610
        Me.lbl17_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_1
        '
        Me.lbl17_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_1.ForeColor = System.Drawing.Color.Black
        Me.lbl17_1.Location = New System.Drawing.Point(56, 288)
        Me.lbl17_1.Name = "lbl17_1"
        Me.lbl17_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_1.TabIndex = 610
        Me.lbl17_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_10
        '
        Me.lbl17_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_10.ForeColor = System.Drawing.Color.Black
        Me.lbl17_10.Location = New System.Drawing.Point(344, 288)
        Me.lbl17_10.Name = "lbl17_10"
        Me.lbl17_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_10.TabIndex = 610
        Me.lbl17_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_9
        '
        Me.lbl17_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_9.ForeColor = System.Drawing.Color.Black
        Me.lbl17_9.Location = New System.Drawing.Point(312, 288)
        Me.lbl17_9.Name = "lbl17_9"
        Me.lbl17_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_9.TabIndex = 610
        Me.lbl17_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_11
        '
        Me.lbl17_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_11.ForeColor = System.Drawing.Color.Black
        Me.lbl17_11.Location = New System.Drawing.Point(376, 288)
        Me.lbl17_11.Name = "lbl17_11"
        Me.lbl17_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_11.TabIndex = 610
        Me.lbl17_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_11
        '
        Me.lbl18_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_11.ForeColor = System.Drawing.Color.Black
        Me.lbl18_11.Location = New System.Drawing.Point(376, 304)
        Me.lbl18_11.Name = "lbl18_11"
        Me.lbl18_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_11.TabIndex = 610
        Me.lbl18_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_9
        '
        Me.lbl18_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_9.ForeColor = System.Drawing.Color.Black
        Me.lbl18_9.Location = New System.Drawing.Point(312, 304)
        Me.lbl18_9.Name = "lbl18_9"
        Me.lbl18_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_9.TabIndex = 610
        Me.lbl18_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_10
        '
        Me.lbl18_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_10.ForeColor = System.Drawing.Color.Black
        Me.lbl18_10.Location = New System.Drawing.Point(344, 304)
        Me.lbl18_10.Name = "lbl18_10"
        Me.lbl18_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_10.TabIndex = 610
        Me.lbl18_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_1
        '
        Me.lbl18_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_1.ForeColor = System.Drawing.Color.Black
        Me.lbl18_1.Location = New System.Drawing.Point(56, 304)
        Me.lbl18_1.Name = "lbl18_1"
        Me.lbl18_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_1.TabIndex = 610
        Me.lbl18_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_14
        '
        Me.lbl18_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_14.ForeColor = System.Drawing.Color.Black
        Me.lbl18_14.Location = New System.Drawing.Point(472, 304)
        Me.lbl18_14.Name = "lbl18_14"
        Me.lbl18_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_14.TabIndex = 610
        Me.lbl18_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_8
        '
        Me.lbl18_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_8.ForeColor = System.Drawing.Color.Black
        Me.lbl18_8.Location = New System.Drawing.Point(280, 304)
        Me.lbl18_8.Name = "lbl18_8"
        Me.lbl18_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_8.TabIndex = 610
        Me.lbl18_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_12
        '
        Me.lbl18_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_12.ForeColor = System.Drawing.Color.Black
        Me.lbl18_12.Location = New System.Drawing.Point(408, 304)
        Me.lbl18_12.Name = "lbl18_12"
        Me.lbl18_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_12.TabIndex = 610
        Me.lbl18_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_13
        '
        Me.lbl18_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_13.ForeColor = System.Drawing.Color.Black
        Me.lbl18_13.Location = New System.Drawing.Point(440, 304)
        Me.lbl18_13.Name = "lbl18_13"
        Me.lbl18_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_13.TabIndex = 610
        Me.lbl18_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_4
        '
        Me.lbl18_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_4.ForeColor = System.Drawing.Color.Black
        Me.lbl18_4.Location = New System.Drawing.Point(152, 304)
        Me.lbl18_4.Name = "lbl18_4"
        Me.lbl18_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_4.TabIndex = 610
        Me.lbl18_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_2
        '
        Me.lbl18_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_2.ForeColor = System.Drawing.Color.Black
        Me.lbl18_2.Location = New System.Drawing.Point(88, 304)
        Me.lbl18_2.Name = "lbl18_2"
        Me.lbl18_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_2.TabIndex = 610
        Me.lbl18_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_7
        '
        Me.lbl18_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_7.ForeColor = System.Drawing.Color.Black
        Me.lbl18_7.Location = New System.Drawing.Point(248, 304)
        Me.lbl18_7.Name = "lbl18_7"
        Me.lbl18_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_7.TabIndex = 610
        Me.lbl18_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_6
        '
        Me.lbl18_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_6.ForeColor = System.Drawing.Color.Black
        Me.lbl18_6.Location = New System.Drawing.Point(216, 304)
        Me.lbl18_6.Name = "lbl18_6"
        Me.lbl18_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_6.TabIndex = 610
        Me.lbl18_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_5
        '
        Me.lbl18_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_5.ForeColor = System.Drawing.Color.Black
        Me.lbl18_5.Location = New System.Drawing.Point(184, 304)
        Me.lbl18_5.Name = "lbl18_5"
        Me.lbl18_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_5.TabIndex = 610
        Me.lbl18_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_3
        '
        Me.lbl18_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_3.ForeColor = System.Drawing.Color.Black
        Me.lbl18_3.Location = New System.Drawing.Point(120, 304)
        Me.lbl18_3.Name = "lbl18_3"
        Me.lbl18_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_3.TabIndex = 610
        Me.lbl18_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_0
        '
        Me.lbl18_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18_0.ForeColor = System.Drawing.Color.Black
        Me.lbl18_0.Location = New System.Drawing.Point(24, 304)
        Me.lbl18_0.Name = "lbl18_0"
        Me.lbl18_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl18_0.TabIndex = 610
        Me.lbl18_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_11
        '
        Me.lbl19_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_11.ForeColor = System.Drawing.Color.Black
        Me.lbl19_11.Location = New System.Drawing.Point(376, 320)
        Me.lbl19_11.Name = "lbl19_11"
        Me.lbl19_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_11.TabIndex = 610
        Me.lbl19_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_9
        '
        Me.lbl19_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_9.ForeColor = System.Drawing.Color.Black
        Me.lbl19_9.Location = New System.Drawing.Point(312, 320)
        Me.lbl19_9.Name = "lbl19_9"
        Me.lbl19_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_9.TabIndex = 610
        Me.lbl19_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_10
        '
        Me.lbl19_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_10.ForeColor = System.Drawing.Color.Black
        Me.lbl19_10.Location = New System.Drawing.Point(344, 320)
        Me.lbl19_10.Name = "lbl19_10"
        Me.lbl19_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_10.TabIndex = 610
        Me.lbl19_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_1
        '
        Me.lbl19_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_1.ForeColor = System.Drawing.Color.Black
        Me.lbl19_1.Location = New System.Drawing.Point(56, 320)
        Me.lbl19_1.Name = "lbl19_1"
        Me.lbl19_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_1.TabIndex = 610
        Me.lbl19_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_14
        '
        Me.lbl19_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_14.ForeColor = System.Drawing.Color.Black
        Me.lbl19_14.Location = New System.Drawing.Point(472, 320)
        Me.lbl19_14.Name = "lbl19_14"
        Me.lbl19_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_14.TabIndex = 610
        Me.lbl19_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_8
        '
        Me.lbl19_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_8.ForeColor = System.Drawing.Color.Black
        Me.lbl19_8.Location = New System.Drawing.Point(280, 320)
        Me.lbl19_8.Name = "lbl19_8"
        Me.lbl19_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_8.TabIndex = 610
        Me.lbl19_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_12
        '
        Me.lbl19_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_12.ForeColor = System.Drawing.Color.Black
        Me.lbl19_12.Location = New System.Drawing.Point(408, 320)
        Me.lbl19_12.Name = "lbl19_12"
        Me.lbl19_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_12.TabIndex = 610
        Me.lbl19_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_13
        '
        Me.lbl19_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_13.ForeColor = System.Drawing.Color.Black
        Me.lbl19_13.Location = New System.Drawing.Point(440, 320)
        Me.lbl19_13.Name = "lbl19_13"
        Me.lbl19_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_13.TabIndex = 610
        Me.lbl19_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_4
        '
        Me.lbl19_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_4.ForeColor = System.Drawing.Color.Black
        Me.lbl19_4.Location = New System.Drawing.Point(152, 320)
        Me.lbl19_4.Name = "lbl19_4"
        Me.lbl19_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_4.TabIndex = 610
        Me.lbl19_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_2
        '
        Me.lbl19_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_2.ForeColor = System.Drawing.Color.Black
        Me.lbl19_2.Location = New System.Drawing.Point(88, 320)
        Me.lbl19_2.Name = "lbl19_2"
        Me.lbl19_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_2.TabIndex = 610
        Me.lbl19_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_7
        '
        Me.lbl19_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_7.ForeColor = System.Drawing.Color.Black
        Me.lbl19_7.Location = New System.Drawing.Point(248, 320)
        Me.lbl19_7.Name = "lbl19_7"
        Me.lbl19_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_7.TabIndex = 610
        Me.lbl19_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_6
        '
        Me.lbl19_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_6.ForeColor = System.Drawing.Color.Black
        Me.lbl19_6.Location = New System.Drawing.Point(216, 320)
        Me.lbl19_6.Name = "lbl19_6"
        Me.lbl19_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_6.TabIndex = 610
        Me.lbl19_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_5
        '
        Me.lbl19_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_5.ForeColor = System.Drawing.Color.Black
        Me.lbl19_5.Location = New System.Drawing.Point(184, 320)
        Me.lbl19_5.Name = "lbl19_5"
        Me.lbl19_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_5.TabIndex = 610
        Me.lbl19_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_3
        '
        Me.lbl19_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_3.ForeColor = System.Drawing.Color.Black
        Me.lbl19_3.Location = New System.Drawing.Point(120, 320)
        Me.lbl19_3.Name = "lbl19_3"
        Me.lbl19_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_3.TabIndex = 610
        Me.lbl19_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_0
        '
        Me.lbl19_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19_0.ForeColor = System.Drawing.Color.Black
        Me.lbl19_0.Location = New System.Drawing.Point(24, 320)
        Me.lbl19_0.Name = "lbl19_0"
        Me.lbl19_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl19_0.TabIndex = 610
        Me.lbl19_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_0
        '
        Me.lbl20_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_0.ForeColor = System.Drawing.Color.Black
        Me.lbl20_0.Location = New System.Drawing.Point(24, 336)
        Me.lbl20_0.Name = "lbl20_0"
        Me.lbl20_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_0.TabIndex = 610
        Me.lbl20_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_3
        '
        Me.lbl20_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_3.ForeColor = System.Drawing.Color.Black
        Me.lbl20_3.Location = New System.Drawing.Point(120, 336)
        Me.lbl20_3.Name = "lbl20_3"
        Me.lbl20_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_3.TabIndex = 610
        Me.lbl20_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_5
        '
        Me.lbl20_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_5.ForeColor = System.Drawing.Color.Black
        Me.lbl20_5.Location = New System.Drawing.Point(184, 336)
        Me.lbl20_5.Name = "lbl20_5"
        Me.lbl20_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_5.TabIndex = 610
        Me.lbl20_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_6
        '
        Me.lbl20_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_6.ForeColor = System.Drawing.Color.Black
        Me.lbl20_6.Location = New System.Drawing.Point(216, 336)
        Me.lbl20_6.Name = "lbl20_6"
        Me.lbl20_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_6.TabIndex = 610
        Me.lbl20_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_7
        '
        Me.lbl20_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_7.ForeColor = System.Drawing.Color.Black
        Me.lbl20_7.Location = New System.Drawing.Point(248, 336)
        Me.lbl20_7.Name = "lbl20_7"
        Me.lbl20_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_7.TabIndex = 610
        Me.lbl20_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_2
        '
        Me.lbl20_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_2.ForeColor = System.Drawing.Color.Black
        Me.lbl20_2.Location = New System.Drawing.Point(88, 336)
        Me.lbl20_2.Name = "lbl20_2"
        Me.lbl20_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_2.TabIndex = 610
        Me.lbl20_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_4
        '
        Me.lbl20_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_4.ForeColor = System.Drawing.Color.Black
        Me.lbl20_4.Location = New System.Drawing.Point(152, 336)
        Me.lbl20_4.Name = "lbl20_4"
        Me.lbl20_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_4.TabIndex = 610
        Me.lbl20_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_13
        '
        Me.lbl20_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_13.ForeColor = System.Drawing.Color.Black
        Me.lbl20_13.Location = New System.Drawing.Point(440, 336)
        Me.lbl20_13.Name = "lbl20_13"
        Me.lbl20_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_13.TabIndex = 610
        Me.lbl20_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_12
        '
        Me.lbl20_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_12.ForeColor = System.Drawing.Color.Black
        Me.lbl20_12.Location = New System.Drawing.Point(408, 336)
        Me.lbl20_12.Name = "lbl20_12"
        Me.lbl20_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_12.TabIndex = 610
        Me.lbl20_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_8
        '
        Me.lbl20_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_8.ForeColor = System.Drawing.Color.Black
        Me.lbl20_8.Location = New System.Drawing.Point(280, 336)
        Me.lbl20_8.Name = "lbl20_8"
        Me.lbl20_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_8.TabIndex = 610
        Me.lbl20_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_14
        '
        Me.lbl20_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_14.ForeColor = System.Drawing.Color.Black
        Me.lbl20_14.Location = New System.Drawing.Point(472, 336)
        Me.lbl20_14.Name = "lbl20_14"
        Me.lbl20_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_14.TabIndex = 610
        Me.lbl20_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_1
        '
        Me.lbl20_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_1.ForeColor = System.Drawing.Color.Black
        Me.lbl20_1.Location = New System.Drawing.Point(56, 336)
        Me.lbl20_1.Name = "lbl20_1"
        Me.lbl20_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_1.TabIndex = 610
        Me.lbl20_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_10
        '
        Me.lbl20_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_10.ForeColor = System.Drawing.Color.Black
        Me.lbl20_10.Location = New System.Drawing.Point(344, 336)
        Me.lbl20_10.Name = "lbl20_10"
        Me.lbl20_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_10.TabIndex = 610
        Me.lbl20_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_9
        '
        Me.lbl20_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_9.ForeColor = System.Drawing.Color.Black
        Me.lbl20_9.Location = New System.Drawing.Point(312, 336)
        Me.lbl20_9.Name = "lbl20_9"
        Me.lbl20_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_9.TabIndex = 610
        Me.lbl20_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_11
        '
        Me.lbl20_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20_11.ForeColor = System.Drawing.Color.Black
        Me.lbl20_11.Location = New System.Drawing.Point(376, 336)
        Me.lbl20_11.Name = "lbl20_11"
        Me.lbl20_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl20_11.TabIndex = 610
        Me.lbl20_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_3
        '
        Me.lbl21_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_3.ForeColor = System.Drawing.Color.Black
        Me.lbl21_3.Location = New System.Drawing.Point(120, 352)
        Me.lbl21_3.Name = "lbl21_3"
        Me.lbl21_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_3.TabIndex = 610
        Me.lbl21_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_5
        '
        Me.lbl21_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_5.ForeColor = System.Drawing.Color.Black
        Me.lbl21_5.Location = New System.Drawing.Point(184, 352)
        Me.lbl21_5.Name = "lbl21_5"
        Me.lbl21_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_5.TabIndex = 610
        Me.lbl21_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_6
        '
        Me.lbl21_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_6.ForeColor = System.Drawing.Color.Black
        Me.lbl21_6.Location = New System.Drawing.Point(216, 352)
        Me.lbl21_6.Name = "lbl21_6"
        Me.lbl21_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_6.TabIndex = 610
        Me.lbl21_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_7
        '
        Me.lbl21_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_7.ForeColor = System.Drawing.Color.Black
        Me.lbl21_7.Location = New System.Drawing.Point(248, 352)
        Me.lbl21_7.Name = "lbl21_7"
        Me.lbl21_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_7.TabIndex = 610
        Me.lbl21_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_2
        '
        Me.lbl21_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_2.ForeColor = System.Drawing.Color.Black
        Me.lbl21_2.Location = New System.Drawing.Point(88, 352)
        Me.lbl21_2.Name = "lbl21_2"
        Me.lbl21_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_2.TabIndex = 610
        Me.lbl21_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_4
        '
        Me.lbl21_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_4.ForeColor = System.Drawing.Color.Black
        Me.lbl21_4.Location = New System.Drawing.Point(152, 352)
        Me.lbl21_4.Name = "lbl21_4"
        Me.lbl21_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_4.TabIndex = 610
        Me.lbl21_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_13
        '
        Me.lbl21_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_13.ForeColor = System.Drawing.Color.Black
        Me.lbl21_13.Location = New System.Drawing.Point(440, 352)
        Me.lbl21_13.Name = "lbl21_13"
        Me.lbl21_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_13.TabIndex = 610
        Me.lbl21_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_12
        '
        Me.lbl21_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_12.ForeColor = System.Drawing.Color.Black
        Me.lbl21_12.Location = New System.Drawing.Point(408, 352)
        Me.lbl21_12.Name = "lbl21_12"
        Me.lbl21_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_12.TabIndex = 610
        Me.lbl21_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_8
        '
        Me.lbl21_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_8.ForeColor = System.Drawing.Color.Black
        Me.lbl21_8.Location = New System.Drawing.Point(280, 352)
        Me.lbl21_8.Name = "lbl21_8"
        Me.lbl21_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_8.TabIndex = 610
        Me.lbl21_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_14
        '
        Me.lbl21_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_14.ForeColor = System.Drawing.Color.Black
        Me.lbl21_14.Location = New System.Drawing.Point(472, 352)
        Me.lbl21_14.Name = "lbl21_14"
        Me.lbl21_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_14.TabIndex = 610
        Me.lbl21_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_1
        '
        Me.lbl21_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_1.ForeColor = System.Drawing.Color.Black
        Me.lbl21_1.Location = New System.Drawing.Point(56, 352)
        Me.lbl21_1.Name = "lbl21_1"
        Me.lbl21_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_1.TabIndex = 610
        Me.lbl21_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_10
        '
        Me.lbl21_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_10.ForeColor = System.Drawing.Color.Black
        Me.lbl21_10.Location = New System.Drawing.Point(344, 352)
        Me.lbl21_10.Name = "lbl21_10"
        Me.lbl21_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_10.TabIndex = 610
        Me.lbl21_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_9
        '
        Me.lbl21_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_9.ForeColor = System.Drawing.Color.Black
        Me.lbl21_9.Location = New System.Drawing.Point(312, 352)
        Me.lbl21_9.Name = "lbl21_9"
        Me.lbl21_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_9.TabIndex = 610
        Me.lbl21_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_11
        '
        Me.lbl21_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_11.ForeColor = System.Drawing.Color.Black
        Me.lbl21_11.Location = New System.Drawing.Point(376, 352)
        Me.lbl21_11.Name = "lbl21_11"
        Me.lbl21_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_11.TabIndex = 610
        Me.lbl21_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_0
        '
        Me.lbl21_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21_0.ForeColor = System.Drawing.Color.Black
        Me.lbl21_0.Location = New System.Drawing.Point(24, 352)
        Me.lbl21_0.Name = "lbl21_0"
        Me.lbl21_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl21_0.TabIndex = 610
        Me.lbl21_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_3
        '
        Me.lbl22_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_3.ForeColor = System.Drawing.Color.Black
        Me.lbl22_3.Location = New System.Drawing.Point(120, 368)
        Me.lbl22_3.Name = "lbl22_3"
        Me.lbl22_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_3.TabIndex = 610
        Me.lbl22_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_5
        '
        Me.lbl22_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_5.ForeColor = System.Drawing.Color.Black
        Me.lbl22_5.Location = New System.Drawing.Point(184, 368)
        Me.lbl22_5.Name = "lbl22_5"
        Me.lbl22_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_5.TabIndex = 610
        Me.lbl22_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_6
        '
        Me.lbl22_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_6.ForeColor = System.Drawing.Color.Black
        Me.lbl22_6.Location = New System.Drawing.Point(216, 368)
        Me.lbl22_6.Name = "lbl22_6"
        Me.lbl22_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_6.TabIndex = 610
        Me.lbl22_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_7
        '
        Me.lbl22_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_7.ForeColor = System.Drawing.Color.Black
        Me.lbl22_7.Location = New System.Drawing.Point(248, 368)
        Me.lbl22_7.Name = "lbl22_7"
        Me.lbl22_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_7.TabIndex = 610
        Me.lbl22_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_2
        '
        Me.lbl22_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_2.ForeColor = System.Drawing.Color.Black
        Me.lbl22_2.Location = New System.Drawing.Point(88, 368)
        Me.lbl22_2.Name = "lbl22_2"
        Me.lbl22_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_2.TabIndex = 610
        Me.lbl22_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_4
        '
        Me.lbl22_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_4.ForeColor = System.Drawing.Color.Black
        Me.lbl22_4.Location = New System.Drawing.Point(152, 368)
        Me.lbl22_4.Name = "lbl22_4"
        Me.lbl22_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_4.TabIndex = 610
        Me.lbl22_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_13
        '
        Me.lbl22_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_13.ForeColor = System.Drawing.Color.Black
        Me.lbl22_13.Location = New System.Drawing.Point(440, 368)
        Me.lbl22_13.Name = "lbl22_13"
        Me.lbl22_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_13.TabIndex = 610
        Me.lbl22_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_12
        '
        Me.lbl22_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
    End Class
