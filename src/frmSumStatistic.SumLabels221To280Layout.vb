Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        '
        'lblSum229
        '
        Me.lblSum229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum221
        '
        Me.lblSum221.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum221.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum221.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum221.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum221.ForeColor = System.Drawing.Color.Black
        Me.lblSum221.Location = New System.Drawing.Point(40, 352)
        Me.lblSum221.Name = "lblSum221"
        Me.lblSum221.Size = New System.Drawing.Size(32, 16)
        Me.lblSum221.TabIndex = 395
        Me.lblSum221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum224
        '
        Me.lblSum224.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum224.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum224.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum224.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum224.ForeColor = System.Drawing.Color.Black
        Me.lblSum224.Location = New System.Drawing.Point(136, 352)
        Me.lblSum224.Name = "lblSum224"
        Me.lblSum224.Size = New System.Drawing.Size(32, 16)
        Me.lblSum224.TabIndex = 395
        Me.lblSum224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum223
        '
        Me.lblSum223.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum223.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum223.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum223.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum223.ForeColor = System.Drawing.Color.Black
        Me.lblSum223.Location = New System.Drawing.Point(104, 352)
        Me.lblSum223.Name = "lblSum223"
        Me.lblSum223.Size = New System.Drawing.Size(32, 16)
        Me.lblSum223.TabIndex = 395
        Me.lblSum223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum232
        '
        Me.lblSum232.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum232.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum232.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum232.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum232.ForeColor = System.Drawing.Color.Black
        Me.lblSum232.Location = New System.Drawing.Point(72, 368)
        Me.lblSum232.Name = "lblSum232"
        Me.lblSum232.Size = New System.Drawing.Size(32, 16)
        Me.lblSum232.TabIndex = 395
        Me.lblSum232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum239
        '
        Me.lblSum239.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum239.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum239.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum239.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum239.ForeColor = System.Drawing.Color.Black
        Me.lblSum239.Location = New System.Drawing.Point(296, 368)
        Me.lblSum239.Name = "lblSum239"
        Me.lblSum239.Size = New System.Drawing.Size(32, 16)
        Me.lblSum239.TabIndex = 395
        Me.lblSum239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum231
        '
        Me.lblSum231.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum231.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum231.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum231.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum231.ForeColor = System.Drawing.Color.Black
        Me.lblSum231.Location = New System.Drawing.Point(40, 368)
        Me.lblSum231.Name = "lblSum231"
        Me.lblSum231.Size = New System.Drawing.Size(32, 16)
        Me.lblSum231.TabIndex = 395
        Me.lblSum231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum234
        '
        Me.lblSum234.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum234.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum234.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum234.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum234.ForeColor = System.Drawing.Color.Black
        Me.lblSum234.Location = New System.Drawing.Point(136, 368)
        Me.lblSum234.Name = "lblSum234"
        Me.lblSum234.Size = New System.Drawing.Size(32, 16)
        Me.lblSum234.TabIndex = 395
        Me.lblSum234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum233
        '
        Me.lblSum233.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum233.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum233.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum233.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum233.ForeColor = System.Drawing.Color.Black
        Me.lblSum233.Location = New System.Drawing.Point(104, 368)
        Me.lblSum233.Name = "lblSum233"
        Me.lblSum233.Size = New System.Drawing.Size(32, 16)
        Me.lblSum233.TabIndex = 395
        Me.lblSum233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum238
        '
        Me.lblSum238.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum238.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum238.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum238.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum238.ForeColor = System.Drawing.Color.Black
        Me.lblSum238.Location = New System.Drawing.Point(264, 368)
        Me.lblSum238.Name = "lblSum238"
        Me.lblSum238.Size = New System.Drawing.Size(32, 16)
        Me.lblSum238.TabIndex = 395
        Me.lblSum238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum237
        '
        Me.lblSum237.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum237.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum237.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum237.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum237.ForeColor = System.Drawing.Color.Black
        Me.lblSum237.Location = New System.Drawing.Point(232, 368)
        Me.lblSum237.Name = "lblSum237"
        Me.lblSum237.Size = New System.Drawing.Size(32, 16)
        Me.lblSum237.TabIndex = 395
        Me.lblSum237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum236
        '
        Me.lblSum236.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum236.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum236.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum236.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum236.ForeColor = System.Drawing.Color.Black
        Me.lblSum236.Location = New System.Drawing.Point(200, 368)
        Me.lblSum236.Name = "lblSum236"
        Me.lblSum236.Size = New System.Drawing.Size(32, 16)
        Me.lblSum236.TabIndex = 395
        Me.lblSum236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum235
        '
        Me.lblSum235.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum235.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum235.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum235.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum235.ForeColor = System.Drawing.Color.Black
        Me.lblSum235.Location = New System.Drawing.Point(168, 368)
        Me.lblSum235.Name = "lblSum235"
        Me.lblSum235.Size = New System.Drawing.Size(32, 16)
        Me.lblSum235.TabIndex = 395
        Me.lblSum235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum240
        '
        Me.lblSum240.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum240.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum240.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum240.ForeColor = System.Drawing.Color.Black
        Me.lblSum240.Location = New System.Drawing.Point(328, 368)
        Me.lblSum240.Name = "lblSum240"
        Me.lblSum240.Size = New System.Drawing.Size(32, 16)
        Me.lblSum240.TabIndex = 395
        Me.lblSum240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum242
        '
        Me.lblSum242.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum242.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum242.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum242.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum242.ForeColor = System.Drawing.Color.Black
        Me.lblSum242.Location = New System.Drawing.Point(72, 384)
        Me.lblSum242.Name = "lblSum242"
        Me.lblSum242.Size = New System.Drawing.Size(32, 16)
        Me.lblSum242.TabIndex = 395
        Me.lblSum242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum249
        '
        Me.lblSum249.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum249.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum249.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum249.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum249.ForeColor = System.Drawing.Color.Black
        Me.lblSum249.Location = New System.Drawing.Point(296, 384)
        Me.lblSum249.Name = "lblSum249"
        Me.lblSum249.Size = New System.Drawing.Size(32, 16)
        Me.lblSum249.TabIndex = 395
        Me.lblSum249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum245
        '
        Me.lblSum245.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum245.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum245.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum245.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum245.ForeColor = System.Drawing.Color.Black
        Me.lblSum245.Location = New System.Drawing.Point(168, 384)
        Me.lblSum245.Name = "lblSum245"
        Me.lblSum245.Size = New System.Drawing.Size(32, 16)
        Me.lblSum245.TabIndex = 395
        Me.lblSum245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum241
        '
        Me.lblSum241.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum241.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum241.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum241.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum241.ForeColor = System.Drawing.Color.Black
        Me.lblSum241.Location = New System.Drawing.Point(40, 384)
        Me.lblSum241.Name = "lblSum241"
        Me.lblSum241.Size = New System.Drawing.Size(32, 16)
        Me.lblSum241.TabIndex = 395
        Me.lblSum241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum244
        '
        Me.lblSum244.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum244.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum244.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum244.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum244.ForeColor = System.Drawing.Color.Black
        Me.lblSum244.Location = New System.Drawing.Point(136, 384)
        Me.lblSum244.Name = "lblSum244"
        Me.lblSum244.Size = New System.Drawing.Size(32, 16)
        Me.lblSum244.TabIndex = 395
        Me.lblSum244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum243
        '
        Me.lblSum243.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum243.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum243.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum243.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum243.ForeColor = System.Drawing.Color.Black
        Me.lblSum243.Location = New System.Drawing.Point(104, 384)
        Me.lblSum243.Name = "lblSum243"
        Me.lblSum243.Size = New System.Drawing.Size(32, 16)
        Me.lblSum243.TabIndex = 395
        Me.lblSum243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum248
        '
        Me.lblSum248.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum248.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum248.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum248.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum248.ForeColor = System.Drawing.Color.Black
        Me.lblSum248.Location = New System.Drawing.Point(264, 384)
        Me.lblSum248.Name = "lblSum248"
        Me.lblSum248.Size = New System.Drawing.Size(32, 16)
        Me.lblSum248.TabIndex = 395
        Me.lblSum248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum250
        '
        Me.lblSum250.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum250.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum250.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum250.ForeColor = System.Drawing.Color.Black
        Me.lblSum250.Location = New System.Drawing.Point(328, 384)
        Me.lblSum250.Name = "lblSum250"
        Me.lblSum250.Size = New System.Drawing.Size(32, 16)
        Me.lblSum250.TabIndex = 395
        Me.lblSum250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum247
        '
        Me.lblSum247.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum247.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum247.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum247.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum247.ForeColor = System.Drawing.Color.Black
        Me.lblSum247.Location = New System.Drawing.Point(232, 384)
        Me.lblSum247.Name = "lblSum247"
        Me.lblSum247.Size = New System.Drawing.Size(32, 16)
        Me.lblSum247.TabIndex = 395
        Me.lblSum247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum246
        '
        Me.lblSum246.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum246.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum246.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum246.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum246.ForeColor = System.Drawing.Color.Black
        Me.lblSum246.Location = New System.Drawing.Point(200, 384)
        Me.lblSum246.Name = "lblSum246"
        Me.lblSum246.Size = New System.Drawing.Size(32, 16)
        Me.lblSum246.TabIndex = 395
        Me.lblSum246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum252
        '
        Me.lblSum252.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum252.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum252.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum252.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum252.ForeColor = System.Drawing.Color.Black
        Me.lblSum252.Location = New System.Drawing.Point(72, 400)
        Me.lblSum252.Name = "lblSum252"
        Me.lblSum252.Size = New System.Drawing.Size(32, 16)
        Me.lblSum252.TabIndex = 395
        Me.lblSum252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum259
        '
        Me.lblSum259.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum259.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum259.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum259.ForeColor = System.Drawing.Color.Black
        Me.lblSum259.Location = New System.Drawing.Point(296, 400)
        Me.lblSum259.Name = "lblSum259"
        Me.lblSum259.Size = New System.Drawing.Size(32, 16)
        Me.lblSum259.TabIndex = 395
        Me.lblSum259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum255
        '
        Me.lblSum255.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum255.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum255.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum255.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum255.ForeColor = System.Drawing.Color.Black
        Me.lblSum255.Location = New System.Drawing.Point(168, 400)
        Me.lblSum255.Name = "lblSum255"
        Me.lblSum255.Size = New System.Drawing.Size(32, 16)
        Me.lblSum255.TabIndex = 395
        Me.lblSum255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum251
        '
        Me.lblSum251.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum251.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum251.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum251.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum251.ForeColor = System.Drawing.Color.Black
        Me.lblSum251.Location = New System.Drawing.Point(40, 400)
        Me.lblSum251.Name = "lblSum251"
        Me.lblSum251.Size = New System.Drawing.Size(32, 16)
        Me.lblSum251.TabIndex = 395
        Me.lblSum251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum254
        '
        Me.lblSum254.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum254.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum254.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum254.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum254.ForeColor = System.Drawing.Color.Black
        Me.lblSum254.Location = New System.Drawing.Point(136, 400)
        Me.lblSum254.Name = "lblSum254"
        Me.lblSum254.Size = New System.Drawing.Size(32, 16)
        Me.lblSum254.TabIndex = 395
        Me.lblSum254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum253
        '
        Me.lblSum253.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum253.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum253.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum253.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum253.ForeColor = System.Drawing.Color.Black
        Me.lblSum253.Location = New System.Drawing.Point(104, 400)
        Me.lblSum253.Name = "lblSum253"
        Me.lblSum253.Size = New System.Drawing.Size(32, 16)
        Me.lblSum253.TabIndex = 395
        Me.lblSum253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum258
        '
        Me.lblSum258.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum258.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum258.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum258.ForeColor = System.Drawing.Color.Black
        Me.lblSum258.Location = New System.Drawing.Point(264, 400)
        Me.lblSum258.Name = "lblSum258"
        Me.lblSum258.Size = New System.Drawing.Size(32, 16)
        Me.lblSum258.TabIndex = 395
        Me.lblSum258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum260
        '
        Me.lblSum260.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum260.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum260.ForeColor = System.Drawing.Color.Black
        Me.lblSum260.Location = New System.Drawing.Point(328, 400)
        Me.lblSum260.Name = "lblSum260"
        Me.lblSum260.Size = New System.Drawing.Size(32, 16)
        Me.lblSum260.TabIndex = 395
        Me.lblSum260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum257
        '
        Me.lblSum257.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum257.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum257.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum257.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum257.ForeColor = System.Drawing.Color.Black
        Me.lblSum257.Location = New System.Drawing.Point(232, 400)
        Me.lblSum257.Name = "lblSum257"
        Me.lblSum257.Size = New System.Drawing.Size(32, 16)
        Me.lblSum257.TabIndex = 395
        Me.lblSum257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum256
        '
        Me.lblSum256.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum256.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum256.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum256.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum256.ForeColor = System.Drawing.Color.Black
        Me.lblSum256.Location = New System.Drawing.Point(200, 400)
        Me.lblSum256.Name = "lblSum256"
        Me.lblSum256.Size = New System.Drawing.Size(32, 16)
        Me.lblSum256.TabIndex = 395
        Me.lblSum256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum270
        '
        Me.lblSum270.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum270.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum270.ForeColor = System.Drawing.Color.Black
        Me.lblSum270.Location = New System.Drawing.Point(328, 416)
        Me.lblSum270.Name = "lblSum270"
        Me.lblSum270.Size = New System.Drawing.Size(32, 16)
        Me.lblSum270.TabIndex = 395
        Me.lblSum270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum267
        '
        Me.lblSum267.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum267.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum267.ForeColor = System.Drawing.Color.Black
        Me.lblSum267.Location = New System.Drawing.Point(232, 416)
        Me.lblSum267.Name = "lblSum267"
        Me.lblSum267.Size = New System.Drawing.Size(32, 16)
        Me.lblSum267.TabIndex = 395
        Me.lblSum267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum262
        '
        Me.lblSum262.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum262.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum262.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum262.ForeColor = System.Drawing.Color.Black
        Me.lblSum262.Location = New System.Drawing.Point(72, 416)
        Me.lblSum262.Name = "lblSum262"
        Me.lblSum262.Size = New System.Drawing.Size(32, 16)
        Me.lblSum262.TabIndex = 395
        Me.lblSum262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum269
        '
        Me.lblSum269.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum269.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum269.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum269.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum269.ForeColor = System.Drawing.Color.Black
        Me.lblSum269.Location = New System.Drawing.Point(296, 416)
        Me.lblSum269.Name = "lblSum269"
        Me.lblSum269.Size = New System.Drawing.Size(32, 16)
        Me.lblSum269.TabIndex = 395
        Me.lblSum269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum265
        '
        Me.lblSum265.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum265.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum265.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum265.ForeColor = System.Drawing.Color.Black
        Me.lblSum265.Location = New System.Drawing.Point(168, 416)
        Me.lblSum265.Name = "lblSum265"
        Me.lblSum265.Size = New System.Drawing.Size(32, 16)
        Me.lblSum265.TabIndex = 395
        Me.lblSum265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum261
        '
        Me.lblSum261.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum261.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum261.ForeColor = System.Drawing.Color.Black
        Me.lblSum261.Location = New System.Drawing.Point(40, 416)
        Me.lblSum261.Name = "lblSum261"
        Me.lblSum261.Size = New System.Drawing.Size(32, 16)
        Me.lblSum261.TabIndex = 395
        Me.lblSum261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum266
        '
        Me.lblSum266.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum266.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum266.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum266.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum266.ForeColor = System.Drawing.Color.Black
        Me.lblSum266.Location = New System.Drawing.Point(200, 416)
        Me.lblSum266.Name = "lblSum266"
        Me.lblSum266.Size = New System.Drawing.Size(32, 16)
        Me.lblSum266.TabIndex = 395
        Me.lblSum266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum264
        '
        Me.lblSum264.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum264.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum264.ForeColor = System.Drawing.Color.Black
        Me.lblSum264.Location = New System.Drawing.Point(136, 416)
        Me.lblSum264.Name = "lblSum264"
        Me.lblSum264.Size = New System.Drawing.Size(32, 16)
        Me.lblSum264.TabIndex = 395
        Me.lblSum264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum263
        '
        Me.lblSum263.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum263.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum263.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum263.ForeColor = System.Drawing.Color.Black
        Me.lblSum263.Location = New System.Drawing.Point(104, 416)
        Me.lblSum263.Name = "lblSum263"
        Me.lblSum263.Size = New System.Drawing.Size(32, 16)
        Me.lblSum263.TabIndex = 395
        Me.lblSum263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum268
        '
        Me.lblSum268.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum268.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum268.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum268.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum268.ForeColor = System.Drawing.Color.Black
        Me.lblSum268.Location = New System.Drawing.Point(264, 416)
        Me.lblSum268.Name = "lblSum268"
        Me.lblSum268.Size = New System.Drawing.Size(32, 16)
        Me.lblSum268.TabIndex = 395
        Me.lblSum268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_9
        '
        Me.lblSum_9.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_9.ForeColor = System.Drawing.Color.Black
        Me.lblSum_9.Location = New System.Drawing.Point(296, 447)
        Me.lblSum_9.Name = "lblSum_9"
        Me.lblSum_9.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_9.TabIndex = 395
        Me.lblSum_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum279
        '
        Me.lblSum279.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum279.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum279.ForeColor = System.Drawing.Color.Black
        Me.lblSum279.Location = New System.Drawing.Point(296, 432)
        Me.lblSum279.Name = "lblSum279"
        Me.lblSum279.Size = New System.Drawing.Size(32, 16)
        Me.lblSum279.TabIndex = 395
        Me.lblSum279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_5
        '
        Me.lblSum_5.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_5.ForeColor = System.Drawing.Color.Black
        Me.lblSum_5.Location = New System.Drawing.Point(168, 447)
        Me.lblSum_5.Name = "lblSum_5"
        Me.lblSum_5.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_5.TabIndex = 395
        Me.lblSum_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum275
        '
        Me.lblSum275.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum275.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum275.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum275.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum275.ForeColor = System.Drawing.Color.Black
        Me.lblSum275.Location = New System.Drawing.Point(168, 432)
        Me.lblSum275.Name = "lblSum275"
        Me.lblSum275.Size = New System.Drawing.Size(32, 16)
        Me.lblSum275.TabIndex = 395
        Me.lblSum275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_1
        '
        Me.lblSum_1.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_1.ForeColor = System.Drawing.Color.Black
        Me.lblSum_1.Location = New System.Drawing.Point(40, 447)
        Me.lblSum_1.Name = "lblSum_1"
        Me.lblSum_1.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_1.TabIndex = 395
        Me.lblSum_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_6
        '
        Me.lblSum_6.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_6.ForeColor = System.Drawing.Color.Black
        Me.lblSum_6.Location = New System.Drawing.Point(200, 447)
        Me.lblSum_6.Name = "lblSum_6"
        Me.lblSum_6.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_6.TabIndex = 395
        Me.lblSum_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum271
        '
        Me.lblSum271.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum271.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum271.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum271.ForeColor = System.Drawing.Color.Black
        Me.lblSum271.Location = New System.Drawing.Point(40, 432)
        Me.lblSum271.Name = "lblSum271"
        Me.lblSum271.Size = New System.Drawing.Size(32, 16)
        Me.lblSum271.TabIndex = 395
        Me.lblSum271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_4
        '
        Me.lblSum_4.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_4.ForeColor = System.Drawing.Color.Black
        Me.lblSum_4.Location = New System.Drawing.Point(136, 447)
        Me.lblSum_4.Name = "lblSum_4"
        Me.lblSum_4.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_4.TabIndex = 395
        Me.lblSum_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum276
        '
        Me.lblSum276.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum276.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum276.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum276.ForeColor = System.Drawing.Color.Black
        Me.lblSum276.Location = New System.Drawing.Point(200, 432)
        Me.lblSum276.Name = "lblSum276"
        Me.lblSum276.Size = New System.Drawing.Size(32, 16)
        Me.lblSum276.TabIndex = 395
        Me.lblSum276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_3
        '
        Me.lblSum_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_3.ForeColor = System.Drawing.Color.Black
        Me.lblSum_3.Location = New System.Drawing.Point(104, 447)
        Me.lblSum_3.Name = "lblSum_3"
        Me.lblSum_3.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_3.TabIndex = 395
        Me.lblSum_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum274
        '
        Me.lblSum274.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum274.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum274.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum274.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum274.ForeColor = System.Drawing.Color.Black
        Me.lblSum274.Location = New System.Drawing.Point(136, 432)
        Me.lblSum274.Name = "lblSum274"
        Me.lblSum274.Size = New System.Drawing.Size(32, 16)
        Me.lblSum274.TabIndex = 395
        Me.lblSum274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_0
        '
        Me.lblSum_0.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_0.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_0.ForeColor = System.Drawing.Color.Black
        Me.lblSum_0.Location = New System.Drawing.Point(328, 447)
        Me.lblSum_0.Name = "lblSum_0"
        Me.lblSum_0.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_0.TabIndex = 395
        Me.lblSum_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum273
        '
        Me.lblSum273.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum273.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum273.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum273.ForeColor = System.Drawing.Color.Black
        Me.lblSum273.Location = New System.Drawing.Point(104, 432)
        Me.lblSum273.Name = "lblSum273"
        Me.lblSum273.Size = New System.Drawing.Size(32, 16)
        Me.lblSum273.TabIndex = 395
        Me.lblSum273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_8
        '
        Me.lblSum_8.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_8.ForeColor = System.Drawing.Color.Black
        Me.lblSum_8.Location = New System.Drawing.Point(264, 447)
        Me.lblSum_8.Name = "lblSum_8"
        Me.lblSum_8.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_8.TabIndex = 395
        Me.lblSum_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum280
        '
        Me.lblSum280.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum280.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum280.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum280.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum280.ForeColor = System.Drawing.Color.Black
        Me.lblSum280.Location = New System.Drawing.Point(328, 432)
        Me.lblSum280.Name = "lblSum280"
        Me.lblSum280.Size = New System.Drawing.Size(32, 16)
        Me.lblSum280.TabIndex = 395
        Me.lblSum280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_7
        '
        Me.lblSum_7.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_7.ForeColor = System.Drawing.Color.Black
        Me.lblSum_7.Location = New System.Drawing.Point(232, 447)
        Me.lblSum_7.Name = "lblSum_7"
        Me.lblSum_7.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_7.TabIndex = 395
        Me.lblSum_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum278
        '
        Me.lblSum278.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum278.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum278.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum278.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum278.ForeColor = System.Drawing.Color.Black
        Me.lblSum278.Location = New System.Drawing.Point(264, 432)
        Me.lblSum278.Name = "lblSum278"
        Me.lblSum278.Size = New System.Drawing.Size(32, 16)
        Me.lblSum278.TabIndex = 395
        Me.lblSum278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum_2
        '
        Me.lblSum_2.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum_2.ForeColor = System.Drawing.Color.Black
        Me.lblSum_2.Location = New System.Drawing.Point(72, 447)
        Me.lblSum_2.Name = "lblSum_2"
        Me.lblSum_2.Size = New System.Drawing.Size(32, 16)
        Me.lblSum_2.TabIndex = 395
        Me.lblSum_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum277
        '
        Me.lblSum277.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum277.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum277.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum277.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum277.ForeColor = System.Drawing.Color.Black
        Me.lblSum277.Location = New System.Drawing.Point(232, 432)
        Me.lblSum277.Name = "lblSum277"
        Me.lblSum277.Size = New System.Drawing.Size(32, 16)
        Me.lblSum277.TabIndex = 395
        Me.lblSum277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum272
        '
        Me.lblSum272.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum272.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum272.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum272.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum272.ForeColor = System.Drawing.Color.Black
        Me.lblSum272.Location = New System.Drawing.Point(72, 432)
        Me.lblSum272.Name = "lblSum272"
        Me.lblSum272.Size = New System.Drawing.Size(32, 16)
        Me.lblSum272.TabIndex = 395
        Me.lblSum272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum21_30
        '
        Me.lblSum21_30.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum21_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum21_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum21_30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum21_30.ForeColor = System.Drawing.Color.Black
        Me.lblSum21_30.Location = New System.Drawing.Point(592, 32)
        Me.lblSum21_30.Name = "lblSum21_30"
        Me.lblSum21_30.Size = New System.Drawing.Size(38, 16)
        Me.lblSum21_30.TabIndex = 395
        Me.lblSum21_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum31_40
        '
        Me.lblSum31_40.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum31_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum31_40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum31_40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum31_40.ForeColor = System.Drawing.Color.Black
        Me.lblSum31_40.Location = New System.Drawing.Point(592, 48)
        Me.lblSum31_40.Name = "lblSum31_40"
        Me.lblSum31_40.Size = New System.Drawing.Size(38, 16)
        Me.lblSum31_40.TabIndex = 395
        Me.lblSum31_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum41_50
        '
        Me.lblSum41_50.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum41_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum41_50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum41_50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum41_50.ForeColor = System.Drawing.Color.Black
        Me.lblSum41_50.Location = New System.Drawing.Point(592, 64)
        Me.lblSum41_50.Name = "lblSum41_50"
        Me.lblSum41_50.Size = New System.Drawing.Size(38, 16)
        Me.lblSum41_50.TabIndex = 395
        Me.lblSum41_50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum51_60
        '
        Me.lblSum51_60.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum51_60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum51_60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum51_60.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum51_60.ForeColor = System.Drawing.Color.Black
        Me.lblSum51_60.Location = New System.Drawing.Point(592, 80)
        Me.lblSum51_60.Name = "lblSum51_60"
        Me.lblSum51_60.Size = New System.Drawing.Size(38, 16)
        Me.lblSum51_60.TabIndex = 395
        Me.lblSum51_60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum61_70
        '
        Me.lblSum61_70.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum61_70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum61_70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum61_70.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum61_70.ForeColor = System.Drawing.Color.Black
        Me.lblSum61_70.Location = New System.Drawing.Point(592, 96)
        Me.lblSum61_70.Name = "lblSum61_70"
        Me.lblSum61_70.Size = New System.Drawing.Size(38, 16)
        Me.lblSum61_70.TabIndex = 395
        Me.lblSum61_70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum71_80
        '
        Me.lblSum71_80.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum71_80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum71_80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum71_80.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum71_80.ForeColor = System.Drawing.Color.Black
        Me.lblSum71_80.Location = New System.Drawing.Point(592, 112)
        Me.lblSum71_80.Name = "lblSum71_80"
        Me.lblSum71_80.Size = New System.Drawing.Size(38, 16)
        Me.lblSum71_80.TabIndex = 395
        Me.lblSum71_80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum81_90
        '
        Me.lblSum81_90.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum81_90.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum81_90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum81_90.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum81_90.ForeColor = System.Drawing.Color.Black
        Me.lblSum81_90.Location = New System.Drawing.Point(592, 128)
        Me.lblSum81_90.Name = "lblSum81_90"
        Me.lblSum81_90.Size = New System.Drawing.Size(38, 16)
        Me.lblSum81_90.TabIndex = 395
        Me.lblSum81_90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum91_100
        '
        Me.lblSum91_100.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum91_100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum91_100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum91_100.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum91_100.ForeColor = System.Drawing.Color.Black
        Me.lblSum91_100.Location = New System.Drawing.Point(592, 144)
        Me.lblSum91_100.Name = "lblSum91_100"
        Me.lblSum91_100.Size = New System.Drawing.Size(38, 16)
        Me.lblSum91_100.TabIndex = 395
        Me.lblSum91_100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum101_110
        '
        Me.lblSum101_110.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum101_110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum101_110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum101_110.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum101_110.ForeColor = System.Drawing.Color.Black
        Me.lblSum101_110.Location = New System.Drawing.Point(592, 160)
        Me.lblSum101_110.Name = "lblSum101_110"
        Me.lblSum101_110.Size = New System.Drawing.Size(38, 16)
        Me.lblSum101_110.TabIndex = 395
        Me.lblSum101_110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum111_120
        '
        Me.lblSum111_120.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum111_120.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum111_120.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum111_120.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum111_120.ForeColor = System.Drawing.Color.Black
        Me.lblSum111_120.Location = New System.Drawing.Point(592, 176)
        Me.lblSum111_120.Name = "lblSum111_120"

    End Sub

#End Region

End Class
