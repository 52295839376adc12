Option Strict Off
Option Explicit On
Partial Public Class frmSeperateGraph
	Inherits System.Windows.Forms.Form
#Region "Windows Form 設計工具產生的程式碼 "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeperateGraph))
		Me.lblSum42.Size = New System.Drawing.Size(32, 18)
		Me.lblSum42.TabIndex = 610
		Me.lblSum42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum50.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum50.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum50.ForeColor = System.Drawing.Color.Black
		Me.lblSum50.Location = New System.Drawing.Point(616, 64)
		Me.lblSum50.Name = "lblSum50"
		Me.lblSum50.Size = New System.Drawing.Size(32, 18)
		Me.lblSum50.TabIndex = 610
		Me.lblSum50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum51.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum51.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum51.ForeColor = System.Drawing.Color.Black
		Me.lblSum51.Location = New System.Drawing.Point(648, 64)
		Me.lblSum51.Name = "lblSum51"
		Me.lblSum51.Size = New System.Drawing.Size(32, 18)
		Me.lblSum51.TabIndex = 610
		Me.lblSum51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum32.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum32.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum32.ForeColor = System.Drawing.Color.Black
		Me.lblSum32.Location = New System.Drawing.Point(40, 64)
		Me.lblSum32.Name = "lblSum32"
		Me.lblSum32.Size = New System.Drawing.Size(32, 18)
		Me.lblSum32.TabIndex = 610
		Me.lblSum32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum44.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum44.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum44.ForeColor = System.Drawing.Color.Black
		Me.lblSum44.Location = New System.Drawing.Point(424, 64)
		Me.lblSum44.Name = "lblSum44"
		Me.lblSum44.Size = New System.Drawing.Size(32, 18)
		Me.lblSum44.TabIndex = 610
		Me.lblSum44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum35.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum35.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum35.ForeColor = System.Drawing.Color.Black
		Me.lblSum35.Location = New System.Drawing.Point(136, 64)
		Me.lblSum35.Name = "lblSum35"
		Me.lblSum35.Size = New System.Drawing.Size(32, 18)
		Me.lblSum35.TabIndex = 610
		Me.lblSum35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum34.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum34.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum34.ForeColor = System.Drawing.Color.Black
		Me.lblSum34.Location = New System.Drawing.Point(104, 64)
		Me.lblSum34.Name = "lblSum34"
		Me.lblSum34.Size = New System.Drawing.Size(32, 18)
		Me.lblSum34.TabIndex = 610
		Me.lblSum34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum40.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum40.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum40.ForeColor = System.Drawing.Color.Black
		Me.lblSum40.Location = New System.Drawing.Point(296, 64)
		Me.lblSum40.Name = "lblSum40"
		Me.lblSum40.Size = New System.Drawing.Size(32, 18)
		Me.lblSum40.TabIndex = 610
		Me.lblSum40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum59.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum59.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum59.ForeColor = System.Drawing.Color.Black
		Me.lblSum59.Location = New System.Drawing.Point(904, 64)
		Me.lblSum59.Name = "lblSum59"
		Me.lblSum59.Size = New System.Drawing.Size(32, 18)
		Me.lblSum59.TabIndex = 610
		Me.lblSum59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum65.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum65.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum65.ForeColor = System.Drawing.Color.Black
		Me.lblSum65.Location = New System.Drawing.Point(104, 96)
		Me.lblSum65.Name = "lblSum65"
		Me.lblSum65.Size = New System.Drawing.Size(32, 18)
		Me.lblSum65.TabIndex = 610
		Me.lblSum65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum68.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum68.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum68.ForeColor = System.Drawing.Color.Black
		Me.lblSum68.Location = New System.Drawing.Point(200, 96)
		Me.lblSum68.Name = "lblSum68"
		Me.lblSum68.Size = New System.Drawing.Size(32, 18)
		Me.lblSum68.TabIndex = 610
		Me.lblSum68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum74.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum74.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum74.ForeColor = System.Drawing.Color.Black
		Me.lblSum74.Location = New System.Drawing.Point(392, 96)
		Me.lblSum74.Name = "lblSum74"
		Me.lblSum74.Size = New System.Drawing.Size(32, 18)
		Me.lblSum74.TabIndex = 610
		Me.lblSum74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum69.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum69.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum69.ForeColor = System.Drawing.Color.Black
		Me.lblSum69.Location = New System.Drawing.Point(232, 96)
		Me.lblSum69.Name = "lblSum69"
		Me.lblSum69.Size = New System.Drawing.Size(32, 18)
		Me.lblSum69.TabIndex = 610
		Me.lblSum69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum63.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum63.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum63.ForeColor = System.Drawing.Color.Black
		Me.lblSum63.Location = New System.Drawing.Point(40, 96)
		Me.lblSum63.Name = "lblSum63"
		Me.lblSum63.Size = New System.Drawing.Size(32, 18)
		Me.lblSum63.TabIndex = 610
		Me.lblSum63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum64.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum64.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum64.ForeColor = System.Drawing.Color.Black
		Me.lblSum64.Location = New System.Drawing.Point(72, 96)
		Me.lblSum64.Name = "lblSum64"
		Me.lblSum64.Size = New System.Drawing.Size(32, 18)
		Me.lblSum64.TabIndex = 610
		Me.lblSum64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum73.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum73.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum73.ForeColor = System.Drawing.Color.Black
		Me.lblSum73.Location = New System.Drawing.Point(360, 96)
		Me.lblSum73.Name = "lblSum73"
		Me.lblSum73.Size = New System.Drawing.Size(32, 18)
		Me.lblSum73.TabIndex = 610
		Me.lblSum73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum61.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum61.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum61.ForeColor = System.Drawing.Color.Black
		Me.lblSum61.Location = New System.Drawing.Point(968, 64)
		Me.lblSum61.Name = "lblSum61"
		Me.lblSum61.Size = New System.Drawing.Size(32, 18)
		Me.lblSum61.TabIndex = 610
		Me.lblSum61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum71.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum71.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum71.ForeColor = System.Drawing.Color.Black
		Me.lblSum71.Location = New System.Drawing.Point(296, 96)
		Me.lblSum71.Name = "lblSum71"
		Me.lblSum71.Size = New System.Drawing.Size(32, 18)
		Me.lblSum71.TabIndex = 610
		Me.lblSum71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum75.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum75.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum75.ForeColor = System.Drawing.Color.Black
		Me.lblSum75.Location = New System.Drawing.Point(424, 96)
		Me.lblSum75.Name = "lblSum75"
		Me.lblSum75.Size = New System.Drawing.Size(32, 18)
		Me.lblSum75.TabIndex = 610
		Me.lblSum75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum72.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum72.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum72.ForeColor = System.Drawing.Color.Black
		Me.lblSum72.Location = New System.Drawing.Point(328, 96)
		Me.lblSum72.Name = "lblSum72"
		Me.lblSum72.Size = New System.Drawing.Size(32, 18)
		Me.lblSum72.TabIndex = 610
		Me.lblSum72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum70.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum70.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum70.ForeColor = System.Drawing.Color.Black
		Me.lblSum70.Location = New System.Drawing.Point(264, 96)
		Me.lblSum70.Name = "lblSum70"
		Me.lblSum70.Size = New System.Drawing.Size(32, 18)
		Me.lblSum70.TabIndex = 610
		Me.lblSum70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum60.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum60.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum60.ForeColor = System.Drawing.Color.Black
		Me.lblSum60.Location = New System.Drawing.Point(936, 64)
		Me.lblSum60.Name = "lblSum60"
		Me.lblSum60.Size = New System.Drawing.Size(32, 18)
		Me.lblSum60.TabIndex = 610
		Me.lblSum60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum76.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum76.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum76.ForeColor = System.Drawing.Color.Black
		Me.lblSum76.Location = New System.Drawing.Point(456, 96)
		Me.lblSum76.Name = "lblSum76"
		Me.lblSum76.Size = New System.Drawing.Size(32, 18)
		Me.lblSum76.TabIndex = 610
		Me.lblSum76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum67.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum67.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum67.ForeColor = System.Drawing.Color.Black
		Me.lblSum67.Location = New System.Drawing.Point(168, 96)
		Me.lblSum67.Name = "lblSum67"
		Me.lblSum67.Size = New System.Drawing.Size(32, 18)
		Me.lblSum67.TabIndex = 610
		Me.lblSum67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum66.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum66.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum66.ForeColor = System.Drawing.Color.Black
		Me.lblSum66.Location = New System.Drawing.Point(136, 96)
		Me.lblSum66.Name = "lblSum66"
		Me.lblSum66.Size = New System.Drawing.Size(32, 18)
		Me.lblSum66.TabIndex = 610
		Me.lblSum66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum58.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum58.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum58.ForeColor = System.Drawing.Color.Black
		Me.lblSum58.Location = New System.Drawing.Point(872, 64)
		Me.lblSum58.Name = "lblSum58"
		Me.lblSum58.Size = New System.Drawing.Size(32, 18)
		Me.lblSum58.TabIndex = 610
		Me.lblSum58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum62.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum62.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum62.ForeColor = System.Drawing.Color.Black
		Me.lblSum62.Location = New System.Drawing.Point(8, 96)
		Me.lblSum62.Name = "lblSum62"
		Me.lblSum62.Size = New System.Drawing.Size(32, 18)
		Me.lblSum62.TabIndex = 610
		Me.lblSum62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum77.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum77.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum77.ForeColor = System.Drawing.Color.Black
		Me.lblSum77.Location = New System.Drawing.Point(488, 96)
		Me.lblSum77.Name = "lblSum77"
		Me.lblSum77.Size = New System.Drawing.Size(32, 18)
		Me.lblSum77.TabIndex = 610
		Me.lblSum77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum82.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum82.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum82.ForeColor = System.Drawing.Color.Black
		Me.lblSum82.Location = New System.Drawing.Point(648, 96)
		Me.lblSum82.Name = "lblSum82"
		Me.lblSum82.Size = New System.Drawing.Size(32, 18)
		Me.lblSum82.TabIndex = 610
		Me.lblSum82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum83.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum83.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum83.ForeColor = System.Drawing.Color.Black
		Me.lblSum83.Location = New System.Drawing.Point(680, 96)
		Me.lblSum83.Name = "lblSum83"
		Me.lblSum83.Size = New System.Drawing.Size(32, 18)
		Me.lblSum83.TabIndex = 610
		Me.lblSum83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum80.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum80.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum80.ForeColor = System.Drawing.Color.Black
		Me.lblSum80.Location = New System.Drawing.Point(584, 96)
		Me.lblSum80.Name = "lblSum80"
		Me.lblSum80.Size = New System.Drawing.Size(32, 18)
		Me.lblSum80.TabIndex = 610
		Me.lblSum80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum79.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum79.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum79.ForeColor = System.Drawing.Color.Black
		Me.lblSum79.Location = New System.Drawing.Point(552, 96)
		Me.lblSum79.Name = "lblSum79"
		Me.lblSum79.Size = New System.Drawing.Size(32, 18)
		Me.lblSum79.TabIndex = 610
		Me.lblSum79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum81.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum81.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum81.ForeColor = System.Drawing.Color.Black
		Me.lblSum81.Location = New System.Drawing.Point(616, 96)
		Me.lblSum81.Name = "lblSum81"
		Me.lblSum81.Size = New System.Drawing.Size(32, 18)
		Me.lblSum81.TabIndex = 610
		Me.lblSum81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblSum78.BackColor = System.Drawing.SystemColors.Control
		Me.lblSum78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblSum78.Font = New System.Drawing.Font("微軟正黑體", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblSum78.ForeColor = System.Drawing.Color.Black
		Me.lblSum78.Location = New System.Drawing.Point(520, 96)
		Me.lblSum78.Name = "lblSum78"
		Me.lblSum78.Size = New System.Drawing.Size(32, 18)
		Me.lblSum78.TabIndex = 610
		Me.lblSum78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
		Me.ClientSize = New System.Drawing.Size(1024, 582)
		Me.Controls.Add(Me.grpSeperateSumGraph)
		Me.Controls.Add(Me.grpSeperateGraph)
		Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmSeperateGraph"
		Me.Text = "相隔期數統計表"
		Me.grpSeperateGraph.ResumeLayout(False)
		CType(Me.img46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpSeperateSumGraph.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class 
