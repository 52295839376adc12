Partial Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'lbl19_20
        '
        Me.lbl19_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_20.ForeColor = System.Drawing.Color.Black
        Me.lbl19_20.Location = New System.Drawing.Point(720, 280)
        Me.lbl19_20.Name = "lbl19_20"
        Me.lbl19_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_20.TabIndex = 394
        Me.lbl19_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_21
        '
        Me.lbl19_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_21.ForeColor = System.Drawing.Color.Black
        Me.lbl19_21.Location = New System.Drawing.Point(696, 280)
        Me.lbl19_21.Name = "lbl19_21"
        Me.lbl19_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_21.TabIndex = 394
        Me.lbl19_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_22
        '
        Me.lbl19_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_22.ForeColor = System.Drawing.Color.Black
        Me.lbl19_22.Location = New System.Drawing.Point(672, 280)
        Me.lbl19_22.Name = "lbl19_22"
        Me.lbl19_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_22.TabIndex = 394
        Me.lbl19_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_23
        '
        Me.lbl19_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_23.ForeColor = System.Drawing.Color.Black
        Me.lbl19_23.Location = New System.Drawing.Point(648, 280)
        Me.lbl19_23.Name = "lbl19_23"
        Me.lbl19_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_23.TabIndex = 394
        Me.lbl19_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_24
        '
        Me.lbl19_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_24.ForeColor = System.Drawing.Color.Black
        Me.lbl19_24.Location = New System.Drawing.Point(624, 280)
        Me.lbl19_24.Name = "lbl19_24"
        Me.lbl19_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_24.TabIndex = 394
        Me.lbl19_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_25
        '
        Me.lbl19_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_25.ForeColor = System.Drawing.Color.Black
        Me.lbl19_25.Location = New System.Drawing.Point(600, 280)
        Me.lbl19_25.Name = "lbl19_25"
        Me.lbl19_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_25.TabIndex = 394
        Me.lbl19_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_26
        '
        Me.lbl19_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_26.ForeColor = System.Drawing.Color.Black
        Me.lbl19_26.Location = New System.Drawing.Point(576, 280)
        Me.lbl19_26.Name = "lbl19_26"
        Me.lbl19_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_26.TabIndex = 394
        Me.lbl19_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_27
        '
        Me.lbl19_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_27.ForeColor = System.Drawing.Color.Black
        Me.lbl19_27.Location = New System.Drawing.Point(552, 280)
        Me.lbl19_27.Name = "lbl19_27"
        Me.lbl19_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_27.TabIndex = 394
        Me.lbl19_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_28
        '
        Me.lbl19_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_28.ForeColor = System.Drawing.Color.Black
        Me.lbl19_28.Location = New System.Drawing.Point(528, 280)
        Me.lbl19_28.Name = "lbl19_28"
        Me.lbl19_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_28.TabIndex = 394
        Me.lbl19_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_29
        '
        Me.lbl19_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_29.ForeColor = System.Drawing.Color.Black
        Me.lbl19_29.Location = New System.Drawing.Point(504, 280)
        Me.lbl19_29.Name = "lbl19_29"
        Me.lbl19_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_29.TabIndex = 394
        Me.lbl19_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_30
        '
        Me.lbl19_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_30.ForeColor = System.Drawing.Color.Black
        Me.lbl19_30.Location = New System.Drawing.Point(480, 280)
        Me.lbl19_30.Name = "lbl19_30"
        Me.lbl19_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_30.TabIndex = 394
        Me.lbl19_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_31
        '
        Me.lbl19_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_31.ForeColor = System.Drawing.Color.Black
        Me.lbl19_31.Location = New System.Drawing.Point(456, 280)
        Me.lbl19_31.Name = "lbl19_31"
        Me.lbl19_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_31.TabIndex = 394
        Me.lbl19_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_32
        '
        Me.lbl19_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_32.ForeColor = System.Drawing.Color.Black
        Me.lbl19_32.Location = New System.Drawing.Point(432, 280)
        Me.lbl19_32.Name = "lbl19_32"
        Me.lbl19_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_32.TabIndex = 394
        Me.lbl19_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_33
        '
        Me.lbl19_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_33.ForeColor = System.Drawing.Color.Black
        Me.lbl19_33.Location = New System.Drawing.Point(408, 280)
        Me.lbl19_33.Name = "lbl19_33"
        Me.lbl19_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_33.TabIndex = 394
        Me.lbl19_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_34
        '
        Me.lbl19_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_34.ForeColor = System.Drawing.Color.Black
        Me.lbl19_34.Location = New System.Drawing.Point(384, 280)
        Me.lbl19_34.Name = "lbl19_34"
        Me.lbl19_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_34.TabIndex = 394
        Me.lbl19_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_35
        '
        Me.lbl19_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_35.ForeColor = System.Drawing.Color.Black
        Me.lbl19_35.Location = New System.Drawing.Point(360, 280)
        Me.lbl19_35.Name = "lbl19_35"
        Me.lbl19_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_35.TabIndex = 394
        Me.lbl19_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_36
        '
        Me.lbl19_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_36.ForeColor = System.Drawing.Color.Black
        Me.lbl19_36.Location = New System.Drawing.Point(336, 280)
        Me.lbl19_36.Name = "lbl19_36"
        Me.lbl19_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_36.TabIndex = 394
        Me.lbl19_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_37
        '
        Me.lbl19_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_37.ForeColor = System.Drawing.Color.Black
        Me.lbl19_37.Location = New System.Drawing.Point(312, 280)
        Me.lbl19_37.Name = "lbl19_37"
        Me.lbl19_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_37.TabIndex = 394
        Me.lbl19_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_38
        '
        Me.lbl19_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_38.ForeColor = System.Drawing.Color.Black
        Me.lbl19_38.Location = New System.Drawing.Point(288, 280)
        Me.lbl19_38.Name = "lbl19_38"
        Me.lbl19_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_38.TabIndex = 394
        Me.lbl19_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_39
        '
        Me.lbl19_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_39.ForeColor = System.Drawing.Color.Black
        Me.lbl19_39.Location = New System.Drawing.Point(264, 280)
        Me.lbl19_39.Name = "lbl19_39"
        Me.lbl19_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_39.TabIndex = 394
        Me.lbl19_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_40
        '
        Me.lbl19_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_40.ForeColor = System.Drawing.Color.Black
        Me.lbl19_40.Location = New System.Drawing.Point(240, 280)
        Me.lbl19_40.Name = "lbl19_40"
        Me.lbl19_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_40.TabIndex = 394
        Me.lbl19_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_41
        '
        Me.lbl19_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_41.ForeColor = System.Drawing.Color.Black
        Me.lbl19_41.Location = New System.Drawing.Point(216, 280)
        Me.lbl19_41.Name = "lbl19_41"
        Me.lbl19_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_41.TabIndex = 394
        Me.lbl19_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_42
        '
        Me.lbl19_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_42.ForeColor = System.Drawing.Color.Black
        Me.lbl19_42.Location = New System.Drawing.Point(192, 280)
        Me.lbl19_42.Name = "lbl19_42"
        Me.lbl19_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_42.TabIndex = 394
        Me.lbl19_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_43
        '
        Me.lbl19_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_43.ForeColor = System.Drawing.Color.Black
        Me.lbl19_43.Location = New System.Drawing.Point(168, 280)
        Me.lbl19_43.Name = "lbl19_43"
        Me.lbl19_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_43.TabIndex = 394
        Me.lbl19_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_44
        '
        Me.lbl19_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_44.ForeColor = System.Drawing.Color.Black
        Me.lbl19_44.Location = New System.Drawing.Point(144, 280)
        Me.lbl19_44.Name = "lbl19_44"
        Me.lbl19_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_44.TabIndex = 394
        Me.lbl19_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_45
        '
        Me.lbl19_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_45.ForeColor = System.Drawing.Color.Black
        Me.lbl19_45.Location = New System.Drawing.Point(120, 280)
        Me.lbl19_45.Name = "lbl19_45"
        Me.lbl19_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_45.TabIndex = 394
        Me.lbl19_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_46
        '
        Me.lbl19_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_46.ForeColor = System.Drawing.Color.Black
        Me.lbl19_46.Location = New System.Drawing.Point(96, 280)
        Me.lbl19_46.Name = "lbl19_46"
        Me.lbl19_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_46.TabIndex = 394
        Me.lbl19_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_47
        '
        Me.lbl19_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_47.ForeColor = System.Drawing.Color.Black
        Me.lbl19_47.Location = New System.Drawing.Point(72, 280)
        Me.lbl19_47.Name = "lbl19_47"
        Me.lbl19_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_47.TabIndex = 394
        Me.lbl19_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_48
        '
        Me.lbl19_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_48.ForeColor = System.Drawing.Color.Black
        Me.lbl19_48.Location = New System.Drawing.Point(48, 280)
        Me.lbl19_48.Name = "lbl19_48"
        Me.lbl19_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_48.TabIndex = 394
        Me.lbl19_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19_49
        '
        Me.lbl19_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl19_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl19_49.ForeColor = System.Drawing.Color.Black
        Me.lbl19_49.Location = New System.Drawing.Point(24, 280)
        Me.lbl19_49.Name = "lbl19_49"
        Me.lbl19_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl19_49.TabIndex = 394
        Me.lbl19_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_19
        '
        Me.lbl18_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_19.ForeColor = System.Drawing.Color.Black
        Me.lbl18_19.Location = New System.Drawing.Point(744, 266)
        Me.lbl18_19.Name = "lbl18_19"
        Me.lbl18_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_19.TabIndex = 394
        Me.lbl18_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_20
        '
        Me.lbl18_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_20.ForeColor = System.Drawing.Color.Black
        Me.lbl18_20.Location = New System.Drawing.Point(720, 266)
        Me.lbl18_20.Name = "lbl18_20"
        Me.lbl18_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_20.TabIndex = 394
        Me.lbl18_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_21
        '
        Me.lbl18_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_21.ForeColor = System.Drawing.Color.Black
        Me.lbl18_21.Location = New System.Drawing.Point(696, 266)
        Me.lbl18_21.Name = "lbl18_21"
        Me.lbl18_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_21.TabIndex = 394
        Me.lbl18_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_22
        '
        Me.lbl18_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_22.ForeColor = System.Drawing.Color.Black
        Me.lbl18_22.Location = New System.Drawing.Point(672, 266)
        Me.lbl18_22.Name = "lbl18_22"
        Me.lbl18_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_22.TabIndex = 394
        Me.lbl18_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_23
        '
        Me.lbl18_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_23.ForeColor = System.Drawing.Color.Black
        Me.lbl18_23.Location = New System.Drawing.Point(648, 266)
        Me.lbl18_23.Name = "lbl18_23"
        Me.lbl18_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_23.TabIndex = 394
        Me.lbl18_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_24
        '
        Me.lbl18_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_24.ForeColor = System.Drawing.Color.Black
        Me.lbl18_24.Location = New System.Drawing.Point(624, 266)
        Me.lbl18_24.Name = "lbl18_24"
        Me.lbl18_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_24.TabIndex = 394
        Me.lbl18_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_25
        '
        Me.lbl18_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_25.ForeColor = System.Drawing.Color.Black
        Me.lbl18_25.Location = New System.Drawing.Point(600, 266)
        Me.lbl18_25.Name = "lbl18_25"
        Me.lbl18_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_25.TabIndex = 394
        Me.lbl18_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_26
        '
        Me.lbl18_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_26.ForeColor = System.Drawing.Color.Black
        Me.lbl18_26.Location = New System.Drawing.Point(576, 266)
        Me.lbl18_26.Name = "lbl18_26"
        Me.lbl18_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_26.TabIndex = 394
        Me.lbl18_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_27
        '
        Me.lbl18_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_27.ForeColor = System.Drawing.Color.Black
        Me.lbl18_27.Location = New System.Drawing.Point(552, 266)
        Me.lbl18_27.Name = "lbl18_27"
        Me.lbl18_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_27.TabIndex = 394
        Me.lbl18_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_28
        '
        Me.lbl18_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_28.ForeColor = System.Drawing.Color.Black
        Me.lbl18_28.Location = New System.Drawing.Point(528, 266)
        Me.lbl18_28.Name = "lbl18_28"
        Me.lbl18_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_28.TabIndex = 394
        Me.lbl18_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_29
        '
        Me.lbl18_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_29.ForeColor = System.Drawing.Color.Black
        Me.lbl18_29.Location = New System.Drawing.Point(504, 266)
        Me.lbl18_29.Name = "lbl18_29"
        Me.lbl18_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_29.TabIndex = 394
        Me.lbl18_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_30
        '
        Me.lbl18_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_30.ForeColor = System.Drawing.Color.Black
        Me.lbl18_30.Location = New System.Drawing.Point(480, 266)
        Me.lbl18_30.Name = "lbl18_30"
        Me.lbl18_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_30.TabIndex = 394
        Me.lbl18_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_31
        '
        Me.lbl18_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_31.ForeColor = System.Drawing.Color.Black
        Me.lbl18_31.Location = New System.Drawing.Point(456, 266)
        Me.lbl18_31.Name = "lbl18_31"
        Me.lbl18_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_31.TabIndex = 394
        Me.lbl18_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_32
        '
        Me.lbl18_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_32.ForeColor = System.Drawing.Color.Black
        Me.lbl18_32.Location = New System.Drawing.Point(432, 266)
        Me.lbl18_32.Name = "lbl18_32"
        Me.lbl18_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_32.TabIndex = 394
        Me.lbl18_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_33
        '
        Me.lbl18_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_33.ForeColor = System.Drawing.Color.Black
        Me.lbl18_33.Location = New System.Drawing.Point(408, 266)
        Me.lbl18_33.Name = "lbl18_33"
        Me.lbl18_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_33.TabIndex = 394
        Me.lbl18_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_34
        '
        Me.lbl18_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_34.ForeColor = System.Drawing.Color.Black
        Me.lbl18_34.Location = New System.Drawing.Point(384, 266)
        Me.lbl18_34.Name = "lbl18_34"
        Me.lbl18_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_34.TabIndex = 394
        Me.lbl18_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_35
        '
        Me.lbl18_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_35.ForeColor = System.Drawing.Color.Black
        Me.lbl18_35.Location = New System.Drawing.Point(360, 266)
        Me.lbl18_35.Name = "lbl18_35"
        Me.lbl18_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_35.TabIndex = 394
        Me.lbl18_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_36
        '
        Me.lbl18_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_36.ForeColor = System.Drawing.Color.Black
        Me.lbl18_36.Location = New System.Drawing.Point(336, 266)
        Me.lbl18_36.Name = "lbl18_36"
        Me.lbl18_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_36.TabIndex = 394
        Me.lbl18_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_37
        '
        Me.lbl18_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_37.ForeColor = System.Drawing.Color.Black
        Me.lbl18_37.Location = New System.Drawing.Point(312, 266)
        Me.lbl18_37.Name = "lbl18_37"
        Me.lbl18_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_37.TabIndex = 394
        Me.lbl18_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_38
        '
        Me.lbl18_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_38.ForeColor = System.Drawing.Color.Black
        Me.lbl18_38.Location = New System.Drawing.Point(288, 266)
        Me.lbl18_38.Name = "lbl18_38"
        Me.lbl18_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_38.TabIndex = 394
        Me.lbl18_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_39
        '
        Me.lbl18_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_39.ForeColor = System.Drawing.Color.Black
        Me.lbl18_39.Location = New System.Drawing.Point(264, 266)
        Me.lbl18_39.Name = "lbl18_39"
        Me.lbl18_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_39.TabIndex = 394
        Me.lbl18_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_40
        '
        Me.lbl18_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_40.ForeColor = System.Drawing.Color.Black
        Me.lbl18_40.Location = New System.Drawing.Point(240, 266)
        Me.lbl18_40.Name = "lbl18_40"
        Me.lbl18_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_40.TabIndex = 394
        Me.lbl18_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_41
        '
        Me.lbl18_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_41.ForeColor = System.Drawing.Color.Black
        Me.lbl18_41.Location = New System.Drawing.Point(216, 266)
        Me.lbl18_41.Name = "lbl18_41"
        Me.lbl18_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_41.TabIndex = 394
        Me.lbl18_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_42
        '
        Me.lbl18_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_42.ForeColor = System.Drawing.Color.Black
        Me.lbl18_42.Location = New System.Drawing.Point(192, 266)
        Me.lbl18_42.Name = "lbl18_42"
        Me.lbl18_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_42.TabIndex = 394
        Me.lbl18_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_43
        '
        Me.lbl18_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_43.ForeColor = System.Drawing.Color.Black
        Me.lbl18_43.Location = New System.Drawing.Point(168, 266)
        Me.lbl18_43.Name = "lbl18_43"
        Me.lbl18_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_43.TabIndex = 394
        Me.lbl18_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_44
        '
        Me.lbl18_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_44.ForeColor = System.Drawing.Color.Black
        Me.lbl18_44.Location = New System.Drawing.Point(144, 266)
        Me.lbl18_44.Name = "lbl18_44"
        Me.lbl18_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_44.TabIndex = 394
        Me.lbl18_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_45
        '
        Me.lbl18_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_45.ForeColor = System.Drawing.Color.Black
        Me.lbl18_45.Location = New System.Drawing.Point(120, 266)
        Me.lbl18_45.Name = "lbl18_45"
        Me.lbl18_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_45.TabIndex = 394
        Me.lbl18_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_46
        '
        Me.lbl18_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_46.ForeColor = System.Drawing.Color.Black
        Me.lbl18_46.Location = New System.Drawing.Point(96, 266)
        Me.lbl18_46.Name = "lbl18_46"
        Me.lbl18_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_46.TabIndex = 394
        Me.lbl18_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_47
        '
        Me.lbl18_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_47.ForeColor = System.Drawing.Color.Black
        Me.lbl18_47.Location = New System.Drawing.Point(72, 266)
        Me.lbl18_47.Name = "lbl18_47"
        Me.lbl18_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_47.TabIndex = 394
        Me.lbl18_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_48
        '
        Me.lbl18_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_48.ForeColor = System.Drawing.Color.Black
        Me.lbl18_48.Location = New System.Drawing.Point(48, 266)
        Me.lbl18_48.Name = "lbl18_48"
        Me.lbl18_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_48.TabIndex = 394
        Me.lbl18_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18_49
        '
        Me.lbl18_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl18_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl18_49.ForeColor = System.Drawing.Color.Black
        Me.lbl18_49.Location = New System.Drawing.Point(24, 266)
        Me.lbl18_49.Name = "lbl18_49"
        Me.lbl18_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl18_49.TabIndex = 394
        Me.lbl18_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_18
        '
        Me.lbl17_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_18.ForeColor = System.Drawing.Color.Black
        Me.lbl17_18.Location = New System.Drawing.Point(768, 252)
        Me.lbl17_18.Name = "lbl17_18"
        Me.lbl17_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_18.TabIndex = 394
        Me.lbl17_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_19
        '
        Me.lbl17_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_19.ForeColor = System.Drawing.Color.Black
        Me.lbl17_19.Location = New System.Drawing.Point(744, 252)
        Me.lbl17_19.Name = "lbl17_19"
        Me.lbl17_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_19.TabIndex = 394
        Me.lbl17_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_20
        '
        Me.lbl17_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_20.ForeColor = System.Drawing.Color.Black
        Me.lbl17_20.Location = New System.Drawing.Point(720, 252)
        Me.lbl17_20.Name = "lbl17_20"
        Me.lbl17_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_20.TabIndex = 394
        Me.lbl17_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_21
        '
        Me.lbl17_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_21.ForeColor = System.Drawing.Color.Black
        Me.lbl17_21.Location = New System.Drawing.Point(696, 252)
        Me.lbl17_21.Name = "lbl17_21"
        Me.lbl17_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_21.TabIndex = 394
        Me.lbl17_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_22
        '
        Me.lbl17_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_22.ForeColor = System.Drawing.Color.Black
        Me.lbl17_22.Location = New System.Drawing.Point(672, 252)
        Me.lbl17_22.Name = "lbl17_22"
        Me.lbl17_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_22.TabIndex = 394
        Me.lbl17_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_23
        '
        Me.lbl17_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_23.ForeColor = System.Drawing.Color.Black
        Me.lbl17_23.Location = New System.Drawing.Point(648, 252)
        Me.lbl17_23.Name = "lbl17_23"
        Me.lbl17_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_23.TabIndex = 394
        Me.lbl17_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_24
        '
        Me.lbl17_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_24.ForeColor = System.Drawing.Color.Black
        Me.lbl17_24.Location = New System.Drawing.Point(624, 252)
        Me.lbl17_24.Name = "lbl17_24"
        Me.lbl17_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_24.TabIndex = 394
        Me.lbl17_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_25
        '
        Me.lbl17_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_25.ForeColor = System.Drawing.Color.Black
        Me.lbl17_25.Location = New System.Drawing.Point(600, 252)
        Me.lbl17_25.Name = "lbl17_25"
        Me.lbl17_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_25.TabIndex = 394
        Me.lbl17_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_26
        '
        Me.lbl17_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_26.ForeColor = System.Drawing.Color.Black
        Me.lbl17_26.Location = New System.Drawing.Point(576, 252)
        Me.lbl17_26.Name = "lbl17_26"
        Me.lbl17_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_26.TabIndex = 394
        Me.lbl17_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_27
        '
        Me.lbl17_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_27.ForeColor = System.Drawing.Color.Black
        Me.lbl17_27.Location = New System.Drawing.Point(552, 252)
        Me.lbl17_27.Name = "lbl17_27"
        Me.lbl17_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_27.TabIndex = 394
        Me.lbl17_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_28
        '
        Me.lbl17_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_28.ForeColor = System.Drawing.Color.Black
        Me.lbl17_28.Location = New System.Drawing.Point(528, 252)
        Me.lbl17_28.Name = "lbl17_28"
        Me.lbl17_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_28.TabIndex = 394
        Me.lbl17_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_29
        '
        Me.lbl17_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_29.ForeColor = System.Drawing.Color.Black
        Me.lbl17_29.Location = New System.Drawing.Point(504, 252)
        Me.lbl17_29.Name = "lbl17_29"
        Me.lbl17_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_29.TabIndex = 394
        Me.lbl17_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_30
        '
        Me.lbl17_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_30.ForeColor = System.Drawing.Color.Black
        Me.lbl17_30.Location = New System.Drawing.Point(480, 252)
        Me.lbl17_30.Name = "lbl17_30"
        Me.lbl17_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_30.TabIndex = 394
        Me.lbl17_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_31
        '
        Me.lbl17_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_31.ForeColor = System.Drawing.Color.Black
        Me.lbl17_31.Location = New System.Drawing.Point(456, 252)
        Me.lbl17_31.Name = "lbl17_31"
        Me.lbl17_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_31.TabIndex = 394
        Me.lbl17_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_32
        '
        Me.lbl17_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_32.ForeColor = System.Drawing.Color.Black
        Me.lbl17_32.Location = New System.Drawing.Point(432, 252)
        Me.lbl17_32.Name = "lbl17_32"
        Me.lbl17_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_32.TabIndex = 394
        Me.lbl17_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_33
        '
        Me.lbl17_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_33.ForeColor = System.Drawing.Color.Black
        Me.lbl17_33.Location = New System.Drawing.Point(408, 252)
        Me.lbl17_33.Name = "lbl17_33"
        Me.lbl17_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_33.TabIndex = 394
        Me.lbl17_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_34
        '
        Me.lbl17_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_34.ForeColor = System.Drawing.Color.Black
        Me.lbl17_34.Location = New System.Drawing.Point(384, 252)
        Me.lbl17_34.Name = "lbl17_34"
        Me.lbl17_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_34.TabIndex = 394
        Me.lbl17_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl17_35
        '
        Me.lbl17_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_35.ForeColor = System.Drawing.Color.Black
        Me.lbl17_35.Location = New System.Drawing.Point(360, 252)
        Me.lbl17_35.Name = "lbl17_35"
    End Sub

End Class
