Option Strict Off
Option Explicit On
Partial Public Class frmTwoInSameDraw
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Me.lbl27_49.Location = New System.Drawing.Point(1200, 336)
        Me.lbl27_49.Name = "lbl27_49"
        Me.lbl27_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_49.TabIndex = 394
        Me.lbl27_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_48
        '
        Me.lbl27_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_48.ForeColor = System.Drawing.Color.Black
        Me.lbl27_48.Location = New System.Drawing.Point(1176, 336)
        Me.lbl27_48.Name = "lbl27_48"
        Me.lbl27_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_48.TabIndex = 394
        Me.lbl27_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_47
        '
        Me.lbl27_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_47.ForeColor = System.Drawing.Color.Black
        Me.lbl27_47.Location = New System.Drawing.Point(1152, 336)
        Me.lbl27_47.Name = "lbl27_47"
        Me.lbl27_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_47.TabIndex = 394
        Me.lbl27_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_46
        '
        Me.lbl27_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_46.ForeColor = System.Drawing.Color.Black
        Me.lbl27_46.Location = New System.Drawing.Point(1128, 336)
        Me.lbl27_46.Name = "lbl27_46"
        Me.lbl27_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_46.TabIndex = 394
        Me.lbl27_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_45
        '
        Me.lbl27_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_45.ForeColor = System.Drawing.Color.Black
        Me.lbl27_45.Location = New System.Drawing.Point(1104, 336)
        Me.lbl27_45.Name = "lbl27_45"
        Me.lbl27_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_45.TabIndex = 394
        Me.lbl27_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_44
        '
        Me.lbl27_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_44.ForeColor = System.Drawing.Color.Black
        Me.lbl27_44.Location = New System.Drawing.Point(1080, 336)
        Me.lbl27_44.Name = "lbl27_44"
        Me.lbl27_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_44.TabIndex = 394
        Me.lbl27_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_43
        '
        Me.lbl27_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_43.ForeColor = System.Drawing.Color.Black
        Me.lbl27_43.Location = New System.Drawing.Point(1056, 336)
        Me.lbl27_43.Name = "lbl27_43"
        Me.lbl27_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_43.TabIndex = 394
        Me.lbl27_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_42
        '
        Me.lbl27_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_42.ForeColor = System.Drawing.Color.Black
        Me.lbl27_42.Location = New System.Drawing.Point(1032, 336)
        Me.lbl27_42.Name = "lbl27_42"
        Me.lbl27_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_42.TabIndex = 394
        Me.lbl27_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_41
        '
        Me.lbl27_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_41.ForeColor = System.Drawing.Color.Black
        Me.lbl27_41.Location = New System.Drawing.Point(1008, 336)
        Me.lbl27_41.Name = "lbl27_41"
        Me.lbl27_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_41.TabIndex = 394
        Me.lbl27_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_40
        '
        Me.lbl27_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_40.ForeColor = System.Drawing.Color.Black
        Me.lbl27_40.Location = New System.Drawing.Point(984, 336)
        Me.lbl27_40.Name = "lbl27_40"
        Me.lbl27_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_40.TabIndex = 394
        Me.lbl27_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_39
        '
        Me.lbl27_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_39.ForeColor = System.Drawing.Color.Black
        Me.lbl27_39.Location = New System.Drawing.Point(960, 336)
        Me.lbl27_39.Name = "lbl27_39"
        Me.lbl27_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_39.TabIndex = 394
        Me.lbl27_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_38
        '
        Me.lbl27_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_38.ForeColor = System.Drawing.Color.Black
        Me.lbl27_38.Location = New System.Drawing.Point(936, 336)
        Me.lbl27_38.Name = "lbl27_38"
        Me.lbl27_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_38.TabIndex = 394
        Me.lbl27_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_37
        '
        Me.lbl27_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_37.ForeColor = System.Drawing.Color.Black
        Me.lbl27_37.Location = New System.Drawing.Point(912, 336)
        Me.lbl27_37.Name = "lbl27_37"
        Me.lbl27_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_37.TabIndex = 394
        Me.lbl27_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_36
        '
        Me.lbl27_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_36.ForeColor = System.Drawing.Color.Black
        Me.lbl27_36.Location = New System.Drawing.Point(888, 336)
        Me.lbl27_36.Name = "lbl27_36"
        Me.lbl27_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_36.TabIndex = 394
        Me.lbl27_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_35
        '
        Me.lbl27_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_35.ForeColor = System.Drawing.Color.Black
        Me.lbl27_35.Location = New System.Drawing.Point(864, 336)
        Me.lbl27_35.Name = "lbl27_35"
        Me.lbl27_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_35.TabIndex = 394
        Me.lbl27_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_34
        '
        Me.lbl27_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_34.ForeColor = System.Drawing.Color.Black
        Me.lbl27_34.Location = New System.Drawing.Point(840, 336)
        Me.lbl27_34.Name = "lbl27_34"
        Me.lbl27_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_34.TabIndex = 394
        Me.lbl27_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_33
        '
        Me.lbl27_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_33.ForeColor = System.Drawing.Color.Black
        Me.lbl27_33.Location = New System.Drawing.Point(816, 336)
        Me.lbl27_33.Name = "lbl27_33"
        Me.lbl27_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_33.TabIndex = 394
        Me.lbl27_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_32
        '
        Me.lbl27_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_32.ForeColor = System.Drawing.Color.Black
        Me.lbl27_32.Location = New System.Drawing.Point(792, 336)
        Me.lbl27_32.Name = "lbl27_32"
        Me.lbl27_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_32.TabIndex = 394
        Me.lbl27_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_31
        '
        Me.lbl27_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_31.ForeColor = System.Drawing.Color.Black
        Me.lbl27_31.Location = New System.Drawing.Point(768, 336)
        Me.lbl27_31.Name = "lbl27_31"
        Me.lbl27_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_31.TabIndex = 394
        Me.lbl27_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_30
        '
        Me.lbl27_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_30.ForeColor = System.Drawing.Color.Black
        Me.lbl27_30.Location = New System.Drawing.Point(744, 336)
        Me.lbl27_30.Name = "lbl27_30"
        Me.lbl27_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_30.TabIndex = 394
        Me.lbl27_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_29
        '
        Me.lbl27_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl27_29.ForeColor = System.Drawing.Color.Black
        Me.lbl27_29.Location = New System.Drawing.Point(720, 336)
        Me.lbl27_29.Name = "lbl27_29"
        Me.lbl27_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl27_29.TabIndex = 394
        Me.lbl27_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_49
        '
        Me.lbl28_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_49.ForeColor = System.Drawing.Color.Black
        Me.lbl28_49.Location = New System.Drawing.Point(1200, 322)
        Me.lbl28_49.Name = "lbl28_49"
        Me.lbl28_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_49.TabIndex = 394
        Me.lbl28_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_48
        '
        Me.lbl28_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_48.ForeColor = System.Drawing.Color.Black
        Me.lbl28_48.Location = New System.Drawing.Point(1176, 322)
        Me.lbl28_48.Name = "lbl28_48"
        Me.lbl28_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_48.TabIndex = 394
        Me.lbl28_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_47
        '
        Me.lbl28_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_47.ForeColor = System.Drawing.Color.Black
        Me.lbl28_47.Location = New System.Drawing.Point(1152, 322)
        Me.lbl28_47.Name = "lbl28_47"
        Me.lbl28_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_47.TabIndex = 394
        Me.lbl28_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_46
        '
        Me.lbl28_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_46.ForeColor = System.Drawing.Color.Black
        Me.lbl28_46.Location = New System.Drawing.Point(1128, 322)
        Me.lbl28_46.Name = "lbl28_46"
        Me.lbl28_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_46.TabIndex = 394
        Me.lbl28_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_45
        '
        Me.lbl28_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_45.ForeColor = System.Drawing.Color.Black
        Me.lbl28_45.Location = New System.Drawing.Point(1104, 322)
        Me.lbl28_45.Name = "lbl28_45"
        Me.lbl28_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_45.TabIndex = 394
        Me.lbl28_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_44
        '
        Me.lbl28_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_44.ForeColor = System.Drawing.Color.Black
        Me.lbl28_44.Location = New System.Drawing.Point(1080, 322)
        Me.lbl28_44.Name = "lbl28_44"
        Me.lbl28_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_44.TabIndex = 394
        Me.lbl28_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_43
        '
        Me.lbl28_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_43.ForeColor = System.Drawing.Color.Black
        Me.lbl28_43.Location = New System.Drawing.Point(1056, 322)
        Me.lbl28_43.Name = "lbl28_43"
        Me.lbl28_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_43.TabIndex = 394
        Me.lbl28_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_42
        '
        Me.lbl28_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_42.ForeColor = System.Drawing.Color.Black
        Me.lbl28_42.Location = New System.Drawing.Point(1032, 322)
        Me.lbl28_42.Name = "lbl28_42"
        Me.lbl28_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_42.TabIndex = 394
        Me.lbl28_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_41
        '
        Me.lbl28_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_41.ForeColor = System.Drawing.Color.Black
        Me.lbl28_41.Location = New System.Drawing.Point(1008, 322)
        Me.lbl28_41.Name = "lbl28_41"
        Me.lbl28_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_41.TabIndex = 394
        Me.lbl28_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_40
        '
        Me.lbl28_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_40.ForeColor = System.Drawing.Color.Black
        Me.lbl28_40.Location = New System.Drawing.Point(984, 322)
        Me.lbl28_40.Name = "lbl28_40"
        Me.lbl28_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_40.TabIndex = 394
        Me.lbl28_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_39
        '
        Me.lbl28_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_39.ForeColor = System.Drawing.Color.Black
        Me.lbl28_39.Location = New System.Drawing.Point(960, 322)
        Me.lbl28_39.Name = "lbl28_39"
        Me.lbl28_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_39.TabIndex = 394
        Me.lbl28_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_38
        '
        Me.lbl28_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_38.ForeColor = System.Drawing.Color.Black
        Me.lbl28_38.Location = New System.Drawing.Point(936, 322)
        Me.lbl28_38.Name = "lbl28_38"
        Me.lbl28_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_38.TabIndex = 394
        Me.lbl28_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_37
        '
        Me.lbl28_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_37.ForeColor = System.Drawing.Color.Black
        Me.lbl28_37.Location = New System.Drawing.Point(912, 322)
        Me.lbl28_37.Name = "lbl28_37"
        Me.lbl28_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_37.TabIndex = 394
        Me.lbl28_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_36
        '
        Me.lbl28_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_36.ForeColor = System.Drawing.Color.Black
        Me.lbl28_36.Location = New System.Drawing.Point(888, 322)
        Me.lbl28_36.Name = "lbl28_36"
        Me.lbl28_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_36.TabIndex = 394
        Me.lbl28_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_35
        '
        Me.lbl28_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_35.ForeColor = System.Drawing.Color.Black
        Me.lbl28_35.Location = New System.Drawing.Point(864, 322)
        Me.lbl28_35.Name = "lbl28_35"
        Me.lbl28_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_35.TabIndex = 394
        Me.lbl28_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_34
        '
        Me.lbl28_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_34.ForeColor = System.Drawing.Color.Black
        Me.lbl28_34.Location = New System.Drawing.Point(840, 322)
        Me.lbl28_34.Name = "lbl28_34"
        Me.lbl28_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_34.TabIndex = 394
        Me.lbl28_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_33
        '
        Me.lbl28_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_33.ForeColor = System.Drawing.Color.Black
        Me.lbl28_33.Location = New System.Drawing.Point(816, 322)
        Me.lbl28_33.Name = "lbl28_33"
        Me.lbl28_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_33.TabIndex = 394
        Me.lbl28_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_32
        '
        Me.lbl28_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_32.ForeColor = System.Drawing.Color.Black
        Me.lbl28_32.Location = New System.Drawing.Point(792, 322)
        Me.lbl28_32.Name = "lbl28_32"
        Me.lbl28_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_32.TabIndex = 394
        Me.lbl28_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_31
        '
        Me.lbl28_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_31.ForeColor = System.Drawing.Color.Black
        Me.lbl28_31.Location = New System.Drawing.Point(768, 322)
        Me.lbl28_31.Name = "lbl28_31"
        Me.lbl28_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_31.TabIndex = 394
        Me.lbl28_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28_30
        '
        Me.lbl28_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl28_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl28_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl28_30.ForeColor = System.Drawing.Color.Black
        Me.lbl28_30.Location = New System.Drawing.Point(744, 322)
        Me.lbl28_30.Name = "lbl28_30"
        Me.lbl28_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl28_30.TabIndex = 394
        Me.lbl28_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_49
        '
        Me.lbl29_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_49.ForeColor = System.Drawing.Color.Black
        Me.lbl29_49.Location = New System.Drawing.Point(1200, 308)
        Me.lbl29_49.Name = "lbl29_49"
        Me.lbl29_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_49.TabIndex = 394
        Me.lbl29_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_48
        '
        Me.lbl29_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_48.ForeColor = System.Drawing.Color.Black
        Me.lbl29_48.Location = New System.Drawing.Point(1176, 308)
        Me.lbl29_48.Name = "lbl29_48"
        Me.lbl29_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_48.TabIndex = 394
        Me.lbl29_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_47
        '
        Me.lbl29_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_47.ForeColor = System.Drawing.Color.Black
        Me.lbl29_47.Location = New System.Drawing.Point(1152, 308)
        Me.lbl29_47.Name = "lbl29_47"
        Me.lbl29_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_47.TabIndex = 394
        Me.lbl29_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_46
        '
        Me.lbl29_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_46.ForeColor = System.Drawing.Color.Black
        Me.lbl29_46.Location = New System.Drawing.Point(1128, 308)
        Me.lbl29_46.Name = "lbl29_46"
        Me.lbl29_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_46.TabIndex = 394
        Me.lbl29_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_45
        '
        Me.lbl29_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_45.ForeColor = System.Drawing.Color.Black
        Me.lbl29_45.Location = New System.Drawing.Point(1104, 308)
        Me.lbl29_45.Name = "lbl29_45"
        Me.lbl29_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_45.TabIndex = 394
        Me.lbl29_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_44
        '
        Me.lbl29_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_44.ForeColor = System.Drawing.Color.Black
        Me.lbl29_44.Location = New System.Drawing.Point(1080, 308)
        Me.lbl29_44.Name = "lbl29_44"
        Me.lbl29_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_44.TabIndex = 394
        Me.lbl29_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_43
        '
        Me.lbl29_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_43.ForeColor = System.Drawing.Color.Black
        Me.lbl29_43.Location = New System.Drawing.Point(1056, 308)
        Me.lbl29_43.Name = "lbl29_43"
        Me.lbl29_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_43.TabIndex = 394
        Me.lbl29_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_42
        '
        Me.lbl29_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_42.ForeColor = System.Drawing.Color.Black
        Me.lbl29_42.Location = New System.Drawing.Point(1032, 308)
        Me.lbl29_42.Name = "lbl29_42"
        Me.lbl29_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_42.TabIndex = 394
        Me.lbl29_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_41
        '
        Me.lbl29_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_41.ForeColor = System.Drawing.Color.Black
        Me.lbl29_41.Location = New System.Drawing.Point(1008, 308)
        Me.lbl29_41.Name = "lbl29_41"
        Me.lbl29_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_41.TabIndex = 394
        Me.lbl29_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_40
        '
        Me.lbl29_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_40.ForeColor = System.Drawing.Color.Black
        Me.lbl29_40.Location = New System.Drawing.Point(984, 308)
        Me.lbl29_40.Name = "lbl29_40"
        Me.lbl29_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_40.TabIndex = 394
        Me.lbl29_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_39
        '
        Me.lbl29_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_39.ForeColor = System.Drawing.Color.Black
        Me.lbl29_39.Location = New System.Drawing.Point(960, 308)
        Me.lbl29_39.Name = "lbl29_39"
        Me.lbl29_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_39.TabIndex = 394
        Me.lbl29_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_38
        '
        Me.lbl29_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_38.ForeColor = System.Drawing.Color.Black
        Me.lbl29_38.Location = New System.Drawing.Point(936, 308)
        Me.lbl29_38.Name = "lbl29_38"
        Me.lbl29_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_38.TabIndex = 394
        Me.lbl29_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_37
        '
        Me.lbl29_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_37.ForeColor = System.Drawing.Color.Black
        Me.lbl29_37.Location = New System.Drawing.Point(912, 308)
        Me.lbl29_37.Name = "lbl29_37"
        Me.lbl29_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_37.TabIndex = 394
        Me.lbl29_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_36
        '
        Me.lbl29_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_36.ForeColor = System.Drawing.Color.Black
        Me.lbl29_36.Location = New System.Drawing.Point(888, 308)
        Me.lbl29_36.Name = "lbl29_36"
        Me.lbl29_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_36.TabIndex = 394
        Me.lbl29_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_35
        '
        Me.lbl29_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_35.ForeColor = System.Drawing.Color.Black
        Me.lbl29_35.Location = New System.Drawing.Point(864, 308)
        Me.lbl29_35.Name = "lbl29_35"
        Me.lbl29_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_35.TabIndex = 394
        Me.lbl29_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_34
        '
        Me.lbl29_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_34.ForeColor = System.Drawing.Color.Black
        Me.lbl29_34.Location = New System.Drawing.Point(840, 308)
        Me.lbl29_34.Name = "lbl29_34"
        Me.lbl29_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_34.TabIndex = 394
        Me.lbl29_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_33
        '
        Me.lbl29_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_33.ForeColor = System.Drawing.Color.Black
        Me.lbl29_33.Location = New System.Drawing.Point(816, 308)
        Me.lbl29_33.Name = "lbl29_33"
        Me.lbl29_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_33.TabIndex = 394
        Me.lbl29_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_32
        '
        Me.lbl29_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_32.ForeColor = System.Drawing.Color.Black
        Me.lbl29_32.Location = New System.Drawing.Point(792, 308)
        Me.lbl29_32.Name = "lbl29_32"
        Me.lbl29_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_32.TabIndex = 394
        Me.lbl29_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl29_31
        '
        Me.lbl29_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl29_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl29_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl29_31.ForeColor = System.Drawing.Color.Black
        Me.lbl29_31.Location = New System.Drawing.Point(768, 308)
        Me.lbl29_31.Name = "lbl29_31"
        Me.lbl29_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl29_31.TabIndex = 394
        Me.lbl29_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_49
        '
        Me.lbl30_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_49.ForeColor = System.Drawing.Color.Black
        Me.lbl30_49.Location = New System.Drawing.Point(1200, 294)
        Me.lbl30_49.Name = "lbl30_49"
        Me.lbl30_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_49.TabIndex = 394
        Me.lbl30_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_48
        '
        Me.lbl30_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_48.ForeColor = System.Drawing.Color.Black
        Me.lbl30_48.Location = New System.Drawing.Point(1176, 294)
        Me.lbl30_48.Name = "lbl30_48"
        Me.lbl30_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_48.TabIndex = 394
        Me.lbl30_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_47
        '
        Me.lbl30_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_47.ForeColor = System.Drawing.Color.Black
        Me.lbl30_47.Location = New System.Drawing.Point(1152, 294)
        Me.lbl30_47.Name = "lbl30_47"
        Me.lbl30_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_47.TabIndex = 394
        Me.lbl30_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_46
        '
        Me.lbl30_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_46.ForeColor = System.Drawing.Color.Black
        Me.lbl30_46.Location = New System.Drawing.Point(1128, 294)
        Me.lbl30_46.Name = "lbl30_46"
        Me.lbl30_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_46.TabIndex = 394
        Me.lbl30_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_45
        '
        Me.lbl30_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_45.ForeColor = System.Drawing.Color.Black
        Me.lbl30_45.Location = New System.Drawing.Point(1104, 294)
        Me.lbl30_45.Name = "lbl30_45"
        Me.lbl30_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_45.TabIndex = 394
        Me.lbl30_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_44
        '
        Me.lbl30_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_44.ForeColor = System.Drawing.Color.Black
        Me.lbl30_44.Location = New System.Drawing.Point(1080, 294)
        Me.lbl30_44.Name = "lbl30_44"
        Me.lbl30_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_44.TabIndex = 394
        Me.lbl30_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_43
        '
        Me.lbl30_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_43.ForeColor = System.Drawing.Color.Black
        Me.lbl30_43.Location = New System.Drawing.Point(1056, 294)
        Me.lbl30_43.Name = "lbl30_43"
        Me.lbl30_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_43.TabIndex = 394
        Me.lbl30_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_42
        '
        Me.lbl30_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_42.ForeColor = System.Drawing.Color.Black
        Me.lbl30_42.Location = New System.Drawing.Point(1032, 294)
        Me.lbl30_42.Name = "lbl30_42"
        Me.lbl30_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_42.TabIndex = 394
        Me.lbl30_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_41
        '
        Me.lbl30_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_41.ForeColor = System.Drawing.Color.Black
        Me.lbl30_41.Location = New System.Drawing.Point(1008, 294)
        Me.lbl30_41.Name = "lbl30_41"
        Me.lbl30_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_41.TabIndex = 394
        Me.lbl30_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_40
        '
        Me.lbl30_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_40.ForeColor = System.Drawing.Color.Black
        Me.lbl30_40.Location = New System.Drawing.Point(984, 294)
        Me.lbl30_40.Name = "lbl30_40"
        Me.lbl30_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_40.TabIndex = 394
        Me.lbl30_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_39
        '
        Me.lbl30_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_39.ForeColor = System.Drawing.Color.Black
        Me.lbl30_39.Location = New System.Drawing.Point(960, 294)
        Me.lbl30_39.Name = "lbl30_39"
        Me.lbl30_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_39.TabIndex = 394
        Me.lbl30_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_38
        '
        Me.lbl30_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_38.ForeColor = System.Drawing.Color.Black
        Me.lbl30_38.Location = New System.Drawing.Point(936, 294)
        Me.lbl30_38.Name = "lbl30_38"
        Me.lbl30_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_38.TabIndex = 394
        Me.lbl30_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_37
        '
        Me.lbl30_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_37.ForeColor = System.Drawing.Color.Black
        Me.lbl30_37.Location = New System.Drawing.Point(912, 294)
        Me.lbl30_37.Name = "lbl30_37"
        Me.lbl30_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_37.TabIndex = 394
        Me.lbl30_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_36
        '
        Me.lbl30_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_36.ForeColor = System.Drawing.Color.Black
        Me.lbl30_36.Location = New System.Drawing.Point(888, 294)
        Me.lbl30_36.Name = "lbl30_36"
        Me.lbl30_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_36.TabIndex = 394
        Me.lbl30_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_35
        '
        Me.lbl30_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_35.ForeColor = System.Drawing.Color.Black
        Me.lbl30_35.Location = New System.Drawing.Point(864, 294)
        Me.lbl30_35.Name = "lbl30_35"
        Me.lbl30_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_35.TabIndex = 394
        Me.lbl30_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_34
        '
        Me.lbl30_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_34.ForeColor = System.Drawing.Color.Black
        Me.lbl30_34.Location = New System.Drawing.Point(840, 294)
        Me.lbl30_34.Name = "lbl30_34"
        Me.lbl30_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_34.TabIndex = 394
        Me.lbl30_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_33
        '
        Me.lbl30_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_33.ForeColor = System.Drawing.Color.Black
        Me.lbl30_33.Location = New System.Drawing.Point(816, 294)
        Me.lbl30_33.Name = "lbl30_33"
        Me.lbl30_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_33.TabIndex = 394
        Me.lbl30_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl30_32
        '
        Me.lbl30_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl30_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl30_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl30_32.ForeColor = System.Drawing.Color.Black
        Me.lbl30_32.Location = New System.Drawing.Point(792, 294)
        Me.lbl30_32.Name = "lbl30_32"
        Me.lbl30_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl30_32.TabIndex = 394
        Me.lbl30_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31_49
        '
        Me.lbl31_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl31_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl31_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl31_49.ForeColor = System.Drawing.Color.Black

    End Sub
End Class
