Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'lbl22_28
        '
        Me.lbl22_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_28.TabIndex = 394
        Me.lbl22_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_29
        '
        Me.lbl22_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_29.ForeColor = System.Drawing.Color.Black
        Me.lbl22_29.Location = New System.Drawing.Point(504, 322)
        Me.lbl22_29.Name = "lbl22_29"
        Me.lbl22_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_29.TabIndex = 394
        Me.lbl22_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_30
        '
        Me.lbl22_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_30.ForeColor = System.Drawing.Color.Black
        Me.lbl22_30.Location = New System.Drawing.Point(480, 322)
        Me.lbl22_30.Name = "lbl22_30"
        Me.lbl22_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_30.TabIndex = 394
        Me.lbl22_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_31
        '
        Me.lbl22_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_31.ForeColor = System.Drawing.Color.Black
        Me.lbl22_31.Location = New System.Drawing.Point(456, 322)
        Me.lbl22_31.Name = "lbl22_31"
        Me.lbl22_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_31.TabIndex = 394
        Me.lbl22_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_32
        '
        Me.lbl22_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_32.ForeColor = System.Drawing.Color.Black
        Me.lbl22_32.Location = New System.Drawing.Point(432, 322)
        Me.lbl22_32.Name = "lbl22_32"
        Me.lbl22_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_32.TabIndex = 394
        Me.lbl22_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_33
        '
        Me.lbl22_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_33.ForeColor = System.Drawing.Color.Black
        Me.lbl22_33.Location = New System.Drawing.Point(408, 322)
        Me.lbl22_33.Name = "lbl22_33"
        Me.lbl22_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_33.TabIndex = 394
        Me.lbl22_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_34
        '
        Me.lbl22_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_34.ForeColor = System.Drawing.Color.Black
        Me.lbl22_34.Location = New System.Drawing.Point(384, 322)
        Me.lbl22_34.Name = "lbl22_34"
        Me.lbl22_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_34.TabIndex = 394
        Me.lbl22_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_35
        '
        Me.lbl22_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_35.ForeColor = System.Drawing.Color.Black
        Me.lbl22_35.Location = New System.Drawing.Point(360, 322)
        Me.lbl22_35.Name = "lbl22_35"
        Me.lbl22_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_35.TabIndex = 394
        Me.lbl22_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_36
        '
        Me.lbl22_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_36.ForeColor = System.Drawing.Color.Black
        Me.lbl22_36.Location = New System.Drawing.Point(336, 322)
        Me.lbl22_36.Name = "lbl22_36"
        Me.lbl22_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_36.TabIndex = 394
        Me.lbl22_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_37
        '
        Me.lbl22_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_37.ForeColor = System.Drawing.Color.Black
        Me.lbl22_37.Location = New System.Drawing.Point(312, 322)
        Me.lbl22_37.Name = "lbl22_37"
        Me.lbl22_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_37.TabIndex = 394
        Me.lbl22_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_38
        '
        Me.lbl22_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_38.ForeColor = System.Drawing.Color.Black
        Me.lbl22_38.Location = New System.Drawing.Point(288, 322)
        Me.lbl22_38.Name = "lbl22_38"
        Me.lbl22_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_38.TabIndex = 394
        Me.lbl22_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_39
        '
        Me.lbl22_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_39.ForeColor = System.Drawing.Color.Black
        Me.lbl22_39.Location = New System.Drawing.Point(264, 322)
        Me.lbl22_39.Name = "lbl22_39"
        Me.lbl22_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_39.TabIndex = 394
        Me.lbl22_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_40
        '
        Me.lbl22_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_40.ForeColor = System.Drawing.Color.Black
        Me.lbl22_40.Location = New System.Drawing.Point(240, 322)
        Me.lbl22_40.Name = "lbl22_40"
        Me.lbl22_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_40.TabIndex = 394
        Me.lbl22_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_41
        '
        Me.lbl22_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_41.ForeColor = System.Drawing.Color.Black
        Me.lbl22_41.Location = New System.Drawing.Point(216, 322)
        Me.lbl22_41.Name = "lbl22_41"
        Me.lbl22_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_41.TabIndex = 394
        Me.lbl22_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_42
        '
        Me.lbl22_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_42.ForeColor = System.Drawing.Color.Black
        Me.lbl22_42.Location = New System.Drawing.Point(192, 322)
        Me.lbl22_42.Name = "lbl22_42"
        Me.lbl22_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_42.TabIndex = 394
        Me.lbl22_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_43
        '
        Me.lbl22_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_43.ForeColor = System.Drawing.Color.Black
        Me.lbl22_43.Location = New System.Drawing.Point(168, 322)
        Me.lbl22_43.Name = "lbl22_43"
        Me.lbl22_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_43.TabIndex = 394
        Me.lbl22_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_44
        '
        Me.lbl22_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_44.ForeColor = System.Drawing.Color.Black
        Me.lbl22_44.Location = New System.Drawing.Point(144, 322)
        Me.lbl22_44.Name = "lbl22_44"
        Me.lbl22_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_44.TabIndex = 394
        Me.lbl22_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_45
        '
        Me.lbl22_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_45.ForeColor = System.Drawing.Color.Black
        Me.lbl22_45.Location = New System.Drawing.Point(120, 322)
        Me.lbl22_45.Name = "lbl22_45"
        Me.lbl22_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_45.TabIndex = 394
        Me.lbl22_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_46
        '
        Me.lbl22_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_46.ForeColor = System.Drawing.Color.Black
        Me.lbl22_46.Location = New System.Drawing.Point(96, 322)
        Me.lbl22_46.Name = "lbl22_46"
        Me.lbl22_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_46.TabIndex = 394
        Me.lbl22_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_47
        '
        Me.lbl22_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_47.ForeColor = System.Drawing.Color.Black
        Me.lbl22_47.Location = New System.Drawing.Point(72, 322)
        Me.lbl22_47.Name = "lbl22_47"
        Me.lbl22_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_47.TabIndex = 394
        Me.lbl22_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_48
        '
        Me.lbl22_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_48.ForeColor = System.Drawing.Color.Black
        Me.lbl22_48.Location = New System.Drawing.Point(48, 322)
        Me.lbl22_48.Name = "lbl22_48"
        Me.lbl22_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_48.TabIndex = 394
        Me.lbl22_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_49
        '
        Me.lbl22_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl22_49.ForeColor = System.Drawing.Color.Black
        Me.lbl22_49.Location = New System.Drawing.Point(24, 322)
        Me.lbl22_49.Name = "lbl22_49"
        Me.lbl22_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl22_49.TabIndex = 394
        Me.lbl22_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_22
        '
        Me.lbl21_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_22.ForeColor = System.Drawing.Color.Black
        Me.lbl21_22.Location = New System.Drawing.Point(672, 308)
        Me.lbl21_22.Name = "lbl21_22"
        Me.lbl21_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_22.TabIndex = 394
        Me.lbl21_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_23
        '
        Me.lbl21_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_23.ForeColor = System.Drawing.Color.Black
        Me.lbl21_23.Location = New System.Drawing.Point(648, 308)
        Me.lbl21_23.Name = "lbl21_23"
        Me.lbl21_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_23.TabIndex = 394
        Me.lbl21_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_24
        '
        Me.lbl21_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_24.ForeColor = System.Drawing.Color.Black
        Me.lbl21_24.Location = New System.Drawing.Point(624, 308)
        Me.lbl21_24.Name = "lbl21_24"
        Me.lbl21_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_24.TabIndex = 394
        Me.lbl21_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_25
        '
        Me.lbl21_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_25.ForeColor = System.Drawing.Color.Black
        Me.lbl21_25.Location = New System.Drawing.Point(600, 308)
        Me.lbl21_25.Name = "lbl21_25"
        Me.lbl21_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_25.TabIndex = 394
        Me.lbl21_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_26
        '
        Me.lbl21_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_26.ForeColor = System.Drawing.Color.Black
        Me.lbl21_26.Location = New System.Drawing.Point(576, 308)
        Me.lbl21_26.Name = "lbl21_26"
        Me.lbl21_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_26.TabIndex = 394
        Me.lbl21_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_27
        '
        Me.lbl21_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_27.ForeColor = System.Drawing.Color.Black
        Me.lbl21_27.Location = New System.Drawing.Point(552, 308)
        Me.lbl21_27.Name = "lbl21_27"
        Me.lbl21_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_27.TabIndex = 394
        Me.lbl21_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_28
        '
        Me.lbl21_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_28.ForeColor = System.Drawing.Color.Black
        Me.lbl21_28.Location = New System.Drawing.Point(528, 308)
        Me.lbl21_28.Name = "lbl21_28"
        Me.lbl21_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_28.TabIndex = 394
        Me.lbl21_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_29
        '
        Me.lbl21_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_29.ForeColor = System.Drawing.Color.Black
        Me.lbl21_29.Location = New System.Drawing.Point(504, 308)
        Me.lbl21_29.Name = "lbl21_29"
        Me.lbl21_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_29.TabIndex = 394
        Me.lbl21_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_30
        '
        Me.lbl21_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_30.ForeColor = System.Drawing.Color.Black
        Me.lbl21_30.Location = New System.Drawing.Point(480, 308)
        Me.lbl21_30.Name = "lbl21_30"
        Me.lbl21_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_30.TabIndex = 394
        Me.lbl21_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_31
        '
        Me.lbl21_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_31.ForeColor = System.Drawing.Color.Black
        Me.lbl21_31.Location = New System.Drawing.Point(456, 308)
        Me.lbl21_31.Name = "lbl21_31"
        Me.lbl21_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_31.TabIndex = 394
        Me.lbl21_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_32
        '
        Me.lbl21_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_32.ForeColor = System.Drawing.Color.Black
        Me.lbl21_32.Location = New System.Drawing.Point(432, 308)
        Me.lbl21_32.Name = "lbl21_32"
        Me.lbl21_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_32.TabIndex = 394
        Me.lbl21_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_33
        '
        Me.lbl21_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_33.ForeColor = System.Drawing.Color.Black
        Me.lbl21_33.Location = New System.Drawing.Point(408, 308)
        Me.lbl21_33.Name = "lbl21_33"
        Me.lbl21_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_33.TabIndex = 394
        Me.lbl21_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_34
        '
        Me.lbl21_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_34.ForeColor = System.Drawing.Color.Black
        Me.lbl21_34.Location = New System.Drawing.Point(384, 308)
        Me.lbl21_34.Name = "lbl21_34"
        Me.lbl21_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_34.TabIndex = 394
        Me.lbl21_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_35
        '
        Me.lbl21_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_35.ForeColor = System.Drawing.Color.Black
        Me.lbl21_35.Location = New System.Drawing.Point(360, 308)
        Me.lbl21_35.Name = "lbl21_35"
        Me.lbl21_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_35.TabIndex = 394
        Me.lbl21_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_36
        '
        Me.lbl21_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_36.ForeColor = System.Drawing.Color.Black
        Me.lbl21_36.Location = New System.Drawing.Point(336, 308)
        Me.lbl21_36.Name = "lbl21_36"
        Me.lbl21_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_36.TabIndex = 394
        Me.lbl21_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_37
        '
        Me.lbl21_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_37.ForeColor = System.Drawing.Color.Black
        Me.lbl21_37.Location = New System.Drawing.Point(312, 308)
        Me.lbl21_37.Name = "lbl21_37"
        Me.lbl21_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_37.TabIndex = 394
        Me.lbl21_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_38
        '
        Me.lbl21_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_38.ForeColor = System.Drawing.Color.Black
        Me.lbl21_38.Location = New System.Drawing.Point(288, 308)
        Me.lbl21_38.Name = "lbl21_38"
        Me.lbl21_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_38.TabIndex = 394
        Me.lbl21_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_39
        '
        Me.lbl21_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_39.ForeColor = System.Drawing.Color.Black
        Me.lbl21_39.Location = New System.Drawing.Point(264, 308)
        Me.lbl21_39.Name = "lbl21_39"
        Me.lbl21_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_39.TabIndex = 394
        Me.lbl21_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_40
        '
        Me.lbl21_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_40.ForeColor = System.Drawing.Color.Black
        Me.lbl21_40.Location = New System.Drawing.Point(240, 308)
        Me.lbl21_40.Name = "lbl21_40"
        Me.lbl21_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_40.TabIndex = 394
        Me.lbl21_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_41
        '
        Me.lbl21_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_41.ForeColor = System.Drawing.Color.Black
        Me.lbl21_41.Location = New System.Drawing.Point(216, 308)
        Me.lbl21_41.Name = "lbl21_41"
        Me.lbl21_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_41.TabIndex = 394
        Me.lbl21_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_42
        '
        Me.lbl21_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_42.ForeColor = System.Drawing.Color.Black
        Me.lbl21_42.Location = New System.Drawing.Point(192, 308)
        Me.lbl21_42.Name = "lbl21_42"
        Me.lbl21_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_42.TabIndex = 394
        Me.lbl21_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_43
        '
        Me.lbl21_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_43.ForeColor = System.Drawing.Color.Black
        Me.lbl21_43.Location = New System.Drawing.Point(168, 308)
        Me.lbl21_43.Name = "lbl21_43"
        Me.lbl21_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_43.TabIndex = 394
        Me.lbl21_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_44
        '
        Me.lbl21_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_44.ForeColor = System.Drawing.Color.Black
        Me.lbl21_44.Location = New System.Drawing.Point(144, 308)
        Me.lbl21_44.Name = "lbl21_44"
        Me.lbl21_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_44.TabIndex = 394
        Me.lbl21_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_45
        '
        Me.lbl21_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_45.ForeColor = System.Drawing.Color.Black
        Me.lbl21_45.Location = New System.Drawing.Point(120, 308)
        Me.lbl21_45.Name = "lbl21_45"
        Me.lbl21_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_45.TabIndex = 394
        Me.lbl21_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_46
        '
        Me.lbl21_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_46.ForeColor = System.Drawing.Color.Black
        Me.lbl21_46.Location = New System.Drawing.Point(96, 308)
        Me.lbl21_46.Name = "lbl21_46"
        Me.lbl21_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_46.TabIndex = 394
        Me.lbl21_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_47
        '
        Me.lbl21_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_47.ForeColor = System.Drawing.Color.Black
        Me.lbl21_47.Location = New System.Drawing.Point(72, 308)
        Me.lbl21_47.Name = "lbl21_47"
        Me.lbl21_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_47.TabIndex = 394
        Me.lbl21_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_48
        '
        Me.lbl21_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_48.ForeColor = System.Drawing.Color.Black
        Me.lbl21_48.Location = New System.Drawing.Point(48, 308)
        Me.lbl21_48.Name = "lbl21_48"
        Me.lbl21_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_48.TabIndex = 394
        Me.lbl21_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21_49
        '
        Me.lbl21_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl21_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl21_49.ForeColor = System.Drawing.Color.Black
        Me.lbl21_49.Location = New System.Drawing.Point(24, 308)
        Me.lbl21_49.Name = "lbl21_49"
        Me.lbl21_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl21_49.TabIndex = 394
        Me.lbl21_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_21
        '
        Me.lbl20_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_21.ForeColor = System.Drawing.Color.Black
        Me.lbl20_21.Location = New System.Drawing.Point(696, 294)
        Me.lbl20_21.Name = "lbl20_21"
        Me.lbl20_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_21.TabIndex = 394
        Me.lbl20_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_22
        '
        Me.lbl20_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_22.ForeColor = System.Drawing.Color.Black
        Me.lbl20_22.Location = New System.Drawing.Point(672, 294)
        Me.lbl20_22.Name = "lbl20_22"
        Me.lbl20_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_22.TabIndex = 394
        Me.lbl20_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_23
        '
        Me.lbl20_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_23.ForeColor = System.Drawing.Color.Black
        Me.lbl20_23.Location = New System.Drawing.Point(648, 294)
        Me.lbl20_23.Name = "lbl20_23"
        Me.lbl20_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_23.TabIndex = 394
        Me.lbl20_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_24
        '
        Me.lbl20_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_24.ForeColor = System.Drawing.Color.Black
        Me.lbl20_24.Location = New System.Drawing.Point(624, 294)
        Me.lbl20_24.Name = "lbl20_24"
        Me.lbl20_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_24.TabIndex = 394
        Me.lbl20_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_25
        '
        Me.lbl20_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_25.ForeColor = System.Drawing.Color.Black
        Me.lbl20_25.Location = New System.Drawing.Point(600, 294)
        Me.lbl20_25.Name = "lbl20_25"
        Me.lbl20_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_25.TabIndex = 394
        Me.lbl20_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_26
        '
        Me.lbl20_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_26.ForeColor = System.Drawing.Color.Black
        Me.lbl20_26.Location = New System.Drawing.Point(576, 294)
        Me.lbl20_26.Name = "lbl20_26"
        Me.lbl20_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_26.TabIndex = 394
        Me.lbl20_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_27
        '
        Me.lbl20_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_27.ForeColor = System.Drawing.Color.Black
        Me.lbl20_27.Location = New System.Drawing.Point(552, 294)
        Me.lbl20_27.Name = "lbl20_27"
        Me.lbl20_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_27.TabIndex = 394
        Me.lbl20_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_28
        '
        Me.lbl20_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_28.ForeColor = System.Drawing.Color.Black
        Me.lbl20_28.Location = New System.Drawing.Point(528, 294)
        Me.lbl20_28.Name = "lbl20_28"
        Me.lbl20_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_28.TabIndex = 394
        Me.lbl20_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_29
        '
        Me.lbl20_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_29.ForeColor = System.Drawing.Color.Black
        Me.lbl20_29.Location = New System.Drawing.Point(504, 294)
        Me.lbl20_29.Name = "lbl20_29"
        Me.lbl20_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_29.TabIndex = 394
        Me.lbl20_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_30
        '
        Me.lbl20_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_30.ForeColor = System.Drawing.Color.Black
        Me.lbl20_30.Location = New System.Drawing.Point(480, 294)
        Me.lbl20_30.Name = "lbl20_30"
        Me.lbl20_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_30.TabIndex = 394
        Me.lbl20_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_31
        '
        Me.lbl20_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_31.ForeColor = System.Drawing.Color.Black
        Me.lbl20_31.Location = New System.Drawing.Point(456, 294)
        Me.lbl20_31.Name = "lbl20_31"
        Me.lbl20_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_31.TabIndex = 394
        Me.lbl20_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_32
        '
        Me.lbl20_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_32.ForeColor = System.Drawing.Color.Black
        Me.lbl20_32.Location = New System.Drawing.Point(432, 294)
        Me.lbl20_32.Name = "lbl20_32"
        Me.lbl20_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_32.TabIndex = 394
        Me.lbl20_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_33
        '
        Me.lbl20_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_33.ForeColor = System.Drawing.Color.Black
        Me.lbl20_33.Location = New System.Drawing.Point(408, 294)
        Me.lbl20_33.Name = "lbl20_33"
        Me.lbl20_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_33.TabIndex = 394
        Me.lbl20_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_34
        '
        Me.lbl20_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_34.ForeColor = System.Drawing.Color.Black
        Me.lbl20_34.Location = New System.Drawing.Point(384, 294)
        Me.lbl20_34.Name = "lbl20_34"
        Me.lbl20_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_34.TabIndex = 394
        Me.lbl20_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_35
        '
        Me.lbl20_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_35.ForeColor = System.Drawing.Color.Black
        Me.lbl20_35.Location = New System.Drawing.Point(360, 294)
        Me.lbl20_35.Name = "lbl20_35"
        Me.lbl20_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_35.TabIndex = 394
        Me.lbl20_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_36
        '
        Me.lbl20_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_36.ForeColor = System.Drawing.Color.Black
        Me.lbl20_36.Location = New System.Drawing.Point(336, 294)
        Me.lbl20_36.Name = "lbl20_36"
        Me.lbl20_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_36.TabIndex = 394
        Me.lbl20_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_37
        '
        Me.lbl20_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_37.ForeColor = System.Drawing.Color.Black
        Me.lbl20_37.Location = New System.Drawing.Point(312, 294)
        Me.lbl20_37.Name = "lbl20_37"
        Me.lbl20_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_37.TabIndex = 394
        Me.lbl20_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_38
        '
        Me.lbl20_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_38.ForeColor = System.Drawing.Color.Black
        Me.lbl20_38.Location = New System.Drawing.Point(288, 294)
        Me.lbl20_38.Name = "lbl20_38"
        Me.lbl20_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_38.TabIndex = 394
        Me.lbl20_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_39
        '
        Me.lbl20_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_39.ForeColor = System.Drawing.Color.Black
        Me.lbl20_39.Location = New System.Drawing.Point(264, 294)
        Me.lbl20_39.Name = "lbl20_39"
        Me.lbl20_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_39.TabIndex = 394
        Me.lbl20_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_40
        '
        Me.lbl20_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_40.ForeColor = System.Drawing.Color.Black
        Me.lbl20_40.Location = New System.Drawing.Point(240, 294)
        Me.lbl20_40.Name = "lbl20_40"
        Me.lbl20_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_40.TabIndex = 394
        Me.lbl20_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_41
        '
        Me.lbl20_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_41.ForeColor = System.Drawing.Color.Black
        Me.lbl20_41.Location = New System.Drawing.Point(216, 294)
        Me.lbl20_41.Name = "lbl20_41"
        Me.lbl20_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_41.TabIndex = 394
        Me.lbl20_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_42
        '
        Me.lbl20_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_42.ForeColor = System.Drawing.Color.Black
        Me.lbl20_42.Location = New System.Drawing.Point(192, 294)
        Me.lbl20_42.Name = "lbl20_42"
        Me.lbl20_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_42.TabIndex = 394
        Me.lbl20_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_43
        '
        Me.lbl20_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_43.ForeColor = System.Drawing.Color.Black
        Me.lbl20_43.Location = New System.Drawing.Point(168, 294)
        Me.lbl20_43.Name = "lbl20_43"
        Me.lbl20_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_43.TabIndex = 394
        Me.lbl20_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_44
        '
        Me.lbl20_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_44.ForeColor = System.Drawing.Color.Black
        Me.lbl20_44.Location = New System.Drawing.Point(144, 294)
        Me.lbl20_44.Name = "lbl20_44"
        Me.lbl20_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_44.TabIndex = 394
        Me.lbl20_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_45
        '
        Me.lbl20_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_45.ForeColor = System.Drawing.Color.Black
        Me.lbl20_45.Location = New System.Drawing.Point(120, 294)
        Me.lbl20_45.Name = "lbl20_45"
        Me.lbl20_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_45.TabIndex = 394
        Me.lbl20_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_46
        '
        Me.lbl20_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_46.ForeColor = System.Drawing.Color.Black
        Me.lbl20_46.Location = New System.Drawing.Point(96, 294)
        Me.lbl20_46.Name = "lbl20_46"
        Me.lbl20_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_46.TabIndex = 394
        Me.lbl20_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_47
        '
        Me.lbl20_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_47.ForeColor = System.Drawing.Color.Black
        Me.lbl20_47.Location = New System.Drawing.Point(72, 294)
        Me.lbl20_47.Name = "lbl20_47"
        Me.lbl20_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_47.TabIndex = 394
        Me.lbl20_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_48
        '
        Me.lbl20_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_48.ForeColor = System.Drawing.Color.Black
        Me.lbl20_48.Location = New System.Drawing.Point(48, 294)
        Me.lbl20_48.Name = "lbl20_48"
        Me.lbl20_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_48.TabIndex = 394
        Me.lbl20_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20_49
        '
        Me.lbl20_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl20_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl20_49.ForeColor = System.Drawing.Color.Black
        Me.lbl20_49.Location = New System.Drawing.Point(24, 294)
        Me.lbl20_49.Name = "lbl20_49"
        Me.lbl20_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl20_49.TabIndex = 394
        Me.lbl20_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_20
        '
        Me.lbl19_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
