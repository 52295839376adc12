Imports Microsoft.Win32
Imports System.Math
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D


Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        'lbl22_12
        '
        Me.lbl22_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_12.ForeColor = System.Drawing.Color.Black
        Me.lbl22_12.Location = New System.Drawing.Point(408, 368)
        Me.lbl22_12.Name = "lbl22_12"
        Me.lbl22_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_12.TabIndex = 610
        Me.lbl22_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_8
        '
        Me.lbl22_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_8.ForeColor = System.Drawing.Color.Black
        Me.lbl22_8.Location = New System.Drawing.Point(280, 368)
        Me.lbl22_8.Name = "lbl22_8"
        Me.lbl22_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_8.TabIndex = 610
        Me.lbl22_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_14
        '
        Me.lbl22_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_14.ForeColor = System.Drawing.Color.Black
        Me.lbl22_14.Location = New System.Drawing.Point(472, 368)
        Me.lbl22_14.Name = "lbl22_14"
        Me.lbl22_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_14.TabIndex = 610
        Me.lbl22_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_1
        '
        Me.lbl22_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_1.ForeColor = System.Drawing.Color.Black
        Me.lbl22_1.Location = New System.Drawing.Point(56, 368)
        Me.lbl22_1.Name = "lbl22_1"
        Me.lbl22_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_1.TabIndex = 610
        Me.lbl22_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_10
        '
        Me.lbl22_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_10.ForeColor = System.Drawing.Color.Black
        Me.lbl22_10.Location = New System.Drawing.Point(344, 368)
        Me.lbl22_10.Name = "lbl22_10"
        Me.lbl22_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_10.TabIndex = 610
        Me.lbl22_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_9
        '
        Me.lbl22_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_9.ForeColor = System.Drawing.Color.Black
        Me.lbl22_9.Location = New System.Drawing.Point(312, 368)
        Me.lbl22_9.Name = "lbl22_9"
        Me.lbl22_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_9.TabIndex = 610
        Me.lbl22_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_11
        '
        Me.lbl22_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_11.ForeColor = System.Drawing.Color.Black
        Me.lbl22_11.Location = New System.Drawing.Point(376, 368)
        Me.lbl22_11.Name = "lbl22_11"
        Me.lbl22_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_11.TabIndex = 610
        Me.lbl22_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22_0
        '
        Me.lbl22_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl22_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22_0.ForeColor = System.Drawing.Color.Black
        Me.lbl22_0.Location = New System.Drawing.Point(24, 368)
        Me.lbl22_0.Name = "lbl22_0"
        Me.lbl22_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl22_0.TabIndex = 610
        Me.lbl22_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_13
        '
        Me.lbl23_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_13.ForeColor = System.Drawing.Color.Black
        Me.lbl23_13.Location = New System.Drawing.Point(440, 384)
        Me.lbl23_13.Name = "lbl23_13"
        Me.lbl23_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_13.TabIndex = 610
        Me.lbl23_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_12
        '
        Me.lbl23_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_12.ForeColor = System.Drawing.Color.Black
        Me.lbl23_12.Location = New System.Drawing.Point(408, 384)
        Me.lbl23_12.Name = "lbl23_12"
        Me.lbl23_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_12.TabIndex = 610
        Me.lbl23_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_0
        '
        Me.lbl23_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_0.ForeColor = System.Drawing.Color.Black
        Me.lbl23_0.Location = New System.Drawing.Point(24, 384)
        Me.lbl23_0.Name = "lbl23_0"
        Me.lbl23_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_0.TabIndex = 610
        Me.lbl23_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_11
        '
        Me.lbl23_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_11.ForeColor = System.Drawing.Color.Black
        Me.lbl23_11.Location = New System.Drawing.Point(376, 384)
        Me.lbl23_11.Name = "lbl23_11"
        Me.lbl23_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_11.TabIndex = 610
        Me.lbl23_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_9
        '
        Me.lbl23_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_9.ForeColor = System.Drawing.Color.Black
        Me.lbl23_9.Location = New System.Drawing.Point(312, 384)
        Me.lbl23_9.Name = "lbl23_9"
        Me.lbl23_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_9.TabIndex = 610
        Me.lbl23_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_10
        '
        Me.lbl23_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_10.ForeColor = System.Drawing.Color.Black
        Me.lbl23_10.Location = New System.Drawing.Point(344, 384)
        Me.lbl23_10.Name = "lbl23_10"
        Me.lbl23_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_10.TabIndex = 610
        Me.lbl23_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_1
        '
        Me.lbl23_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_1.ForeColor = System.Drawing.Color.Black
        Me.lbl23_1.Location = New System.Drawing.Point(56, 384)
        Me.lbl23_1.Name = "lbl23_1"
        Me.lbl23_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_1.TabIndex = 610
        Me.lbl23_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_14
        '
        Me.lbl23_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_14.ForeColor = System.Drawing.Color.Black
        Me.lbl23_14.Location = New System.Drawing.Point(472, 384)
        Me.lbl23_14.Name = "lbl23_14"
        Me.lbl23_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_14.TabIndex = 610
        Me.lbl23_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_8
        '
        Me.lbl23_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_8.ForeColor = System.Drawing.Color.Black
        Me.lbl23_8.Location = New System.Drawing.Point(280, 384)
        Me.lbl23_8.Name = "lbl23_8"
        Me.lbl23_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_8.TabIndex = 610
        Me.lbl23_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_3
        '
        Me.lbl23_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_3.ForeColor = System.Drawing.Color.Black
        Me.lbl23_3.Location = New System.Drawing.Point(120, 384)
        Me.lbl23_3.Name = "lbl23_3"
        Me.lbl23_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_3.TabIndex = 610
        Me.lbl23_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_5
        '
        Me.lbl23_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_5.ForeColor = System.Drawing.Color.Black
        Me.lbl23_5.Location = New System.Drawing.Point(184, 384)
        Me.lbl23_5.Name = "lbl23_5"
        Me.lbl23_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_5.TabIndex = 610
        Me.lbl23_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_6
        '
        Me.lbl23_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_6.ForeColor = System.Drawing.Color.Black
        Me.lbl23_6.Location = New System.Drawing.Point(216, 384)
        Me.lbl23_6.Name = "lbl23_6"
        Me.lbl23_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_6.TabIndex = 610
        Me.lbl23_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_7
        '
        Me.lbl23_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_7.ForeColor = System.Drawing.Color.Black
        Me.lbl23_7.Location = New System.Drawing.Point(248, 384)
        Me.lbl23_7.Name = "lbl23_7"
        Me.lbl23_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_7.TabIndex = 610
        Me.lbl23_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_2
        '
        Me.lbl23_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_2.ForeColor = System.Drawing.Color.Black
        Me.lbl23_2.Location = New System.Drawing.Point(88, 384)
        Me.lbl23_2.Name = "lbl23_2"
        Me.lbl23_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_2.TabIndex = 610
        Me.lbl23_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23_4
        '
        Me.lbl23_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl23_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl23_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23_4.ForeColor = System.Drawing.Color.Black
        Me.lbl23_4.Location = New System.Drawing.Point(152, 384)
        Me.lbl23_4.Name = "lbl23_4"
        Me.lbl23_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl23_4.TabIndex = 610
        Me.lbl23_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_4
        '
        Me.lbl24_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_4.ForeColor = System.Drawing.Color.Black
        Me.lbl24_4.Location = New System.Drawing.Point(152, 400)
        Me.lbl24_4.Name = "lbl24_4"
        Me.lbl24_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_4.TabIndex = 610
        Me.lbl24_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_2
        '
        Me.lbl24_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_2.ForeColor = System.Drawing.Color.Black
        Me.lbl24_2.Location = New System.Drawing.Point(88, 400)
        Me.lbl24_2.Name = "lbl24_2"
        Me.lbl24_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_2.TabIndex = 610
        Me.lbl24_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_7
        '
        Me.lbl24_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_7.ForeColor = System.Drawing.Color.Black
        Me.lbl24_7.Location = New System.Drawing.Point(248, 400)
        Me.lbl24_7.Name = "lbl24_7"
        Me.lbl24_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_7.TabIndex = 610
        Me.lbl24_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_6
        '
        Me.lbl24_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_6.ForeColor = System.Drawing.Color.Black
        Me.lbl24_6.Location = New System.Drawing.Point(216, 400)
        Me.lbl24_6.Name = "lbl24_6"
        Me.lbl24_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_6.TabIndex = 610
        Me.lbl24_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_5
        '
        Me.lbl24_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_5.ForeColor = System.Drawing.Color.Black
        Me.lbl24_5.Location = New System.Drawing.Point(184, 400)
        Me.lbl24_5.Name = "lbl24_5"
        Me.lbl24_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_5.TabIndex = 610
        Me.lbl24_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_3
        '
        Me.lbl24_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_3.ForeColor = System.Drawing.Color.Black
        Me.lbl24_3.Location = New System.Drawing.Point(120, 400)
        Me.lbl24_3.Name = "lbl24_3"
        Me.lbl24_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_3.TabIndex = 610
        Me.lbl24_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_8
        '
        Me.lbl24_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_8.ForeColor = System.Drawing.Color.Black
        Me.lbl24_8.Location = New System.Drawing.Point(280, 400)
        Me.lbl24_8.Name = "lbl24_8"
        Me.lbl24_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_8.TabIndex = 610
        Me.lbl24_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_13
        '
        Me.lbl24_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_13.ForeColor = System.Drawing.Color.Black
        Me.lbl24_13.Location = New System.Drawing.Point(440, 400)
        Me.lbl24_13.Name = "lbl24_13"
        Me.lbl24_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_13.TabIndex = 610
        Me.lbl24_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_12
        '
        Me.lbl24_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_12.ForeColor = System.Drawing.Color.Black
        Me.lbl24_12.Location = New System.Drawing.Point(408, 400)
        Me.lbl24_12.Name = "lbl24_12"
        Me.lbl24_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_12.TabIndex = 610
        Me.lbl24_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_0
        '
        Me.lbl24_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_0.ForeColor = System.Drawing.Color.Black
        Me.lbl24_0.Location = New System.Drawing.Point(24, 400)
        Me.lbl24_0.Name = "lbl24_0"
        Me.lbl24_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_0.TabIndex = 610
        Me.lbl24_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_11
        '
        Me.lbl24_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_11.ForeColor = System.Drawing.Color.Black
        Me.lbl24_11.Location = New System.Drawing.Point(376, 400)
        Me.lbl24_11.Name = "lbl24_11"
        Me.lbl24_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_11.TabIndex = 610
        Me.lbl24_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_9
        '
        Me.lbl24_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_9.ForeColor = System.Drawing.Color.Black
        Me.lbl24_9.Location = New System.Drawing.Point(312, 400)
        Me.lbl24_9.Name = "lbl24_9"
        Me.lbl24_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_9.TabIndex = 610
        Me.lbl24_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_10
        '
        Me.lbl24_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_10.ForeColor = System.Drawing.Color.Black
        Me.lbl24_10.Location = New System.Drawing.Point(344, 400)
        Me.lbl24_10.Name = "lbl24_10"
        Me.lbl24_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_10.TabIndex = 610
        Me.lbl24_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_1
        '
        Me.lbl24_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_1.ForeColor = System.Drawing.Color.Black
        Me.lbl24_1.Location = New System.Drawing.Point(56, 400)
        Me.lbl24_1.Name = "lbl24_1"
        Me.lbl24_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_1.TabIndex = 610
        Me.lbl24_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24_14
        '
        Me.lbl24_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl24_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl24_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24_14.ForeColor = System.Drawing.Color.Black
        Me.lbl24_14.Location = New System.Drawing.Point(472, 400)
        Me.lbl24_14.Name = "lbl24_14"
        Me.lbl24_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl24_14.TabIndex = 610
        Me.lbl24_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_4
        '
        Me.lbl25_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_4.ForeColor = System.Drawing.Color.Black
        Me.lbl25_4.Location = New System.Drawing.Point(152, 416)
        Me.lbl25_4.Name = "lbl25_4"
        Me.lbl25_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_4.TabIndex = 610
        Me.lbl25_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_2
        '
        Me.lbl25_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_2.ForeColor = System.Drawing.Color.Black
        Me.lbl25_2.Location = New System.Drawing.Point(88, 416)
        Me.lbl25_2.Name = "lbl25_2"
        Me.lbl25_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_2.TabIndex = 610
        Me.lbl25_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_7
        '
        Me.lbl25_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_7.ForeColor = System.Drawing.Color.Black
        Me.lbl25_7.Location = New System.Drawing.Point(248, 416)
        Me.lbl25_7.Name = "lbl25_7"
        Me.lbl25_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_7.TabIndex = 610
        Me.lbl25_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_6
        '
        Me.lbl25_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_6.ForeColor = System.Drawing.Color.Black
        Me.lbl25_6.Location = New System.Drawing.Point(216, 416)
        Me.lbl25_6.Name = "lbl25_6"
        Me.lbl25_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_6.TabIndex = 610
        Me.lbl25_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_5
        '
        Me.lbl25_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_5.ForeColor = System.Drawing.Color.Black
        Me.lbl25_5.Location = New System.Drawing.Point(184, 416)
        Me.lbl25_5.Name = "lbl25_5"
        Me.lbl25_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_5.TabIndex = 610
        Me.lbl25_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_3
        '
        Me.lbl25_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_3.ForeColor = System.Drawing.Color.Black
        Me.lbl25_3.Location = New System.Drawing.Point(120, 416)
        Me.lbl25_3.Name = "lbl25_3"
        Me.lbl25_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_3.TabIndex = 610
        Me.lbl25_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_8
        '
        Me.lbl25_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_8.ForeColor = System.Drawing.Color.Black
        Me.lbl25_8.Location = New System.Drawing.Point(280, 416)
        Me.lbl25_8.Name = "lbl25_8"
        Me.lbl25_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_8.TabIndex = 610
        Me.lbl25_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_13
        '
        Me.lbl25_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_13.ForeColor = System.Drawing.Color.Black
        Me.lbl25_13.Location = New System.Drawing.Point(440, 416)
        Me.lbl25_13.Name = "lbl25_13"
        Me.lbl25_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_13.TabIndex = 610
        Me.lbl25_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_12
        '
        Me.lbl25_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_12.ForeColor = System.Drawing.Color.Black
        Me.lbl25_12.Location = New System.Drawing.Point(408, 416)
        Me.lbl25_12.Name = "lbl25_12"
        Me.lbl25_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_12.TabIndex = 610
        Me.lbl25_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_0
        '
        Me.lbl25_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_0.ForeColor = System.Drawing.Color.Black
        Me.lbl25_0.Location = New System.Drawing.Point(24, 416)
        Me.lbl25_0.Name = "lbl25_0"
        Me.lbl25_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_0.TabIndex = 610
        Me.lbl25_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_11
        '
        Me.lbl25_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_11.ForeColor = System.Drawing.Color.Black
        Me.lbl25_11.Location = New System.Drawing.Point(376, 416)
        Me.lbl25_11.Name = "lbl25_11"
        Me.lbl25_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_11.TabIndex = 610
        Me.lbl25_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_9
        '
        Me.lbl25_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_9.ForeColor = System.Drawing.Color.Black
        Me.lbl25_9.Location = New System.Drawing.Point(312, 416)
        Me.lbl25_9.Name = "lbl25_9"
        Me.lbl25_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_9.TabIndex = 610
        Me.lbl25_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_10
        '
        Me.lbl25_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_10.ForeColor = System.Drawing.Color.Black
        Me.lbl25_10.Location = New System.Drawing.Point(344, 416)
        Me.lbl25_10.Name = "lbl25_10"
        Me.lbl25_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_10.TabIndex = 610
        Me.lbl25_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_1
        '
        Me.lbl25_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_1.ForeColor = System.Drawing.Color.Black
        Me.lbl25_1.Location = New System.Drawing.Point(56, 416)
        Me.lbl25_1.Name = "lbl25_1"
        Me.lbl25_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_1.TabIndex = 610
        Me.lbl25_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25_14
        '
        Me.lbl25_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl25_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25_14.ForeColor = System.Drawing.Color.Black
        Me.lbl25_14.Location = New System.Drawing.Point(472, 416)
        Me.lbl25_14.Name = "lbl25_14"
        Me.lbl25_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl25_14.TabIndex = 610
        Me.lbl25_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_4
        '
        Me.lbl26_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_4.ForeColor = System.Drawing.Color.Black
        Me.lbl26_4.Location = New System.Drawing.Point(648, 32)
        Me.lbl26_4.Name = "lbl26_4"
        Me.lbl26_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_4.TabIndex = 610
        Me.lbl26_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_2
        '
        Me.lbl26_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_2.ForeColor = System.Drawing.Color.Black
        Me.lbl26_2.Location = New System.Drawing.Point(584, 32)
        Me.lbl26_2.Name = "lbl26_2"
        Me.lbl26_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_2.TabIndex = 610
        Me.lbl26_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_7
        '
        Me.lbl26_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_7.ForeColor = System.Drawing.Color.Black
        Me.lbl26_7.Location = New System.Drawing.Point(744, 32)
        Me.lbl26_7.Name = "lbl26_7"
        Me.lbl26_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_7.TabIndex = 610
        Me.lbl26_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_6
        '
        Me.lbl26_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_6.ForeColor = System.Drawing.Color.Black
        Me.lbl26_6.Location = New System.Drawing.Point(712, 32)
        Me.lbl26_6.Name = "lbl26_6"
        Me.lbl26_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_6.TabIndex = 610
        Me.lbl26_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_5
        '
        Me.lbl26_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_5.ForeColor = System.Drawing.Color.Black
        Me.lbl26_5.Location = New System.Drawing.Point(680, 32)
        Me.lbl26_5.Name = "lbl26_5"
        Me.lbl26_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_5.TabIndex = 610
        Me.lbl26_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_3
        '
        Me.lbl26_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_3.ForeColor = System.Drawing.Color.Black
        Me.lbl26_3.Location = New System.Drawing.Point(616, 32)
        Me.lbl26_3.Name = "lbl26_3"
        Me.lbl26_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_3.TabIndex = 610
        Me.lbl26_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_8
        '
        Me.lbl26_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_8.ForeColor = System.Drawing.Color.Black
        Me.lbl26_8.Location = New System.Drawing.Point(776, 32)
        Me.lbl26_8.Name = "lbl26_8"
        Me.lbl26_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_8.TabIndex = 610
        Me.lbl26_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_13
        '
        Me.lbl26_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_13.ForeColor = System.Drawing.Color.Black
        Me.lbl26_13.Location = New System.Drawing.Point(936, 32)
        Me.lbl26_13.Name = "lbl26_13"
        Me.lbl26_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_13.TabIndex = 610
        Me.lbl26_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_12
        '
        Me.lbl26_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_12.ForeColor = System.Drawing.Color.Black
        Me.lbl26_12.Location = New System.Drawing.Point(904, 32)
        Me.lbl26_12.Name = "lbl26_12"
        Me.lbl26_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_12.TabIndex = 610
        Me.lbl26_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_0
        '
        Me.lbl26_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_0.ForeColor = System.Drawing.Color.Black
        Me.lbl26_0.Location = New System.Drawing.Point(520, 32)
        Me.lbl26_0.Name = "lbl26_0"
        Me.lbl26_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_0.TabIndex = 610
        Me.lbl26_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_11
        '
        Me.lbl26_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_11.ForeColor = System.Drawing.Color.Black
        Me.lbl26_11.Location = New System.Drawing.Point(872, 32)
        Me.lbl26_11.Name = "lbl26_11"
        Me.lbl26_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_11.TabIndex = 610
        Me.lbl26_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_9
        '
        Me.lbl26_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_9.ForeColor = System.Drawing.Color.Black
        Me.lbl26_9.Location = New System.Drawing.Point(808, 32)
        Me.lbl26_9.Name = "lbl26_9"
        Me.lbl26_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_9.TabIndex = 610
        Me.lbl26_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_10
        '
        Me.lbl26_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_10.ForeColor = System.Drawing.Color.Black
        Me.lbl26_10.Location = New System.Drawing.Point(840, 32)
        Me.lbl26_10.Name = "lbl26_10"
        Me.lbl26_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_10.TabIndex = 610
        Me.lbl26_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_1
        '
        Me.lbl26_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_1.ForeColor = System.Drawing.Color.Black
        Me.lbl26_1.Location = New System.Drawing.Point(552, 32)
        Me.lbl26_1.Name = "lbl26_1"
        Me.lbl26_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_1.TabIndex = 610
        Me.lbl26_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl26_14
        '
        Me.lbl26_14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26_14.ForeColor = System.Drawing.Color.Black
        Me.lbl26_14.Location = New System.Drawing.Point(968, 32)
        Me.lbl26_14.Name = "lbl26_14"
        Me.lbl26_14.Size = New System.Drawing.Size(32, 18)
        Me.lbl26_14.TabIndex = 610
        Me.lbl26_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_2
        '
        Me.lbl27_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_2.ForeColor = System.Drawing.Color.Black
        Me.lbl27_2.Location = New System.Drawing.Point(584, 48)
        Me.lbl27_2.Name = "lbl27_2"
        Me.lbl27_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_2.TabIndex = 610
        Me.lbl27_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_7
        '
        Me.lbl27_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_7.ForeColor = System.Drawing.Color.Black
        Me.lbl27_7.Location = New System.Drawing.Point(744, 48)
        Me.lbl27_7.Name = "lbl27_7"
        Me.lbl27_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_7.TabIndex = 610
        Me.lbl27_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_6
        '
        Me.lbl27_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_6.ForeColor = System.Drawing.Color.Black
        Me.lbl27_6.Location = New System.Drawing.Point(712, 48)
        Me.lbl27_6.Name = "lbl27_6"
        Me.lbl27_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_6.TabIndex = 610
        Me.lbl27_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_5
        '
        Me.lbl27_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_5.ForeColor = System.Drawing.Color.Black
        Me.lbl27_5.Location = New System.Drawing.Point(680, 48)
        Me.lbl27_5.Name = "lbl27_5"
        Me.lbl27_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_5.TabIndex = 610
        Me.lbl27_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_3
        '
        Me.lbl27_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_3.ForeColor = System.Drawing.Color.Black
        Me.lbl27_3.Location = New System.Drawing.Point(616, 48)
        Me.lbl27_3.Name = "lbl27_3"
        Me.lbl27_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_3.TabIndex = 610
        Me.lbl27_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_8
        '
        Me.lbl27_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_8.ForeColor = System.Drawing.Color.Black
        Me.lbl27_8.Location = New System.Drawing.Point(776, 48)
        Me.lbl27_8.Name = "lbl27_8"
        Me.lbl27_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_8.TabIndex = 610
        Me.lbl27_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_13
        '
        Me.lbl27_13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_13.ForeColor = System.Drawing.Color.Black
        Me.lbl27_13.Location = New System.Drawing.Point(936, 48)
        Me.lbl27_13.Name = "lbl27_13"
        Me.lbl27_13.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_13.TabIndex = 610
        Me.lbl27_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_12
        '
        Me.lbl27_12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_12.ForeColor = System.Drawing.Color.Black
        Me.lbl27_12.Location = New System.Drawing.Point(904, 48)
        Me.lbl27_12.Name = "lbl27_12"
        Me.lbl27_12.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_12.TabIndex = 610
        Me.lbl27_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_0
        '
        Me.lbl27_0.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_0.ForeColor = System.Drawing.Color.Black
        Me.lbl27_0.Location = New System.Drawing.Point(520, 48)
        Me.lbl27_0.Name = "lbl27_0"
        Me.lbl27_0.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_0.TabIndex = 610
        Me.lbl27_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_11
        '
        Me.lbl27_11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_11.ForeColor = System.Drawing.Color.Black
        Me.lbl27_11.Location = New System.Drawing.Point(872, 48)
        Me.lbl27_11.Name = "lbl27_11"
        Me.lbl27_11.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_11.TabIndex = 610
        Me.lbl27_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_9
        '
        Me.lbl27_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27_9.ForeColor = System.Drawing.Color.Black
        Me.lbl27_9.Location = New System.Drawing.Point(808, 48)
        Me.lbl27_9.Name = "lbl27_9"
        Me.lbl27_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl27_9.TabIndex = 610
        Me.lbl27_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27_10
        '
        Me.lbl27_10.BackColor = System.Drawing.SystemColors.Control
    End Sub
#End Region
End Class
