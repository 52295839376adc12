Partial Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lbl25_27
        '
        Me.lbl25_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_27.ForeColor = System.Drawing.Color.Black
        Me.lbl25_27.Location = New System.Drawing.Point(552, 364)
        Me.lbl25_27.Name = "lbl25_27"
        Me.lbl25_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_27.TabIndex = 394
        Me.lbl25_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_28
        '
        Me.lbl25_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_28.ForeColor = System.Drawing.Color.Black
        Me.lbl25_28.Location = New System.Drawing.Point(528, 364)
        Me.lbl25_28.Name = "lbl25_28"
        Me.lbl25_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_28.TabIndex = 394
        Me.lbl25_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_29
        '
        Me.lbl25_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_29.ForeColor = System.Drawing.Color.Black
        Me.lbl25_29.Location = New System.Drawing.Point(504, 364)
        Me.lbl25_29.Name = "lbl25_29"
        Me.lbl25_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_29.TabIndex = 394
        Me.lbl25_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_30
        '
        Me.lbl25_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_30.ForeColor = System.Drawing.Color.Black
        Me.lbl25_30.Location = New System.Drawing.Point(480, 364)
        Me.lbl25_30.Name = "lbl25_30"
        Me.lbl25_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_30.TabIndex = 394
        Me.lbl25_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_31
        '
        Me.lbl25_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_31.ForeColor = System.Drawing.Color.Black
        Me.lbl25_31.Location = New System.Drawing.Point(456, 364)
        Me.lbl25_31.Name = "lbl25_31"
        Me.lbl25_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_31.TabIndex = 394
        Me.lbl25_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_32
        '
        Me.lbl25_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_32.ForeColor = System.Drawing.Color.Black
        Me.lbl25_32.Location = New System.Drawing.Point(432, 364)
        Me.lbl25_32.Name = "lbl25_32"
        Me.lbl25_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_32.TabIndex = 394
        Me.lbl25_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_33
        '
        Me.lbl25_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_33.ForeColor = System.Drawing.Color.Black
        Me.lbl25_33.Location = New System.Drawing.Point(408, 364)
        Me.lbl25_33.Name = "lbl25_33"
        Me.lbl25_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_33.TabIndex = 394
        Me.lbl25_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_34
        '
        Me.lbl25_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_34.ForeColor = System.Drawing.Color.Black
        Me.lbl25_34.Location = New System.Drawing.Point(384, 364)
        Me.lbl25_34.Name = "lbl25_34"
        Me.lbl25_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_34.TabIndex = 394
        Me.lbl25_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_35
        '
        Me.lbl25_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_35.ForeColor = System.Drawing.Color.Black
        Me.lbl25_35.Location = New System.Drawing.Point(360, 364)
        Me.lbl25_35.Name = "lbl25_35"
        Me.lbl25_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_35.TabIndex = 394
        Me.lbl25_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_36
        '
        Me.lbl25_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_36.ForeColor = System.Drawing.Color.Black
        Me.lbl25_36.Location = New System.Drawing.Point(336, 364)
        Me.lbl25_36.Name = "lbl25_36"
        Me.lbl25_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_36.TabIndex = 394
        Me.lbl25_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_37
        '
        Me.lbl25_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_37.ForeColor = System.Drawing.Color.Black
        Me.lbl25_37.Location = New System.Drawing.Point(312, 364)
        Me.lbl25_37.Name = "lbl25_37"
        Me.lbl25_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_37.TabIndex = 394
        Me.lbl25_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_38
        '
        Me.lbl25_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_38.ForeColor = System.Drawing.Color.Black
        Me.lbl25_38.Location = New System.Drawing.Point(288, 364)
        Me.lbl25_38.Name = "lbl25_38"
        Me.lbl25_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_38.TabIndex = 394
        Me.lbl25_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_39
        '
        Me.lbl25_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_39.ForeColor = System.Drawing.Color.Black
        Me.lbl25_39.Location = New System.Drawing.Point(264, 364)
        Me.lbl25_39.Name = "lbl25_39"
        Me.lbl25_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_39.TabIndex = 394
        Me.lbl25_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_40
        '
        Me.lbl25_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_40.ForeColor = System.Drawing.Color.Black
        Me.lbl25_40.Location = New System.Drawing.Point(240, 364)
        Me.lbl25_40.Name = "lbl25_40"
        Me.lbl25_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_40.TabIndex = 394
        Me.lbl25_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_41
        '
        Me.lbl25_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_41.ForeColor = System.Drawing.Color.Black
        Me.lbl25_41.Location = New System.Drawing.Point(216, 364)
        Me.lbl25_41.Name = "lbl25_41"
        Me.lbl25_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_41.TabIndex = 394
        Me.lbl25_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_42
        '
        Me.lbl25_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_42.ForeColor = System.Drawing.Color.Black
        Me.lbl25_42.Location = New System.Drawing.Point(192, 364)
        Me.lbl25_42.Name = "lbl25_42"
        Me.lbl25_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_42.TabIndex = 394
        Me.lbl25_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_43
        '
        Me.lbl25_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_43.ForeColor = System.Drawing.Color.Black
        Me.lbl25_43.Location = New System.Drawing.Point(168, 364)
        Me.lbl25_43.Name = "lbl25_43"
        Me.lbl25_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_43.TabIndex = 394
        Me.lbl25_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_44
        '
        Me.lbl25_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_44.ForeColor = System.Drawing.Color.Black
        Me.lbl25_44.Location = New System.Drawing.Point(144, 364)
        Me.lbl25_44.Name = "lbl25_44"
        Me.lbl25_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_44.TabIndex = 394
        Me.lbl25_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_45
        '
        Me.lbl25_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_45.ForeColor = System.Drawing.Color.Black
        Me.lbl25_45.Location = New System.Drawing.Point(120, 364)
        Me.lbl25_45.Name = "lbl25_45"
        Me.lbl25_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_45.TabIndex = 394
        Me.lbl25_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_46
        '
        Me.lbl25_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_46.ForeColor = System.Drawing.Color.Black
        Me.lbl25_46.Location = New System.Drawing.Point(96, 364)
        Me.lbl25_46.Name = "lbl25_46"
        Me.lbl25_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_46.TabIndex = 394
        Me.lbl25_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_47
        '
        Me.lbl25_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_47.ForeColor = System.Drawing.Color.Black
        Me.lbl25_47.Location = New System.Drawing.Point(72, 364)
        Me.lbl25_47.Name = "lbl25_47"
        Me.lbl25_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_47.TabIndex = 394
        Me.lbl25_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_48
        '
        Me.lbl25_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_48.ForeColor = System.Drawing.Color.Black
        Me.lbl25_48.Location = New System.Drawing.Point(48, 364)
        Me.lbl25_48.Name = "lbl25_48"
        Me.lbl25_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_48.TabIndex = 394
        Me.lbl25_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_49
        '
        Me.lbl25_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_49.ForeColor = System.Drawing.Color.Black
        Me.lbl25_49.Location = New System.Drawing.Point(24, 364)
        Me.lbl25_49.Name = "lbl25_49"
        Me.lbl25_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl25_49.TabIndex = 394
        Me.lbl25_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_26
        '
        Me.lbl24_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_26.ForeColor = System.Drawing.Color.Black
        Me.lbl24_26.Location = New System.Drawing.Point(576, 350)
        Me.lbl24_26.Name = "lbl24_26"
        Me.lbl24_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_26.TabIndex = 394
        Me.lbl24_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_27
        '
        Me.lbl24_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_27.ForeColor = System.Drawing.Color.Black
        Me.lbl24_27.Location = New System.Drawing.Point(552, 350)
        Me.lbl24_27.Name = "lbl24_27"
        Me.lbl24_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_27.TabIndex = 394
        Me.lbl24_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_28
        '
        Me.lbl24_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_28.ForeColor = System.Drawing.Color.Black
        Me.lbl24_28.Location = New System.Drawing.Point(528, 350)
        Me.lbl24_28.Name = "lbl24_28"
        Me.lbl24_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_28.TabIndex = 394
        Me.lbl24_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_29
        '
        Me.lbl24_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_29.ForeColor = System.Drawing.Color.Black
        Me.lbl24_29.Location = New System.Drawing.Point(504, 350)
        Me.lbl24_29.Name = "lbl24_29"
        Me.lbl24_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_29.TabIndex = 394
        Me.lbl24_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_30
        '
        Me.lbl24_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_30.ForeColor = System.Drawing.Color.Black
        Me.lbl24_30.Location = New System.Drawing.Point(480, 350)
        Me.lbl24_30.Name = "lbl24_30"
        Me.lbl24_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_30.TabIndex = 394
        Me.lbl24_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_31
        '
        Me.lbl24_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_31.ForeColor = System.Drawing.Color.Black
        Me.lbl24_31.Location = New System.Drawing.Point(456, 350)
        Me.lbl24_31.Name = "lbl24_31"
        Me.lbl24_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_31.TabIndex = 394
        Me.lbl24_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_32
        '
        Me.lbl24_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_32.ForeColor = System.Drawing.Color.Black
        Me.lbl24_32.Location = New System.Drawing.Point(432, 350)
        Me.lbl24_32.Name = "lbl24_32"
        Me.lbl24_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_32.TabIndex = 394
        Me.lbl24_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_33
        '
        Me.lbl24_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_33.ForeColor = System.Drawing.Color.Black
        Me.lbl24_33.Location = New System.Drawing.Point(408, 350)
        Me.lbl24_33.Name = "lbl24_33"
        Me.lbl24_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_33.TabIndex = 394
        Me.lbl24_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_34
        '
        Me.lbl24_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_34.ForeColor = System.Drawing.Color.Black
        Me.lbl24_34.Location = New System.Drawing.Point(384, 350)
        Me.lbl24_34.Name = "lbl24_34"
        Me.lbl24_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_34.TabIndex = 394
        Me.lbl24_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_35
        '
        Me.lbl24_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_35.ForeColor = System.Drawing.Color.Black
        Me.lbl24_35.Location = New System.Drawing.Point(360, 350)
        Me.lbl24_35.Name = "lbl24_35"
        Me.lbl24_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_35.TabIndex = 394
        Me.lbl24_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_36
        '
        Me.lbl24_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_36.ForeColor = System.Drawing.Color.Black
        Me.lbl24_36.Location = New System.Drawing.Point(336, 350)
        Me.lbl24_36.Name = "lbl24_36"
        Me.lbl24_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_36.TabIndex = 394
        Me.lbl24_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_37
        '
        Me.lbl24_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_37.ForeColor = System.Drawing.Color.Black
        Me.lbl24_37.Location = New System.Drawing.Point(312, 350)
        Me.lbl24_37.Name = "lbl24_37"
        Me.lbl24_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_37.TabIndex = 394
        Me.lbl24_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_38
        '
        Me.lbl24_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_38.ForeColor = System.Drawing.Color.Black
        Me.lbl24_38.Location = New System.Drawing.Point(288, 350)
        Me.lbl24_38.Name = "lbl24_38"
        Me.lbl24_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_38.TabIndex = 394
        Me.lbl24_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_39
        '
        Me.lbl24_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_39.ForeColor = System.Drawing.Color.Black
        Me.lbl24_39.Location = New System.Drawing.Point(264, 350)
        Me.lbl24_39.Name = "lbl24_39"
        Me.lbl24_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_39.TabIndex = 394
        Me.lbl24_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_40
        '
        Me.lbl24_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_40.ForeColor = System.Drawing.Color.Black
        Me.lbl24_40.Location = New System.Drawing.Point(240, 350)
        Me.lbl24_40.Name = "lbl24_40"
        Me.lbl24_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_40.TabIndex = 394
        Me.lbl24_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_41
        '
        Me.lbl24_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_41.ForeColor = System.Drawing.Color.Black
        Me.lbl24_41.Location = New System.Drawing.Point(216, 350)
        Me.lbl24_41.Name = "lbl24_41"
        Me.lbl24_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_41.TabIndex = 394
        Me.lbl24_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_42
        '
        Me.lbl24_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_42.ForeColor = System.Drawing.Color.Black
        Me.lbl24_42.Location = New System.Drawing.Point(192, 350)
        Me.lbl24_42.Name = "lbl24_42"
        Me.lbl24_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_42.TabIndex = 394
        Me.lbl24_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_43
        '
        Me.lbl24_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_43.ForeColor = System.Drawing.Color.Black
        Me.lbl24_43.Location = New System.Drawing.Point(168, 350)
        Me.lbl24_43.Name = "lbl24_43"
        Me.lbl24_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_43.TabIndex = 394
        Me.lbl24_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_44
        '
        Me.lbl24_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_44.ForeColor = System.Drawing.Color.Black
        Me.lbl24_44.Location = New System.Drawing.Point(144, 350)
        Me.lbl24_44.Name = "lbl24_44"
        Me.lbl24_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_44.TabIndex = 394
        Me.lbl24_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_45
        '
        Me.lbl24_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_45.ForeColor = System.Drawing.Color.Black
        Me.lbl24_45.Location = New System.Drawing.Point(120, 350)
        Me.lbl24_45.Name = "lbl24_45"
        Me.lbl24_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_45.TabIndex = 394
        Me.lbl24_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_46
        '
        Me.lbl24_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_46.ForeColor = System.Drawing.Color.Black
        Me.lbl24_46.Location = New System.Drawing.Point(96, 350)
        Me.lbl24_46.Name = "lbl24_46"
        Me.lbl24_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_46.TabIndex = 394
        Me.lbl24_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_47
        '
        Me.lbl24_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_47.ForeColor = System.Drawing.Color.Black
        Me.lbl24_47.Location = New System.Drawing.Point(72, 350)
        Me.lbl24_47.Name = "lbl24_47"
        Me.lbl24_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_47.TabIndex = 394
        Me.lbl24_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_48
        '
        Me.lbl24_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_48.ForeColor = System.Drawing.Color.Black
        Me.lbl24_48.Location = New System.Drawing.Point(48, 350)
        Me.lbl24_48.Name = "lbl24_48"
        Me.lbl24_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_48.TabIndex = 394
        Me.lbl24_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_49
        '
        Me.lbl24_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl24_49.ForeColor = System.Drawing.Color.Black
        Me.lbl24_49.Location = New System.Drawing.Point(24, 350)
        Me.lbl24_49.Name = "lbl24_49"
        Me.lbl24_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl24_49.TabIndex = 394
        Me.lbl24_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_24
        '
        Me.lbl23_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_24.ForeColor = System.Drawing.Color.Black
        Me.lbl23_24.Location = New System.Drawing.Point(624, 336)
        Me.lbl23_24.Name = "lbl23_24"
        Me.lbl23_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_24.TabIndex = 394
        Me.lbl23_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_25
        '
        Me.lbl23_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_25.ForeColor = System.Drawing.Color.Black
        Me.lbl23_25.Location = New System.Drawing.Point(600, 336)
        Me.lbl23_25.Name = "lbl23_25"
        Me.lbl23_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_25.TabIndex = 394
        Me.lbl23_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_26
        '
        Me.lbl23_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_26.ForeColor = System.Drawing.Color.Black
        Me.lbl23_26.Location = New System.Drawing.Point(576, 336)
        Me.lbl23_26.Name = "lbl23_26"
        Me.lbl23_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_26.TabIndex = 394
        Me.lbl23_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_27
        '
        Me.lbl23_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_27.ForeColor = System.Drawing.Color.Black
        Me.lbl23_27.Location = New System.Drawing.Point(552, 336)
        Me.lbl23_27.Name = "lbl23_27"
        Me.lbl23_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_27.TabIndex = 394
        Me.lbl23_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_28
        '
        Me.lbl23_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_28.ForeColor = System.Drawing.Color.Black
        Me.lbl23_28.Location = New System.Drawing.Point(528, 336)
        Me.lbl23_28.Name = "lbl23_28"
        Me.lbl23_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_28.TabIndex = 394
        Me.lbl23_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_29
        '
        Me.lbl23_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_29.ForeColor = System.Drawing.Color.Black
        Me.lbl23_29.Location = New System.Drawing.Point(504, 336)
        Me.lbl23_29.Name = "lbl23_29"
        Me.lbl23_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_29.TabIndex = 394
        Me.lbl23_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_30
        '
        Me.lbl23_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_30.ForeColor = System.Drawing.Color.Black
        Me.lbl23_30.Location = New System.Drawing.Point(480, 336)
        Me.lbl23_30.Name = "lbl23_30"
        Me.lbl23_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_30.TabIndex = 394
        Me.lbl23_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_31
        '
        Me.lbl23_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_31.ForeColor = System.Drawing.Color.Black
        Me.lbl23_31.Location = New System.Drawing.Point(456, 336)
        Me.lbl23_31.Name = "lbl23_31"
        Me.lbl23_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_31.TabIndex = 394
        Me.lbl23_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_32
        '
        Me.lbl23_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_32.ForeColor = System.Drawing.Color.Black
        Me.lbl23_32.Location = New System.Drawing.Point(432, 336)
        Me.lbl23_32.Name = "lbl23_32"
        Me.lbl23_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_32.TabIndex = 394
        Me.lbl23_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_33
        '
        Me.lbl23_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_33.ForeColor = System.Drawing.Color.Black
        Me.lbl23_33.Location = New System.Drawing.Point(408, 336)
        Me.lbl23_33.Name = "lbl23_33"
        Me.lbl23_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_33.TabIndex = 394
        Me.lbl23_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_34
        '
        Me.lbl23_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_34.ForeColor = System.Drawing.Color.Black
        Me.lbl23_34.Location = New System.Drawing.Point(384, 336)
        Me.lbl23_34.Name = "lbl23_34"
        Me.lbl23_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_34.TabIndex = 394
        Me.lbl23_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_35
        '
        Me.lbl23_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_35.ForeColor = System.Drawing.Color.Black
        Me.lbl23_35.Location = New System.Drawing.Point(360, 336)
        Me.lbl23_35.Name = "lbl23_35"
        Me.lbl23_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_35.TabIndex = 394
        Me.lbl23_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_36
        '
        Me.lbl23_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_36.ForeColor = System.Drawing.Color.Black
        Me.lbl23_36.Location = New System.Drawing.Point(336, 336)
        Me.lbl23_36.Name = "lbl23_36"
        Me.lbl23_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_36.TabIndex = 394
        Me.lbl23_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_37
        '
        Me.lbl23_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_37.ForeColor = System.Drawing.Color.Black
        Me.lbl23_37.Location = New System.Drawing.Point(312, 336)
        Me.lbl23_37.Name = "lbl23_37"
        Me.lbl23_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_37.TabIndex = 394
        Me.lbl23_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_38
        '
        Me.lbl23_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_38.ForeColor = System.Drawing.Color.Black
        Me.lbl23_38.Location = New System.Drawing.Point(288, 336)
        Me.lbl23_38.Name = "lbl23_38"
        Me.lbl23_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_38.TabIndex = 394
        Me.lbl23_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_39
        '
        Me.lbl23_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_39.ForeColor = System.Drawing.Color.Black
        Me.lbl23_39.Location = New System.Drawing.Point(264, 336)
        Me.lbl23_39.Name = "lbl23_39"
        Me.lbl23_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_39.TabIndex = 394
        Me.lbl23_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_40
        '
        Me.lbl23_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_40.ForeColor = System.Drawing.Color.Black
        Me.lbl23_40.Location = New System.Drawing.Point(240, 336)
        Me.lbl23_40.Name = "lbl23_40"
        Me.lbl23_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_40.TabIndex = 394
        Me.lbl23_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_41
        '
        Me.lbl23_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_41.ForeColor = System.Drawing.Color.Black
        Me.lbl23_41.Location = New System.Drawing.Point(216, 336)
        Me.lbl23_41.Name = "lbl23_41"
        Me.lbl23_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_41.TabIndex = 394
        Me.lbl23_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_42
        '
        Me.lbl23_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_42.ForeColor = System.Drawing.Color.Black
        Me.lbl23_42.Location = New System.Drawing.Point(192, 336)
        Me.lbl23_42.Name = "lbl23_42"
        Me.lbl23_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_42.TabIndex = 394
        Me.lbl23_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_43
        '
        Me.lbl23_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_43.ForeColor = System.Drawing.Color.Black
        Me.lbl23_43.Location = New System.Drawing.Point(168, 336)
        Me.lbl23_43.Name = "lbl23_43"
        Me.lbl23_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_43.TabIndex = 394
        Me.lbl23_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_44
        '
        Me.lbl23_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_44.ForeColor = System.Drawing.Color.Black
        Me.lbl23_44.Location = New System.Drawing.Point(144, 336)
        Me.lbl23_44.Name = "lbl23_44"
        Me.lbl23_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_44.TabIndex = 394
        Me.lbl23_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_45
        '
        Me.lbl23_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_45.ForeColor = System.Drawing.Color.Black
        Me.lbl23_45.Location = New System.Drawing.Point(120, 336)
        Me.lbl23_45.Name = "lbl23_45"
        Me.lbl23_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_45.TabIndex = 394
        Me.lbl23_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_46
        '
        Me.lbl23_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_46.ForeColor = System.Drawing.Color.Black
        Me.lbl23_46.Location = New System.Drawing.Point(96, 336)
        Me.lbl23_46.Name = "lbl23_46"
        Me.lbl23_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_46.TabIndex = 394
        Me.lbl23_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_47
        '
        Me.lbl23_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_47.ForeColor = System.Drawing.Color.Black
        Me.lbl23_47.Location = New System.Drawing.Point(72, 336)
        Me.lbl23_47.Name = "lbl23_47"
        Me.lbl23_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_47.TabIndex = 394
        Me.lbl23_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_48
        '
        Me.lbl23_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_48.ForeColor = System.Drawing.Color.Black
        Me.lbl23_48.Location = New System.Drawing.Point(48, 336)
        Me.lbl23_48.Name = "lbl23_48"
        Me.lbl23_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_48.TabIndex = 394
        Me.lbl23_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_49
        '
        Me.lbl23_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl23_49.ForeColor = System.Drawing.Color.Black
        Me.lbl23_49.Location = New System.Drawing.Point(24, 336)
        Me.lbl23_49.Name = "lbl23_49"
        Me.lbl23_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl23_49.TabIndex = 394
        Me.lbl23_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_23
        '
        Me.lbl22_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_23.ForeColor = System.Drawing.Color.Black
        Me.lbl22_23.Location = New System.Drawing.Point(648, 322)
        Me.lbl22_23.Name = "lbl22_23"
        Me.lbl22_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_23.TabIndex = 394
        Me.lbl22_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_24
        '
        Me.lbl22_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_24.ForeColor = System.Drawing.Color.Black
        Me.lbl22_24.Location = New System.Drawing.Point(624, 322)
        Me.lbl22_24.Name = "lbl22_24"
        Me.lbl22_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_24.TabIndex = 394
        Me.lbl22_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_25
        '
        Me.lbl22_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_25.ForeColor = System.Drawing.Color.Black
        Me.lbl22_25.Location = New System.Drawing.Point(600, 322)
        Me.lbl22_25.Name = "lbl22_25"
        Me.lbl22_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_25.TabIndex = 394
        Me.lbl22_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_26
        '
        Me.lbl22_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_26.ForeColor = System.Drawing.Color.Black
        Me.lbl22_26.Location = New System.Drawing.Point(576, 322)
        Me.lbl22_26.Name = "lbl22_26"
        Me.lbl22_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_26.TabIndex = 394
        Me.lbl22_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_27
        '
        Me.lbl22_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_27.ForeColor = System.Drawing.Color.Black
        Me.lbl22_27.Location = New System.Drawing.Point(552, 322)
        Me.lbl22_27.Name = "lbl22_27"
        Me.lbl22_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_27.TabIndex = 394
        Me.lbl22_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_28
        '
        Me.lbl22_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_28.ForeColor = System.Drawing.Color.Black
        Me.lbl22_28.Location = New System.Drawing.Point(528, 322)
        Me.lbl22_28.Name = "lbl22_28"
    End Sub

End Class
