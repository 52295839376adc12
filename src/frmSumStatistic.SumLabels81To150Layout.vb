Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region "Windows 表單設計工具產生的程式碼 "

    '警告: 下列程序為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改
    '請不要使用程式碼編輯器進行修改
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lblSum111
        '
        Me.lblSum111.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum111.ForeColor = System.Drawing.Color.Black
        Me.lblSum111.Location = New System.Drawing.Point(40, 176)
        Me.lblSum111.Name = "lblSum111"
        Me.lblSum111.Size = New System.Drawing.Size(32, 16)
        Me.lblSum111.TabIndex = 395
        Me.lblSum111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum121
        '
        Me.lblSum121.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum121.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum121.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum121.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum121.ForeColor = System.Drawing.Color.Black
        Me.lblSum121.Location = New System.Drawing.Point(40, 192)
        Me.lblSum121.Name = "lblSum121"
        Me.lblSum121.Size = New System.Drawing.Size(32, 16)
        Me.lblSum121.TabIndex = 395
        Me.lblSum121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum82
        '
        Me.lblSum82.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum82.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum82.ForeColor = System.Drawing.Color.Black
        Me.lblSum82.Location = New System.Drawing.Point(72, 128)
        Me.lblSum82.Name = "lblSum82"
        Me.lblSum82.Size = New System.Drawing.Size(32, 16)
        Me.lblSum82.TabIndex = 395
        Me.lblSum82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum88
        '
        Me.lblSum88.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum88.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum88.ForeColor = System.Drawing.Color.Black
        Me.lblSum88.Location = New System.Drawing.Point(264, 128)
        Me.lblSum88.Name = "lblSum88"
        Me.lblSum88.Size = New System.Drawing.Size(32, 16)
        Me.lblSum88.TabIndex = 395
        Me.lblSum88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum87
        '
        Me.lblSum87.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum87.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum87.ForeColor = System.Drawing.Color.Black
        Me.lblSum87.Location = New System.Drawing.Point(232, 128)
        Me.lblSum87.Name = "lblSum87"
        Me.lblSum87.Size = New System.Drawing.Size(32, 16)
        Me.lblSum87.TabIndex = 395
        Me.lblSum87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum84
        '
        Me.lblSum84.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum84.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum84.ForeColor = System.Drawing.Color.Black
        Me.lblSum84.Location = New System.Drawing.Point(136, 128)
        Me.lblSum84.Name = "lblSum84"
        Me.lblSum84.Size = New System.Drawing.Size(32, 16)
        Me.lblSum84.TabIndex = 395
        Me.lblSum84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum81
        '
        Me.lblSum81.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum81.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum81.ForeColor = System.Drawing.Color.Black
        Me.lblSum81.Location = New System.Drawing.Point(40, 128)
        Me.lblSum81.Name = "lblSum81"
        Me.lblSum81.Size = New System.Drawing.Size(32, 16)
        Me.lblSum81.TabIndex = 395
        Me.lblSum81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum89
        '
        Me.lblSum89.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum89.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum89.ForeColor = System.Drawing.Color.Black
        Me.lblSum89.Location = New System.Drawing.Point(296, 128)
        Me.lblSum89.Name = "lblSum89"
        Me.lblSum89.Size = New System.Drawing.Size(32, 16)
        Me.lblSum89.TabIndex = 395
        Me.lblSum89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum90
        '
        Me.lblSum90.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum90.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum90.ForeColor = System.Drawing.Color.Black
        Me.lblSum90.Location = New System.Drawing.Point(328, 128)
        Me.lblSum90.Name = "lblSum90"
        Me.lblSum90.Size = New System.Drawing.Size(32, 16)
        Me.lblSum90.TabIndex = 395
        Me.lblSum90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum86
        '
        Me.lblSum86.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum86.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum86.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum86.ForeColor = System.Drawing.Color.Black
        Me.lblSum86.Location = New System.Drawing.Point(200, 128)
        Me.lblSum86.Name = "lblSum86"
        Me.lblSum86.Size = New System.Drawing.Size(32, 16)
        Me.lblSum86.TabIndex = 395
        Me.lblSum86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum83
        '
        Me.lblSum83.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum83.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum83.ForeColor = System.Drawing.Color.Black
        Me.lblSum83.Location = New System.Drawing.Point(104, 128)
        Me.lblSum83.Name = "lblSum83"
        Me.lblSum83.Size = New System.Drawing.Size(32, 16)
        Me.lblSum83.TabIndex = 395
        Me.lblSum83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum85
        '
        Me.lblSum85.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum85.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum85.ForeColor = System.Drawing.Color.Black
        Me.lblSum85.Location = New System.Drawing.Point(168, 128)
        Me.lblSum85.Name = "lblSum85"
        Me.lblSum85.Size = New System.Drawing.Size(32, 16)
        Me.lblSum85.TabIndex = 395
        Me.lblSum85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum95
        '
        Me.lblSum95.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum95.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum95.ForeColor = System.Drawing.Color.Black
        Me.lblSum95.Location = New System.Drawing.Point(168, 144)
        Me.lblSum95.Name = "lblSum95"
        Me.lblSum95.Size = New System.Drawing.Size(32, 16)
        Me.lblSum95.TabIndex = 395
        Me.lblSum95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum93
        '
        Me.lblSum93.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum93.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum93.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum93.ForeColor = System.Drawing.Color.Black
        Me.lblSum93.Location = New System.Drawing.Point(104, 144)
        Me.lblSum93.Name = "lblSum93"
        Me.lblSum93.Size = New System.Drawing.Size(32, 16)
        Me.lblSum93.TabIndex = 395
        Me.lblSum93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum96
        '
        Me.lblSum96.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum96.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum96.ForeColor = System.Drawing.Color.Black
        Me.lblSum96.Location = New System.Drawing.Point(200, 144)
        Me.lblSum96.Name = "lblSum96"
        Me.lblSum96.Size = New System.Drawing.Size(32, 16)
        Me.lblSum96.TabIndex = 395
        Me.lblSum96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum100
        '
        Me.lblSum100.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum100.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum100.ForeColor = System.Drawing.Color.Black
        Me.lblSum100.Location = New System.Drawing.Point(328, 144)
        Me.lblSum100.Name = "lblSum100"
        Me.lblSum100.Size = New System.Drawing.Size(32, 16)
        Me.lblSum100.TabIndex = 395
        Me.lblSum100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum99
        '
        Me.lblSum99.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum99.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum99.ForeColor = System.Drawing.Color.Black
        Me.lblSum99.Location = New System.Drawing.Point(296, 144)
        Me.lblSum99.Name = "lblSum99"
        Me.lblSum99.Size = New System.Drawing.Size(32, 16)
        Me.lblSum99.TabIndex = 395
        Me.lblSum99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum91
        '
        Me.lblSum91.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum91.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum91.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum91.ForeColor = System.Drawing.Color.Black
        Me.lblSum91.Location = New System.Drawing.Point(40, 144)
        Me.lblSum91.Name = "lblSum91"
        Me.lblSum91.Size = New System.Drawing.Size(32, 16)
        Me.lblSum91.TabIndex = 395
        Me.lblSum91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum94
        '
        Me.lblSum94.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum94.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum94.ForeColor = System.Drawing.Color.Black
        Me.lblSum94.Location = New System.Drawing.Point(136, 144)
        Me.lblSum94.Name = "lblSum94"
        Me.lblSum94.Size = New System.Drawing.Size(32, 16)
        Me.lblSum94.TabIndex = 395
        Me.lblSum94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum97
        '
        Me.lblSum97.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum97.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum97.ForeColor = System.Drawing.Color.Black
        Me.lblSum97.Location = New System.Drawing.Point(232, 144)
        Me.lblSum97.Name = "lblSum97"
        Me.lblSum97.Size = New System.Drawing.Size(32, 16)
        Me.lblSum97.TabIndex = 395
        Me.lblSum97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum98
        '
        Me.lblSum98.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum98.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum98.ForeColor = System.Drawing.Color.Black
        Me.lblSum98.Location = New System.Drawing.Point(264, 144)
        Me.lblSum98.Name = "lblSum98"
        Me.lblSum98.Size = New System.Drawing.Size(32, 16)
        Me.lblSum98.TabIndex = 395
        Me.lblSum98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum92
        '
        Me.lblSum92.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum92.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum92.ForeColor = System.Drawing.Color.Black
        Me.lblSum92.Location = New System.Drawing.Point(72, 144)
        Me.lblSum92.Name = "lblSum92"
        Me.lblSum92.Size = New System.Drawing.Size(32, 16)
        Me.lblSum92.TabIndex = 395
        Me.lblSum92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum105
        '
        Me.lblSum105.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum105.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum105.ForeColor = System.Drawing.Color.Black
        Me.lblSum105.Location = New System.Drawing.Point(168, 160)
        Me.lblSum105.Name = "lblSum105"
        Me.lblSum105.Size = New System.Drawing.Size(32, 16)
        Me.lblSum105.TabIndex = 395
        Me.lblSum105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum103
        '
        Me.lblSum103.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum103.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum103.ForeColor = System.Drawing.Color.Black
        Me.lblSum103.Location = New System.Drawing.Point(104, 160)
        Me.lblSum103.Name = "lblSum103"
        Me.lblSum103.Size = New System.Drawing.Size(32, 16)
        Me.lblSum103.TabIndex = 395
        Me.lblSum103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum106
        '
        Me.lblSum106.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum106.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum106.ForeColor = System.Drawing.Color.Black
        Me.lblSum106.Location = New System.Drawing.Point(200, 160)
        Me.lblSum106.Name = "lblSum106"
        Me.lblSum106.Size = New System.Drawing.Size(32, 16)
        Me.lblSum106.TabIndex = 395
        Me.lblSum106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum110
        '
        Me.lblSum110.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum110.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum110.ForeColor = System.Drawing.Color.Black
        Me.lblSum110.Location = New System.Drawing.Point(328, 160)
        Me.lblSum110.Name = "lblSum110"
        Me.lblSum110.Size = New System.Drawing.Size(32, 16)
        Me.lblSum110.TabIndex = 395
        Me.lblSum110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum109
        '
        Me.lblSum109.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum109.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum109.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum109.ForeColor = System.Drawing.Color.Black
        Me.lblSum109.Location = New System.Drawing.Point(296, 160)
        Me.lblSum109.Name = "lblSum109"
        Me.lblSum109.Size = New System.Drawing.Size(32, 16)
        Me.lblSum109.TabIndex = 395
        Me.lblSum109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum101
        '
        Me.lblSum101.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum101.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum101.ForeColor = System.Drawing.Color.Black
        Me.lblSum101.Location = New System.Drawing.Point(40, 160)
        Me.lblSum101.Name = "lblSum101"
        Me.lblSum101.Size = New System.Drawing.Size(32, 16)
        Me.lblSum101.TabIndex = 395
        Me.lblSum101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum104
        '
        Me.lblSum104.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum104.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum104.ForeColor = System.Drawing.Color.Black
        Me.lblSum104.Location = New System.Drawing.Point(136, 160)
        Me.lblSum104.Name = "lblSum104"
        Me.lblSum104.Size = New System.Drawing.Size(32, 16)
        Me.lblSum104.TabIndex = 395
        Me.lblSum104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum107
        '
        Me.lblSum107.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum107.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum107.ForeColor = System.Drawing.Color.Black
        Me.lblSum107.Location = New System.Drawing.Point(232, 160)
        Me.lblSum107.Name = "lblSum107"
        Me.lblSum107.Size = New System.Drawing.Size(32, 16)
        Me.lblSum107.TabIndex = 395
        Me.lblSum107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum108
        '
        Me.lblSum108.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum108.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum108.ForeColor = System.Drawing.Color.Black
        Me.lblSum108.Location = New System.Drawing.Point(264, 160)
        Me.lblSum108.Name = "lblSum108"
        Me.lblSum108.Size = New System.Drawing.Size(32, 16)
        Me.lblSum108.TabIndex = 395
        Me.lblSum108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum102
        '
        Me.lblSum102.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum102.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum102.ForeColor = System.Drawing.Color.Black
        Me.lblSum102.Location = New System.Drawing.Point(72, 160)
        Me.lblSum102.Name = "lblSum102"
        Me.lblSum102.Size = New System.Drawing.Size(32, 16)
        Me.lblSum102.TabIndex = 395
        Me.lblSum102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum113
        '
        Me.lblSum113.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum113.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum113.ForeColor = System.Drawing.Color.Black
        Me.lblSum113.Location = New System.Drawing.Point(104, 176)
        Me.lblSum113.Name = "lblSum113"
        Me.lblSum113.Size = New System.Drawing.Size(32, 16)
        Me.lblSum113.TabIndex = 395
        Me.lblSum113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum115
        '
        Me.lblSum115.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum115.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum115.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum115.ForeColor = System.Drawing.Color.Black
        Me.lblSum115.Location = New System.Drawing.Point(168, 176)
        Me.lblSum115.Name = "lblSum115"
        Me.lblSum115.Size = New System.Drawing.Size(32, 16)
        Me.lblSum115.TabIndex = 395
        Me.lblSum115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum112
        '
        Me.lblSum112.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum112.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum112.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum112.ForeColor = System.Drawing.Color.Black
        Me.lblSum112.Location = New System.Drawing.Point(72, 176)
        Me.lblSum112.Name = "lblSum112"
        Me.lblSum112.Size = New System.Drawing.Size(32, 16)
        Me.lblSum112.TabIndex = 395
        Me.lblSum112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum118
        '
        Me.lblSum118.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum118.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum118.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum118.ForeColor = System.Drawing.Color.Black
        Me.lblSum118.Location = New System.Drawing.Point(264, 176)
        Me.lblSum118.Name = "lblSum118"
        Me.lblSum118.Size = New System.Drawing.Size(32, 16)
        Me.lblSum118.TabIndex = 395
        Me.lblSum118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum117
        '
        Me.lblSum117.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum117.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum117.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum117.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum117.ForeColor = System.Drawing.Color.Black
        Me.lblSum117.Location = New System.Drawing.Point(232, 176)
        Me.lblSum117.Name = "lblSum117"
        Me.lblSum117.Size = New System.Drawing.Size(32, 16)
        Me.lblSum117.TabIndex = 395
        Me.lblSum117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum114
        '
        Me.lblSum114.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum114.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum114.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum114.ForeColor = System.Drawing.Color.Black
        Me.lblSum114.Location = New System.Drawing.Point(136, 176)
        Me.lblSum114.Name = "lblSum114"
        Me.lblSum114.Size = New System.Drawing.Size(32, 16)
        Me.lblSum114.TabIndex = 395
        Me.lblSum114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum119
        '
        Me.lblSum119.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum119.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum119.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum119.ForeColor = System.Drawing.Color.Black
        Me.lblSum119.Location = New System.Drawing.Point(296, 176)
        Me.lblSum119.Name = "lblSum119"
        Me.lblSum119.Size = New System.Drawing.Size(32, 16)
        Me.lblSum119.TabIndex = 395
        Me.lblSum119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum120
        '
        Me.lblSum120.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum120.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum120.ForeColor = System.Drawing.Color.Black
        Me.lblSum120.Location = New System.Drawing.Point(328, 176)
        Me.lblSum120.Name = "lblSum120"
        Me.lblSum120.Size = New System.Drawing.Size(32, 16)
        Me.lblSum120.TabIndex = 395
        Me.lblSum120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum116
        '
        Me.lblSum116.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum116.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum116.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum116.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum116.ForeColor = System.Drawing.Color.Black
        Me.lblSum116.Location = New System.Drawing.Point(200, 176)
        Me.lblSum116.Name = "lblSum116"
        Me.lblSum116.Size = New System.Drawing.Size(32, 16)
        Me.lblSum116.TabIndex = 395
        Me.lblSum116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum127
        '
        Me.lblSum127.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum127.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum127.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum127.ForeColor = System.Drawing.Color.Black
        Me.lblSum127.Location = New System.Drawing.Point(232, 192)
        Me.lblSum127.Name = "lblSum127"
        Me.lblSum127.Size = New System.Drawing.Size(32, 16)
        Me.lblSum127.TabIndex = 395
        Me.lblSum127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum124
        '
        Me.lblSum124.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum124.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum124.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum124.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum124.ForeColor = System.Drawing.Color.Black
        Me.lblSum124.Location = New System.Drawing.Point(136, 192)
        Me.lblSum124.Name = "lblSum124"
        Me.lblSum124.Size = New System.Drawing.Size(32, 16)
        Me.lblSum124.TabIndex = 395
        Me.lblSum124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum129
        '
        Me.lblSum129.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum129.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum129.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum129.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum129.ForeColor = System.Drawing.Color.Black
        Me.lblSum129.Location = New System.Drawing.Point(296, 192)
        Me.lblSum129.Name = "lblSum129"
        Me.lblSum129.Size = New System.Drawing.Size(32, 16)
        Me.lblSum129.TabIndex = 395
        Me.lblSum129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum130
        '
        Me.lblSum130.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum130.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum130.ForeColor = System.Drawing.Color.Black
        Me.lblSum130.Location = New System.Drawing.Point(328, 192)
        Me.lblSum130.Name = "lblSum130"
        Me.lblSum130.Size = New System.Drawing.Size(32, 16)
        Me.lblSum130.TabIndex = 395
        Me.lblSum130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum126
        '
        Me.lblSum126.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum126.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum126.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum126.ForeColor = System.Drawing.Color.Black
        Me.lblSum126.Location = New System.Drawing.Point(200, 192)
        Me.lblSum126.Name = "lblSum126"
        Me.lblSum126.Size = New System.Drawing.Size(32, 16)
        Me.lblSum126.TabIndex = 395
        Me.lblSum126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum123
        '
        Me.lblSum123.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum123.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum123.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum123.ForeColor = System.Drawing.Color.Black
        Me.lblSum123.Location = New System.Drawing.Point(104, 192)
        Me.lblSum123.Name = "lblSum123"
        Me.lblSum123.Size = New System.Drawing.Size(32, 16)
        Me.lblSum123.TabIndex = 395
        Me.lblSum123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum125
        '
        Me.lblSum125.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum125.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum125.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum125.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum125.ForeColor = System.Drawing.Color.Black
        Me.lblSum125.Location = New System.Drawing.Point(168, 192)
        Me.lblSum125.Name = "lblSum125"
        Me.lblSum125.Size = New System.Drawing.Size(32, 16)
        Me.lblSum125.TabIndex = 395
        Me.lblSum125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum122
        '
        Me.lblSum122.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum122.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum122.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum122.ForeColor = System.Drawing.Color.Black
        Me.lblSum122.Location = New System.Drawing.Point(72, 192)
        Me.lblSum122.Name = "lblSum122"
        Me.lblSum122.Size = New System.Drawing.Size(32, 16)
        Me.lblSum122.TabIndex = 395
        Me.lblSum122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum128
        '
        Me.lblSum128.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum128.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum128.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum128.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum128.ForeColor = System.Drawing.Color.Black
        Me.lblSum128.Location = New System.Drawing.Point(264, 192)
        Me.lblSum128.Name = "lblSum128"
        Me.lblSum128.Size = New System.Drawing.Size(32, 16)
        Me.lblSum128.TabIndex = 395
        Me.lblSum128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum131
        '
        Me.lblSum131.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum131.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum131.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum131.ForeColor = System.Drawing.Color.Black
        Me.lblSum131.Location = New System.Drawing.Point(40, 208)
        Me.lblSum131.Name = "lblSum131"
        Me.lblSum131.Size = New System.Drawing.Size(32, 16)
        Me.lblSum131.TabIndex = 395
        Me.lblSum131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum139
        '
        Me.lblSum139.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum139.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum139.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum139.ForeColor = System.Drawing.Color.Black
        Me.lblSum139.Location = New System.Drawing.Point(296, 208)
        Me.lblSum139.Name = "lblSum139"
        Me.lblSum139.Size = New System.Drawing.Size(32, 16)
        Me.lblSum139.TabIndex = 395
        Me.lblSum139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum140
        '
        Me.lblSum140.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum140.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum140.ForeColor = System.Drawing.Color.Black
        Me.lblSum140.Location = New System.Drawing.Point(328, 208)
        Me.lblSum140.Name = "lblSum140"
        Me.lblSum140.Size = New System.Drawing.Size(32, 16)
        Me.lblSum140.TabIndex = 395
        Me.lblSum140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum136
        '
        Me.lblSum136.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum136.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum136.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum136.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum136.ForeColor = System.Drawing.Color.Black
        Me.lblSum136.Location = New System.Drawing.Point(200, 208)
        Me.lblSum136.Name = "lblSum136"
        Me.lblSum136.Size = New System.Drawing.Size(32, 16)
        Me.lblSum136.TabIndex = 395
        Me.lblSum136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum133
        '
        Me.lblSum133.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum133.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum133.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum133.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum133.ForeColor = System.Drawing.Color.Black
        Me.lblSum133.Location = New System.Drawing.Point(104, 208)
        Me.lblSum133.Name = "lblSum133"
        Me.lblSum133.Size = New System.Drawing.Size(32, 16)
        Me.lblSum133.TabIndex = 395
        Me.lblSum133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum135
        '
        Me.lblSum135.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum135.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum135.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum135.ForeColor = System.Drawing.Color.Black
        Me.lblSum135.Location = New System.Drawing.Point(168, 208)
        Me.lblSum135.Name = "lblSum135"
        Me.lblSum135.Size = New System.Drawing.Size(32, 16)
        Me.lblSum135.TabIndex = 395
        Me.lblSum135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum132
        '
        Me.lblSum132.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum132.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum132.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum132.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum132.ForeColor = System.Drawing.Color.Black
        Me.lblSum132.Location = New System.Drawing.Point(72, 208)
        Me.lblSum132.Name = "lblSum132"
        Me.lblSum132.Size = New System.Drawing.Size(32, 16)
        Me.lblSum132.TabIndex = 395
        Me.lblSum132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum134
        '
        Me.lblSum134.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum134.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum134.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum134.ForeColor = System.Drawing.Color.Black
        Me.lblSum134.Location = New System.Drawing.Point(136, 208)
        Me.lblSum134.Name = "lblSum134"
        Me.lblSum134.Size = New System.Drawing.Size(32, 16)
        Me.lblSum134.TabIndex = 395
        Me.lblSum134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum138
        '
        Me.lblSum138.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum138.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum138.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum138.ForeColor = System.Drawing.Color.Black
        Me.lblSum138.Location = New System.Drawing.Point(264, 208)
        Me.lblSum138.Name = "lblSum138"
        Me.lblSum138.Size = New System.Drawing.Size(32, 16)
        Me.lblSum138.TabIndex = 395
        Me.lblSum138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum137
        '
        Me.lblSum137.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum137.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum137.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum137.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum137.ForeColor = System.Drawing.Color.Black
        Me.lblSum137.Location = New System.Drawing.Point(232, 208)
        Me.lblSum137.Name = "lblSum137"
        Me.lblSum137.Size = New System.Drawing.Size(32, 16)
        Me.lblSum137.TabIndex = 395
        Me.lblSum137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum144
        '
        Me.lblSum144.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum144.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum144.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum144.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum144.ForeColor = System.Drawing.Color.Black
        Me.lblSum144.Location = New System.Drawing.Point(136, 224)
        Me.lblSum144.Name = "lblSum144"
        Me.lblSum144.Size = New System.Drawing.Size(32, 16)
        Me.lblSum144.TabIndex = 395
        Me.lblSum144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum148
        '
        Me.lblSum148.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum148.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum148.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum148.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum148.ForeColor = System.Drawing.Color.Black
        Me.lblSum148.Location = New System.Drawing.Point(264, 224)
        Me.lblSum148.Name = "lblSum148"
        Me.lblSum148.Size = New System.Drawing.Size(32, 16)
        Me.lblSum148.TabIndex = 395
        Me.lblSum148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum147
        '
        Me.lblSum147.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum147.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum147.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum147.ForeColor = System.Drawing.Color.Black
        Me.lblSum147.Location = New System.Drawing.Point(232, 224)
        Me.lblSum147.Name = "lblSum147"
        Me.lblSum147.Size = New System.Drawing.Size(32, 16)
        Me.lblSum147.TabIndex = 395
        Me.lblSum147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum142
        '
        Me.lblSum142.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum142.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum142.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum142.ForeColor = System.Drawing.Color.Black
        Me.lblSum142.Location = New System.Drawing.Point(72, 224)
        Me.lblSum142.Name = "lblSum142"
        Me.lblSum142.Size = New System.Drawing.Size(32, 16)
        Me.lblSum142.TabIndex = 395
        Me.lblSum142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum145
        '
        Me.lblSum145.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum145.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum145.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum145.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum145.ForeColor = System.Drawing.Color.Black
        Me.lblSum145.Location = New System.Drawing.Point(168, 224)
        Me.lblSum145.Name = "lblSum145"
        Me.lblSum145.Size = New System.Drawing.Size(32, 16)
        Me.lblSum145.TabIndex = 395
        Me.lblSum145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum143
        '
        Me.lblSum143.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum143.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum143.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum143.ForeColor = System.Drawing.Color.Black
        Me.lblSum143.Location = New System.Drawing.Point(104, 224)
        Me.lblSum143.Name = "lblSum143"
        Me.lblSum143.Size = New System.Drawing.Size(32, 16)
        Me.lblSum143.TabIndex = 395
        Me.lblSum143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum146
        '
        Me.lblSum146.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum146.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum146.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum146.ForeColor = System.Drawing.Color.Black
        Me.lblSum146.Location = New System.Drawing.Point(200, 224)
        Me.lblSum146.Name = "lblSum146"
        Me.lblSum146.Size = New System.Drawing.Size(32, 16)
        Me.lblSum146.TabIndex = 395
        Me.lblSum146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum150
        '
        Me.lblSum150.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum150.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum150.ForeColor = System.Drawing.Color.Black
        Me.lblSum150.Location = New System.Drawing.Point(328, 224)
        Me.lblSum150.Name = "lblSum150"
        Me.lblSum150.Size = New System.Drawing.Size(32, 16)
        Me.lblSum150.TabIndex = 395
        Me.lblSum150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum149
        '
        Me.lblSum149.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum149.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum149.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum149.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum149.ForeColor = System.Drawing.Color.Black
        Me.lblSum149.Location = New System.Drawing.Point(296, 224)
        Me.lblSum149.Name = "lblSum149"
        Me.lblSum149.Size = New System.Drawing.Size(32, 16)
        Me.lblSum149.TabIndex = 395
        Me.lblSum149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum141
        '
        Me.lblSum141.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum141.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum141.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum141.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum141.ForeColor = System.Drawing.Color.Black
        Me.lblSum141.Location = New System.Drawing.Point(40, 224)
        Me.lblSum141.Name = "lblSum141"
        Me.lblSum141.Size = New System.Drawing.Size(32, 16)
        Me.lblSum141.TabIndex = 395
        Me.lblSum141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum151
        '
        Me.lblSum151.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum151.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum151.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum151.ForeColor = System.Drawing.Color.Black
        Me.lblSum151.Location = New System.Drawing.Point(40, 240)
        Me.lblSum151.Name = "lblSum151"
        Me.lblSum151.Size = New System.Drawing.Size(32, 16)
        Me.lblSum151.TabIndex = 395
        Me.lblSum151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum154
        '
        Me.lblSum154.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum154.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum154.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum154.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum154.ForeColor = System.Drawing.Color.Black
        Me.lblSum154.Location = New System.Drawing.Point(136, 240)
        Me.lblSum154.Name = "lblSum154"
        Me.lblSum154.Size = New System.Drawing.Size(32, 16)
        Me.lblSum154.TabIndex = 395
        Me.lblSum154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum158
        '
        Me.lblSum158.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum158.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum158.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum158.ForeColor = System.Drawing.Color.Black
        Me.lblSum158.Location = New System.Drawing.Point(264, 240)
        Me.lblSum158.Name = "lblSum158"
        Me.lblSum158.Size = New System.Drawing.Size(32, 16)
        Me.lblSum158.TabIndex = 395
        Me.lblSum158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum157
        '
        Me.lblSum157.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum157.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum157.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum157.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum157.ForeColor = System.Drawing.Color.Black
        Me.lblSum157.Location = New System.Drawing.Point(232, 240)
        Me.lblSum157.Name = "lblSum157"
    End Sub

#End Region

End Class
