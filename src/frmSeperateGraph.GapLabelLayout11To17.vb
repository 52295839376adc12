Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'lbl11_14
        '
        Me.lbl11_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_14.ForeColor = System.Drawing.Color.Black
        Me.lbl11_14.Location = New System.Drawing.Point(472, 192)
        Me.lbl11_14.Name = "lbl11_14"
        Me.lbl11_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl11_14.TabIndex = 610
        Me.lbl11_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_12
        '
        Me.lbl12_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_12.ForeColor = System.Drawing.Color.Black
        Me.lbl12_12.Location = New System.Drawing.Point(408, 208)
        Me.lbl12_12.Name = "lbl12_12"
        Me.lbl12_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_12.TabIndex = 610
        Me.lbl12_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_14
        '
        Me.lbl12_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_14.ForeColor = System.Drawing.Color.Black
        Me.lbl12_14.Location = New System.Drawing.Point(472, 208)
        Me.lbl12_14.Name = "lbl12_14"
        Me.lbl12_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_14.TabIndex = 610
        Me.lbl12_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_8
        '
        Me.lbl12_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_8.ForeColor = System.Drawing.Color.Black
        Me.lbl12_8.Location = New System.Drawing.Point(280, 208)
        Me.lbl12_8.Name = "lbl12_8"
        Me.lbl12_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_8.TabIndex = 610
        Me.lbl12_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_1
        '
        Me.lbl12_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_1.ForeColor = System.Drawing.Color.Black
        Me.lbl12_1.Location = New System.Drawing.Point(56, 208)
        Me.lbl12_1.Name = "lbl12_1"
        Me.lbl12_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_1.TabIndex = 610
        Me.lbl12_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_10
        '
        Me.lbl12_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_10.ForeColor = System.Drawing.Color.Black
        Me.lbl12_10.Location = New System.Drawing.Point(344, 208)
        Me.lbl12_10.Name = "lbl12_10"
        Me.lbl12_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_10.TabIndex = 610
        Me.lbl12_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_9
        '
        Me.lbl12_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_9.ForeColor = System.Drawing.Color.Black
        Me.lbl12_9.Location = New System.Drawing.Point(312, 208)
        Me.lbl12_9.Name = "lbl12_9"
        Me.lbl12_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_9.TabIndex = 610
        Me.lbl12_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_11
        '
        Me.lbl12_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_11.ForeColor = System.Drawing.Color.Black
        Me.lbl12_11.Location = New System.Drawing.Point(376, 208)
        Me.lbl12_11.Name = "lbl12_11"
        Me.lbl12_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_11.TabIndex = 610
        Me.lbl12_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_13
        '
        Me.lbl12_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_13.ForeColor = System.Drawing.Color.Black
        Me.lbl12_13.Location = New System.Drawing.Point(440, 208)
        Me.lbl12_13.Name = "lbl12_13"
        Me.lbl12_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_13.TabIndex = 610
        Me.lbl12_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_4
        '
        Me.lbl12_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_4.ForeColor = System.Drawing.Color.Black
        Me.lbl12_4.Location = New System.Drawing.Point(152, 208)
        Me.lbl12_4.Name = "lbl12_4"
        Me.lbl12_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_4.TabIndex = 610
        Me.lbl12_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_2
        '
        Me.lbl12_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_2.ForeColor = System.Drawing.Color.Black
        Me.lbl12_2.Location = New System.Drawing.Point(88, 208)
        Me.lbl12_2.Name = "lbl12_2"
        Me.lbl12_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_2.TabIndex = 610
        Me.lbl12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_3
        '
        Me.lbl12_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_3.ForeColor = System.Drawing.Color.Black
        Me.lbl12_3.Location = New System.Drawing.Point(120, 208)
        Me.lbl12_3.Name = "lbl12_3"
        Me.lbl12_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_3.TabIndex = 610
        Me.lbl12_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_0
        '
        Me.lbl12_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_0.ForeColor = System.Drawing.Color.Black
        Me.lbl12_0.Location = New System.Drawing.Point(24, 208)
        Me.lbl12_0.Name = "lbl12_0"
        Me.lbl12_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_0.TabIndex = 610
        Me.lbl12_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_5
        '
        Me.lbl12_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_5.ForeColor = System.Drawing.Color.Black
        Me.lbl12_5.Location = New System.Drawing.Point(184, 208)
        Me.lbl12_5.Name = "lbl12_5"
        Me.lbl12_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_5.TabIndex = 610
        Me.lbl12_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_6
        '
        Me.lbl12_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_6.ForeColor = System.Drawing.Color.Black
        Me.lbl12_6.Location = New System.Drawing.Point(216, 208)
        Me.lbl12_6.Name = "lbl12_6"
        Me.lbl12_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_6.TabIndex = 610
        Me.lbl12_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_7
        '
        Me.lbl12_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12_7.ForeColor = System.Drawing.Color.Black
        Me.lbl12_7.Location = New System.Drawing.Point(248, 208)
        Me.lbl12_7.Name = "lbl12_7"
        Me.lbl12_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl12_7.TabIndex = 610
        Me.lbl12_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_3
        '
        Me.lbl13_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_3.ForeColor = System.Drawing.Color.Black
        Me.lbl13_3.Location = New System.Drawing.Point(120, 224)
        Me.lbl13_3.Name = "lbl13_3"
        Me.lbl13_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_3.TabIndex = 610
        Me.lbl13_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_0
        '
        Me.lbl13_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_0.ForeColor = System.Drawing.Color.Black
        Me.lbl13_0.Location = New System.Drawing.Point(24, 224)
        Me.lbl13_0.Name = "lbl13_0"
        Me.lbl13_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_0.TabIndex = 610
        Me.lbl13_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_5
        '
        Me.lbl13_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_5.ForeColor = System.Drawing.Color.Black
        Me.lbl13_5.Location = New System.Drawing.Point(184, 224)
        Me.lbl13_5.Name = "lbl13_5"
        Me.lbl13_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_5.TabIndex = 610
        Me.lbl13_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_6
        '
        Me.lbl13_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_6.ForeColor = System.Drawing.Color.Black
        Me.lbl13_6.Location = New System.Drawing.Point(216, 224)
        Me.lbl13_6.Name = "lbl13_6"
        Me.lbl13_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_6.TabIndex = 610
        Me.lbl13_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_7
        '
        Me.lbl13_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_7.ForeColor = System.Drawing.Color.Black
        Me.lbl13_7.Location = New System.Drawing.Point(248, 224)
        Me.lbl13_7.Name = "lbl13_7"
        Me.lbl13_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_7.TabIndex = 610
        Me.lbl13_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_2
        '
        Me.lbl13_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_2.ForeColor = System.Drawing.Color.Black
        Me.lbl13_2.Location = New System.Drawing.Point(88, 224)
        Me.lbl13_2.Name = "lbl13_2"
        Me.lbl13_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_2.TabIndex = 610
        Me.lbl13_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_4
        '
        Me.lbl13_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_4.ForeColor = System.Drawing.Color.Black
        Me.lbl13_4.Location = New System.Drawing.Point(152, 224)
        Me.lbl13_4.Name = "lbl13_4"
        Me.lbl13_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_4.TabIndex = 610
        Me.lbl13_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_13
        '
        Me.lbl13_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_13.ForeColor = System.Drawing.Color.Black
        Me.lbl13_13.Location = New System.Drawing.Point(440, 224)
        Me.lbl13_13.Name = "lbl13_13"
        Me.lbl13_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_13.TabIndex = 610
        Me.lbl13_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_11
        '
        Me.lbl13_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_11.ForeColor = System.Drawing.Color.Black
        Me.lbl13_11.Location = New System.Drawing.Point(376, 224)
        Me.lbl13_11.Name = "lbl13_11"
        Me.lbl13_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_11.TabIndex = 610
        Me.lbl13_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_9
        '
        Me.lbl13_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_9.ForeColor = System.Drawing.Color.Black
        Me.lbl13_9.Location = New System.Drawing.Point(312, 224)
        Me.lbl13_9.Name = "lbl13_9"
        Me.lbl13_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_9.TabIndex = 610
        Me.lbl13_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_10
        '
        Me.lbl13_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_10.ForeColor = System.Drawing.Color.Black
        Me.lbl13_10.Location = New System.Drawing.Point(344, 224)
        Me.lbl13_10.Name = "lbl13_10"
        Me.lbl13_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_10.TabIndex = 610
        Me.lbl13_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_1
        '
        Me.lbl13_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_1.ForeColor = System.Drawing.Color.Black
        Me.lbl13_1.Location = New System.Drawing.Point(56, 224)
        Me.lbl13_1.Name = "lbl13_1"
        Me.lbl13_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_1.TabIndex = 610
        Me.lbl13_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_8
        '
        Me.lbl13_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_8.ForeColor = System.Drawing.Color.Black
        Me.lbl13_8.Location = New System.Drawing.Point(280, 224)
        Me.lbl13_8.Name = "lbl13_8"
        Me.lbl13_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_8.TabIndex = 610
        Me.lbl13_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_14
        '
        Me.lbl13_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_14.ForeColor = System.Drawing.Color.Black
        Me.lbl13_14.Location = New System.Drawing.Point(472, 224)
        Me.lbl13_14.Name = "lbl13_14"
        Me.lbl13_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_14.TabIndex = 610
        Me.lbl13_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_12
        '
        Me.lbl13_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13_12.ForeColor = System.Drawing.Color.Black
        Me.lbl13_12.Location = New System.Drawing.Point(408, 224)
        Me.lbl13_12.Name = "lbl13_12"
        Me.lbl13_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl13_12.TabIndex = 610
        Me.lbl13_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_8
        '
        Me.lbl14_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_8.ForeColor = System.Drawing.Color.Black
        Me.lbl14_8.Location = New System.Drawing.Point(280, 240)
        Me.lbl14_8.Name = "lbl14_8"
        Me.lbl14_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_8.TabIndex = 610
        Me.lbl14_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_14
        '
        Me.lbl14_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_14.ForeColor = System.Drawing.Color.Black
        Me.lbl14_14.Location = New System.Drawing.Point(472, 240)
        Me.lbl14_14.Name = "lbl14_14"
        Me.lbl14_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_14.TabIndex = 610
        Me.lbl14_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_1
        '
        Me.lbl14_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_1.ForeColor = System.Drawing.Color.Black
        Me.lbl14_1.Location = New System.Drawing.Point(56, 240)
        Me.lbl14_1.Name = "lbl14_1"
        Me.lbl14_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_1.TabIndex = 610
        Me.lbl14_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_10
        '
        Me.lbl14_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_10.ForeColor = System.Drawing.Color.Black
        Me.lbl14_10.Location = New System.Drawing.Point(344, 240)
        Me.lbl14_10.Name = "lbl14_10"
        Me.lbl14_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_10.TabIndex = 610
        Me.lbl14_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_9
        '
        Me.lbl14_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_9.ForeColor = System.Drawing.Color.Black
        Me.lbl14_9.Location = New System.Drawing.Point(312, 240)
        Me.lbl14_9.Name = "lbl14_9"
        Me.lbl14_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_9.TabIndex = 610
        Me.lbl14_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_11
        '
        Me.lbl14_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_11.ForeColor = System.Drawing.Color.Black
        Me.lbl14_11.Location = New System.Drawing.Point(376, 240)
        Me.lbl14_11.Name = "lbl14_11"
        Me.lbl14_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_11.TabIndex = 610
        Me.lbl14_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_13
        '
        Me.lbl14_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_13.ForeColor = System.Drawing.Color.Black
        Me.lbl14_13.Location = New System.Drawing.Point(440, 240)
        Me.lbl14_13.Name = "lbl14_13"
        Me.lbl14_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_13.TabIndex = 610
        Me.lbl14_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_4
        '
        Me.lbl14_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_4.ForeColor = System.Drawing.Color.Black
        Me.lbl14_4.Location = New System.Drawing.Point(152, 240)
        Me.lbl14_4.Name = "lbl14_4"
        Me.lbl14_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_4.TabIndex = 610
        Me.lbl14_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_2
        '
        Me.lbl14_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_2.ForeColor = System.Drawing.Color.Black
        Me.lbl14_2.Location = New System.Drawing.Point(88, 240)
        Me.lbl14_2.Name = "lbl14_2"
        Me.lbl14_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_2.TabIndex = 610
        Me.lbl14_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_7
        '
        Me.lbl14_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_7.ForeColor = System.Drawing.Color.Black
        Me.lbl14_7.Location = New System.Drawing.Point(248, 240)
        Me.lbl14_7.Name = "lbl14_7"
        Me.lbl14_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_7.TabIndex = 610
        Me.lbl14_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_6
        '
        Me.lbl14_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_6.ForeColor = System.Drawing.Color.Black
        Me.lbl14_6.Location = New System.Drawing.Point(216, 240)
        Me.lbl14_6.Name = "lbl14_6"
        Me.lbl14_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_6.TabIndex = 610
        Me.lbl14_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_5
        '
        Me.lbl14_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_5.ForeColor = System.Drawing.Color.Black
        Me.lbl14_5.Location = New System.Drawing.Point(184, 240)
        Me.lbl14_5.Name = "lbl14_5"
        Me.lbl14_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_5.TabIndex = 610
        Me.lbl14_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_0
        '
        Me.lbl14_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_0.ForeColor = System.Drawing.Color.Black
        Me.lbl14_0.Location = New System.Drawing.Point(24, 240)
        Me.lbl14_0.Name = "lbl14_0"
        Me.lbl14_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_0.TabIndex = 610
        Me.lbl14_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_3
        '
        Me.lbl14_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_3.ForeColor = System.Drawing.Color.Black
        Me.lbl14_3.Location = New System.Drawing.Point(120, 240)
        Me.lbl14_3.Name = "lbl14_3"
        Me.lbl14_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_3.TabIndex = 610
        Me.lbl14_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_12
        '
        Me.lbl14_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14_12.ForeColor = System.Drawing.Color.Black
        Me.lbl14_12.Location = New System.Drawing.Point(408, 240)
        Me.lbl14_12.Name = "lbl14_12"
        Me.lbl14_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl14_12.TabIndex = 610
        Me.lbl14_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_13
        '
        Me.lbl15_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_13.ForeColor = System.Drawing.Color.Black
        Me.lbl15_13.Location = New System.Drawing.Point(440, 256)
        Me.lbl15_13.Name = "lbl15_13"
        Me.lbl15_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_13.TabIndex = 610
        Me.lbl15_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_4
        '
        Me.lbl15_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_4.ForeColor = System.Drawing.Color.Black
        Me.lbl15_4.Location = New System.Drawing.Point(152, 256)
        Me.lbl15_4.Name = "lbl15_4"
        Me.lbl15_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_4.TabIndex = 610
        Me.lbl15_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_2
        '
        Me.lbl15_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_2.ForeColor = System.Drawing.Color.Black
        Me.lbl15_2.Location = New System.Drawing.Point(88, 256)
        Me.lbl15_2.Name = "lbl15_2"
        Me.lbl15_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_2.TabIndex = 610
        Me.lbl15_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_7
        '
        Me.lbl15_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_7.ForeColor = System.Drawing.Color.Black
        Me.lbl15_7.Location = New System.Drawing.Point(248, 256)
        Me.lbl15_7.Name = "lbl15_7"
        Me.lbl15_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_7.TabIndex = 610
        Me.lbl15_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_6
        '
        Me.lbl15_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_6.ForeColor = System.Drawing.Color.Black
        Me.lbl15_6.Location = New System.Drawing.Point(216, 256)
        Me.lbl15_6.Name = "lbl15_6"
        Me.lbl15_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_6.TabIndex = 610
        Me.lbl15_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_5
        '
        Me.lbl15_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_5.ForeColor = System.Drawing.Color.Black
        Me.lbl15_5.Location = New System.Drawing.Point(184, 256)
        Me.lbl15_5.Name = "lbl15_5"
        Me.lbl15_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_5.TabIndex = 610
        Me.lbl15_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_0
        '
        Me.lbl15_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_0.ForeColor = System.Drawing.Color.Black
        Me.lbl15_0.Location = New System.Drawing.Point(24, 256)
        Me.lbl15_0.Name = "lbl15_0"
        Me.lbl15_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_0.TabIndex = 610
        Me.lbl15_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_3
        '
        Me.lbl15_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_3.ForeColor = System.Drawing.Color.Black
        Me.lbl15_3.Location = New System.Drawing.Point(120, 256)
        Me.lbl15_3.Name = "lbl15_3"
        Me.lbl15_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_3.TabIndex = 610
        Me.lbl15_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_12
        '
        Me.lbl15_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_12.ForeColor = System.Drawing.Color.Black
        Me.lbl15_12.Location = New System.Drawing.Point(408, 256)
        Me.lbl15_12.Name = "lbl15_12"
        Me.lbl15_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_12.TabIndex = 610
        Me.lbl15_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_8
        '
        Me.lbl15_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_8.ForeColor = System.Drawing.Color.Black
        Me.lbl15_8.Location = New System.Drawing.Point(280, 256)
        Me.lbl15_8.Name = "lbl15_8"
        Me.lbl15_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_8.TabIndex = 610
        Me.lbl15_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_14
        '
        Me.lbl15_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_14.ForeColor = System.Drawing.Color.Black
        Me.lbl15_14.Location = New System.Drawing.Point(472, 256)
        Me.lbl15_14.Name = "lbl15_14"
        Me.lbl15_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_14.TabIndex = 610
        Me.lbl15_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_1
        '
        Me.lbl15_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_1.ForeColor = System.Drawing.Color.Black
        Me.lbl15_1.Location = New System.Drawing.Point(56, 256)
        Me.lbl15_1.Name = "lbl15_1"
        Me.lbl15_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_1.TabIndex = 610
        Me.lbl15_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_10
        '
        Me.lbl15_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_10.ForeColor = System.Drawing.Color.Black
        Me.lbl15_10.Location = New System.Drawing.Point(344, 256)
        Me.lbl15_10.Name = "lbl15_10"
        Me.lbl15_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_10.TabIndex = 610
        Me.lbl15_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_9
        '
        Me.lbl15_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_9.ForeColor = System.Drawing.Color.Black
        Me.lbl15_9.Location = New System.Drawing.Point(312, 256)
        Me.lbl15_9.Name = "lbl15_9"
        Me.lbl15_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_9.TabIndex = 610
        Me.lbl15_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_11
        '
        Me.lbl15_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15_11.ForeColor = System.Drawing.Color.Black
        Me.lbl15_11.Location = New System.Drawing.Point(376, 256)
        Me.lbl15_11.Name = "lbl15_11"
        Me.lbl15_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl15_11.TabIndex = 610
        Me.lbl15_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_11
        '
        Me.lbl16_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_11.ForeColor = System.Drawing.Color.Black
        Me.lbl16_11.Location = New System.Drawing.Point(376, 272)
        Me.lbl16_11.Name = "lbl16_11"
        Me.lbl16_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_11.TabIndex = 610
        Me.lbl16_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_9
        '
        Me.lbl16_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_9.ForeColor = System.Drawing.Color.Black
        Me.lbl16_9.Location = New System.Drawing.Point(312, 272)
        Me.lbl16_9.Name = "lbl16_9"
        Me.lbl16_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_9.TabIndex = 610
        Me.lbl16_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_10
        '
        Me.lbl16_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_10.ForeColor = System.Drawing.Color.Black
        Me.lbl16_10.Location = New System.Drawing.Point(344, 272)
        Me.lbl16_10.Name = "lbl16_10"
        Me.lbl16_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_10.TabIndex = 610
        Me.lbl16_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_1
        '
        Me.lbl16_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_1.ForeColor = System.Drawing.Color.Black
        Me.lbl16_1.Location = New System.Drawing.Point(56, 272)
        Me.lbl16_1.Name = "lbl16_1"
        Me.lbl16_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_1.TabIndex = 610
        Me.lbl16_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_14
        '
        Me.lbl16_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_14.ForeColor = System.Drawing.Color.Black
        Me.lbl16_14.Location = New System.Drawing.Point(472, 272)
        Me.lbl16_14.Name = "lbl16_14"
        Me.lbl16_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_14.TabIndex = 610
        Me.lbl16_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_8
        '
        Me.lbl16_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_8.ForeColor = System.Drawing.Color.Black
        Me.lbl16_8.Location = New System.Drawing.Point(280, 272)
        Me.lbl16_8.Name = "lbl16_8"
        Me.lbl16_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_8.TabIndex = 610
        Me.lbl16_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_12
        '
        Me.lbl16_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_12.ForeColor = System.Drawing.Color.Black
        Me.lbl16_12.Location = New System.Drawing.Point(408, 272)
        Me.lbl16_12.Name = "lbl16_12"
        Me.lbl16_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_12.TabIndex = 610
        Me.lbl16_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_13
        '
        Me.lbl16_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_13.ForeColor = System.Drawing.Color.Black
        Me.lbl16_13.Location = New System.Drawing.Point(440, 272)
        Me.lbl16_13.Name = "lbl16_13"
        Me.lbl16_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_13.TabIndex = 610
        Me.lbl16_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_4
        '
        Me.lbl16_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_4.ForeColor = System.Drawing.Color.Black
        Me.lbl16_4.Location = New System.Drawing.Point(152, 272)
        Me.lbl16_4.Name = "lbl16_4"
        Me.lbl16_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_4.TabIndex = 610
        Me.lbl16_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_2
        '
        Me.lbl16_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_2.ForeColor = System.Drawing.Color.Black
        Me.lbl16_2.Location = New System.Drawing.Point(88, 272)
        Me.lbl16_2.Name = "lbl16_2"
        Me.lbl16_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_2.TabIndex = 610
        Me.lbl16_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_7
        '
        Me.lbl16_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_7.ForeColor = System.Drawing.Color.Black
        Me.lbl16_7.Location = New System.Drawing.Point(248, 272)
        Me.lbl16_7.Name = "lbl16_7"
        Me.lbl16_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_7.TabIndex = 610
        Me.lbl16_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_6
        '
        Me.lbl16_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_6.ForeColor = System.Drawing.Color.Black
        Me.lbl16_6.Location = New System.Drawing.Point(216, 272)
        Me.lbl16_6.Name = "lbl16_6"
        Me.lbl16_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_6.TabIndex = 610
        Me.lbl16_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_5
        '
        Me.lbl16_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_5.ForeColor = System.Drawing.Color.Black
        Me.lbl16_5.Location = New System.Drawing.Point(184, 272)
        Me.lbl16_5.Name = "lbl16_5"
        Me.lbl16_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_5.TabIndex = 610
        Me.lbl16_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_0
        '
        Me.lbl16_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_0.ForeColor = System.Drawing.Color.Black
        Me.lbl16_0.Location = New System.Drawing.Point(24, 272)
        Me.lbl16_0.Name = "lbl16_0"
        Me.lbl16_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_0.TabIndex = 610
        Me.lbl16_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16_3
        '
        Me.lbl16_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16_3.ForeColor = System.Drawing.Color.Black
        Me.lbl16_3.Location = New System.Drawing.Point(120, 272)
        Me.lbl16_3.Name = "lbl16_3"
        Me.lbl16_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl16_3.TabIndex = 610
        Me.lbl16_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_0
        '
        Me.lbl17_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_0.ForeColor = System.Drawing.Color.Black
        Me.lbl17_0.Location = New System.Drawing.Point(24, 288)
        Me.lbl17_0.Name = "lbl17_0"
        Me.lbl17_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_0.TabIndex = 610
        Me.lbl17_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_3
        '
        Me.lbl17_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_3.ForeColor = System.Drawing.Color.Black
        Me.lbl17_3.Location = New System.Drawing.Point(120, 288)
        Me.lbl17_3.Name = "lbl17_3"
        Me.lbl17_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_3.TabIndex = 610
        Me.lbl17_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_5
        '
        Me.lbl17_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17_5.ForeColor = System.Drawing.Color.Black
        Me.lbl17_5.Location = New System.Drawing.Point(184, 288)
        Me.lbl17_5.Name = "lbl17_5"
        Me.lbl17_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl17_5.TabIndex = 610
        Me.lbl17_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_6
        '
        Me.lbl17_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

#End Region

End Class
