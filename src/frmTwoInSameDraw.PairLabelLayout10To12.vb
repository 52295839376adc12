Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmTwoInSameDraw
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'lbl12_17
        '
        Me.lbl12_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_17.ForeColor = System.Drawing.Color.Black
        Me.lbl12_17.Location = New System.Drawing.Point(792, 182)
        Me.lbl12_17.Name = "lbl12_17"
        Me.lbl12_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_17.TabIndex = 394
        Me.lbl12_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_18
        '
        Me.lbl12_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_18.ForeColor = System.Drawing.Color.Black
        Me.lbl12_18.Location = New System.Drawing.Point(768, 182)
        Me.lbl12_18.Name = "lbl12_18"
        Me.lbl12_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_18.TabIndex = 394
        Me.lbl12_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_19
        '
        Me.lbl12_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_19.ForeColor = System.Drawing.Color.Black
        Me.lbl12_19.Location = New System.Drawing.Point(744, 182)
        Me.lbl12_19.Name = "lbl12_19"
        Me.lbl12_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_19.TabIndex = 394
        Me.lbl12_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_20
        '
        Me.lbl12_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_20.ForeColor = System.Drawing.Color.Black
        Me.lbl12_20.Location = New System.Drawing.Point(720, 182)
        Me.lbl12_20.Name = "lbl12_20"
        Me.lbl12_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_20.TabIndex = 394
        Me.lbl12_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_21
        '
        Me.lbl12_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_21.ForeColor = System.Drawing.Color.Black
        Me.lbl12_21.Location = New System.Drawing.Point(696, 182)
        Me.lbl12_21.Name = "lbl12_21"
        Me.lbl12_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_21.TabIndex = 394
        Me.lbl12_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_22
        '
        Me.lbl12_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_22.ForeColor = System.Drawing.Color.Black
        Me.lbl12_22.Location = New System.Drawing.Point(672, 182)
        Me.lbl12_22.Name = "lbl12_22"
        Me.lbl12_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_22.TabIndex = 394
        Me.lbl12_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_23
        '
        Me.lbl12_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_23.ForeColor = System.Drawing.Color.Black
        Me.lbl12_23.Location = New System.Drawing.Point(648, 182)
        Me.lbl12_23.Name = "lbl12_23"
        Me.lbl12_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_23.TabIndex = 394
        Me.lbl12_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_24
        '
        Me.lbl12_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_24.ForeColor = System.Drawing.Color.Black
        Me.lbl12_24.Location = New System.Drawing.Point(624, 182)
        Me.lbl12_24.Name = "lbl12_24"
        Me.lbl12_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_24.TabIndex = 394
        Me.lbl12_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_25
        '
        Me.lbl12_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_25.ForeColor = System.Drawing.Color.Black
        Me.lbl12_25.Location = New System.Drawing.Point(600, 182)
        Me.lbl12_25.Name = "lbl12_25"
        Me.lbl12_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_25.TabIndex = 394
        Me.lbl12_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_26
        '
        Me.lbl12_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_26.ForeColor = System.Drawing.Color.Black
        Me.lbl12_26.Location = New System.Drawing.Point(576, 182)
        Me.lbl12_26.Name = "lbl12_26"
        Me.lbl12_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_26.TabIndex = 394
        Me.lbl12_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_27
        '
        Me.lbl12_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_27.ForeColor = System.Drawing.Color.Black
        Me.lbl12_27.Location = New System.Drawing.Point(552, 182)
        Me.lbl12_27.Name = "lbl12_27"
        Me.lbl12_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_27.TabIndex = 394
        Me.lbl12_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_28
        '
        Me.lbl12_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_28.ForeColor = System.Drawing.Color.Black
        Me.lbl12_28.Location = New System.Drawing.Point(528, 182)
        Me.lbl12_28.Name = "lbl12_28"
        Me.lbl12_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_28.TabIndex = 394
        Me.lbl12_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_29
        '
        Me.lbl12_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_29.ForeColor = System.Drawing.Color.Black
        Me.lbl12_29.Location = New System.Drawing.Point(504, 182)
        Me.lbl12_29.Name = "lbl12_29"
        Me.lbl12_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_29.TabIndex = 394
        Me.lbl12_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_30
        '
        Me.lbl12_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_30.ForeColor = System.Drawing.Color.Black
        Me.lbl12_30.Location = New System.Drawing.Point(480, 182)
        Me.lbl12_30.Name = "lbl12_30"
        Me.lbl12_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_30.TabIndex = 394
        Me.lbl12_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_31
        '
        Me.lbl12_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_31.ForeColor = System.Drawing.Color.Black
        Me.lbl12_31.Location = New System.Drawing.Point(456, 182)
        Me.lbl12_31.Name = "lbl12_31"
        Me.lbl12_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_31.TabIndex = 394
        Me.lbl12_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_32
        '
        Me.lbl12_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_32.ForeColor = System.Drawing.Color.Black
        Me.lbl12_32.Location = New System.Drawing.Point(432, 182)
        Me.lbl12_32.Name = "lbl12_32"
        Me.lbl12_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_32.TabIndex = 394
        Me.lbl12_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_33
        '
        Me.lbl12_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_33.ForeColor = System.Drawing.Color.Black
        Me.lbl12_33.Location = New System.Drawing.Point(408, 182)
        Me.lbl12_33.Name = "lbl12_33"
        Me.lbl12_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_33.TabIndex = 394
        Me.lbl12_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_34
        '
        Me.lbl12_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_34.ForeColor = System.Drawing.Color.Black
        Me.lbl12_34.Location = New System.Drawing.Point(384, 182)
        Me.lbl12_34.Name = "lbl12_34"
        Me.lbl12_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_34.TabIndex = 394
        Me.lbl12_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_35
        '
        Me.lbl12_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_35.ForeColor = System.Drawing.Color.Black
        Me.lbl12_35.Location = New System.Drawing.Point(360, 182)
        Me.lbl12_35.Name = "lbl12_35"
        Me.lbl12_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_35.TabIndex = 394
        Me.lbl12_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_36
        '
        Me.lbl12_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_36.ForeColor = System.Drawing.Color.Black
        Me.lbl12_36.Location = New System.Drawing.Point(336, 182)
        Me.lbl12_36.Name = "lbl12_36"
        Me.lbl12_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_36.TabIndex = 394
        Me.lbl12_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_37
        '
        Me.lbl12_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_37.ForeColor = System.Drawing.Color.Black
        Me.lbl12_37.Location = New System.Drawing.Point(312, 182)
        Me.lbl12_37.Name = "lbl12_37"
        Me.lbl12_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_37.TabIndex = 394
        Me.lbl12_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_38
        '
        Me.lbl12_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_38.ForeColor = System.Drawing.Color.Black
        Me.lbl12_38.Location = New System.Drawing.Point(288, 182)
        Me.lbl12_38.Name = "lbl12_38"
        Me.lbl12_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_38.TabIndex = 394
        Me.lbl12_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_39
        '
        Me.lbl12_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_39.ForeColor = System.Drawing.Color.Black
        Me.lbl12_39.Location = New System.Drawing.Point(264, 182)
        Me.lbl12_39.Name = "lbl12_39"
        Me.lbl12_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_39.TabIndex = 394
        Me.lbl12_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_40
        '
        Me.lbl12_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_40.ForeColor = System.Drawing.Color.Black
        Me.lbl12_40.Location = New System.Drawing.Point(240, 182)
        Me.lbl12_40.Name = "lbl12_40"
        Me.lbl12_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_40.TabIndex = 394
        Me.lbl12_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_41
        '
        Me.lbl12_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_41.ForeColor = System.Drawing.Color.Black
        Me.lbl12_41.Location = New System.Drawing.Point(216, 182)
        Me.lbl12_41.Name = "lbl12_41"
        Me.lbl12_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_41.TabIndex = 394
        Me.lbl12_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_42
        '
        Me.lbl12_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_42.ForeColor = System.Drawing.Color.Black
        Me.lbl12_42.Location = New System.Drawing.Point(192, 182)
        Me.lbl12_42.Name = "lbl12_42"
        Me.lbl12_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_42.TabIndex = 394
        Me.lbl12_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_43
        '
        Me.lbl12_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_43.ForeColor = System.Drawing.Color.Black
        Me.lbl12_43.Location = New System.Drawing.Point(168, 182)
        Me.lbl12_43.Name = "lbl12_43"
        Me.lbl12_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_43.TabIndex = 394
        Me.lbl12_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_44
        '
        Me.lbl12_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_44.ForeColor = System.Drawing.Color.Black
        Me.lbl12_44.Location = New System.Drawing.Point(144, 182)
        Me.lbl12_44.Name = "lbl12_44"
        Me.lbl12_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_44.TabIndex = 394
        Me.lbl12_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_45
        '
        Me.lbl12_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_45.ForeColor = System.Drawing.Color.Black
        Me.lbl12_45.Location = New System.Drawing.Point(120, 182)
        Me.lbl12_45.Name = "lbl12_45"
        Me.lbl12_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_45.TabIndex = 394
        Me.lbl12_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_46
        '
        Me.lbl12_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_46.ForeColor = System.Drawing.Color.Black
        Me.lbl12_46.Location = New System.Drawing.Point(96, 182)
        Me.lbl12_46.Name = "lbl12_46"
        Me.lbl12_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_46.TabIndex = 394
        Me.lbl12_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_47
        '
        Me.lbl12_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_47.ForeColor = System.Drawing.Color.Black
        Me.lbl12_47.Location = New System.Drawing.Point(72, 182)
        Me.lbl12_47.Name = "lbl12_47"
        Me.lbl12_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_47.TabIndex = 394
        Me.lbl12_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_48
        '
        Me.lbl12_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_48.ForeColor = System.Drawing.Color.Black
        Me.lbl12_48.Location = New System.Drawing.Point(48, 182)
        Me.lbl12_48.Name = "lbl12_48"
        Me.lbl12_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_48.TabIndex = 394
        Me.lbl12_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl12_49
        '
        Me.lbl12_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl12_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl12_49.ForeColor = System.Drawing.Color.Black
        Me.lbl12_49.Location = New System.Drawing.Point(24, 182)
        Me.lbl12_49.Name = "lbl12_49"
        Me.lbl12_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl12_49.TabIndex = 394
        Me.lbl12_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_12
        '
        Me.lbl11_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_12.ForeColor = System.Drawing.Color.Black
        Me.lbl11_12.Location = New System.Drawing.Point(912, 168)
        Me.lbl11_12.Name = "lbl11_12"
        Me.lbl11_12.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_12.TabIndex = 394
        Me.lbl11_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_13
        '
        Me.lbl11_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_13.ForeColor = System.Drawing.Color.Black
        Me.lbl11_13.Location = New System.Drawing.Point(888, 168)
        Me.lbl11_13.Name = "lbl11_13"
        Me.lbl11_13.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_13.TabIndex = 394
        Me.lbl11_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_14
        '
        Me.lbl11_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_14.ForeColor = System.Drawing.Color.Black
        Me.lbl11_14.Location = New System.Drawing.Point(864, 168)
        Me.lbl11_14.Name = "lbl11_14"
        Me.lbl11_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_14.TabIndex = 394
        Me.lbl11_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_15
        '
        Me.lbl11_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_15.ForeColor = System.Drawing.Color.Black
        Me.lbl11_15.Location = New System.Drawing.Point(840, 168)
        Me.lbl11_15.Name = "lbl11_15"
        Me.lbl11_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_15.TabIndex = 394
        Me.lbl11_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_16
        '
        Me.lbl11_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_16.ForeColor = System.Drawing.Color.Black
        Me.lbl11_16.Location = New System.Drawing.Point(816, 168)
        Me.lbl11_16.Name = "lbl11_16"
        Me.lbl11_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_16.TabIndex = 394
        Me.lbl11_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_17
        '
        Me.lbl11_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_17.ForeColor = System.Drawing.Color.Black
        Me.lbl11_17.Location = New System.Drawing.Point(792, 168)
        Me.lbl11_17.Name = "lbl11_17"
        Me.lbl11_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_17.TabIndex = 394
        Me.lbl11_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_18
        '
        Me.lbl11_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_18.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_18.ForeColor = System.Drawing.Color.Black
        Me.lbl11_18.Location = New System.Drawing.Point(768, 168)
        Me.lbl11_18.Name = "lbl11_18"
        Me.lbl11_18.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_18.TabIndex = 394
        Me.lbl11_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_19
        '
        Me.lbl11_19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_19.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_19.ForeColor = System.Drawing.Color.Black
        Me.lbl11_19.Location = New System.Drawing.Point(744, 168)
        Me.lbl11_19.Name = "lbl11_19"
        Me.lbl11_19.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_19.TabIndex = 394
        Me.lbl11_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_20
        '
        Me.lbl11_20.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_20.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_20.ForeColor = System.Drawing.Color.Black
        Me.lbl11_20.Location = New System.Drawing.Point(720, 168)
        Me.lbl11_20.Name = "lbl11_20"
        Me.lbl11_20.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_20.TabIndex = 394
        Me.lbl11_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_21
        '
        Me.lbl11_21.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_21.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_21.ForeColor = System.Drawing.Color.Black
        Me.lbl11_21.Location = New System.Drawing.Point(696, 168)
        Me.lbl11_21.Name = "lbl11_21"
        Me.lbl11_21.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_21.TabIndex = 394
        Me.lbl11_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_22
        '
        Me.lbl11_22.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_22.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_22.ForeColor = System.Drawing.Color.Black
        Me.lbl11_22.Location = New System.Drawing.Point(672, 168)
        Me.lbl11_22.Name = "lbl11_22"
        Me.lbl11_22.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_22.TabIndex = 394
        Me.lbl11_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_23
        '
        Me.lbl11_23.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_23.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_23.ForeColor = System.Drawing.Color.Black
        Me.lbl11_23.Location = New System.Drawing.Point(648, 168)
        Me.lbl11_23.Name = "lbl11_23"
        Me.lbl11_23.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_23.TabIndex = 394
        Me.lbl11_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_24
        '
        Me.lbl11_24.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_24.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_24.ForeColor = System.Drawing.Color.Black
        Me.lbl11_24.Location = New System.Drawing.Point(624, 168)
        Me.lbl11_24.Name = "lbl11_24"
        Me.lbl11_24.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_24.TabIndex = 394
        Me.lbl11_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_25
        '
        Me.lbl11_25.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_25.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_25.ForeColor = System.Drawing.Color.Black
        Me.lbl11_25.Location = New System.Drawing.Point(600, 168)
        Me.lbl11_25.Name = "lbl11_25"
        Me.lbl11_25.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_25.TabIndex = 394
        Me.lbl11_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_26
        '
        Me.lbl11_26.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_26.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_26.ForeColor = System.Drawing.Color.Black
        Me.lbl11_26.Location = New System.Drawing.Point(576, 168)
        Me.lbl11_26.Name = "lbl11_26"
        Me.lbl11_26.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_26.TabIndex = 394
        Me.lbl11_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_27
        '
        Me.lbl11_27.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_27.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_27.ForeColor = System.Drawing.Color.Black
        Me.lbl11_27.Location = New System.Drawing.Point(552, 168)
        Me.lbl11_27.Name = "lbl11_27"
        Me.lbl11_27.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_27.TabIndex = 394
        Me.lbl11_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_28
        '
        Me.lbl11_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_28.ForeColor = System.Drawing.Color.Black
        Me.lbl11_28.Location = New System.Drawing.Point(528, 168)
        Me.lbl11_28.Name = "lbl11_28"
        Me.lbl11_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_28.TabIndex = 394
        Me.lbl11_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_29
        '
        Me.lbl11_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_29.ForeColor = System.Drawing.Color.Black
        Me.lbl11_29.Location = New System.Drawing.Point(504, 168)
        Me.lbl11_29.Name = "lbl11_29"
        Me.lbl11_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_29.TabIndex = 394
        Me.lbl11_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_30
        '
        Me.lbl11_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_30.ForeColor = System.Drawing.Color.Black
        Me.lbl11_30.Location = New System.Drawing.Point(480, 168)
        Me.lbl11_30.Name = "lbl11_30"
        Me.lbl11_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_30.TabIndex = 394
        Me.lbl11_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_31
        '
        Me.lbl11_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_31.ForeColor = System.Drawing.Color.Black
        Me.lbl11_31.Location = New System.Drawing.Point(456, 168)
        Me.lbl11_31.Name = "lbl11_31"
        Me.lbl11_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_31.TabIndex = 394
        Me.lbl11_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_32
        '
        Me.lbl11_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_32.ForeColor = System.Drawing.Color.Black
        Me.lbl11_32.Location = New System.Drawing.Point(432, 168)
        Me.lbl11_32.Name = "lbl11_32"
        Me.lbl11_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_32.TabIndex = 394
        Me.lbl11_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_33
        '
        Me.lbl11_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_33.ForeColor = System.Drawing.Color.Black
        Me.lbl11_33.Location = New System.Drawing.Point(408, 168)
        Me.lbl11_33.Name = "lbl11_33"
        Me.lbl11_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_33.TabIndex = 394
        Me.lbl11_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_34
        '
        Me.lbl11_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_34.ForeColor = System.Drawing.Color.Black
        Me.lbl11_34.Location = New System.Drawing.Point(384, 168)
        Me.lbl11_34.Name = "lbl11_34"
        Me.lbl11_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_34.TabIndex = 394
        Me.lbl11_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_35
        '
        Me.lbl11_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_35.ForeColor = System.Drawing.Color.Black
        Me.lbl11_35.Location = New System.Drawing.Point(360, 168)
        Me.lbl11_35.Name = "lbl11_35"
        Me.lbl11_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_35.TabIndex = 394
        Me.lbl11_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_36
        '
        Me.lbl11_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_36.ForeColor = System.Drawing.Color.Black
        Me.lbl11_36.Location = New System.Drawing.Point(336, 168)
        Me.lbl11_36.Name = "lbl11_36"
        Me.lbl11_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_36.TabIndex = 394
        Me.lbl11_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_37
        '
        Me.lbl11_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_37.ForeColor = System.Drawing.Color.Black
        Me.lbl11_37.Location = New System.Drawing.Point(312, 168)
        Me.lbl11_37.Name = "lbl11_37"
        Me.lbl11_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_37.TabIndex = 394
        Me.lbl11_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_38
        '
        Me.lbl11_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_38.ForeColor = System.Drawing.Color.Black
        Me.lbl11_38.Location = New System.Drawing.Point(288, 168)
        Me.lbl11_38.Name = "lbl11_38"
        Me.lbl11_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_38.TabIndex = 394
        Me.lbl11_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_39
        '
        Me.lbl11_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_39.ForeColor = System.Drawing.Color.Black
        Me.lbl11_39.Location = New System.Drawing.Point(264, 168)
        Me.lbl11_39.Name = "lbl11_39"
        Me.lbl11_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_39.TabIndex = 394
        Me.lbl11_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_40
        '
        Me.lbl11_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_40.ForeColor = System.Drawing.Color.Black
        Me.lbl11_40.Location = New System.Drawing.Point(240, 168)
        Me.lbl11_40.Name = "lbl11_40"
        Me.lbl11_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_40.TabIndex = 394
        Me.lbl11_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_41
        '
        Me.lbl11_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_41.ForeColor = System.Drawing.Color.Black
        Me.lbl11_41.Location = New System.Drawing.Point(216, 168)
        Me.lbl11_41.Name = "lbl11_41"
        Me.lbl11_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_41.TabIndex = 394
        Me.lbl11_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_42
        '
        Me.lbl11_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_42.ForeColor = System.Drawing.Color.Black
        Me.lbl11_42.Location = New System.Drawing.Point(192, 168)
        Me.lbl11_42.Name = "lbl11_42"
        Me.lbl11_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_42.TabIndex = 394
        Me.lbl11_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_43
        '
        Me.lbl11_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_43.ForeColor = System.Drawing.Color.Black
        Me.lbl11_43.Location = New System.Drawing.Point(168, 168)
        Me.lbl11_43.Name = "lbl11_43"
        Me.lbl11_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_43.TabIndex = 394
        Me.lbl11_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_44
        '
        Me.lbl11_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_44.ForeColor = System.Drawing.Color.Black
        Me.lbl11_44.Location = New System.Drawing.Point(144, 168)
        Me.lbl11_44.Name = "lbl11_44"
        Me.lbl11_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_44.TabIndex = 394
        Me.lbl11_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_45
        '
        Me.lbl11_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_45.ForeColor = System.Drawing.Color.Black
        Me.lbl11_45.Location = New System.Drawing.Point(120, 168)
        Me.lbl11_45.Name = "lbl11_45"
        Me.lbl11_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_45.TabIndex = 394
        Me.lbl11_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_46
        '
        Me.lbl11_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_46.ForeColor = System.Drawing.Color.Black
        Me.lbl11_46.Location = New System.Drawing.Point(96, 168)
        Me.lbl11_46.Name = "lbl11_46"
        Me.lbl11_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_46.TabIndex = 394
        Me.lbl11_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_47
        '
        Me.lbl11_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_47.ForeColor = System.Drawing.Color.Black
        Me.lbl11_47.Location = New System.Drawing.Point(72, 168)
        Me.lbl11_47.Name = "lbl11_47"
        Me.lbl11_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_47.TabIndex = 394
        Me.lbl11_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_48
        '
        Me.lbl11_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_48.ForeColor = System.Drawing.Color.Black
        Me.lbl11_48.Location = New System.Drawing.Point(48, 168)
        Me.lbl11_48.Name = "lbl11_48"
        Me.lbl11_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_48.TabIndex = 394
        Me.lbl11_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl11_49
        '
        Me.lbl11_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl11_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl11_49.ForeColor = System.Drawing.Color.Black
        Me.lbl11_49.Location = New System.Drawing.Point(24, 168)
        Me.lbl11_49.Name = "lbl11_49"
        Me.lbl11_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl11_49.TabIndex = 394
        Me.lbl11_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_11
        '
        Me.lbl10_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_11.ForeColor = System.Drawing.Color.Black
        Me.lbl10_11.Location = New System.Drawing.Point(936, 154)
        Me.lbl10_11.Name = "lbl10_11"
        Me.lbl10_11.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_11.TabIndex = 394
        Me.lbl10_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_12
        '
        Me.lbl10_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_12.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_12.ForeColor = System.Drawing.Color.Black
        Me.lbl10_12.Location = New System.Drawing.Point(912, 154)
        Me.lbl10_12.Name = "lbl10_12"
        Me.lbl10_12.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_12.TabIndex = 394
        Me.lbl10_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_13
        '
        Me.lbl10_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_13.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_13.ForeColor = System.Drawing.Color.Black
        Me.lbl10_13.Location = New System.Drawing.Point(888, 154)
        Me.lbl10_13.Name = "lbl10_13"
        Me.lbl10_13.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_13.TabIndex = 394
        Me.lbl10_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_14
        '
        Me.lbl10_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_14.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_14.ForeColor = System.Drawing.Color.Black
        Me.lbl10_14.Location = New System.Drawing.Point(864, 154)
        Me.lbl10_14.Name = "lbl10_14"
        Me.lbl10_14.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_14.TabIndex = 394
        Me.lbl10_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_15
        '
        Me.lbl10_15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_15.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_15.ForeColor = System.Drawing.Color.Black
        Me.lbl10_15.Location = New System.Drawing.Point(840, 154)
        Me.lbl10_15.Name = "lbl10_15"
        Me.lbl10_15.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_15.TabIndex = 394
        Me.lbl10_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_16
        '
        Me.lbl10_16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_16.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_16.ForeColor = System.Drawing.Color.Black
        Me.lbl10_16.Location = New System.Drawing.Point(816, 154)
        Me.lbl10_16.Name = "lbl10_16"
        Me.lbl10_16.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_16.TabIndex = 394
        Me.lbl10_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_17
        '
        Me.lbl10_17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10_17.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl10_17.ForeColor = System.Drawing.Color.Black
        Me.lbl10_17.Location = New System.Drawing.Point(792, 154)
        Me.lbl10_17.Name = "lbl10_17"
        Me.lbl10_17.Size = New System.Drawing.Size(25, 16)
        Me.lbl10_17.TabIndex = 394
        Me.lbl10_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10_18
        '
        Me.lbl10_18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl10_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
