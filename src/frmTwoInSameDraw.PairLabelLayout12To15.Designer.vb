Partial Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart9()
        '
        'lbl15_47
        '
        Me.lbl15_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_47.ForeColor = System.Drawing.Color.Black
        Me.lbl15_47.Location = New System.Drawing.Point(72, 224)
        Me.lbl15_47.Name = "lbl15_47"
        Me.lbl15_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_47.TabIndex = 394
        Me.lbl15_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_48
        '
        Me.lbl15_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_48.ForeColor = System.Drawing.Color.Black
        Me.lbl15_48.Location = New System.Drawing.Point(48, 224)
        Me.lbl15_48.Name = "lbl15_48"
        Me.lbl15_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_48.TabIndex = 394
        Me.lbl15_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl15_49
        '
        Me.lbl15_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_49.ForeColor = System.Drawing.Color.Black
        Me.lbl15_49.Location = New System.Drawing.Point(24, 224)
        Me.lbl15_49.Name = "lbl15_49"
        Me.lbl15_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_49.TabIndex = 394
        Me.lbl15_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_15
        '
        Me.lbl14_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_15.ForeColor = System.Drawing.Color.Black
        Me.lbl14_15.Location = New System.Drawing.Point(840, 210)
        Me.lbl14_15.Name = "lbl14_15"
        Me.lbl14_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_15.TabIndex = 394
        Me.lbl14_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_16
        '
        Me.lbl14_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_16.ForeColor = System.Drawing.Color.Black
        Me.lbl14_16.Location = New System.Drawing.Point(816, 210)
        Me.lbl14_16.Name = "lbl14_16"
        Me.lbl14_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_16.TabIndex = 394
        Me.lbl14_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_17
        '
        Me.lbl14_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_17.ForeColor = System.Drawing.Color.Black
        Me.lbl14_17.Location = New System.Drawing.Point(792, 210)
        Me.lbl14_17.Name = "lbl14_17"
        Me.lbl14_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_17.TabIndex = 394
        Me.lbl14_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_18
        '
        Me.lbl14_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_18.ForeColor = System.Drawing.Color.Black
        Me.lbl14_18.Location = New System.Drawing.Point(768, 210)
        Me.lbl14_18.Name = "lbl14_18"
        Me.lbl14_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_18.TabIndex = 394
        Me.lbl14_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_19
        '
        Me.lbl14_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_19.ForeColor = System.Drawing.Color.Black
        Me.lbl14_19.Location = New System.Drawing.Point(744, 210)
        Me.lbl14_19.Name = "lbl14_19"
        Me.lbl14_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_19.TabIndex = 394
        Me.lbl14_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_20
        '
        Me.lbl14_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_20.ForeColor = System.Drawing.Color.Black
        Me.lbl14_20.Location = New System.Drawing.Point(720, 210)
        Me.lbl14_20.Name = "lbl14_20"
        Me.lbl14_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_20.TabIndex = 394
        Me.lbl14_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_21
        '
        Me.lbl14_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_21.ForeColor = System.Drawing.Color.Black
        Me.lbl14_21.Location = New System.Drawing.Point(696, 210)
        Me.lbl14_21.Name = "lbl14_21"
        Me.lbl14_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_21.TabIndex = 394
        Me.lbl14_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_22
        '
        Me.lbl14_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_22.ForeColor = System.Drawing.Color.Black
        Me.lbl14_22.Location = New System.Drawing.Point(672, 210)
        Me.lbl14_22.Name = "lbl14_22"
        Me.lbl14_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_22.TabIndex = 394
        Me.lbl14_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_23
        '
        Me.lbl14_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_23.ForeColor = System.Drawing.Color.Black
        Me.lbl14_23.Location = New System.Drawing.Point(648, 210)
        Me.lbl14_23.Name = "lbl14_23"
        Me.lbl14_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_23.TabIndex = 394
        Me.lbl14_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_24
        '
        Me.lbl14_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_24.ForeColor = System.Drawing.Color.Black
        Me.lbl14_24.Location = New System.Drawing.Point(624, 210)
        Me.lbl14_24.Name = "lbl14_24"
        Me.lbl14_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_24.TabIndex = 394
        Me.lbl14_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_25
        '
        Me.lbl14_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_25.ForeColor = System.Drawing.Color.Black
        Me.lbl14_25.Location = New System.Drawing.Point(600, 210)
        Me.lbl14_25.Name = "lbl14_25"
        Me.lbl14_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_25.TabIndex = 394
        Me.lbl14_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_26
        '
        Me.lbl14_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_26.ForeColor = System.Drawing.Color.Black
        Me.lbl14_26.Location = New System.Drawing.Point(576, 210)
        Me.lbl14_26.Name = "lbl14_26"
        Me.lbl14_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_26.TabIndex = 394
        Me.lbl14_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_27
        '
        Me.lbl14_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_27.ForeColor = System.Drawing.Color.Black
        Me.lbl14_27.Location = New System.Drawing.Point(552, 210)
        Me.lbl14_27.Name = "lbl14_27"
        Me.lbl14_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_27.TabIndex = 394
        Me.lbl14_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_28
        '
        Me.lbl14_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_28.ForeColor = System.Drawing.Color.Black
        Me.lbl14_28.Location = New System.Drawing.Point(528, 210)
        Me.lbl14_28.Name = "lbl14_28"
        Me.lbl14_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_28.TabIndex = 394
        Me.lbl14_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_29
        '
        Me.lbl14_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_29.ForeColor = System.Drawing.Color.Black
        Me.lbl14_29.Location = New System.Drawing.Point(504, 210)
        Me.lbl14_29.Name = "lbl14_29"
        Me.lbl14_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_29.TabIndex = 394
        Me.lbl14_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_30
        '
        Me.lbl14_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_30.ForeColor = System.Drawing.Color.Black
        Me.lbl14_30.Location = New System.Drawing.Point(480, 210)
        Me.lbl14_30.Name = "lbl14_30"
        Me.lbl14_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_30.TabIndex = 394
        Me.lbl14_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_31
        '
        Me.lbl14_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_31.ForeColor = System.Drawing.Color.Black
        Me.lbl14_31.Location = New System.Drawing.Point(456, 210)
        Me.lbl14_31.Name = "lbl14_31"
        Me.lbl14_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_31.TabIndex = 394
        Me.lbl14_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_32
        '
        Me.lbl14_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_32.ForeColor = System.Drawing.Color.Black
        Me.lbl14_32.Location = New System.Drawing.Point(432, 210)
        Me.lbl14_32.Name = "lbl14_32"
        Me.lbl14_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_32.TabIndex = 394
        Me.lbl14_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_33
        '
        Me.lbl14_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_33.ForeColor = System.Drawing.Color.Black
        Me.lbl14_33.Location = New System.Drawing.Point(408, 210)
        Me.lbl14_33.Name = "lbl14_33"
        Me.lbl14_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_33.TabIndex = 394
        Me.lbl14_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_34
        '
        Me.lbl14_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_34.ForeColor = System.Drawing.Color.Black
        Me.lbl14_34.Location = New System.Drawing.Point(384, 210)
        Me.lbl14_34.Name = "lbl14_34"
        Me.lbl14_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_34.TabIndex = 394
        Me.lbl14_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_35
        '
        Me.lbl14_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_35.ForeColor = System.Drawing.Color.Black
        Me.lbl14_35.Location = New System.Drawing.Point(360, 210)
        Me.lbl14_35.Name = "lbl14_35"
        Me.lbl14_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_35.TabIndex = 394
        Me.lbl14_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_36
        '
        Me.lbl14_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_36.ForeColor = System.Drawing.Color.Black
        Me.lbl14_36.Location = New System.Drawing.Point(336, 210)
        Me.lbl14_36.Name = "lbl14_36"
        Me.lbl14_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_36.TabIndex = 394
        Me.lbl14_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_37
        '
        Me.lbl14_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_37.ForeColor = System.Drawing.Color.Black
        Me.lbl14_37.Location = New System.Drawing.Point(312, 210)
        Me.lbl14_37.Name = "lbl14_37"
        Me.lbl14_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_37.TabIndex = 394
        Me.lbl14_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_38
        '
        Me.lbl14_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_38.ForeColor = System.Drawing.Color.Black
        Me.lbl14_38.Location = New System.Drawing.Point(288, 210)
        Me.lbl14_38.Name = "lbl14_38"
        Me.lbl14_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_38.TabIndex = 394
        Me.lbl14_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_39
        '
        Me.lbl14_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_39.ForeColor = System.Drawing.Color.Black
        Me.lbl14_39.Location = New System.Drawing.Point(264, 210)
        Me.lbl14_39.Name = "lbl14_39"
        Me.lbl14_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_39.TabIndex = 394
        Me.lbl14_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_40
        '
        Me.lbl14_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_40.ForeColor = System.Drawing.Color.Black
        Me.lbl14_40.Location = New System.Drawing.Point(240, 210)
        Me.lbl14_40.Name = "lbl14_40"
        Me.lbl14_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_40.TabIndex = 394
        Me.lbl14_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_41
        '
        Me.lbl14_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_41.ForeColor = System.Drawing.Color.Black
        Me.lbl14_41.Location = New System.Drawing.Point(216, 210)
        Me.lbl14_41.Name = "lbl14_41"
        Me.lbl14_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_41.TabIndex = 394
        Me.lbl14_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_42
        '
        Me.lbl14_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_42.ForeColor = System.Drawing.Color.Black
        Me.lbl14_42.Location = New System.Drawing.Point(192, 210)
        Me.lbl14_42.Name = "lbl14_42"
        Me.lbl14_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_42.TabIndex = 394
        Me.lbl14_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_43
        '
        Me.lbl14_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_43.ForeColor = System.Drawing.Color.Black
        Me.lbl14_43.Location = New System.Drawing.Point(168, 210)
        Me.lbl14_43.Name = "lbl14_43"
        Me.lbl14_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_43.TabIndex = 394
        Me.lbl14_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_44
        '
        Me.lbl14_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_44.ForeColor = System.Drawing.Color.Black
        Me.lbl14_44.Location = New System.Drawing.Point(144, 210)
        Me.lbl14_44.Name = "lbl14_44"
        Me.lbl14_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_44.TabIndex = 394
        Me.lbl14_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_45
        '
        Me.lbl14_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_45.ForeColor = System.Drawing.Color.Black
        Me.lbl14_45.Location = New System.Drawing.Point(120, 210)
        Me.lbl14_45.Name = "lbl14_45"
        Me.lbl14_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_45.TabIndex = 394
        Me.lbl14_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_46
        '
        Me.lbl14_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_46.ForeColor = System.Drawing.Color.Black
        Me.lbl14_46.Location = New System.Drawing.Point(96, 210)
        Me.lbl14_46.Name = "lbl14_46"
        Me.lbl14_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_46.TabIndex = 394
        Me.lbl14_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_47
        '
        Me.lbl14_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_47.ForeColor = System.Drawing.Color.Black
        Me.lbl14_47.Location = New System.Drawing.Point(72, 210)
        Me.lbl14_47.Name = "lbl14_47"
        Me.lbl14_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_47.TabIndex = 394
        Me.lbl14_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_48
        '
        Me.lbl14_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_48.ForeColor = System.Drawing.Color.Black
        Me.lbl14_48.Location = New System.Drawing.Point(48, 210)
        Me.lbl14_48.Name = "lbl14_48"
        Me.lbl14_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_48.TabIndex = 394
        Me.lbl14_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14_49
        '
        Me.lbl14_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl14_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl14_49.ForeColor = System.Drawing.Color.Black
        Me.lbl14_49.Location = New System.Drawing.Point(24, 210)
        Me.lbl14_49.Name = "lbl14_49"
        Me.lbl14_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl14_49.TabIndex = 394
        Me.lbl14_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_14
        '
        Me.lbl13_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_14.ForeColor = System.Drawing.Color.Black
        Me.lbl13_14.Location = New System.Drawing.Point(864, 196)
        Me.lbl13_14.Name = "lbl13_14"
        Me.lbl13_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_14.TabIndex = 394
        Me.lbl13_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_15
        '
        Me.lbl13_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_15.ForeColor = System.Drawing.Color.Black
        Me.lbl13_15.Location = New System.Drawing.Point(840, 196)
        Me.lbl13_15.Name = "lbl13_15"
        Me.lbl13_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_15.TabIndex = 394
        Me.lbl13_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_16
        '
        Me.lbl13_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_16.ForeColor = System.Drawing.Color.Black
        Me.lbl13_16.Location = New System.Drawing.Point(816, 196)
        Me.lbl13_16.Name = "lbl13_16"
        Me.lbl13_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_16.TabIndex = 394
        Me.lbl13_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_17
        '
        Me.lbl13_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_17.ForeColor = System.Drawing.Color.Black
        Me.lbl13_17.Location = New System.Drawing.Point(792, 196)
        Me.lbl13_17.Name = "lbl13_17"
        Me.lbl13_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_17.TabIndex = 394
        Me.lbl13_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_18
        '
        Me.lbl13_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_18.ForeColor = System.Drawing.Color.Black
        Me.lbl13_18.Location = New System.Drawing.Point(768, 196)
        Me.lbl13_18.Name = "lbl13_18"
        Me.lbl13_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_18.TabIndex = 394
        Me.lbl13_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_19
        '
        Me.lbl13_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_19.ForeColor = System.Drawing.Color.Black
        Me.lbl13_19.Location = New System.Drawing.Point(744, 196)
        Me.lbl13_19.Name = "lbl13_19"
        Me.lbl13_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_19.TabIndex = 394
        Me.lbl13_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_20
        '
        Me.lbl13_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_20.ForeColor = System.Drawing.Color.Black
        Me.lbl13_20.Location = New System.Drawing.Point(720, 196)
        Me.lbl13_20.Name = "lbl13_20"
        Me.lbl13_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_20.TabIndex = 394
        Me.lbl13_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_21
        '
        Me.lbl13_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_21.ForeColor = System.Drawing.Color.Black
        Me.lbl13_21.Location = New System.Drawing.Point(696, 196)
        Me.lbl13_21.Name = "lbl13_21"
        Me.lbl13_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_21.TabIndex = 394
        Me.lbl13_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_22
        '
        Me.lbl13_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_22.ForeColor = System.Drawing.Color.Black
        Me.lbl13_22.Location = New System.Drawing.Point(672, 196)
        Me.lbl13_22.Name = "lbl13_22"
        Me.lbl13_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_22.TabIndex = 394
        Me.lbl13_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_23
        '
        Me.lbl13_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_23.ForeColor = System.Drawing.Color.Black
        Me.lbl13_23.Location = New System.Drawing.Point(648, 196)
        Me.lbl13_23.Name = "lbl13_23"
        Me.lbl13_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_23.TabIndex = 394
        Me.lbl13_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_24
        '
        Me.lbl13_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_24.ForeColor = System.Drawing.Color.Black
        Me.lbl13_24.Location = New System.Drawing.Point(624, 196)
        Me.lbl13_24.Name = "lbl13_24"
        Me.lbl13_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_24.TabIndex = 394
        Me.lbl13_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_25
        '
        Me.lbl13_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_25.ForeColor = System.Drawing.Color.Black
        Me.lbl13_25.Location = New System.Drawing.Point(600, 196)
        Me.lbl13_25.Name = "lbl13_25"
        Me.lbl13_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_25.TabIndex = 394
        Me.lbl13_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_26
        '
        Me.lbl13_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_26.ForeColor = System.Drawing.Color.Black
        Me.lbl13_26.Location = New System.Drawing.Point(576, 196)
        Me.lbl13_26.Name = "lbl13_26"
        Me.lbl13_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_26.TabIndex = 394
        Me.lbl13_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_27
        '
        Me.lbl13_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_27.ForeColor = System.Drawing.Color.Black
        Me.lbl13_27.Location = New System.Drawing.Point(552, 196)
        Me.lbl13_27.Name = "lbl13_27"
        Me.lbl13_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_27.TabIndex = 394
        Me.lbl13_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_28
        '
        Me.lbl13_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_28.ForeColor = System.Drawing.Color.Black
        Me.lbl13_28.Location = New System.Drawing.Point(528, 196)
        Me.lbl13_28.Name = "lbl13_28"
        Me.lbl13_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_28.TabIndex = 394
        Me.lbl13_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_29
        '
        Me.lbl13_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_29.ForeColor = System.Drawing.Color.Black
        Me.lbl13_29.Location = New System.Drawing.Point(504, 196)
        Me.lbl13_29.Name = "lbl13_29"
        Me.lbl13_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_29.TabIndex = 394
        Me.lbl13_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_30
        '
        Me.lbl13_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_30.ForeColor = System.Drawing.Color.Black
        Me.lbl13_30.Location = New System.Drawing.Point(480, 196)
        Me.lbl13_30.Name = "lbl13_30"
        Me.lbl13_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_30.TabIndex = 394
        Me.lbl13_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_31
        '
        Me.lbl13_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_31.ForeColor = System.Drawing.Color.Black
        Me.lbl13_31.Location = New System.Drawing.Point(456, 196)
        Me.lbl13_31.Name = "lbl13_31"
        Me.lbl13_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_31.TabIndex = 394
        Me.lbl13_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_32
        '
        Me.lbl13_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_32.ForeColor = System.Drawing.Color.Black
        Me.lbl13_32.Location = New System.Drawing.Point(432, 196)
        Me.lbl13_32.Name = "lbl13_32"
        Me.lbl13_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_32.TabIndex = 394
        Me.lbl13_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_33
        '
        Me.lbl13_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_33.ForeColor = System.Drawing.Color.Black
        Me.lbl13_33.Location = New System.Drawing.Point(408, 196)
        Me.lbl13_33.Name = "lbl13_33"
        Me.lbl13_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_33.TabIndex = 394
        Me.lbl13_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_34
        '
        Me.lbl13_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_34.ForeColor = System.Drawing.Color.Black
        Me.lbl13_34.Location = New System.Drawing.Point(384, 196)
        Me.lbl13_34.Name = "lbl13_34"
        Me.lbl13_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_34.TabIndex = 394
        Me.lbl13_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_35
        '
        Me.lbl13_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_35.ForeColor = System.Drawing.Color.Black
        Me.lbl13_35.Location = New System.Drawing.Point(360, 196)
        Me.lbl13_35.Name = "lbl13_35"
        Me.lbl13_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_35.TabIndex = 394
        Me.lbl13_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_36
        '
        Me.lbl13_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_36.ForeColor = System.Drawing.Color.Black
        Me.lbl13_36.Location = New System.Drawing.Point(336, 196)
        Me.lbl13_36.Name = "lbl13_36"
        Me.lbl13_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_36.TabIndex = 394
        Me.lbl13_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_37
        '
        Me.lbl13_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_37.ForeColor = System.Drawing.Color.Black
        Me.lbl13_37.Location = New System.Drawing.Point(312, 196)
        Me.lbl13_37.Name = "lbl13_37"
        Me.lbl13_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_37.TabIndex = 394
        Me.lbl13_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_38
        '
        Me.lbl13_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_38.ForeColor = System.Drawing.Color.Black
        Me.lbl13_38.Location = New System.Drawing.Point(288, 196)
        Me.lbl13_38.Name = "lbl13_38"
        Me.lbl13_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_38.TabIndex = 394
        Me.lbl13_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_39
        '
        Me.lbl13_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_39.ForeColor = System.Drawing.Color.Black
        Me.lbl13_39.Location = New System.Drawing.Point(264, 196)
        Me.lbl13_39.Name = "lbl13_39"
        Me.lbl13_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_39.TabIndex = 394
        Me.lbl13_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_40
        '
        Me.lbl13_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_40.ForeColor = System.Drawing.Color.Black
        Me.lbl13_40.Location = New System.Drawing.Point(240, 196)
        Me.lbl13_40.Name = "lbl13_40"
        Me.lbl13_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_40.TabIndex = 394
        Me.lbl13_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_41
        '
        Me.lbl13_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_41.ForeColor = System.Drawing.Color.Black
        Me.lbl13_41.Location = New System.Drawing.Point(216, 196)
        Me.lbl13_41.Name = "lbl13_41"
        Me.lbl13_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_41.TabIndex = 394
        Me.lbl13_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_42
        '
        Me.lbl13_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_42.ForeColor = System.Drawing.Color.Black
        Me.lbl13_42.Location = New System.Drawing.Point(192, 196)
        Me.lbl13_42.Name = "lbl13_42"
        Me.lbl13_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_42.TabIndex = 394
        Me.lbl13_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_43
        '
        Me.lbl13_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_43.ForeColor = System.Drawing.Color.Black
        Me.lbl13_43.Location = New System.Drawing.Point(168, 196)
        Me.lbl13_43.Name = "lbl13_43"
        Me.lbl13_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_43.TabIndex = 394
        Me.lbl13_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_44
        '
        Me.lbl13_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_44.ForeColor = System.Drawing.Color.Black
        Me.lbl13_44.Location = New System.Drawing.Point(144, 196)
        Me.lbl13_44.Name = "lbl13_44"
        Me.lbl13_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_44.TabIndex = 394
        Me.lbl13_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_45
        '
        Me.lbl13_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_45.ForeColor = System.Drawing.Color.Black
        Me.lbl13_45.Location = New System.Drawing.Point(120, 196)
        Me.lbl13_45.Name = "lbl13_45"
        Me.lbl13_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_45.TabIndex = 394
        Me.lbl13_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_46
        '
        Me.lbl13_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_46.ForeColor = System.Drawing.Color.Black
        Me.lbl13_46.Location = New System.Drawing.Point(96, 196)
        Me.lbl13_46.Name = "lbl13_46"
        Me.lbl13_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_46.TabIndex = 394
        Me.lbl13_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_47
        '
        Me.lbl13_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_47.ForeColor = System.Drawing.Color.Black
        Me.lbl13_47.Location = New System.Drawing.Point(72, 196)
        Me.lbl13_47.Name = "lbl13_47"
        Me.lbl13_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_47.TabIndex = 394
        Me.lbl13_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_48
        '
        Me.lbl13_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_48.ForeColor = System.Drawing.Color.Black
        Me.lbl13_48.Location = New System.Drawing.Point(48, 196)
        Me.lbl13_48.Name = "lbl13_48"
        Me.lbl13_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_48.TabIndex = 394
        Me.lbl13_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13_49
        '
        Me.lbl13_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl13_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl13_49.ForeColor = System.Drawing.Color.Black
        Me.lbl13_49.Location = New System.Drawing.Point(24, 196)
        Me.lbl13_49.Name = "lbl13_49"
        Me.lbl13_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl13_49.TabIndex = 394
        Me.lbl13_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_13
        '
        Me.lbl12_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_13.ForeColor = System.Drawing.Color.Black
        Me.lbl12_13.Location = New System.Drawing.Point(888, 182)
        Me.lbl12_13.Name = "lbl12_13"
        Me.lbl12_13.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_13.TabIndex = 394
        Me.lbl12_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_14
        '
        Me.lbl12_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_14.ForeColor = System.Drawing.Color.Black
        Me.lbl12_14.Location = New System.Drawing.Point(864, 182)
        Me.lbl12_14.Name = "lbl12_14"
        Me.lbl12_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_14.TabIndex = 394
        Me.lbl12_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_15
        '
        Me.lbl12_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_15.ForeColor = System.Drawing.Color.Black
        Me.lbl12_15.Location = New System.Drawing.Point(840, 182)
        Me.lbl12_15.Name = "lbl12_15"
        Me.lbl12_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_15.TabIndex = 394
        Me.lbl12_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_16
        '
        Me.lbl12_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_16.ForeColor = System.Drawing.Color.Black
        Me.lbl12_16.Location = New System.Drawing.Point(816, 182)
        Me.lbl12_16.Name = "lbl12_16"
        Me.lbl12_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_16.TabIndex = 394
        Me.lbl12_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_17
        '
        Me.lbl12_17.BackColor = System.Drawing.SystemColors.Control

    End Sub

End Class
