Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me.lbl17_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_35.TabIndex = 394
        Me.lbl17_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_36
        Me.lbl17_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_36.ForeColor = System.Drawing.Color.Black
        Me.lbl17_36.Location = New System.Drawing.Point(336, 252)
        Me.lbl17_36.Name = "lbl17_36"
        Me.lbl17_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_36.TabIndex = 394
        Me.lbl17_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_37
        Me.lbl17_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_37.ForeColor = System.Drawing.Color.Black
        Me.lbl17_37.Location = New System.Drawing.Point(312, 252)
        Me.lbl17_37.Name = "lbl17_37"
        Me.lbl17_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_37.TabIndex = 394
        Me.lbl17_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_38
        Me.lbl17_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_38.ForeColor = System.Drawing.Color.Black
        Me.lbl17_38.Location = New System.Drawing.Point(288, 252)
        Me.lbl17_38.Name = "lbl17_38"
        Me.lbl17_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_38.TabIndex = 394
        Me.lbl17_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_39
        Me.lbl17_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_39.ForeColor = System.Drawing.Color.Black
        Me.lbl17_39.Location = New System.Drawing.Point(264, 252)
        Me.lbl17_39.Name = "lbl17_39"
        Me.lbl17_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_39.TabIndex = 394
        Me.lbl17_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_40
        Me.lbl17_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_40.ForeColor = System.Drawing.Color.Black
        Me.lbl17_40.Location = New System.Drawing.Point(240, 252)
        Me.lbl17_40.Name = "lbl17_40"
        Me.lbl17_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_40.TabIndex = 394
        Me.lbl17_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_41
        Me.lbl17_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_41.ForeColor = System.Drawing.Color.Black
        Me.lbl17_41.Location = New System.Drawing.Point(216, 252)
        Me.lbl17_41.Name = "lbl17_41"
        Me.lbl17_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_41.TabIndex = 394
        Me.lbl17_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_42
        Me.lbl17_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_42.ForeColor = System.Drawing.Color.Black
        Me.lbl17_42.Location = New System.Drawing.Point(192, 252)
        Me.lbl17_42.Name = "lbl17_42"
        Me.lbl17_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_42.TabIndex = 394
        Me.lbl17_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_43
        Me.lbl17_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_43.ForeColor = System.Drawing.Color.Black
        Me.lbl17_43.Location = New System.Drawing.Point(168, 252)
        Me.lbl17_43.Name = "lbl17_43"
        Me.lbl17_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_43.TabIndex = 394
        Me.lbl17_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_44
        Me.lbl17_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_44.ForeColor = System.Drawing.Color.Black
        Me.lbl17_44.Location = New System.Drawing.Point(144, 252)
        Me.lbl17_44.Name = "lbl17_44"
        Me.lbl17_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_44.TabIndex = 394
        Me.lbl17_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_45
        Me.lbl17_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_45.ForeColor = System.Drawing.Color.Black
        Me.lbl17_45.Location = New System.Drawing.Point(120, 252)
        Me.lbl17_45.Name = "lbl17_45"
        Me.lbl17_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_45.TabIndex = 394
        Me.lbl17_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_46
        Me.lbl17_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_46.ForeColor = System.Drawing.Color.Black
        Me.lbl17_46.Location = New System.Drawing.Point(96, 252)
        Me.lbl17_46.Name = "lbl17_46"
        Me.lbl17_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_46.TabIndex = 394
        Me.lbl17_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_47
        Me.lbl17_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_47.ForeColor = System.Drawing.Color.Black
        Me.lbl17_47.Location = New System.Drawing.Point(72, 252)
        Me.lbl17_47.Name = "lbl17_47"
        Me.lbl17_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_47.TabIndex = 394
        Me.lbl17_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_48
        Me.lbl17_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_48.ForeColor = System.Drawing.Color.Black
        Me.lbl17_48.Location = New System.Drawing.Point(48, 252)
        Me.lbl17_48.Name = "lbl17_48"
        Me.lbl17_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_48.TabIndex = 394
        Me.lbl17_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl17_49
        Me.lbl17_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl17_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl17_49.ForeColor = System.Drawing.Color.Black
        Me.lbl17_49.Location = New System.Drawing.Point(24, 252)
        Me.lbl17_49.Name = "lbl17_49"
        Me.lbl17_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl17_49.TabIndex = 394
        Me.lbl17_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_17
        Me.lbl16_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_17.ForeColor = System.Drawing.Color.Black
        Me.lbl16_17.Location = New System.Drawing.Point(792, 238)
        Me.lbl16_17.Name = "lbl16_17"
        Me.lbl16_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_17.TabIndex = 394
        Me.lbl16_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_18
        Me.lbl16_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_18.ForeColor = System.Drawing.Color.Black
        Me.lbl16_18.Location = New System.Drawing.Point(768, 238)
        Me.lbl16_18.Name = "lbl16_18"
        Me.lbl16_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_18.TabIndex = 394
        Me.lbl16_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_19
        Me.lbl16_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_19.ForeColor = System.Drawing.Color.Black
        Me.lbl16_19.Location = New System.Drawing.Point(744, 238)
        Me.lbl16_19.Name = "lbl16_19"
        Me.lbl16_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_19.TabIndex = 394
        Me.lbl16_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_20
        Me.lbl16_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_20.ForeColor = System.Drawing.Color.Black
        Me.lbl16_20.Location = New System.Drawing.Point(720, 238)
        Me.lbl16_20.Name = "lbl16_20"
        Me.lbl16_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_20.TabIndex = 394
        Me.lbl16_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_21
        Me.lbl16_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_21.ForeColor = System.Drawing.Color.Black
        Me.lbl16_21.Location = New System.Drawing.Point(696, 238)
        Me.lbl16_21.Name = "lbl16_21"
        Me.lbl16_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_21.TabIndex = 394
        Me.lbl16_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_22
        Me.lbl16_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_22.ForeColor = System.Drawing.Color.Black
        Me.lbl16_22.Location = New System.Drawing.Point(672, 238)
        Me.lbl16_22.Name = "lbl16_22"
        Me.lbl16_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_22.TabIndex = 394
        Me.lbl16_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_23
        Me.lbl16_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_23.ForeColor = System.Drawing.Color.Black
        Me.lbl16_23.Location = New System.Drawing.Point(648, 238)
        Me.lbl16_23.Name = "lbl16_23"
        Me.lbl16_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_23.TabIndex = 394
        Me.lbl16_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_24
        Me.lbl16_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_24.ForeColor = System.Drawing.Color.Black
        Me.lbl16_24.Location = New System.Drawing.Point(624, 238)
        Me.lbl16_24.Name = "lbl16_24"
        Me.lbl16_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_24.TabIndex = 394
        Me.lbl16_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_25
        Me.lbl16_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_25.ForeColor = System.Drawing.Color.Black
        Me.lbl16_25.Location = New System.Drawing.Point(600, 238)
        Me.lbl16_25.Name = "lbl16_25"
        Me.lbl16_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_25.TabIndex = 394
        Me.lbl16_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_26
        Me.lbl16_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_26.ForeColor = System.Drawing.Color.Black
        Me.lbl16_26.Location = New System.Drawing.Point(576, 238)
        Me.lbl16_26.Name = "lbl16_26"
        Me.lbl16_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_26.TabIndex = 394
        Me.lbl16_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_27
        Me.lbl16_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_27.ForeColor = System.Drawing.Color.Black
        Me.lbl16_27.Location = New System.Drawing.Point(552, 238)
        Me.lbl16_27.Name = "lbl16_27"
        Me.lbl16_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_27.TabIndex = 394
        Me.lbl16_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_28
        Me.lbl16_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_28.ForeColor = System.Drawing.Color.Black
        Me.lbl16_28.Location = New System.Drawing.Point(528, 238)
        Me.lbl16_28.Name = "lbl16_28"
        Me.lbl16_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_28.TabIndex = 394
        Me.lbl16_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_29
        Me.lbl16_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_29.ForeColor = System.Drawing.Color.Black
        Me.lbl16_29.Location = New System.Drawing.Point(504, 238)
        Me.lbl16_29.Name = "lbl16_29"
        Me.lbl16_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_29.TabIndex = 394
        Me.lbl16_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_30
        Me.lbl16_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_30.ForeColor = System.Drawing.Color.Black
        Me.lbl16_30.Location = New System.Drawing.Point(480, 238)
        Me.lbl16_30.Name = "lbl16_30"
        Me.lbl16_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_30.TabIndex = 394
        Me.lbl16_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_31
        Me.lbl16_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_31.ForeColor = System.Drawing.Color.Black
        Me.lbl16_31.Location = New System.Drawing.Point(456, 238)
        Me.lbl16_31.Name = "lbl16_31"
        Me.lbl16_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_31.TabIndex = 394
        Me.lbl16_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_32
        Me.lbl16_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_32.ForeColor = System.Drawing.Color.Black
        Me.lbl16_32.Location = New System.Drawing.Point(432, 238)
        Me.lbl16_32.Name = "lbl16_32"
        Me.lbl16_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_32.TabIndex = 394
        Me.lbl16_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_33
        Me.lbl16_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_33.ForeColor = System.Drawing.Color.Black
        Me.lbl16_33.Location = New System.Drawing.Point(408, 238)
        Me.lbl16_33.Name = "lbl16_33"
        Me.lbl16_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_33.TabIndex = 394
        Me.lbl16_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_34
        Me.lbl16_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_34.ForeColor = System.Drawing.Color.Black
        Me.lbl16_34.Location = New System.Drawing.Point(384, 238)
        Me.lbl16_34.Name = "lbl16_34"
        Me.lbl16_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_34.TabIndex = 394
        Me.lbl16_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_35
        Me.lbl16_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_35.ForeColor = System.Drawing.Color.Black
        Me.lbl16_35.Location = New System.Drawing.Point(360, 238)
        Me.lbl16_35.Name = "lbl16_35"
        Me.lbl16_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_35.TabIndex = 394
        Me.lbl16_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_36
        Me.lbl16_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_36.ForeColor = System.Drawing.Color.Black
        Me.lbl16_36.Location = New System.Drawing.Point(336, 238)
        Me.lbl16_36.Name = "lbl16_36"
        Me.lbl16_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_36.TabIndex = 394
        Me.lbl16_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_37
        Me.lbl16_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_37.ForeColor = System.Drawing.Color.Black
        Me.lbl16_37.Location = New System.Drawing.Point(312, 238)
        Me.lbl16_37.Name = "lbl16_37"
        Me.lbl16_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_37.TabIndex = 394
        Me.lbl16_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_38
        Me.lbl16_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_38.ForeColor = System.Drawing.Color.Black
        Me.lbl16_38.Location = New System.Drawing.Point(288, 238)
        Me.lbl16_38.Name = "lbl16_38"
        Me.lbl16_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_38.TabIndex = 394
        Me.lbl16_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_39
        Me.lbl16_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_39.ForeColor = System.Drawing.Color.Black
        Me.lbl16_39.Location = New System.Drawing.Point(264, 238)
        Me.lbl16_39.Name = "lbl16_39"
        Me.lbl16_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_39.TabIndex = 394
        Me.lbl16_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_40
        Me.lbl16_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_40.ForeColor = System.Drawing.Color.Black
        Me.lbl16_40.Location = New System.Drawing.Point(240, 238)
        Me.lbl16_40.Name = "lbl16_40"
        Me.lbl16_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_40.TabIndex = 394
        Me.lbl16_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_41
        Me.lbl16_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_41.ForeColor = System.Drawing.Color.Black
        Me.lbl16_41.Location = New System.Drawing.Point(216, 238)
        Me.lbl16_41.Name = "lbl16_41"
        Me.lbl16_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_41.TabIndex = 394
        Me.lbl16_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_42
        Me.lbl16_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_42.ForeColor = System.Drawing.Color.Black
        Me.lbl16_42.Location = New System.Drawing.Point(192, 238)
        Me.lbl16_42.Name = "lbl16_42"
        Me.lbl16_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_42.TabIndex = 394
        Me.lbl16_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_43
        Me.lbl16_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_43.ForeColor = System.Drawing.Color.Black
        Me.lbl16_43.Location = New System.Drawing.Point(168, 238)
        Me.lbl16_43.Name = "lbl16_43"
        Me.lbl16_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_43.TabIndex = 394
        Me.lbl16_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_44
        Me.lbl16_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_44.ForeColor = System.Drawing.Color.Black
        Me.lbl16_44.Location = New System.Drawing.Point(144, 238)
        Me.lbl16_44.Name = "lbl16_44"
        Me.lbl16_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_44.TabIndex = 394
        Me.lbl16_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_45
        Me.lbl16_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_45.ForeColor = System.Drawing.Color.Black
        Me.lbl16_45.Location = New System.Drawing.Point(120, 238)
        Me.lbl16_45.Name = "lbl16_45"
        Me.lbl16_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_45.TabIndex = 394
        Me.lbl16_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_46
        Me.lbl16_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_46.ForeColor = System.Drawing.Color.Black
        Me.lbl16_46.Location = New System.Drawing.Point(96, 238)
        Me.lbl16_46.Name = "lbl16_46"
        Me.lbl16_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_46.TabIndex = 394
        Me.lbl16_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_47
        Me.lbl16_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_47.ForeColor = System.Drawing.Color.Black
        Me.lbl16_47.Location = New System.Drawing.Point(72, 238)
        Me.lbl16_47.Name = "lbl16_47"
        Me.lbl16_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_47.TabIndex = 394
        Me.lbl16_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_48
        Me.lbl16_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_48.ForeColor = System.Drawing.Color.Black
        Me.lbl16_48.Location = New System.Drawing.Point(48, 238)
        Me.lbl16_48.Name = "lbl16_48"
        Me.lbl16_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_48.TabIndex = 394
        Me.lbl16_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl16_49
        Me.lbl16_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl16_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl16_49.ForeColor = System.Drawing.Color.Black
        Me.lbl16_49.Location = New System.Drawing.Point(24, 238)
        Me.lbl16_49.Name = "lbl16_49"
        Me.lbl16_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl16_49.TabIndex = 394
        Me.lbl16_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_16
        Me.lbl15_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_16.ForeColor = System.Drawing.Color.Black
        Me.lbl15_16.Location = New System.Drawing.Point(816, 224)
        Me.lbl15_16.Name = "lbl15_16"
        Me.lbl15_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_16.TabIndex = 394
        Me.lbl15_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_17
        Me.lbl15_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_17.ForeColor = System.Drawing.Color.Black
        Me.lbl15_17.Location = New System.Drawing.Point(792, 224)
        Me.lbl15_17.Name = "lbl15_17"
        Me.lbl15_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_17.TabIndex = 394
        Me.lbl15_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_18
        Me.lbl15_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_18.ForeColor = System.Drawing.Color.Black
        Me.lbl15_18.Location = New System.Drawing.Point(768, 224)
        Me.lbl15_18.Name = "lbl15_18"
        Me.lbl15_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_18.TabIndex = 394
        Me.lbl15_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_19
        Me.lbl15_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_19.ForeColor = System.Drawing.Color.Black
        Me.lbl15_19.Location = New System.Drawing.Point(744, 224)
        Me.lbl15_19.Name = "lbl15_19"
        Me.lbl15_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_19.TabIndex = 394
        Me.lbl15_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_20
        Me.lbl15_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_20.ForeColor = System.Drawing.Color.Black
        Me.lbl15_20.Location = New System.Drawing.Point(720, 224)
        Me.lbl15_20.Name = "lbl15_20"
        Me.lbl15_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_20.TabIndex = 394
        Me.lbl15_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_21
        Me.lbl15_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_21.ForeColor = System.Drawing.Color.Black
        Me.lbl15_21.Location = New System.Drawing.Point(696, 224)
        Me.lbl15_21.Name = "lbl15_21"
        Me.lbl15_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_21.TabIndex = 394
        Me.lbl15_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_22
        Me.lbl15_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_22.ForeColor = System.Drawing.Color.Black
        Me.lbl15_22.Location = New System.Drawing.Point(672, 224)
        Me.lbl15_22.Name = "lbl15_22"
        Me.lbl15_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_22.TabIndex = 394
        Me.lbl15_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_23
        Me.lbl15_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_23.ForeColor = System.Drawing.Color.Black
        Me.lbl15_23.Location = New System.Drawing.Point(648, 224)
        Me.lbl15_23.Name = "lbl15_23"
        Me.lbl15_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_23.TabIndex = 394
        Me.lbl15_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_24
        Me.lbl15_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_24.ForeColor = System.Drawing.Color.Black
        Me.lbl15_24.Location = New System.Drawing.Point(624, 224)
        Me.lbl15_24.Name = "lbl15_24"
        Me.lbl15_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_24.TabIndex = 394
        Me.lbl15_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_25
        Me.lbl15_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_25.ForeColor = System.Drawing.Color.Black
        Me.lbl15_25.Location = New System.Drawing.Point(600, 224)
        Me.lbl15_25.Name = "lbl15_25"
        Me.lbl15_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_25.TabIndex = 394
        Me.lbl15_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_26
        Me.lbl15_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_26.ForeColor = System.Drawing.Color.Black
        Me.lbl15_26.Location = New System.Drawing.Point(576, 224)
        Me.lbl15_26.Name = "lbl15_26"
        Me.lbl15_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_26.TabIndex = 394
        Me.lbl15_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_27
        Me.lbl15_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_27.ForeColor = System.Drawing.Color.Black
        Me.lbl15_27.Location = New System.Drawing.Point(552, 224)
        Me.lbl15_27.Name = "lbl15_27"
        Me.lbl15_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_27.TabIndex = 394
        Me.lbl15_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_28
        Me.lbl15_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_28.ForeColor = System.Drawing.Color.Black
        Me.lbl15_28.Location = New System.Drawing.Point(528, 224)
        Me.lbl15_28.Name = "lbl15_28"
        Me.lbl15_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_28.TabIndex = 394
        Me.lbl15_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_29
        Me.lbl15_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_29.ForeColor = System.Drawing.Color.Black
        Me.lbl15_29.Location = New System.Drawing.Point(504, 224)
        Me.lbl15_29.Name = "lbl15_29"
        Me.lbl15_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_29.TabIndex = 394
        Me.lbl15_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_30
        Me.lbl15_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_30.ForeColor = System.Drawing.Color.Black
        Me.lbl15_30.Location = New System.Drawing.Point(480, 224)
        Me.lbl15_30.Name = "lbl15_30"
        Me.lbl15_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_30.TabIndex = 394
        Me.lbl15_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_31
        Me.lbl15_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_31.ForeColor = System.Drawing.Color.Black
        Me.lbl15_31.Location = New System.Drawing.Point(456, 224)
        Me.lbl15_31.Name = "lbl15_31"
        Me.lbl15_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_31.TabIndex = 394
        Me.lbl15_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_32
        Me.lbl15_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_32.ForeColor = System.Drawing.Color.Black
        Me.lbl15_32.Location = New System.Drawing.Point(432, 224)
        Me.lbl15_32.Name = "lbl15_32"
        Me.lbl15_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_32.TabIndex = 394
        Me.lbl15_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_33
        Me.lbl15_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_33.ForeColor = System.Drawing.Color.Black
        Me.lbl15_33.Location = New System.Drawing.Point(408, 224)
        Me.lbl15_33.Name = "lbl15_33"
        Me.lbl15_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_33.TabIndex = 394
        Me.lbl15_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_34
        Me.lbl15_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_34.ForeColor = System.Drawing.Color.Black
        Me.lbl15_34.Location = New System.Drawing.Point(384, 224)
        Me.lbl15_34.Name = "lbl15_34"
        Me.lbl15_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_34.TabIndex = 394
        Me.lbl15_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_35
        Me.lbl15_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_35.ForeColor = System.Drawing.Color.Black
        Me.lbl15_35.Location = New System.Drawing.Point(360, 224)
        Me.lbl15_35.Name = "lbl15_35"
        Me.lbl15_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_35.TabIndex = 394
        Me.lbl15_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_36
        Me.lbl15_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_36.ForeColor = System.Drawing.Color.Black
        Me.lbl15_36.Location = New System.Drawing.Point(336, 224)
        Me.lbl15_36.Name = "lbl15_36"
        Me.lbl15_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_36.TabIndex = 394
        Me.lbl15_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_37
        Me.lbl15_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_37.ForeColor = System.Drawing.Color.Black
        Me.lbl15_37.Location = New System.Drawing.Point(312, 224)
        Me.lbl15_37.Name = "lbl15_37"
        Me.lbl15_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_37.TabIndex = 394
        Me.lbl15_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_38
        Me.lbl15_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_38.ForeColor = System.Drawing.Color.Black
        Me.lbl15_38.Location = New System.Drawing.Point(288, 224)
        Me.lbl15_38.Name = "lbl15_38"
        Me.lbl15_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_38.TabIndex = 394
        Me.lbl15_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_39
        Me.lbl15_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_39.ForeColor = System.Drawing.Color.Black
        Me.lbl15_39.Location = New System.Drawing.Point(264, 224)
        Me.lbl15_39.Name = "lbl15_39"
        Me.lbl15_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_39.TabIndex = 394
        Me.lbl15_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_40
        Me.lbl15_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_40.ForeColor = System.Drawing.Color.Black
        Me.lbl15_40.Location = New System.Drawing.Point(240, 224)
        Me.lbl15_40.Name = "lbl15_40"
        Me.lbl15_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_40.TabIndex = 394
        Me.lbl15_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_41
        Me.lbl15_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_41.ForeColor = System.Drawing.Color.Black
        Me.lbl15_41.Location = New System.Drawing.Point(216, 224)
        Me.lbl15_41.Name = "lbl15_41"
        Me.lbl15_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_41.TabIndex = 394
        Me.lbl15_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_42
        Me.lbl15_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_42.ForeColor = System.Drawing.Color.Black
        Me.lbl15_42.Location = New System.Drawing.Point(192, 224)
        Me.lbl15_42.Name = "lbl15_42"
        Me.lbl15_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_42.TabIndex = 394
        Me.lbl15_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_43
        Me.lbl15_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_43.ForeColor = System.Drawing.Color.Black
        Me.lbl15_43.Location = New System.Drawing.Point(168, 224)
        Me.lbl15_43.Name = "lbl15_43"
        Me.lbl15_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_43.TabIndex = 394
        Me.lbl15_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_44
        Me.lbl15_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_44.ForeColor = System.Drawing.Color.Black
        Me.lbl15_44.Location = New System.Drawing.Point(144, 224)
        Me.lbl15_44.Name = "lbl15_44"
        Me.lbl15_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_44.TabIndex = 394
        Me.lbl15_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_45
        Me.lbl15_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_45.ForeColor = System.Drawing.Color.Black
        Me.lbl15_45.Location = New System.Drawing.Point(120, 224)
        Me.lbl15_45.Name = "lbl15_45"
        Me.lbl15_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_45.TabIndex = 394
        Me.lbl15_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl15_46
        Me.lbl15_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl15_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl15_46.ForeColor = System.Drawing.Color.Black
        Me.lbl15_46.Location = New System.Drawing.Point(96, 224)
        Me.lbl15_46.Name = "lbl15_46"
        Me.lbl15_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl15_46.TabIndex = 394
        Me.lbl15_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

    End Sub

#End Region

End Class
