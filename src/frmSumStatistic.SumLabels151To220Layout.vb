Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form 設計工具產生的程式碼 "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'
		'lblSum157
		'
		Me.lblSum157.Size = New System.Drawing.Size(32, 16)
		Me.lblSum157.TabIndex = 395
		Me.lblSum157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum152
		'
		Me.lblSum152.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum152.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum152.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum152.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum152.ForeColor = System.Drawing.Color.Black
		Me.lblSum152.Location = New System.Drawing.Point(72, 240)
		Me.lblSum152.Name = "lblSum152"
		Me.lblSum152.Size = New System.Drawing.Size(32, 16)
		Me.lblSum152.TabIndex = 395
		Me.lblSum152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum155
		'
		Me.lblSum155.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum155.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum155.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum155.ForeColor = System.Drawing.Color.Black
		Me.lblSum155.Location = New System.Drawing.Point(168, 240)
		Me.lblSum155.Name = "lblSum155"
		Me.lblSum155.Size = New System.Drawing.Size(32, 16)
		Me.lblSum155.TabIndex = 395
		Me.lblSum155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum153
		'
		Me.lblSum153.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum153.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum153.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum153.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum153.ForeColor = System.Drawing.Color.Black
		Me.lblSum153.Location = New System.Drawing.Point(104, 240)
		Me.lblSum153.Name = "lblSum153"
		Me.lblSum153.Size = New System.Drawing.Size(32, 16)
		Me.lblSum153.TabIndex = 395
		Me.lblSum153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum156
		'
		Me.lblSum156.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum156.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum156.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum156.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum156.ForeColor = System.Drawing.Color.Black
		Me.lblSum156.Location = New System.Drawing.Point(200, 240)
		Me.lblSum156.Name = "lblSum156"
		Me.lblSum156.Size = New System.Drawing.Size(32, 16)
		Me.lblSum156.TabIndex = 395
		Me.lblSum156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum160
		'
		Me.lblSum160.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum160.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum160.ForeColor = System.Drawing.Color.Black
		Me.lblSum160.Location = New System.Drawing.Point(328, 240)
		Me.lblSum160.Name = "lblSum160"
		Me.lblSum160.Size = New System.Drawing.Size(32, 16)
		Me.lblSum160.TabIndex = 395
		Me.lblSum160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum159
		'
		Me.lblSum159.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum159.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum159.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum159.ForeColor = System.Drawing.Color.Black
		Me.lblSum159.Location = New System.Drawing.Point(296, 240)
		Me.lblSum159.Name = "lblSum159"
		Me.lblSum159.Size = New System.Drawing.Size(32, 16)
		Me.lblSum159.TabIndex = 395
		Me.lblSum159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum167
		'
		Me.lblSum167.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum167.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum167.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum167.ForeColor = System.Drawing.Color.Black
		Me.lblSum167.Location = New System.Drawing.Point(232, 256)
		Me.lblSum167.Name = "lblSum167"
		Me.lblSum167.Size = New System.Drawing.Size(32, 16)
		Me.lblSum167.TabIndex = 395
		Me.lblSum167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum162
		'
		Me.lblSum162.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum162.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum162.ForeColor = System.Drawing.Color.Black
		Me.lblSum162.Location = New System.Drawing.Point(72, 256)
		Me.lblSum162.Name = "lblSum162"
		Me.lblSum162.Size = New System.Drawing.Size(32, 16)
		Me.lblSum162.TabIndex = 395
		Me.lblSum162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum165
		'
		Me.lblSum165.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum165.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum165.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum165.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum165.ForeColor = System.Drawing.Color.Black
		Me.lblSum165.Location = New System.Drawing.Point(168, 256)
		Me.lblSum165.Name = "lblSum165"
		Me.lblSum165.Size = New System.Drawing.Size(32, 16)
		Me.lblSum165.TabIndex = 395
		Me.lblSum165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum163
		'
		Me.lblSum163.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum163.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum163.ForeColor = System.Drawing.Color.Black
		Me.lblSum163.Location = New System.Drawing.Point(104, 256)
		Me.lblSum163.Name = "lblSum163"
		Me.lblSum163.Size = New System.Drawing.Size(32, 16)
		Me.lblSum163.TabIndex = 395
		Me.lblSum163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum166
		'
		Me.lblSum166.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum166.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum166.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum166.ForeColor = System.Drawing.Color.Black
		Me.lblSum166.Location = New System.Drawing.Point(200, 256)
		Me.lblSum166.Name = "lblSum166"
		Me.lblSum166.Size = New System.Drawing.Size(32, 16)
		Me.lblSum166.TabIndex = 395
		Me.lblSum166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum170
		'
		Me.lblSum170.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum170.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum170.ForeColor = System.Drawing.Color.Black
		Me.lblSum170.Location = New System.Drawing.Point(328, 256)
		Me.lblSum170.Name = "lblSum170"
		Me.lblSum170.Size = New System.Drawing.Size(32, 16)
		Me.lblSum170.TabIndex = 395
		Me.lblSum170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum169
		'
		Me.lblSum169.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum169.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum169.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum169.ForeColor = System.Drawing.Color.Black
		Me.lblSum169.Location = New System.Drawing.Point(296, 256)
		Me.lblSum169.Name = "lblSum169"
		Me.lblSum169.Size = New System.Drawing.Size(32, 16)
		Me.lblSum169.TabIndex = 395
		Me.lblSum169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum161
		'
		Me.lblSum161.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum161.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum161.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum161.ForeColor = System.Drawing.Color.Black
		Me.lblSum161.Location = New System.Drawing.Point(40, 256)
		Me.lblSum161.Name = "lblSum161"
		Me.lblSum161.Size = New System.Drawing.Size(32, 16)
		Me.lblSum161.TabIndex = 395
		Me.lblSum161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum164
		'
		Me.lblSum164.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum164.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum164.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum164.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum164.ForeColor = System.Drawing.Color.Black
		Me.lblSum164.Location = New System.Drawing.Point(136, 256)
		Me.lblSum164.Name = "lblSum164"
		Me.lblSum164.Size = New System.Drawing.Size(32, 16)
		Me.lblSum164.TabIndex = 395
		Me.lblSum164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum168
		'
		Me.lblSum168.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum168.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum168.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum168.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum168.ForeColor = System.Drawing.Color.Black
		Me.lblSum168.Location = New System.Drawing.Point(264, 256)
		Me.lblSum168.Name = "lblSum168"
		Me.lblSum168.Size = New System.Drawing.Size(32, 16)
		Me.lblSum168.TabIndex = 395
		Me.lblSum168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum178
		'
		Me.lblSum178.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum178.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum178.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum178.ForeColor = System.Drawing.Color.Black
		Me.lblSum178.Location = New System.Drawing.Point(264, 272)
		Me.lblSum178.Name = "lblSum178"
		Me.lblSum178.Size = New System.Drawing.Size(32, 16)
		Me.lblSum178.TabIndex = 395
		Me.lblSum178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum174
		'
		Me.lblSum174.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum174.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum174.ForeColor = System.Drawing.Color.Black
		Me.lblSum174.Location = New System.Drawing.Point(136, 272)
		Me.lblSum174.Name = "lblSum174"
		Me.lblSum174.Size = New System.Drawing.Size(32, 16)
		Me.lblSum174.TabIndex = 395
		Me.lblSum174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum171
		'
		Me.lblSum171.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum171.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum171.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum171.ForeColor = System.Drawing.Color.Black
		Me.lblSum171.Location = New System.Drawing.Point(40, 272)
		Me.lblSum171.Name = "lblSum171"
		Me.lblSum171.Size = New System.Drawing.Size(32, 16)
		Me.lblSum171.TabIndex = 395
		Me.lblSum171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum179
		'
		Me.lblSum179.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum179.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum179.ForeColor = System.Drawing.Color.Black
		Me.lblSum179.Location = New System.Drawing.Point(296, 272)
		Me.lblSum179.Name = "lblSum179"
		Me.lblSum179.Size = New System.Drawing.Size(32, 16)
		Me.lblSum179.TabIndex = 395
		Me.lblSum179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum180
		'
		Me.lblSum180.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum180.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum180.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum180.ForeColor = System.Drawing.Color.Black
		Me.lblSum180.Location = New System.Drawing.Point(328, 272)
		Me.lblSum180.Name = "lblSum180"
		Me.lblSum180.Size = New System.Drawing.Size(32, 16)
		Me.lblSum180.TabIndex = 395
		Me.lblSum180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum176
		'
		Me.lblSum176.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum176.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum176.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum176.ForeColor = System.Drawing.Color.Black
		Me.lblSum176.Location = New System.Drawing.Point(200, 272)
		Me.lblSum176.Name = "lblSum176"
		Me.lblSum176.Size = New System.Drawing.Size(32, 16)
		Me.lblSum176.TabIndex = 395
		Me.lblSum176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum173
		'
		Me.lblSum173.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum173.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum173.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum173.ForeColor = System.Drawing.Color.Black
		Me.lblSum173.Location = New System.Drawing.Point(104, 272)
		Me.lblSum173.Name = "lblSum173"
		Me.lblSum173.Size = New System.Drawing.Size(32, 16)
		Me.lblSum173.TabIndex = 395
		Me.lblSum173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum175
		'
		Me.lblSum175.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum175.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum175.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum175.ForeColor = System.Drawing.Color.Black
		Me.lblSum175.Location = New System.Drawing.Point(168, 272)
		Me.lblSum175.Name = "lblSum175"
		Me.lblSum175.Size = New System.Drawing.Size(32, 16)
		Me.lblSum175.TabIndex = 395
		Me.lblSum175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum172
		'
		Me.lblSum172.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum172.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum172.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum172.ForeColor = System.Drawing.Color.Black
		Me.lblSum172.Location = New System.Drawing.Point(72, 272)
		Me.lblSum172.Name = "lblSum172"
		Me.lblSum172.Size = New System.Drawing.Size(32, 16)
		Me.lblSum172.TabIndex = 395
		Me.lblSum172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum177
		'
		Me.lblSum177.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum177.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum177.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum177.ForeColor = System.Drawing.Color.Black
		Me.lblSum177.Location = New System.Drawing.Point(232, 272)
		Me.lblSum177.Name = "lblSum177"
		Me.lblSum177.Size = New System.Drawing.Size(32, 16)
		Me.lblSum177.TabIndex = 395
		Me.lblSum177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum185
		'
		Me.lblSum185.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum185.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum185.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum185.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum185.ForeColor = System.Drawing.Color.Black
		Me.lblSum185.Location = New System.Drawing.Point(168, 288)
		Me.lblSum185.Name = "lblSum185"
		Me.lblSum185.Size = New System.Drawing.Size(32, 16)
		Me.lblSum185.TabIndex = 395
		Me.lblSum185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum182
		'
		Me.lblSum182.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum182.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum182.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum182.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum182.ForeColor = System.Drawing.Color.Black
		Me.lblSum182.Location = New System.Drawing.Point(72, 288)
		Me.lblSum182.Name = "lblSum182"
		Me.lblSum182.Size = New System.Drawing.Size(32, 16)
		Me.lblSum182.TabIndex = 395
		Me.lblSum182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum183
		'
		Me.lblSum183.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum183.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum183.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum183.ForeColor = System.Drawing.Color.Black
		Me.lblSum183.Location = New System.Drawing.Point(104, 288)
		Me.lblSum183.Name = "lblSum183"
		Me.lblSum183.Size = New System.Drawing.Size(32, 16)
		Me.lblSum183.TabIndex = 395
		Me.lblSum183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum186
		'
		Me.lblSum186.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum186.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum186.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum186.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum186.ForeColor = System.Drawing.Color.Black
		Me.lblSum186.Location = New System.Drawing.Point(200, 288)
		Me.lblSum186.Name = "lblSum186"
		Me.lblSum186.Size = New System.Drawing.Size(32, 16)
		Me.lblSum186.TabIndex = 395
		Me.lblSum186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum190
		'
		Me.lblSum190.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum190.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum190.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum190.ForeColor = System.Drawing.Color.Black
		Me.lblSum190.Location = New System.Drawing.Point(328, 288)
		Me.lblSum190.Name = "lblSum190"
		Me.lblSum190.Size = New System.Drawing.Size(32, 16)
		Me.lblSum190.TabIndex = 395
		Me.lblSum190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum189
		'
		Me.lblSum189.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum189.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum189.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum189.ForeColor = System.Drawing.Color.Black
		Me.lblSum189.Location = New System.Drawing.Point(296, 288)
		Me.lblSum189.Name = "lblSum189"
		Me.lblSum189.Size = New System.Drawing.Size(32, 16)
		Me.lblSum189.TabIndex = 395
		Me.lblSum189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum181
		'
		Me.lblSum181.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum181.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum181.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum181.ForeColor = System.Drawing.Color.Black
		Me.lblSum181.Location = New System.Drawing.Point(40, 288)
		Me.lblSum181.Name = "lblSum181"
		Me.lblSum181.Size = New System.Drawing.Size(32, 16)
		Me.lblSum181.TabIndex = 395
		Me.lblSum181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum184
		'
		Me.lblSum184.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum184.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum184.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum184.ForeColor = System.Drawing.Color.Black
		Me.lblSum184.Location = New System.Drawing.Point(136, 288)
		Me.lblSum184.Name = "lblSum184"
		Me.lblSum184.Size = New System.Drawing.Size(32, 16)
		Me.lblSum184.TabIndex = 395
		Me.lblSum184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum188
		'
		Me.lblSum188.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum188.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum188.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum188.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum188.ForeColor = System.Drawing.Color.Black
		Me.lblSum188.Location = New System.Drawing.Point(264, 288)
		Me.lblSum188.Name = "lblSum188"
		Me.lblSum188.Size = New System.Drawing.Size(32, 16)
		Me.lblSum188.TabIndex = 395
		Me.lblSum188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum187
		'
		Me.lblSum187.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum187.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum187.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum187.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum187.ForeColor = System.Drawing.Color.Black
		Me.lblSum187.Location = New System.Drawing.Point(232, 288)
		Me.lblSum187.Name = "lblSum187"
		Me.lblSum187.Size = New System.Drawing.Size(32, 16)
		Me.lblSum187.TabIndex = 395
		Me.lblSum187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum197
		'
		Me.lblSum197.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum197.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum197.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum197.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum197.ForeColor = System.Drawing.Color.Black
		Me.lblSum197.Location = New System.Drawing.Point(232, 304)
		Me.lblSum197.Name = "lblSum197"
		Me.lblSum197.Size = New System.Drawing.Size(32, 16)
		Me.lblSum197.TabIndex = 395
		Me.lblSum197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum198
		'
		Me.lblSum198.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum198.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum198.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum198.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum198.ForeColor = System.Drawing.Color.Black
		Me.lblSum198.Location = New System.Drawing.Point(264, 304)
		Me.lblSum198.Name = "lblSum198"
		Me.lblSum198.Size = New System.Drawing.Size(32, 16)
		Me.lblSum198.TabIndex = 395
		Me.lblSum198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum194
		'
		Me.lblSum194.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum194.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum194.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum194.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum194.ForeColor = System.Drawing.Color.Black
		Me.lblSum194.Location = New System.Drawing.Point(136, 304)
		Me.lblSum194.Name = "lblSum194"
		Me.lblSum194.Size = New System.Drawing.Size(32, 16)
		Me.lblSum194.TabIndex = 395
		Me.lblSum194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum191
		'
		Me.lblSum191.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum191.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum191.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum191.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum191.ForeColor = System.Drawing.Color.Black
		Me.lblSum191.Location = New System.Drawing.Point(40, 304)
		Me.lblSum191.Name = "lblSum191"
		Me.lblSum191.Size = New System.Drawing.Size(32, 16)
		Me.lblSum191.TabIndex = 395
		Me.lblSum191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum199
		'
		Me.lblSum199.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum199.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum199.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum199.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum199.ForeColor = System.Drawing.Color.Black
		Me.lblSum199.Location = New System.Drawing.Point(296, 304)
		Me.lblSum199.Name = "lblSum199"
		Me.lblSum199.Size = New System.Drawing.Size(32, 16)
		Me.lblSum199.TabIndex = 395
		Me.lblSum199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum200
		'
		Me.lblSum200.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum200.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum200.ForeColor = System.Drawing.Color.Black
		Me.lblSum200.Location = New System.Drawing.Point(328, 304)
		Me.lblSum200.Name = "lblSum200"
		Me.lblSum200.Size = New System.Drawing.Size(32, 16)
		Me.lblSum200.TabIndex = 395
		Me.lblSum200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum196
		'
		Me.lblSum196.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum196.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum196.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum196.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum196.ForeColor = System.Drawing.Color.Black
		Me.lblSum196.Location = New System.Drawing.Point(200, 304)
		Me.lblSum196.Name = "lblSum196"
		Me.lblSum196.Size = New System.Drawing.Size(32, 16)
		Me.lblSum196.TabIndex = 395
		Me.lblSum196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum193
		'
		Me.lblSum193.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum193.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum193.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum193.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum193.ForeColor = System.Drawing.Color.Black
		Me.lblSum193.Location = New System.Drawing.Point(104, 304)
		Me.lblSum193.Name = "lblSum193"
		Me.lblSum193.Size = New System.Drawing.Size(32, 16)
		Me.lblSum193.TabIndex = 395
		Me.lblSum193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum192
		'
		Me.lblSum192.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum192.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum192.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum192.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum192.ForeColor = System.Drawing.Color.Black
		Me.lblSum192.Location = New System.Drawing.Point(72, 304)
		Me.lblSum192.Name = "lblSum192"
		Me.lblSum192.Size = New System.Drawing.Size(32, 16)
		Me.lblSum192.TabIndex = 395
		Me.lblSum192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum195
		'
		Me.lblSum195.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum195.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum195.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum195.ForeColor = System.Drawing.Color.Black
		Me.lblSum195.Location = New System.Drawing.Point(168, 304)
		Me.lblSum195.Name = "lblSum195"
		Me.lblSum195.Size = New System.Drawing.Size(32, 16)
		Me.lblSum195.TabIndex = 395
		Me.lblSum195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum208
		'
		Me.lblSum208.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum208.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum208.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum208.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum208.ForeColor = System.Drawing.Color.Black
		Me.lblSum208.Location = New System.Drawing.Point(264, 320)
		Me.lblSum208.Name = "lblSum208"
		Me.lblSum208.Size = New System.Drawing.Size(32, 16)
		Me.lblSum208.TabIndex = 395
		Me.lblSum208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum207
		'
		Me.lblSum207.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum207.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum207.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum207.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum207.ForeColor = System.Drawing.Color.Black
		Me.lblSum207.Location = New System.Drawing.Point(232, 320)
		Me.lblSum207.Name = "lblSum207"
		Me.lblSum207.Size = New System.Drawing.Size(32, 16)
		Me.lblSum207.TabIndex = 395
		Me.lblSum207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum205
		'
		Me.lblSum205.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum205.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum205.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum205.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum205.ForeColor = System.Drawing.Color.Black
		Me.lblSum205.Location = New System.Drawing.Point(168, 320)
		Me.lblSum205.Name = "lblSum205"
		Me.lblSum205.Size = New System.Drawing.Size(32, 16)
		Me.lblSum205.TabIndex = 395
		Me.lblSum205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum202
		'
		Me.lblSum202.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum202.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum202.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum202.ForeColor = System.Drawing.Color.Black
		Me.lblSum202.Location = New System.Drawing.Point(72, 320)
		Me.lblSum202.Name = "lblSum202"
		Me.lblSum202.Size = New System.Drawing.Size(32, 16)
		Me.lblSum202.TabIndex = 395
		Me.lblSum202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum203
		'
		Me.lblSum203.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum203.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum203.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum203.ForeColor = System.Drawing.Color.Black
		Me.lblSum203.Location = New System.Drawing.Point(104, 320)
		Me.lblSum203.Name = "lblSum203"
		Me.lblSum203.Size = New System.Drawing.Size(32, 16)
		Me.lblSum203.TabIndex = 395
		Me.lblSum203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum206
		'
		Me.lblSum206.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum206.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum206.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum206.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum206.ForeColor = System.Drawing.Color.Black
		Me.lblSum206.Location = New System.Drawing.Point(200, 320)
		Me.lblSum206.Name = "lblSum206"
		Me.lblSum206.Size = New System.Drawing.Size(32, 16)
		Me.lblSum206.TabIndex = 395
		Me.lblSum206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum210
		'
		Me.lblSum210.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum210.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum210.ForeColor = System.Drawing.Color.Black
		Me.lblSum210.Location = New System.Drawing.Point(328, 320)
		Me.lblSum210.Name = "lblSum210"
		Me.lblSum210.Size = New System.Drawing.Size(32, 16)
		Me.lblSum210.TabIndex = 395
		Me.lblSum210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum209
		'
		Me.lblSum209.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum209.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum209.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum209.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum209.ForeColor = System.Drawing.Color.Black
		Me.lblSum209.Location = New System.Drawing.Point(296, 320)
		Me.lblSum209.Name = "lblSum209"
		Me.lblSum209.Size = New System.Drawing.Size(32, 16)
		Me.lblSum209.TabIndex = 395
		Me.lblSum209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum201
		'
		Me.lblSum201.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum201.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum201.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum201.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum201.ForeColor = System.Drawing.Color.Black
		Me.lblSum201.Location = New System.Drawing.Point(40, 320)
		Me.lblSum201.Name = "lblSum201"
		Me.lblSum201.Size = New System.Drawing.Size(32, 16)
		Me.lblSum201.TabIndex = 395
		Me.lblSum201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum204
		'
		Me.lblSum204.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum204.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum204.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum204.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum204.ForeColor = System.Drawing.Color.Black
		Me.lblSum204.Location = New System.Drawing.Point(136, 320)
		Me.lblSum204.Name = "lblSum204"
		Me.lblSum204.Size = New System.Drawing.Size(32, 16)
		Me.lblSum204.TabIndex = 395
		Me.lblSum204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum219
		'
		Me.lblSum219.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum219.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum219.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum219.ForeColor = System.Drawing.Color.Black
		Me.lblSum219.Location = New System.Drawing.Point(296, 336)
		Me.lblSum219.Name = "lblSum219"
		Me.lblSum219.Size = New System.Drawing.Size(32, 16)
		Me.lblSum219.TabIndex = 395
		Me.lblSum219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum211
		'
		Me.lblSum211.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum211.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum211.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum211.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum211.ForeColor = System.Drawing.Color.Black
		Me.lblSum211.Location = New System.Drawing.Point(40, 336)
		Me.lblSum211.Name = "lblSum211"
		Me.lblSum211.Size = New System.Drawing.Size(32, 16)
		Me.lblSum211.TabIndex = 395
		Me.lblSum211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum214
		'
		Me.lblSum214.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum214.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum214.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum214.ForeColor = System.Drawing.Color.Black
		Me.lblSum214.Location = New System.Drawing.Point(136, 336)
		Me.lblSum214.Name = "lblSum214"
		Me.lblSum214.Size = New System.Drawing.Size(32, 16)
		Me.lblSum214.TabIndex = 395
		Me.lblSum214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum213
		'
		Me.lblSum213.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum213.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum213.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum213.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum213.ForeColor = System.Drawing.Color.Black
		Me.lblSum213.Location = New System.Drawing.Point(104, 336)
		Me.lblSum213.Name = "lblSum213"
		Me.lblSum213.Size = New System.Drawing.Size(32, 16)
		Me.lblSum213.TabIndex = 395
		Me.lblSum213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum218
		'
		Me.lblSum218.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum218.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum218.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum218.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum218.ForeColor = System.Drawing.Color.Black
		Me.lblSum218.Location = New System.Drawing.Point(264, 336)
		Me.lblSum218.Name = "lblSum218"
		Me.lblSum218.Size = New System.Drawing.Size(32, 16)
		Me.lblSum218.TabIndex = 395
		Me.lblSum218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum217
		'
		Me.lblSum217.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum217.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum217.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum217.ForeColor = System.Drawing.Color.Black
		Me.lblSum217.Location = New System.Drawing.Point(232, 336)
		Me.lblSum217.Name = "lblSum217"
		Me.lblSum217.Size = New System.Drawing.Size(32, 16)
		Me.lblSum217.TabIndex = 395
		Me.lblSum217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum216
		'
		Me.lblSum216.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum216.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum216.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum216.ForeColor = System.Drawing.Color.Black
		Me.lblSum216.Location = New System.Drawing.Point(200, 336)
		Me.lblSum216.Name = "lblSum216"
		Me.lblSum216.Size = New System.Drawing.Size(32, 16)
		Me.lblSum216.TabIndex = 395
		Me.lblSum216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum215
		'
		Me.lblSum215.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum215.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum215.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum215.ForeColor = System.Drawing.Color.Black
		Me.lblSum215.Location = New System.Drawing.Point(168, 336)
		Me.lblSum215.Name = "lblSum215"
		Me.lblSum215.Size = New System.Drawing.Size(32, 16)
		Me.lblSum215.TabIndex = 395
		Me.lblSum215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum220
		'
		Me.lblSum220.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum220.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum220.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum220.ForeColor = System.Drawing.Color.Black
		Me.lblSum220.Location = New System.Drawing.Point(328, 336)
		Me.lblSum220.Name = "lblSum220"
		Me.lblSum220.Size = New System.Drawing.Size(32, 16)
		Me.lblSum220.TabIndex = 395
		Me.lblSum220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum212
		'
		Me.lblSum212.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum212.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum212.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum212.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum212.ForeColor = System.Drawing.Color.Black
		Me.lblSum212.Location = New System.Drawing.Point(72, 336)
		Me.lblSum212.Name = "lblSum212"
		Me.lblSum212.Size = New System.Drawing.Size(32, 16)
		Me.lblSum212.TabIndex = 395
		Me.lblSum212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum228
		'
		Me.lblSum228.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum228.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum228.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum228.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum228.ForeColor = System.Drawing.Color.Black
		Me.lblSum228.Location = New System.Drawing.Point(264, 352)
		Me.lblSum228.Name = "lblSum228"
		Me.lblSum228.Size = New System.Drawing.Size(32, 16)
		Me.lblSum228.TabIndex = 395
		Me.lblSum228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum227
		'
		Me.lblSum227.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum227.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum227.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum227.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum227.ForeColor = System.Drawing.Color.Black
		Me.lblSum227.Location = New System.Drawing.Point(232, 352)
		Me.lblSum227.Name = "lblSum227"
		Me.lblSum227.Size = New System.Drawing.Size(32, 16)
		Me.lblSum227.TabIndex = 395
		Me.lblSum227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum226
		'
		Me.lblSum226.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum226.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum226.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum226.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum226.ForeColor = System.Drawing.Color.Black
		Me.lblSum226.Location = New System.Drawing.Point(200, 352)
		Me.lblSum226.Name = "lblSum226"
		Me.lblSum226.Size = New System.Drawing.Size(32, 16)
		Me.lblSum226.TabIndex = 395
		Me.lblSum226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum225
		'
		Me.lblSum225.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum225.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum225.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum225.ForeColor = System.Drawing.Color.Black
		Me.lblSum225.Location = New System.Drawing.Point(168, 352)
		Me.lblSum225.Name = "lblSum225"
		Me.lblSum225.Size = New System.Drawing.Size(32, 16)
		Me.lblSum225.TabIndex = 395
		Me.lblSum225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum230
		'
		Me.lblSum230.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum230.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum230.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum230.ForeColor = System.Drawing.Color.Black
		Me.lblSum230.Location = New System.Drawing.Point(328, 352)
		Me.lblSum230.Name = "lblSum230"
		Me.lblSum230.Size = New System.Drawing.Size(32, 16)
		Me.lblSum230.TabIndex = 395
		Me.lblSum230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum222
		'
		Me.lblSum222.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum222.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum222.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum222.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum222.ForeColor = System.Drawing.Color.Black
		Me.lblSum222.Location = New System.Drawing.Point(72, 352)
		Me.lblSum222.Name = "lblSum222"
		Me.lblSum222.Size = New System.Drawing.Size(32, 16)
		Me.lblSum222.TabIndex = 395
		Me.lblSum222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSum229
		'
		Me.lblSum229.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum229.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum229.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblSum229.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum229.ForeColor = System.Drawing.Color.Black
		Me.lblSum229.Location = New System.Drawing.Point(296, 352)
		Me.lblSum229.Name = "lblSum229"
		Me.lblSum229.Size = New System.Drawing.Size(32, 16)
		Me.lblSum229.TabIndex = 395
	End Sub

#End Region

End Class
