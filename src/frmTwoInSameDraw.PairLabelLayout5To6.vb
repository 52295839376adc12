Partial Public Class frmTwoInSameDraw : Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        '
        'lbl6_10
        '
        Me.lbl6_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_10.ForeColor = System.Drawing.Color.Black
        Me.lbl6_10.Location = New System.Drawing.Point(960, 98)
        Me.lbl6_10.Name = "lbl6_10"
        Me.lbl6_10.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_10.TabIndex = 394
        Me.lbl6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_11
        '
        Me.lbl6_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_11.ForeColor = System.Drawing.Color.Black
        Me.lbl6_11.Location = New System.Drawing.Point(936, 98)
        Me.lbl6_11.Name = "lbl6_11"
        Me.lbl6_11.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_11.TabIndex = 394
        Me.lbl6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_12
        '
        Me.lbl6_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_12.ForeColor = System.Drawing.Color.Black
        Me.lbl6_12.Location = New System.Drawing.Point(912, 98)
        Me.lbl6_12.Name = "lbl6_12"
        Me.lbl6_12.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_12.TabIndex = 394
        Me.lbl6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_13
        '
        Me.lbl6_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_13.ForeColor = System.Drawing.Color.Black
        Me.lbl6_13.Location = New System.Drawing.Point(888, 98)
        Me.lbl6_13.Name = "lbl6_13"
        Me.lbl6_13.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_13.TabIndex = 394
        Me.lbl6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_14
        '
        Me.lbl6_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_14.ForeColor = System.Drawing.Color.Black
        Me.lbl6_14.Location = New System.Drawing.Point(864, 98)
        Me.lbl6_14.Name = "lbl6_14"
        Me.lbl6_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_14.TabIndex = 394
        Me.lbl6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_15
        '
        Me.lbl6_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_15.ForeColor = System.Drawing.Color.Black
        Me.lbl6_15.Location = New System.Drawing.Point(840, 98)
        Me.lbl6_15.Name = "lbl6_15"
        Me.lbl6_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_15.TabIndex = 394
        Me.lbl6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_16
        '
        Me.lbl6_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_16.ForeColor = System.Drawing.Color.Black
        Me.lbl6_16.Location = New System.Drawing.Point(816, 98)
        Me.lbl6_16.Name = "lbl6_16"
        Me.lbl6_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_16.TabIndex = 394
        Me.lbl6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_17
        '
        Me.lbl6_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_17.ForeColor = System.Drawing.Color.Black
        Me.lbl6_17.Location = New System.Drawing.Point(792, 98)
        Me.lbl6_17.Name = "lbl6_17"
        Me.lbl6_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_17.TabIndex = 394
        Me.lbl6_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_18
        '
        Me.lbl6_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_18.ForeColor = System.Drawing.Color.Black
        Me.lbl6_18.Location = New System.Drawing.Point(768, 98)
        Me.lbl6_18.Name = "lbl6_18"
        Me.lbl6_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_18.TabIndex = 394
        Me.lbl6_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_19
        '
        Me.lbl6_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_19.ForeColor = System.Drawing.Color.Black
        Me.lbl6_19.Location = New System.Drawing.Point(744, 98)
        Me.lbl6_19.Name = "lbl6_19"
        Me.lbl6_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_19.TabIndex = 394
        Me.lbl6_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_20
        '
        Me.lbl6_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_20.ForeColor = System.Drawing.Color.Black
        Me.lbl6_20.Location = New System.Drawing.Point(720, 98)
        Me.lbl6_20.Name = "lbl6_20"
        Me.lbl6_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_20.TabIndex = 394
        Me.lbl6_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_21
        '
        Me.lbl6_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_21.ForeColor = System.Drawing.Color.Black
        Me.lbl6_21.Location = New System.Drawing.Point(696, 98)
        Me.lbl6_21.Name = "lbl6_21"
        Me.lbl6_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_21.TabIndex = 394
        Me.lbl6_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_22
        '
        Me.lbl6_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_22.ForeColor = System.Drawing.Color.Black
        Me.lbl6_22.Location = New System.Drawing.Point(672, 98)
        Me.lbl6_22.Name = "lbl6_22"
        Me.lbl6_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_22.TabIndex = 394
        Me.lbl6_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_23
        '
        Me.lbl6_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_23.ForeColor = System.Drawing.Color.Black
        Me.lbl6_23.Location = New System.Drawing.Point(648, 98)
        Me.lbl6_23.Name = "lbl6_23"
        Me.lbl6_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_23.TabIndex = 394
        Me.lbl6_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_24
        '
        Me.lbl6_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_24.ForeColor = System.Drawing.Color.Black
        Me.lbl6_24.Location = New System.Drawing.Point(624, 98)
        Me.lbl6_24.Name = "lbl6_24"
        Me.lbl6_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_24.TabIndex = 394
        Me.lbl6_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_25
        '
        Me.lbl6_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_25.ForeColor = System.Drawing.Color.Black
        Me.lbl6_25.Location = New System.Drawing.Point(600, 98)
        Me.lbl6_25.Name = "lbl6_25"
        Me.lbl6_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_25.TabIndex = 394
        Me.lbl6_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_26
        '
        Me.lbl6_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_26.ForeColor = System.Drawing.Color.Black
        Me.lbl6_26.Location = New System.Drawing.Point(576, 98)
        Me.lbl6_26.Name = "lbl6_26"
        Me.lbl6_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_26.TabIndex = 394
        Me.lbl6_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_27
        '
        Me.lbl6_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_27.ForeColor = System.Drawing.Color.Black
        Me.lbl6_27.Location = New System.Drawing.Point(552, 98)
        Me.lbl6_27.Name = "lbl6_27"
        Me.lbl6_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_27.TabIndex = 394
        Me.lbl6_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_28
        '
        Me.lbl6_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_28.ForeColor = System.Drawing.Color.Black
        Me.lbl6_28.Location = New System.Drawing.Point(528, 98)
        Me.lbl6_28.Name = "lbl6_28"
        Me.lbl6_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_28.TabIndex = 394
        Me.lbl6_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_29
        '
        Me.lbl6_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_29.ForeColor = System.Drawing.Color.Black
        Me.lbl6_29.Location = New System.Drawing.Point(504, 98)
        Me.lbl6_29.Name = "lbl6_29"
        Me.lbl6_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_29.TabIndex = 394
        Me.lbl6_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_30
        '
        Me.lbl6_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_30.ForeColor = System.Drawing.Color.Black
        Me.lbl6_30.Location = New System.Drawing.Point(480, 98)
        Me.lbl6_30.Name = "lbl6_30"
        Me.lbl6_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_30.TabIndex = 394
        Me.lbl6_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_31
        '
        Me.lbl6_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_31.ForeColor = System.Drawing.Color.Black
        Me.lbl6_31.Location = New System.Drawing.Point(456, 98)
        Me.lbl6_31.Name = "lbl6_31"
        Me.lbl6_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_31.TabIndex = 394
        Me.lbl6_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_32
        '
        Me.lbl6_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_32.ForeColor = System.Drawing.Color.Black
        Me.lbl6_32.Location = New System.Drawing.Point(432, 98)
        Me.lbl6_32.Name = "lbl6_32"
        Me.lbl6_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_32.TabIndex = 394
        Me.lbl6_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_33
        '
        Me.lbl6_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_33.ForeColor = System.Drawing.Color.Black
        Me.lbl6_33.Location = New System.Drawing.Point(408, 98)
        Me.lbl6_33.Name = "lbl6_33"
        Me.lbl6_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_33.TabIndex = 394
        Me.lbl6_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_34
        '
        Me.lbl6_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_34.ForeColor = System.Drawing.Color.Black
        Me.lbl6_34.Location = New System.Drawing.Point(384, 98)
        Me.lbl6_34.Name = "lbl6_34"
        Me.lbl6_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_34.TabIndex = 394
        Me.lbl6_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_35
        '
        Me.lbl6_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_35.ForeColor = System.Drawing.Color.Black
        Me.lbl6_35.Location = New System.Drawing.Point(360, 98)
        Me.lbl6_35.Name = "lbl6_35"
        Me.lbl6_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_35.TabIndex = 394
        Me.lbl6_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_36
        '
        Me.lbl6_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_36.ForeColor = System.Drawing.Color.Black
        Me.lbl6_36.Location = New System.Drawing.Point(336, 98)
        Me.lbl6_36.Name = "lbl6_36"
        Me.lbl6_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_36.TabIndex = 394
        Me.lbl6_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_37
        '
        Me.lbl6_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_37.ForeColor = System.Drawing.Color.Black
        Me.lbl6_37.Location = New System.Drawing.Point(312, 98)
        Me.lbl6_37.Name = "lbl6_37"
        Me.lbl6_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_37.TabIndex = 394
        Me.lbl6_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_38
        '
        Me.lbl6_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_38.ForeColor = System.Drawing.Color.Black
        Me.lbl6_38.Location = New System.Drawing.Point(288, 98)
        Me.lbl6_38.Name = "lbl6_38"
        Me.lbl6_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_38.TabIndex = 394
        Me.lbl6_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_39
        '
        Me.lbl6_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_39.ForeColor = System.Drawing.Color.Black
        Me.lbl6_39.Location = New System.Drawing.Point(264, 98)
        Me.lbl6_39.Name = "lbl6_39"
        Me.lbl6_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_39.TabIndex = 394
        Me.lbl6_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_40
        '
        Me.lbl6_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_40.ForeColor = System.Drawing.Color.Black
        Me.lbl6_40.Location = New System.Drawing.Point(240, 98)
        Me.lbl6_40.Name = "lbl6_40"
        Me.lbl6_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_40.TabIndex = 394
        Me.lbl6_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_41
        '
        Me.lbl6_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_41.ForeColor = System.Drawing.Color.Black
        Me.lbl6_41.Location = New System.Drawing.Point(216, 98)
        Me.lbl6_41.Name = "lbl6_41"
        Me.lbl6_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_41.TabIndex = 394
        Me.lbl6_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_42
        '
        Me.lbl6_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_42.ForeColor = System.Drawing.Color.Black
        Me.lbl6_42.Location = New System.Drawing.Point(192, 98)
        Me.lbl6_42.Name = "lbl6_42"
        Me.lbl6_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_42.TabIndex = 394
        Me.lbl6_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_43
        '
        Me.lbl6_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_43.ForeColor = System.Drawing.Color.Black
        Me.lbl6_43.Location = New System.Drawing.Point(168, 98)
        Me.lbl6_43.Name = "lbl6_43"
        Me.lbl6_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_43.TabIndex = 394
        Me.lbl6_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_44
        '
        Me.lbl6_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_44.ForeColor = System.Drawing.Color.Black
        Me.lbl6_44.Location = New System.Drawing.Point(144, 98)
        Me.lbl6_44.Name = "lbl6_44"
        Me.lbl6_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_44.TabIndex = 394
        Me.lbl6_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_45
        '
        Me.lbl6_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_45.ForeColor = System.Drawing.Color.Black
        Me.lbl6_45.Location = New System.Drawing.Point(120, 98)
        Me.lbl6_45.Name = "lbl6_45"
        Me.lbl6_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_45.TabIndex = 394
        Me.lbl6_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_46
        '
        Me.lbl6_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_46.ForeColor = System.Drawing.Color.Black
        Me.lbl6_46.Location = New System.Drawing.Point(96, 98)
        Me.lbl6_46.Name = "lbl6_46"
        Me.lbl6_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_46.TabIndex = 394
        Me.lbl6_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_47
        '
        Me.lbl6_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_47.ForeColor = System.Drawing.Color.Black
        Me.lbl6_47.Location = New System.Drawing.Point(72, 98)
        Me.lbl6_47.Name = "lbl6_47"
        Me.lbl6_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_47.TabIndex = 394
        Me.lbl6_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_48
        '
        Me.lbl6_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_48.ForeColor = System.Drawing.Color.Black
        Me.lbl6_48.Location = New System.Drawing.Point(48, 98)
        Me.lbl6_48.Name = "lbl6_48"
        Me.lbl6_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_48.TabIndex = 394
        Me.lbl6_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6_49
        '
        Me.lbl6_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl6_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl6_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl6_49.ForeColor = System.Drawing.Color.Black
        Me.lbl6_49.Location = New System.Drawing.Point(24, 98)
        Me.lbl6_49.Name = "lbl6_49"
        Me.lbl6_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl6_49.TabIndex = 394
        Me.lbl6_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_6
        '
        Me.lbl5_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_6.ForeColor = System.Drawing.Color.Black
        Me.lbl5_6.Location = New System.Drawing.Point(1056, 84)
        Me.lbl5_6.Name = "lbl5_6"
        Me.lbl5_6.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_6.TabIndex = 394
        Me.lbl5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_7
        '
        Me.lbl5_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_7.ForeColor = System.Drawing.Color.Black
        Me.lbl5_7.Location = New System.Drawing.Point(1032, 84)
        Me.lbl5_7.Name = "lbl5_7"
        Me.lbl5_7.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_7.TabIndex = 394
        Me.lbl5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_8
        '
        Me.lbl5_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_8.ForeColor = System.Drawing.Color.Black
        Me.lbl5_8.Location = New System.Drawing.Point(1008, 84)
        Me.lbl5_8.Name = "lbl5_8"
        Me.lbl5_8.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_8.TabIndex = 394
        Me.lbl5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_9
        '
        Me.lbl5_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_9.ForeColor = System.Drawing.Color.Black
        Me.lbl5_9.Location = New System.Drawing.Point(984, 84)
        Me.lbl5_9.Name = "lbl5_9"
        Me.lbl5_9.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_9.TabIndex = 394
        Me.lbl5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_10
        '
        Me.lbl5_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_10.ForeColor = System.Drawing.Color.Black
        Me.lbl5_10.Location = New System.Drawing.Point(960, 84)
        Me.lbl5_10.Name = "lbl5_10"
        Me.lbl5_10.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_10.TabIndex = 394
        Me.lbl5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_11
        '
        Me.lbl5_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_11.ForeColor = System.Drawing.Color.Black
        Me.lbl5_11.Location = New System.Drawing.Point(936, 84)
        Me.lbl5_11.Name = "lbl5_11"
        Me.lbl5_11.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_11.TabIndex = 394
        Me.lbl5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_12
        '
        Me.lbl5_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_12.ForeColor = System.Drawing.Color.Black
        Me.lbl5_12.Location = New System.Drawing.Point(912, 84)
        Me.lbl5_12.Name = "lbl5_12"
        Me.lbl5_12.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_12.TabIndex = 394
        Me.lbl5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_13
        '
        Me.lbl5_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_13.ForeColor = System.Drawing.Color.Black
        Me.lbl5_13.Location = New System.Drawing.Point(888, 84)
        Me.lbl5_13.Name = "lbl5_13"
        Me.lbl5_13.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_13.TabIndex = 394
        Me.lbl5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_14
        '
        Me.lbl5_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_14.ForeColor = System.Drawing.Color.Black
        Me.lbl5_14.Location = New System.Drawing.Point(864, 84)
        Me.lbl5_14.Name = "lbl5_14"
        Me.lbl5_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_14.TabIndex = 394
        Me.lbl5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_15
        '
        Me.lbl5_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_15.ForeColor = System.Drawing.Color.Black
        Me.lbl5_15.Location = New System.Drawing.Point(840, 84)
        Me.lbl5_15.Name = "lbl5_15"
        Me.lbl5_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_15.TabIndex = 394
        Me.lbl5_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_16
        '
        Me.lbl5_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_16.ForeColor = System.Drawing.Color.Black
        Me.lbl5_16.Location = New System.Drawing.Point(816, 84)
        Me.lbl5_16.Name = "lbl5_16"
        Me.lbl5_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_16.TabIndex = 394
        Me.lbl5_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_17
        '
        Me.lbl5_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_17.ForeColor = System.Drawing.Color.Black
        Me.lbl5_17.Location = New System.Drawing.Point(792, 84)
        Me.lbl5_17.Name = "lbl5_17"
        Me.lbl5_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_17.TabIndex = 394
        Me.lbl5_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_18
        '
        Me.lbl5_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_18.ForeColor = System.Drawing.Color.Black
        Me.lbl5_18.Location = New System.Drawing.Point(768, 84)
        Me.lbl5_18.Name = "lbl5_18"
        Me.lbl5_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_18.TabIndex = 394
        Me.lbl5_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_19
        '
        Me.lbl5_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_19.ForeColor = System.Drawing.Color.Black
        Me.lbl5_19.Location = New System.Drawing.Point(744, 84)
        Me.lbl5_19.Name = "lbl5_19"
        Me.lbl5_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_19.TabIndex = 394
        Me.lbl5_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_20
        '
        Me.lbl5_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_20.ForeColor = System.Drawing.Color.Black
        Me.lbl5_20.Location = New System.Drawing.Point(720, 84)
        Me.lbl5_20.Name = "lbl5_20"
        Me.lbl5_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_20.TabIndex = 394
        Me.lbl5_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_21
        '
        Me.lbl5_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_21.ForeColor = System.Drawing.Color.Black
        Me.lbl5_21.Location = New System.Drawing.Point(696, 84)
        Me.lbl5_21.Name = "lbl5_21"
        Me.lbl5_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_21.TabIndex = 394
        Me.lbl5_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_22
        '
        Me.lbl5_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_22.ForeColor = System.Drawing.Color.Black
        Me.lbl5_22.Location = New System.Drawing.Point(672, 84)
        Me.lbl5_22.Name = "lbl5_22"
        Me.lbl5_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_22.TabIndex = 394
        Me.lbl5_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_23
        '
        Me.lbl5_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_23.ForeColor = System.Drawing.Color.Black
        Me.lbl5_23.Location = New System.Drawing.Point(648, 84)
        Me.lbl5_23.Name = "lbl5_23"
        Me.lbl5_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_23.TabIndex = 394
        Me.lbl5_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_24
        '
        Me.lbl5_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_24.ForeColor = System.Drawing.Color.Black
        Me.lbl5_24.Location = New System.Drawing.Point(624, 84)
        Me.lbl5_24.Name = "lbl5_24"
        Me.lbl5_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_24.TabIndex = 394
        Me.lbl5_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_25
        '
        Me.lbl5_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_25.ForeColor = System.Drawing.Color.Black
        Me.lbl5_25.Location = New System.Drawing.Point(600, 84)
        Me.lbl5_25.Name = "lbl5_25"
        Me.lbl5_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_25.TabIndex = 394
        Me.lbl5_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_26
        '
        Me.lbl5_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_26.ForeColor = System.Drawing.Color.Black
        Me.lbl5_26.Location = New System.Drawing.Point(576, 84)
        Me.lbl5_26.Name = "lbl5_26"
        Me.lbl5_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_26.TabIndex = 394
        Me.lbl5_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_27
        '
        Me.lbl5_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_27.ForeColor = System.Drawing.Color.Black
        Me.lbl5_27.Location = New System.Drawing.Point(552, 84)
        Me.lbl5_27.Name = "lbl5_27"
        Me.lbl5_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_27.TabIndex = 394
        Me.lbl5_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_28
        '
        Me.lbl5_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_28.ForeColor = System.Drawing.Color.Black
        Me.lbl5_28.Location = New System.Drawing.Point(528, 84)
        Me.lbl5_28.Name = "lbl5_28"
        Me.lbl5_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_28.TabIndex = 394
        Me.lbl5_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_29
        '
        Me.lbl5_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_29.ForeColor = System.Drawing.Color.Black
        Me.lbl5_29.Location = New System.Drawing.Point(504, 84)
        Me.lbl5_29.Name = "lbl5_29"
        Me.lbl5_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_29.TabIndex = 394
        Me.lbl5_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_30
        '
        Me.lbl5_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_30.ForeColor = System.Drawing.Color.Black
        Me.lbl5_30.Location = New System.Drawing.Point(480, 84)
        Me.lbl5_30.Name = "lbl5_30"
        Me.lbl5_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_30.TabIndex = 394
        Me.lbl5_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_31
        '
        Me.lbl5_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_31.ForeColor = System.Drawing.Color.Black
        Me.lbl5_31.Location = New System.Drawing.Point(456, 84)
        Me.lbl5_31.Name = "lbl5_31"
        Me.lbl5_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_31.TabIndex = 394
        Me.lbl5_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_32
        '
        Me.lbl5_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_32.ForeColor = System.Drawing.Color.Black
        Me.lbl5_32.Location = New System.Drawing.Point(432, 84)
        Me.lbl5_32.Name = "lbl5_32"
        Me.lbl5_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_32.TabIndex = 394
        Me.lbl5_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_33
        '
        Me.lbl5_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_33.ForeColor = System.Drawing.Color.Black
        Me.lbl5_33.Location = New System.Drawing.Point(408, 84)
        Me.lbl5_33.Name = "lbl5_33"
        Me.lbl5_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_33.TabIndex = 394
        Me.lbl5_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_34
        '
        Me.lbl5_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_34.ForeColor = System.Drawing.Color.Black
        Me.lbl5_34.Location = New System.Drawing.Point(384, 84)
        Me.lbl5_34.Name = "lbl5_34"
        Me.lbl5_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_34.TabIndex = 394
        Me.lbl5_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_35
        '
        Me.lbl5_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_35.ForeColor = System.Drawing.Color.Black
        Me.lbl5_35.Location = New System.Drawing.Point(360, 84)
        Me.lbl5_35.Name = "lbl5_35"
        Me.lbl5_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_35.TabIndex = 394
        Me.lbl5_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_36
        '
        Me.lbl5_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_36.ForeColor = System.Drawing.Color.Black
        Me.lbl5_36.Location = New System.Drawing.Point(336, 84)
        Me.lbl5_36.Name = "lbl5_36"
        Me.lbl5_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_36.TabIndex = 394
        Me.lbl5_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_37
        '
        Me.lbl5_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_37.ForeColor = System.Drawing.Color.Black
        Me.lbl5_37.Location = New System.Drawing.Point(312, 84)
        Me.lbl5_37.Name = "lbl5_37"
        Me.lbl5_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_37.TabIndex = 394
        Me.lbl5_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_38
        '
        Me.lbl5_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_38.ForeColor = System.Drawing.Color.Black
        Me.lbl5_38.Location = New System.Drawing.Point(288, 84)
        Me.lbl5_38.Name = "lbl5_38"
        Me.lbl5_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_38.TabIndex = 394
        Me.lbl5_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_39
        '
        Me.lbl5_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_39.ForeColor = System.Drawing.Color.Black
        Me.lbl5_39.Location = New System.Drawing.Point(264, 84)
        Me.lbl5_39.Name = "lbl5_39"
        Me.lbl5_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_39.TabIndex = 394
        Me.lbl5_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_40
        '
        Me.lbl5_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_40.ForeColor = System.Drawing.Color.Black
        Me.lbl5_40.Location = New System.Drawing.Point(240, 84)
        Me.lbl5_40.Name = "lbl5_40"
        Me.lbl5_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_40.TabIndex = 394
        Me.lbl5_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_41
        '
        Me.lbl5_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_41.ForeColor = System.Drawing.Color.Black
        Me.lbl5_41.Location = New System.Drawing.Point(216, 84)
        Me.lbl5_41.Name = "lbl5_41"
        Me.lbl5_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_41.TabIndex = 394
        Me.lbl5_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_42
        '
        Me.lbl5_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_42.ForeColor = System.Drawing.Color.Black
        Me.lbl5_42.Location = New System.Drawing.Point(192, 84)
        Me.lbl5_42.Name = "lbl5_42"
        Me.lbl5_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_42.TabIndex = 394
        Me.lbl5_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_43
        '
        Me.lbl5_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_43.ForeColor = System.Drawing.Color.Black
        Me.lbl5_43.Location = New System.Drawing.Point(168, 84)
        Me.lbl5_43.Name = "lbl5_43"
        Me.lbl5_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_43.TabIndex = 394
        Me.lbl5_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_44
        '
        Me.lbl5_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl5_44.ForeColor = System.Drawing.Color.Black
        Me.lbl5_44.Location = New System.Drawing.Point(144, 84)
        Me.lbl5_44.Name = "lbl5_44"
        Me.lbl5_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_44.TabIndex = 394
        Me.lbl5_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5_45
        '
        Me.lbl5_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))

    End Sub

#End Region

End Class
