Partial Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwoInSameDraw))
        Me.lbl1_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_22.ForeColor = System.Drawing.Color.Black
        Me.lbl1_22.Location = New System.Drawing.Point(672, 28)
        Me.lbl1_22.Name = "lbl1_22"
        Me.lbl1_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_22.TabIndex = 394
        Me.lbl1_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_23.ForeColor = System.Drawing.Color.Black
        Me.lbl1_23.Location = New System.Drawing.Point(648, 28)
        Me.lbl1_23.Name = "lbl1_23"
        Me.lbl1_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_23.TabIndex = 394
        Me.lbl1_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_24.ForeColor = System.Drawing.Color.Black
        Me.lbl1_24.Location = New System.Drawing.Point(624, 28)
        Me.lbl1_24.Name = "lbl1_24"
        Me.lbl1_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_24.TabIndex = 394
        Me.lbl1_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_25.ForeColor = System.Drawing.Color.Black
        Me.lbl1_25.Location = New System.Drawing.Point(600, 28)
        Me.lbl1_25.Name = "lbl1_25"
        Me.lbl1_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_25.TabIndex = 394
        Me.lbl1_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_26.ForeColor = System.Drawing.Color.Black
        Me.lbl1_26.Location = New System.Drawing.Point(576, 28)
        Me.lbl1_26.Name = "lbl1_26"
        Me.lbl1_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_26.TabIndex = 394
        Me.lbl1_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_27.ForeColor = System.Drawing.Color.Black
        Me.lbl1_27.Location = New System.Drawing.Point(552, 28)
        Me.lbl1_27.Name = "lbl1_27"
        Me.lbl1_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_27.TabIndex = 394
        Me.lbl1_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_28.ForeColor = System.Drawing.Color.Black
        Me.lbl1_28.Location = New System.Drawing.Point(528, 28)
        Me.lbl1_28.Name = "lbl1_28"
        Me.lbl1_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_28.TabIndex = 394
        Me.lbl1_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_29.ForeColor = System.Drawing.Color.Black
        Me.lbl1_29.Location = New System.Drawing.Point(504, 28)
        Me.lbl1_29.Name = "lbl1_29"
        Me.lbl1_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_29.TabIndex = 394
        Me.lbl1_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_30.ForeColor = System.Drawing.Color.Black
        Me.lbl1_30.Location = New System.Drawing.Point(480, 28)
        Me.lbl1_30.Name = "lbl1_30"
        Me.lbl1_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_30.TabIndex = 394
        Me.lbl1_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_31.ForeColor = System.Drawing.Color.Black
        Me.lbl1_31.Location = New System.Drawing.Point(456, 28)
        Me.lbl1_31.Name = "lbl1_31"
        Me.lbl1_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_31.TabIndex = 394
        Me.lbl1_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_32.ForeColor = System.Drawing.Color.Black
        Me.lbl1_32.Location = New System.Drawing.Point(432, 28)
        Me.lbl1_32.Name = "lbl1_32"
        Me.lbl1_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_32.TabIndex = 394
        Me.lbl1_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_33.ForeColor = System.Drawing.Color.Black
        Me.lbl1_33.Location = New System.Drawing.Point(408, 28)
        Me.lbl1_33.Name = "lbl1_33"
        Me.lbl1_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_33.TabIndex = 394
        Me.lbl1_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_34.ForeColor = System.Drawing.Color.Black
        Me.lbl1_34.Location = New System.Drawing.Point(384, 28)
        Me.lbl1_34.Name = "lbl1_34"
        Me.lbl1_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_34.TabIndex = 394
        Me.lbl1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_35.ForeColor = System.Drawing.Color.Black
        Me.lbl1_35.Location = New System.Drawing.Point(360, 28)
        Me.lbl1_35.Name = "lbl1_35"
        Me.lbl1_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_35.TabIndex = 394
        Me.lbl1_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_36.ForeColor = System.Drawing.Color.Black
        Me.lbl1_36.Location = New System.Drawing.Point(336, 28)
        Me.lbl1_36.Name = "lbl1_36"
        Me.lbl1_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_36.TabIndex = 394
        Me.lbl1_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_37.ForeColor = System.Drawing.Color.Black
        Me.lbl1_37.Location = New System.Drawing.Point(312, 28)
        Me.lbl1_37.Name = "lbl1_37"
        Me.lbl1_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_37.TabIndex = 394
        Me.lbl1_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_38.ForeColor = System.Drawing.Color.Black
        Me.lbl1_38.Location = New System.Drawing.Point(288, 28)
        Me.lbl1_38.Name = "lbl1_38"
        Me.lbl1_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_38.TabIndex = 394
        Me.lbl1_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_39.ForeColor = System.Drawing.Color.Black
        Me.lbl1_39.Location = New System.Drawing.Point(264, 28)
        Me.lbl1_39.Name = "lbl1_39"
        Me.lbl1_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_39.TabIndex = 394
        Me.lbl1_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_40.ForeColor = System.Drawing.Color.Black
        Me.lbl1_40.Location = New System.Drawing.Point(240, 28)
        Me.lbl1_40.Name = "lbl1_40"
        Me.lbl1_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_40.TabIndex = 394
        Me.lbl1_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_41.ForeColor = System.Drawing.Color.Black
        Me.lbl1_41.Location = New System.Drawing.Point(216, 28)
        Me.lbl1_41.Name = "lbl1_41"
        Me.lbl1_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_41.TabIndex = 394
        Me.lbl1_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_42.ForeColor = System.Drawing.Color.Black
        Me.lbl1_42.Location = New System.Drawing.Point(192, 28)
        Me.lbl1_42.Name = "lbl1_42"
        Me.lbl1_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_42.TabIndex = 394
        Me.lbl1_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_43.ForeColor = System.Drawing.Color.Black
        Me.lbl1_43.Location = New System.Drawing.Point(168, 28)
        Me.lbl1_43.Name = "lbl1_43"
        Me.lbl1_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_43.TabIndex = 394
        Me.lbl1_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_44.ForeColor = System.Drawing.Color.Black
        Me.lbl1_44.Location = New System.Drawing.Point(144, 28)
        Me.lbl1_44.Name = "lbl1_44"
        Me.lbl1_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_44.TabIndex = 394
        Me.lbl1_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_45.ForeColor = System.Drawing.Color.Black
        Me.lbl1_45.Location = New System.Drawing.Point(120, 28)
        Me.lbl1_45.Name = "lbl1_45"
        Me.lbl1_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_45.TabIndex = 394
        Me.lbl1_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_46.ForeColor = System.Drawing.Color.Black
        Me.lbl1_46.Location = New System.Drawing.Point(96, 28)
        Me.lbl1_46.Name = "lbl1_46"
        Me.lbl1_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_46.TabIndex = 394
        Me.lbl1_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_47.ForeColor = System.Drawing.Color.Black
        Me.lbl1_47.Location = New System.Drawing.Point(72, 28)
        Me.lbl1_47.Name = "lbl1_47"
        Me.lbl1_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_47.TabIndex = 394
        Me.lbl1_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_48.ForeColor = System.Drawing.Color.Black
        Me.lbl1_48.Location = New System.Drawing.Point(48, 28)
        Me.lbl1_48.Name = "lbl1_48"
        Me.lbl1_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_48.TabIndex = 394
        Me.lbl1_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl1_49.ForeColor = System.Drawing.Color.Black
        Me.lbl1_49.Location = New System.Drawing.Point(24, 28)
        Me.lbl1_49.Name = "lbl1_49"
        Me.lbl1_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl1_49.TabIndex = 394
        Me.lbl1_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl45_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl45_46.ForeColor = System.Drawing.Color.Black
        Me.lbl45_46.Location = New System.Drawing.Point(1128, 84)
        Me.lbl45_46.Name = "lbl45_46"
        Me.lbl45_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl45_46.TabIndex = 394
        Me.lbl45_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl44_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl44_45.ForeColor = System.Drawing.Color.Black
        Me.lbl44_45.Location = New System.Drawing.Point(1104, 98)
        Me.lbl44_45.Name = "lbl44_45"
        Me.lbl44_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl44_45.TabIndex = 394
        Me.lbl44_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl42_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_43.ForeColor = System.Drawing.Color.Black
        Me.lbl42_43.Location = New System.Drawing.Point(1056, 126)
        Me.lbl42_43.Name = "lbl42_43"
        Me.lbl42_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_43.TabIndex = 394
        Me.lbl42_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl41_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_42.ForeColor = System.Drawing.Color.Black
        Me.lbl41_42.Location = New System.Drawing.Point(1032, 140)
        Me.lbl41_42.Name = "lbl41_42"
        Me.lbl41_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_42.TabIndex = 394
        Me.lbl41_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl40_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_41.ForeColor = System.Drawing.Color.Black
        Me.lbl40_41.Location = New System.Drawing.Point(1008, 154)
        Me.lbl40_41.Name = "lbl40_41"
        Me.lbl40_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_41.TabIndex = 394
        Me.lbl40_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl39_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_40.ForeColor = System.Drawing.Color.Black
        Me.lbl39_40.Location = New System.Drawing.Point(984, 168)
        Me.lbl39_40.Name = "lbl39_40"
        Me.lbl39_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_40.TabIndex = 394
        Me.lbl39_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl38_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_39.ForeColor = System.Drawing.Color.Black
        Me.lbl38_39.Location = New System.Drawing.Point(960, 182)
        Me.lbl38_39.Name = "lbl38_39"
        Me.lbl38_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_39.TabIndex = 394
        Me.lbl38_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl37_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_38.ForeColor = System.Drawing.Color.Black
        Me.lbl37_38.Location = New System.Drawing.Point(936, 196)
        Me.lbl37_38.Name = "lbl37_38"
        Me.lbl37_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_38.TabIndex = 394
        Me.lbl37_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl36_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_37.ForeColor = System.Drawing.Color.Black
        Me.lbl36_37.Location = New System.Drawing.Point(912, 210)
        Me.lbl36_37.Name = "lbl36_37"
        Me.lbl36_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_37.TabIndex = 394
        Me.lbl36_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl35_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl35_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl35_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl35_36.ForeColor = System.Drawing.Color.Black
        Me.lbl35_36.Location = New System.Drawing.Point(888, 224)
        Me.lbl35_36.Name = "lbl35_36"
        Me.lbl35_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl35_36.TabIndex = 394
        Me.lbl35_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl34_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl34_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl34_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl34_35.ForeColor = System.Drawing.Color.Black
        Me.lbl34_35.Location = New System.Drawing.Point(864, 238)
        Me.lbl34_35.Name = "lbl34_35"
        Me.lbl34_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl34_35.TabIndex = 394
        Me.lbl34_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl33_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl33_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl33_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl33_34.ForeColor = System.Drawing.Color.Black
        Me.lbl33_34.Location = New System.Drawing.Point(840, 252)
        Me.lbl33_34.Name = "lbl33_34"
        Me.lbl33_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl33_34.TabIndex = 394
        Me.lbl33_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl32_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl32_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl32_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl32_33.ForeColor = System.Drawing.Color.Black
        Me.lbl32_33.Location = New System.Drawing.Point(816, 266)
        Me.lbl32_33.Name = "lbl32_33"
        Me.lbl32_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl32_33.TabIndex = 394
        Me.lbl32_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl31_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl31_32.ForeColor = System.Drawing.Color.Black
        Me.lbl31_32.Location = New System.Drawing.Point(792, 280)
        Me.lbl31_32.Name = "lbl31_32"
        Me.lbl31_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl31_32.TabIndex = 394
        Me.lbl31_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl30_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_31.ForeColor = System.Drawing.Color.Black
        Me.lbl30_31.Location = New System.Drawing.Point(768, 294)
        Me.lbl30_31.Name = "lbl30_31"
        Me.lbl30_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_31.TabIndex = 394
        Me.lbl30_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl29_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_30.ForeColor = System.Drawing.Color.Black
        Me.lbl29_30.Location = New System.Drawing.Point(744, 308)
        Me.lbl29_30.Name = "lbl29_30"
        Me.lbl29_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_30.TabIndex = 394
        Me.lbl29_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl28_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_29.ForeColor = System.Drawing.Color.Black
        Me.lbl28_29.Location = New System.Drawing.Point(720, 322)
        Me.lbl28_29.Name = "lbl28_29"
        Me.lbl28_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_29.TabIndex = 394
        Me.lbl28_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl27_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_28.ForeColor = System.Drawing.Color.Black
        Me.lbl27_28.Location = New System.Drawing.Point(696, 336)
        Me.lbl27_28.Name = "lbl27_28"
        Me.lbl27_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_28.TabIndex = 394
        Me.lbl27_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl26_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl26_27.ForeColor = System.Drawing.Color.Black
        Me.lbl26_27.Location = New System.Drawing.Point(672, 350)
        Me.lbl26_27.Name = "lbl26_27"
        Me.lbl26_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_27.TabIndex = 394
        Me.lbl26_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRed.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblRed.ForeColor = System.Drawing.Color.Red
        Me.lblRed.Location = New System.Drawing.Point(1103, 388)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(42, 22)
        Me.lblRed.TabIndex = 390
        Me.lblRed.Text = "紅字"
        Me.opt49.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt49.BackColor = System.Drawing.Color.Silver
        Me.opt49.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt49.ForeColor = System.Drawing.Color.Black
        Me.opt49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt49.Location = New System.Drawing.Point(344, 385)
        Me.opt49.Name = "opt49"
        Me.opt49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt49.Size = New System.Drawing.Size(55, 21)
        Me.opt49.TabIndex = 387
        Me.opt49.Text = "49時期"
        Me.opt49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt49.UseVisualStyleBackColor = True
        Me.opt36.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt36.BackColor = System.Drawing.Color.Silver
        Me.opt36.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt36.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt36.ForeColor = System.Drawing.Color.Black
        Me.opt36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt36.Location = New System.Drawing.Point(64, 385)
        Me.opt36.Name = "opt36"
        Me.opt36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt36.Size = New System.Drawing.Size(56, 21)
        Me.opt36.TabIndex = 387
        Me.opt36.Text = "36時期"
        Me.opt36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt36.UseVisualStyleBackColor = True
        Me.opt47.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt47.BackColor = System.Drawing.Color.Silver
        Me.opt47.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt47.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt47.ForeColor = System.Drawing.Color.Black
        Me.opt47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt47.Location = New System.Drawing.Point(288, 385)
        Me.opt47.Name = "opt47"
        Me.opt47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt47.Size = New System.Drawing.Size(56, 21)
        Me.opt47.TabIndex = 391
        Me.opt47.Text = "47時期"
        Me.opt47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt47.UseVisualStyleBackColor = True
        Me.opt45.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt45.BackColor = System.Drawing.Color.Silver
        Me.opt45.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt45.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt45.ForeColor = System.Drawing.Color.Black
        Me.opt45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt45.Location = New System.Drawing.Point(232, 385)
        Me.opt45.Name = "opt45"
        Me.opt45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt45.Size = New System.Drawing.Size(56, 21)
        Me.opt45.TabIndex = 390
        Me.opt45.Text = "45時期"
        Me.opt45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt45.UseVisualStyleBackColor = True
        Me.opt42.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt42.BackColor = System.Drawing.Color.Silver
        Me.opt42.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt42.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt42.ForeColor = System.Drawing.Color.Black
        Me.opt42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt42.Location = New System.Drawing.Point(176, 385)
        Me.opt42.Name = "opt42"
        Me.opt42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt42.Size = New System.Drawing.Size(56, 21)
        Me.opt42.TabIndex = 389
        Me.opt42.Text = "42時期"
        Me.opt42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt42.UseVisualStyleBackColor = True
        Me.opt40.Appearance = System.Windows.Forms.Appearance.Button
        Me.opt40.BackColor = System.Drawing.Color.Silver
        Me.opt40.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt40.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.opt40.ForeColor = System.Drawing.Color.Black
        Me.opt40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.opt40.Location = New System.Drawing.Point(120, 385)
        Me.opt40.Name = "opt40"
        Me.opt40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt40.Size = New System.Drawing.Size(56, 21)
        Me.opt40.TabIndex = 388
        Me.opt40.Text = "40時期"
        Me.opt40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opt40.UseVisualStyleBackColor = True
        Me.optAllYear.Appearance = System.Windows.Forms.Appearance.Button
        Me.optAllYear.BackColor = System.Drawing.Color.Silver
        Me.optAllYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAllYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optAllYear.ForeColor = System.Drawing.Color.Black
        Me.optAllYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optAllYear.Location = New System.Drawing.Point(8, 385)
        Me.optAllYear.Name = "optAllYear"
        Me.optAllYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAllYear.Size = New System.Drawing.Size(56, 21)
        Me.optAllYear.TabIndex = 395
        Me.optAllYear.Text = "全時期"
        Me.optAllYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optAllYear.UseVisualStyleBackColor = True
        Me.optLastSomething.Appearance = System.Windows.Forms.Appearance.Button
        Me.optLastSomething.BackColor = System.Drawing.Color.Silver
        Me.optLastSomething.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLastSomething.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optLastSomething.ForeColor = System.Drawing.Color.Black
        Me.optLastSomething.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optLastSomething.Location = New System.Drawing.Point(461, 385)
        Me.optLastSomething.Name = "optLastSomething"
        Me.optLastSomething.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLastSomething.Size = New System.Drawing.Size(73, 21)
        Me.optLastSomething.TabIndex = 394
        Me.optLastSomething.Text = "近1期"
        Me.optLastSomething.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optLastSomething.UseVisualStyleBackColor = False
        Me.nudCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudCountTotal.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.nudCountTotal.Location = New System.Drawing.Point(412, 386)
        Me.nudCountTotal.Maximum = New Decimal(New Integer() {2006, 0, 0, 0})
        Me.nudCountTotal.Minimum = New Decimal(New Integer() {1976, 0, 0, 0})
        Me.nudCountTotal.Name = "nudCountTotal"
        Me.nudCountTotal.Size = New System.Drawing.Size(48, 19)
        Me.nudCountTotal.TabIndex = 397
        Me.nudCountTotal.Value = New Decimal(New Integer() {1977, 0, 0, 0})
        Me.nudLastSomething.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudLastSomething.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLastSomething.Location = New System.Drawing.Point(502, 386)
        Me.nudLastSomething.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.nudLastSomething.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLastSomething.Name = "nudLastSomething"
        Me.nudLastSomething.Size = New System.Drawing.Size(48, 20)
        Me.nudLastSomething.TabIndex = 396
        Me.nudLastSomething.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.optOneYear.Appearance = System.Windows.Forms.Appearance.Button
        Me.optOneYear.BackColor = System.Drawing.Color.Silver
        Me.optOneYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOneYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optOneYear.ForeColor = System.Drawing.Color.Black
        Me.optOneYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optOneYear.Location = New System.Drawing.Point(400, 385)
        Me.optOneYear.Name = "optOneYear"
        Me.optOneYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOneYear.Size = New System.Drawing.Size(40, 21)
        Me.optOneYear.TabIndex = 393
        Me.optOneYear.Text = "1976"
        Me.optOneYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optOneYear.UseVisualStyleBackColor = False

        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(1262, 428)
        Me.Controls.Add(Me.grpTwoInSameDraw)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTwoInSameDraw"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "同期開出次數表"
        CType(Me.img25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTwoInSameDraw.ResumeLayout(False)
        CType(Me.img1_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img2_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img3_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img4_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img5_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img6_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img7_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img8_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img9_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img10_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img11_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img12_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img13_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img14_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img15_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img16_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img17_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img18_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img19_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img20_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img21_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img22_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img23_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img24_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img25_left, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img49_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img48_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img47_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img46_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img45_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img44_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img43_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img42_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img41_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img40_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img37_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img36_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img35_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img34_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img33_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img32_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img31_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img30_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img29_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img28_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img27_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img26_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img39_right, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img27_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img28_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img29_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img30_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img31_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img32_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img33_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img34_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img35_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img36_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img37_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img38_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img39_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img40_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img41_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img42_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img43_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img44_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img45_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img46_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img47_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img48_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.img49_bottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCountTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLastSomething, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
