Imports System.Drawing
Imports System

Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

#Region " Windows 窗體設計工具產生的程式碼 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Me.lbl36_46.Location = New System.Drawing.Point(1128, 210)
        Me.lbl36_46.Name = "lbl36_46"
        Me.lbl36_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_46.TabIndex = 394
        Me.lbl36_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_45
        '
        Me.lbl36_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_45.ForeColor = System.Drawing.Color.Black
        Me.lbl36_45.Location = New System.Drawing.Point(1104, 210)
        Me.lbl36_45.Name = "lbl36_45"
        Me.lbl36_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_45.TabIndex = 394
        Me.lbl36_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_44
        '
        Me.lbl36_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_44.ForeColor = System.Drawing.Color.Black
        Me.lbl36_44.Location = New System.Drawing.Point(1080, 210)
        Me.lbl36_44.Name = "lbl36_44"
        Me.lbl36_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_44.TabIndex = 394
        Me.lbl36_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_43
        '
        Me.lbl36_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_43.ForeColor = System.Drawing.Color.Black
        Me.lbl36_43.Location = New System.Drawing.Point(1056, 210)
        Me.lbl36_43.Name = "lbl36_43"
        Me.lbl36_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_43.TabIndex = 394
        Me.lbl36_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_42
        '
        Me.lbl36_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_42.ForeColor = System.Drawing.Color.Black
        Me.lbl36_42.Location = New System.Drawing.Point(1032, 210)
        Me.lbl36_42.Name = "lbl36_42"
        Me.lbl36_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_42.TabIndex = 394
        Me.lbl36_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_41
        '
        Me.lbl36_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_41.ForeColor = System.Drawing.Color.Black
        Me.lbl36_41.Location = New System.Drawing.Point(1008, 210)
        Me.lbl36_41.Name = "lbl36_41"
        Me.lbl36_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_41.TabIndex = 394
        Me.lbl36_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_40
        '
        Me.lbl36_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_40.ForeColor = System.Drawing.Color.Black
        Me.lbl36_40.Location = New System.Drawing.Point(984, 210)
        Me.lbl36_40.Name = "lbl36_40"
        Me.lbl36_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_40.TabIndex = 394
        Me.lbl36_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_39
        '
        Me.lbl36_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_39.ForeColor = System.Drawing.Color.Black
        Me.lbl36_39.Location = New System.Drawing.Point(960, 210)
        Me.lbl36_39.Name = "lbl36_39"
        Me.lbl36_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_39.TabIndex = 394
        Me.lbl36_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl36_38
        '
        Me.lbl36_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl36_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl36_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl36_38.ForeColor = System.Drawing.Color.Black
        Me.lbl36_38.Location = New System.Drawing.Point(936, 210)
        Me.lbl36_38.Name = "lbl36_38"
        Me.lbl36_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl36_38.TabIndex = 394
        Me.lbl36_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_49
        '
        Me.lbl37_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_49.ForeColor = System.Drawing.Color.Black
        Me.lbl37_49.Location = New System.Drawing.Point(1200, 196)
        Me.lbl37_49.Name = "lbl37_49"
        Me.lbl37_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_49.TabIndex = 394
        Me.lbl37_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_48
        '
        Me.lbl37_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_48.ForeColor = System.Drawing.Color.Black
        Me.lbl37_48.Location = New System.Drawing.Point(1176, 196)
        Me.lbl37_48.Name = "lbl37_48"
        Me.lbl37_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_48.TabIndex = 394
        Me.lbl37_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_47
        '
        Me.lbl37_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_47.ForeColor = System.Drawing.Color.Black
        Me.lbl37_47.Location = New System.Drawing.Point(1152, 196)
        Me.lbl37_47.Name = "lbl37_47"
        Me.lbl37_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_47.TabIndex = 394
        Me.lbl37_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_46
        '
        Me.lbl37_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_46.ForeColor = System.Drawing.Color.Black
        Me.lbl37_46.Location = New System.Drawing.Point(1128, 196)
        Me.lbl37_46.Name = "lbl37_46"
        Me.lbl37_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_46.TabIndex = 394
        Me.lbl37_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_45
        '
        Me.lbl37_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_45.ForeColor = System.Drawing.Color.Black
        Me.lbl37_45.Location = New System.Drawing.Point(1104, 196)
        Me.lbl37_45.Name = "lbl37_45"
        Me.lbl37_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_45.TabIndex = 394
        Me.lbl37_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_44
        '
        Me.lbl37_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_44.ForeColor = System.Drawing.Color.Black
        Me.lbl37_44.Location = New System.Drawing.Point(1080, 196)
        Me.lbl37_44.Name = "lbl37_44"
        Me.lbl37_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_44.TabIndex = 394
        Me.lbl37_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_43
        '
        Me.lbl37_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_43.ForeColor = System.Drawing.Color.Black
        Me.lbl37_43.Location = New System.Drawing.Point(1056, 196)
        Me.lbl37_43.Name = "lbl37_43"
        Me.lbl37_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_43.TabIndex = 394
        Me.lbl37_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_42
        '
        Me.lbl37_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_42.ForeColor = System.Drawing.Color.Black
        Me.lbl37_42.Location = New System.Drawing.Point(1032, 196)
        Me.lbl37_42.Name = "lbl37_42"
        Me.lbl37_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_42.TabIndex = 394
        Me.lbl37_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_41
        '
        Me.lbl37_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_41.ForeColor = System.Drawing.Color.Black
        Me.lbl37_41.Location = New System.Drawing.Point(1008, 196)
        Me.lbl37_41.Name = "lbl37_41"
        Me.lbl37_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_41.TabIndex = 394
        Me.lbl37_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_40
        '
        Me.lbl37_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_40.ForeColor = System.Drawing.Color.Black
        Me.lbl37_40.Location = New System.Drawing.Point(984, 196)
        Me.lbl37_40.Name = "lbl37_40"
        Me.lbl37_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_40.TabIndex = 394
        Me.lbl37_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl37_39
        '
        Me.lbl37_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl37_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl37_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl37_39.ForeColor = System.Drawing.Color.Black
        Me.lbl37_39.Location = New System.Drawing.Point(960, 196)
        Me.lbl37_39.Name = "lbl37_39"
        Me.lbl37_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl37_39.TabIndex = 394
        Me.lbl37_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_49
        '
        Me.lbl38_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_49.ForeColor = System.Drawing.Color.Black
        Me.lbl38_49.Location = New System.Drawing.Point(1200, 182)
        Me.lbl38_49.Name = "lbl38_49"
        Me.lbl38_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_49.TabIndex = 394
        Me.lbl38_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_48
        '
        Me.lbl38_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_48.ForeColor = System.Drawing.Color.Black
        Me.lbl38_48.Location = New System.Drawing.Point(1176, 182)
        Me.lbl38_48.Name = "lbl38_48"
        Me.lbl38_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_48.TabIndex = 394
        Me.lbl38_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_47
        '
        Me.lbl38_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_47.ForeColor = System.Drawing.Color.Black
        Me.lbl38_47.Location = New System.Drawing.Point(1152, 182)
        Me.lbl38_47.Name = "lbl38_47"
        Me.lbl38_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_47.TabIndex = 394
        Me.lbl38_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_46
        '
        Me.lbl38_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_46.ForeColor = System.Drawing.Color.Black
        Me.lbl38_46.Location = New System.Drawing.Point(1128, 182)
        Me.lbl38_46.Name = "lbl38_46"
        Me.lbl38_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_46.TabIndex = 394
        Me.lbl38_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_45
        '
        Me.lbl38_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_45.ForeColor = System.Drawing.Color.Black
        Me.lbl38_45.Location = New System.Drawing.Point(1104, 182)
        Me.lbl38_45.Name = "lbl38_45"
        Me.lbl38_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_45.TabIndex = 394
        Me.lbl38_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_44
        '
        Me.lbl38_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_44.ForeColor = System.Drawing.Color.Black
        Me.lbl38_44.Location = New System.Drawing.Point(1080, 182)
        Me.lbl38_44.Name = "lbl38_44"
        Me.lbl38_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_44.TabIndex = 394
        Me.lbl38_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_43
        '
        Me.lbl38_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_43.ForeColor = System.Drawing.Color.Black
        Me.lbl38_43.Location = New System.Drawing.Point(1056, 182)
        Me.lbl38_43.Name = "lbl38_43"
        Me.lbl38_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_43.TabIndex = 394
        Me.lbl38_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_42
        '
        Me.lbl38_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_42.ForeColor = System.Drawing.Color.Black
        Me.lbl38_42.Location = New System.Drawing.Point(1032, 182)
        Me.lbl38_42.Name = "lbl38_42"
        Me.lbl38_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_42.TabIndex = 394
        Me.lbl38_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_41
        '
        Me.lbl38_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_41.ForeColor = System.Drawing.Color.Black
        Me.lbl38_41.Location = New System.Drawing.Point(1008, 182)
        Me.lbl38_41.Name = "lbl38_41"
        Me.lbl38_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_41.TabIndex = 394
        Me.lbl38_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl38_40
        '
        Me.lbl38_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl38_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl38_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl38_40.ForeColor = System.Drawing.Color.Black
        Me.lbl38_40.Location = New System.Drawing.Point(984, 182)
        Me.lbl38_40.Name = "lbl38_40"
        Me.lbl38_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl38_40.TabIndex = 394
        Me.lbl38_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_49
        '
        Me.lbl39_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_49.ForeColor = System.Drawing.Color.Black
        Me.lbl39_49.Location = New System.Drawing.Point(1200, 168)
        Me.lbl39_49.Name = "lbl39_49"
        Me.lbl39_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_49.TabIndex = 394
        Me.lbl39_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_48
        '
        Me.lbl39_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_48.ForeColor = System.Drawing.Color.Black
        Me.lbl39_48.Location = New System.Drawing.Point(1176, 168)
        Me.lbl39_48.Name = "lbl39_48"
        Me.lbl39_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_48.TabIndex = 394
        Me.lbl39_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_47
        '
        Me.lbl39_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_47.ForeColor = System.Drawing.Color.Black
        Me.lbl39_47.Location = New System.Drawing.Point(1152, 168)
        Me.lbl39_47.Name = "lbl39_47"
        Me.lbl39_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_47.TabIndex = 394
        Me.lbl39_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_46
        '
        Me.lbl39_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_46.ForeColor = System.Drawing.Color.Black
        Me.lbl39_46.Location = New System.Drawing.Point(1128, 168)
        Me.lbl39_46.Name = "lbl39_46"
        Me.lbl39_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_46.TabIndex = 394
        Me.lbl39_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_45
        '
        Me.lbl39_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_45.ForeColor = System.Drawing.Color.Black
        Me.lbl39_45.Location = New System.Drawing.Point(1104, 168)
        Me.lbl39_45.Name = "lbl39_45"
        Me.lbl39_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_45.TabIndex = 394
        Me.lbl39_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_44
        '
        Me.lbl39_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_44.ForeColor = System.Drawing.Color.Black
        Me.lbl39_44.Location = New System.Drawing.Point(1080, 168)
        Me.lbl39_44.Name = "lbl39_44"
        Me.lbl39_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_44.TabIndex = 394
        Me.lbl39_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_43
        '
        Me.lbl39_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_43.ForeColor = System.Drawing.Color.Black
        Me.lbl39_43.Location = New System.Drawing.Point(1056, 168)
        Me.lbl39_43.Name = "lbl39_43"
        Me.lbl39_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_43.TabIndex = 394
        Me.lbl39_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_42
        '
        Me.lbl39_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_42.ForeColor = System.Drawing.Color.Black
        Me.lbl39_42.Location = New System.Drawing.Point(1032, 168)
        Me.lbl39_42.Name = "lbl39_42"
        Me.lbl39_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_42.TabIndex = 394
        Me.lbl39_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl39_41
        '
        Me.lbl39_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl39_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl39_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl39_41.ForeColor = System.Drawing.Color.Black
        Me.lbl39_41.Location = New System.Drawing.Point(1008, 168)
        Me.lbl39_41.Name = "lbl39_41"
        Me.lbl39_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl39_41.TabIndex = 394
        Me.lbl39_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_49
        '
        Me.lbl40_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_49.ForeColor = System.Drawing.Color.Black
        Me.lbl40_49.Location = New System.Drawing.Point(1200, 154)
        Me.lbl40_49.Name = "lbl40_49"
        Me.lbl40_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_49.TabIndex = 394
        Me.lbl40_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_48
        '
        Me.lbl40_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_48.ForeColor = System.Drawing.Color.Black
        Me.lbl40_48.Location = New System.Drawing.Point(1176, 154)
        Me.lbl40_48.Name = "lbl40_48"
        Me.lbl40_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_48.TabIndex = 394
        Me.lbl40_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_47
        '
        Me.lbl40_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_47.ForeColor = System.Drawing.Color.Black
        Me.lbl40_47.Location = New System.Drawing.Point(1152, 154)
        Me.lbl40_47.Name = "lbl40_47"
        Me.lbl40_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_47.TabIndex = 394
        Me.lbl40_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_46
        '
        Me.lbl40_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_46.ForeColor = System.Drawing.Color.Black
        Me.lbl40_46.Location = New System.Drawing.Point(1128, 154)
        Me.lbl40_46.Name = "lbl40_46"
        Me.lbl40_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_46.TabIndex = 394
        Me.lbl40_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_45
        '
        Me.lbl40_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_45.ForeColor = System.Drawing.Color.Black
        Me.lbl40_45.Location = New System.Drawing.Point(1104, 154)
        Me.lbl40_45.Name = "lbl40_45"
        Me.lbl40_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_45.TabIndex = 394
        Me.lbl40_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_44
        '
        Me.lbl40_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_44.ForeColor = System.Drawing.Color.Black
        Me.lbl40_44.Location = New System.Drawing.Point(1080, 154)
        Me.lbl40_44.Name = "lbl40_44"
        Me.lbl40_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_44.TabIndex = 394
        Me.lbl40_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_43
        '
        Me.lbl40_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_43.ForeColor = System.Drawing.Color.Black
        Me.lbl40_43.Location = New System.Drawing.Point(1056, 154)
        Me.lbl40_43.Name = "lbl40_43"
        Me.lbl40_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_43.TabIndex = 394
        Me.lbl40_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl40_42
        '
        Me.lbl40_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl40_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl40_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl40_42.ForeColor = System.Drawing.Color.Black
        Me.lbl40_42.Location = New System.Drawing.Point(1032, 154)
        Me.lbl40_42.Name = "lbl40_42"
        Me.lbl40_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl40_42.TabIndex = 394
        Me.lbl40_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_49
        '
        Me.lbl41_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_49.ForeColor = System.Drawing.Color.Black
        Me.lbl41_49.Location = New System.Drawing.Point(1200, 140)
        Me.lbl41_49.Name = "lbl41_49"
        Me.lbl41_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_49.TabIndex = 394
        Me.lbl41_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_48
        '
        Me.lbl41_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_48.ForeColor = System.Drawing.Color.Black
        Me.lbl41_48.Location = New System.Drawing.Point(1176, 140)
        Me.lbl41_48.Name = "lbl41_48"
        Me.lbl41_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_48.TabIndex = 394
        Me.lbl41_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_47
        '
        Me.lbl41_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_47.ForeColor = System.Drawing.Color.Black
        Me.lbl41_47.Location = New System.Drawing.Point(1152, 140)
        Me.lbl41_47.Name = "lbl41_47"
        Me.lbl41_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_47.TabIndex = 394
        Me.lbl41_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_46
        '
        Me.lbl41_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_46.ForeColor = System.Drawing.Color.Black
        Me.lbl41_46.Location = New System.Drawing.Point(1128, 140)
        Me.lbl41_46.Name = "lbl41_46"
        Me.lbl41_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_46.TabIndex = 394
        Me.lbl41_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_45
        '
        Me.lbl41_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_45.ForeColor = System.Drawing.Color.Black
        Me.lbl41_45.Location = New System.Drawing.Point(1104, 140)
        Me.lbl41_45.Name = "lbl41_45"
        Me.lbl41_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_45.TabIndex = 394
        Me.lbl41_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_44
        '
        Me.lbl41_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_44.ForeColor = System.Drawing.Color.Black
        Me.lbl41_44.Location = New System.Drawing.Point(1080, 140)
        Me.lbl41_44.Name = "lbl41_44"
        Me.lbl41_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_44.TabIndex = 394
        Me.lbl41_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl41_43
        '
        Me.lbl41_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl41_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl41_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl41_43.ForeColor = System.Drawing.Color.Black
        Me.lbl41_43.Location = New System.Drawing.Point(1056, 140)
        Me.lbl41_43.Name = "lbl41_43"
        Me.lbl41_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl41_43.TabIndex = 394
        Me.lbl41_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_49
        '
        Me.lbl42_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_49.ForeColor = System.Drawing.Color.Black
        Me.lbl42_49.Location = New System.Drawing.Point(1200, 126)
        Me.lbl42_49.Name = "lbl42_49"
        Me.lbl42_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_49.TabIndex = 394
        Me.lbl42_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_48
        '
        Me.lbl42_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_48.ForeColor = System.Drawing.Color.Black
        Me.lbl42_48.Location = New System.Drawing.Point(1176, 126)
        Me.lbl42_48.Name = "lbl42_48"
        Me.lbl42_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_48.TabIndex = 394
        Me.lbl42_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_47
        '
        Me.lbl42_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_47.ForeColor = System.Drawing.Color.Black
        Me.lbl42_47.Location = New System.Drawing.Point(1152, 126)
        Me.lbl42_47.Name = "lbl42_47"
        Me.lbl42_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_47.TabIndex = 394
        Me.lbl42_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_46
        '
        Me.lbl42_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_46.ForeColor = System.Drawing.Color.Black
        Me.lbl42_46.Location = New System.Drawing.Point(1128, 126)
        Me.lbl42_46.Name = "lbl42_46"
        Me.lbl42_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_46.TabIndex = 394
        Me.lbl42_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_45
        '
        Me.lbl42_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_45.ForeColor = System.Drawing.Color.Black
        Me.lbl42_45.Location = New System.Drawing.Point(1104, 126)
        Me.lbl42_45.Name = "lbl42_45"
        Me.lbl42_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_45.TabIndex = 394
        Me.lbl42_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl42_44
        '
        Me.lbl42_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl42_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl42_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl42_44.ForeColor = System.Drawing.Color.Black
        Me.lbl42_44.Location = New System.Drawing.Point(1080, 126)
        Me.lbl42_44.Name = "lbl42_44"
        Me.lbl42_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl42_44.TabIndex = 394
        Me.lbl42_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_49
        '
        Me.lbl43_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_49.ForeColor = System.Drawing.Color.Black
        Me.lbl43_49.Location = New System.Drawing.Point(1200, 112)
        Me.lbl43_49.Name = "lbl43_49"
        Me.lbl43_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_49.TabIndex = 394
        Me.lbl43_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_48
        '
        Me.lbl43_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_48.ForeColor = System.Drawing.Color.Black
        Me.lbl43_48.Location = New System.Drawing.Point(1176, 112)
        Me.lbl43_48.Name = "lbl43_48"
        Me.lbl43_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_48.TabIndex = 394
        Me.lbl43_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_47
        '
        Me.lbl43_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_47.ForeColor = System.Drawing.Color.Black
        Me.lbl43_47.Location = New System.Drawing.Point(1152, 112)
        Me.lbl43_47.Name = "lbl43_47"
        Me.lbl43_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_47.TabIndex = 394
        Me.lbl43_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_46
        '
        Me.lbl43_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_46.ForeColor = System.Drawing.Color.Black
        Me.lbl43_46.Location = New System.Drawing.Point(1128, 112)
        Me.lbl43_46.Name = "lbl43_46"
        Me.lbl43_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_46.TabIndex = 394
        Me.lbl43_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_45
        '
        Me.lbl43_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_45.ForeColor = System.Drawing.Color.Black
        Me.lbl43_45.Location = New System.Drawing.Point(1104, 112)
        Me.lbl43_45.Name = "lbl43_45"
        Me.lbl43_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_45.TabIndex = 394
        Me.lbl43_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl43_44
        '
        Me.lbl43_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl43_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl43_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl43_44.ForeColor = System.Drawing.Color.Black
        Me.lbl43_44.Location = New System.Drawing.Point(1080, 112)
        Me.lbl43_44.Name = "lbl43_44"
        Me.lbl43_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl43_44.TabIndex = 394
        Me.lbl43_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_49
        '
        Me.lbl44_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl44_49.ForeColor = System.Drawing.Color.Black
        Me.lbl44_49.Location = New System.Drawing.Point(1200, 98)
        Me.lbl44_49.Name = "lbl44_49"
        Me.lbl44_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl44_49.TabIndex = 394
        Me.lbl44_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_48
        '
        Me.lbl44_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl44_48.ForeColor = System.Drawing.Color.Black
        Me.lbl44_48.Location = New System.Drawing.Point(1176, 98)
        Me.lbl44_48.Name = "lbl44_48"
        Me.lbl44_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl44_48.TabIndex = 394
        Me.lbl44_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_47
        '
        Me.lbl44_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl44_47.ForeColor = System.Drawing.Color.Black
        Me.lbl44_47.Location = New System.Drawing.Point(1152, 98)
        Me.lbl44_47.Name = "lbl44_47"
        Me.lbl44_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl44_47.TabIndex = 394
        Me.lbl44_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl44_46
        '
        Me.lbl44_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl44_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl44_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl44_46.ForeColor = System.Drawing.Color.Black
        Me.lbl44_46.Location = New System.Drawing.Point(1128, 98)
        Me.lbl44_46.Name = "lbl44_46"
        Me.lbl44_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl44_46.TabIndex = 394
        Me.lbl44_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_49
        '
        Me.lbl45_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl45_49.ForeColor = System.Drawing.Color.Black
        Me.lbl45_49.Location = New System.Drawing.Point(1200, 84)
        Me.lbl45_49.Name = "lbl45_49"
        Me.lbl45_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl45_49.TabIndex = 394
        Me.lbl45_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_48
        '
        Me.lbl45_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl45_48.ForeColor = System.Drawing.Color.Black
        Me.lbl45_48.Location = New System.Drawing.Point(1176, 84)
        Me.lbl45_48.Name = "lbl45_48"
        Me.lbl45_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl45_48.TabIndex = 394
        Me.lbl45_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl45_47
        '
        Me.lbl45_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl45_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl45_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl45_47.ForeColor = System.Drawing.Color.Black
        Me.lbl45_47.Location = New System.Drawing.Point(1152, 84)
        Me.lbl45_47.Name = "lbl45_47"
        Me.lbl45_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl45_47.TabIndex = 394
        Me.lbl45_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_5
        '
        Me.lbl4_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_5.ForeColor = System.Drawing.Color.Black
        Me.lbl4_5.Location = New System.Drawing.Point(1080, 70)
        Me.lbl4_5.Name = "lbl4_5"
        Me.lbl4_5.Size = New System.Drawing.Size(25, 16)
        Me.lbl4_5.TabIndex = 394
        Me.lbl4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_6
        '
        Me.lbl4_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_6.ForeColor = System.Drawing.Color.Black
        Me.lbl4_6.Location = New System.Drawing.Point(1056, 70)
        Me.lbl4_6.Name = "lbl4_6"
        Me.lbl4_6.Size = New System.Drawing.Size(25, 16)
        Me.lbl4_6.TabIndex = 394
        Me.lbl4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_7
        '
        Me.lbl4_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_7.ForeColor = System.Drawing.Color.Black
        Me.lbl4_7.Location = New System.Drawing.Point(1032, 70)
        Me.lbl4_7.Name = "lbl4_7"
        Me.lbl4_7.Size = New System.Drawing.Size(25, 16)
        Me.lbl4_7.TabIndex = 394
        Me.lbl4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_8
        '
        Me.lbl4_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_8.ForeColor = System.Drawing.Color.Black
        Me.lbl4_8.Location = New System.Drawing.Point(1008, 70)
        Me.lbl4_8.Name = "lbl4_8"
        Me.lbl4_8.Size = New System.Drawing.Size(25, 16)
        Me.lbl4_8.TabIndex = 394
        Me.lbl4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_9
        '
        Me.lbl4_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_9.ForeColor = System.Drawing.Color.Black
        Me.lbl4_9.Location = New System.Drawing.Point(984, 70)
        Me.lbl4_9.Name = "lbl4_9"
        Me.lbl4_9.Size = New System.Drawing.Size(25, 16)
        Me.lbl4_9.TabIndex = 394
        Me.lbl4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4_10
        '
        Me.lbl4_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl4_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl4_10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl4_10.ForeColor = System.Drawing.Color.Black
    End Sub

#End Region

End Class
