Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart8()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
		Me.cmd1977.Size = New System.Drawing.Size(46, 20)
		Me.cmd1977.TabIndex = 115
		Me.cmd1977.Text = "1977"
		Me.cmd1977.UseVisualStyleBackColor = True
		Me.cmd1976.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1976.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1976.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1976.ForeColor = System.Drawing.Color.Black
		Me.cmd1976.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1976.Location = New System.Drawing.Point(6, 19)
		Me.cmd1976.Name = "cmd1976"
		Me.cmd1976.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1976.Size = New System.Drawing.Size(46, 20)
		Me.cmd1976.TabIndex = 114
		Me.cmd1976.Text = "1976"
		Me.cmd1976.UseVisualStyleBackColor = True
		Me.cmd2005.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2005.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2005.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2005.ForeColor = System.Drawing.Color.Black
		Me.cmd2005.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2005.Location = New System.Drawing.Point(102, 96)
		Me.cmd2005.Name = "cmd2005"
		Me.cmd2005.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2005.Size = New System.Drawing.Size(46, 20)
		Me.cmd2005.TabIndex = 113
		Me.cmd2005.Text = "2005"
		Me.cmd2005.UseVisualStyleBackColor = True
		Me.cmd1990.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1990.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1990.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1990.ForeColor = System.Drawing.Color.Black
		Me.cmd1990.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1990.Location = New System.Drawing.Point(54, 45)
		Me.cmd1990.Name = "cmd1990"
		Me.cmd1990.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1990.Size = New System.Drawing.Size(46, 20)
		Me.cmd1990.TabIndex = 98
		Me.cmd1990.Text = "1990"
		Me.cmd1990.UseVisualStyleBackColor = True
		Me.cmd1989.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1989.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1989.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1989.ForeColor = System.Drawing.Color.Black
		Me.cmd1989.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1989.Location = New System.Drawing.Point(54, 19)
		Me.cmd1989.Name = "cmd1989"
		Me.cmd1989.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1989.Size = New System.Drawing.Size(46, 20)
		Me.cmd1989.TabIndex = 97
		Me.cmd1989.Text = "1989"
		Me.cmd1989.UseVisualStyleBackColor = True
		Me.cmd1991.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1991.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1991.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1991.ForeColor = System.Drawing.Color.Black
		Me.cmd1991.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1991.Location = New System.Drawing.Point(54, 71)
		Me.cmd1991.Name = "cmd1991"
		Me.cmd1991.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1991.Size = New System.Drawing.Size(46, 20)
		Me.cmd1991.TabIndex = 99
		Me.cmd1991.Text = "1991"
		Me.cmd1991.UseVisualStyleBackColor = True
		Me.cmd2000.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2000.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2000.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2000.ForeColor = System.Drawing.Color.Black
		Me.cmd2000.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2000.Location = New System.Drawing.Point(54, 304)
		Me.cmd2000.Name = "cmd2000"
		Me.cmd2000.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2000.Size = New System.Drawing.Size(46, 20)
		Me.cmd2000.TabIndex = 108
		Me.cmd2000.Text = "2000"
		Me.cmd2000.UseVisualStyleBackColor = True
		Me.cmd2001.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2001.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2001.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2001.ForeColor = System.Drawing.Color.Black
		Me.cmd2001.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2001.Location = New System.Drawing.Point(54, 330)
		Me.cmd2001.Name = "cmd2001"
		Me.cmd2001.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2001.Size = New System.Drawing.Size(46, 20)
		Me.cmd2001.TabIndex = 109
		Me.cmd2001.Text = "2001"
		Me.cmd2001.UseVisualStyleBackColor = True
		Me.cmd2002.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2002.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2002.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2002.ForeColor = System.Drawing.Color.Black
		Me.cmd2002.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2002.Location = New System.Drawing.Point(102, 19)
		Me.cmd2002.Name = "cmd2002"
		Me.cmd2002.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2002.Size = New System.Drawing.Size(46, 20)
		Me.cmd2002.TabIndex = 110
		Me.cmd2002.Text = "2002"
		Me.cmd2002.UseVisualStyleBackColor = True
		Me.cmd2004.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2004.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2004.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2004.ForeColor = System.Drawing.Color.Black
		Me.cmd2004.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2004.Location = New System.Drawing.Point(102, 71)
		Me.cmd2004.Name = "cmd2004"
		Me.cmd2004.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2004.Size = New System.Drawing.Size(46, 20)
		Me.cmd2004.TabIndex = 112
		Me.cmd2004.Text = "2004"
		Me.cmd2004.UseVisualStyleBackColor = True
		Me.cmd2003.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2003.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2003.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2003.ForeColor = System.Drawing.Color.Black
		Me.cmd2003.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2003.Location = New System.Drawing.Point(102, 45)
		Me.cmd2003.Name = "cmd2003"
		Me.cmd2003.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2003.Size = New System.Drawing.Size(46, 20)
		Me.cmd2003.TabIndex = 111
		Me.cmd2003.Text = "2003"
		Me.cmd2003.UseVisualStyleBackColor = True
		Me.cmd1992.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1992.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1992.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1992.ForeColor = System.Drawing.Color.Black
		Me.cmd1992.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1992.Location = New System.Drawing.Point(54, 96)
		Me.cmd1992.Name = "cmd1992"
		Me.cmd1992.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1992.Size = New System.Drawing.Size(46, 20)
		Me.cmd1992.TabIndex = 100
		Me.cmd1992.Text = "1992"
		Me.cmd1992.UseVisualStyleBackColor = True
		Me.cmd1993.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1993.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1993.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1993.ForeColor = System.Drawing.Color.Black
		Me.cmd1993.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1993.Location = New System.Drawing.Point(54, 122)
		Me.cmd1993.Name = "cmd1993"
		Me.cmd1993.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1993.Size = New System.Drawing.Size(46, 20)
		Me.cmd1993.TabIndex = 101
		Me.cmd1993.Text = "1993"
		Me.cmd1993.UseVisualStyleBackColor = True
		Me.cmd1994.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1994.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1994.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1994.ForeColor = System.Drawing.Color.Black
		Me.cmd1994.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1994.Location = New System.Drawing.Point(54, 148)
		Me.cmd1994.Name = "cmd1994"
		Me.cmd1994.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1994.Size = New System.Drawing.Size(46, 20)
		Me.cmd1994.TabIndex = 102
		Me.cmd1994.Text = "1994"
		Me.cmd1994.UseVisualStyleBackColor = True
		Me.cmd1995.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1995.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1995.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1995.ForeColor = System.Drawing.Color.Black
		Me.cmd1995.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1995.Location = New System.Drawing.Point(54, 175)
		Me.cmd1995.Name = "cmd1995"
		Me.cmd1995.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1995.Size = New System.Drawing.Size(46, 20)
		Me.cmd1995.TabIndex = 103
		Me.cmd1995.Text = "1995"
		Me.cmd1995.UseVisualStyleBackColor = True
		Me.cmd1996.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1996.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1996.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1996.ForeColor = System.Drawing.Color.Black
		Me.cmd1996.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1996.Location = New System.Drawing.Point(54, 201)
		Me.cmd1996.Name = "cmd1996"
		Me.cmd1996.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1996.Size = New System.Drawing.Size(46, 20)
		Me.cmd1996.TabIndex = 104
		Me.cmd1996.Text = "1996"
		Me.cmd1996.UseVisualStyleBackColor = True
		Me.cmd1997.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1997.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1997.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1997.ForeColor = System.Drawing.Color.Black
		Me.cmd1997.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1997.Location = New System.Drawing.Point(54, 226)
		Me.cmd1997.Name = "cmd1997"
		Me.cmd1997.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1997.Size = New System.Drawing.Size(46, 20)
		Me.cmd1997.TabIndex = 105
		Me.cmd1997.Text = "1997"
		Me.cmd1997.UseVisualStyleBackColor = True
		Me.cmd1998.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1998.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1998.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1998.ForeColor = System.Drawing.Color.Black
		Me.cmd1998.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1998.Location = New System.Drawing.Point(54, 252)
		Me.cmd1998.Name = "cmd1998"
		Me.cmd1998.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1998.Size = New System.Drawing.Size(46, 20)
		Me.cmd1998.TabIndex = 106
		Me.cmd1998.Text = "1998"
		Me.cmd1998.UseVisualStyleBackColor = True
		Me.cmd1999.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd1999.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd1999.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd1999.ForeColor = System.Drawing.Color.Black
		Me.cmd1999.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd1999.Location = New System.Drawing.Point(54, 278)
		Me.cmd1999.Name = "cmd1999"
		Me.cmd1999.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd1999.Size = New System.Drawing.Size(46, 20)
		Me.cmd1999.TabIndex = 107
		Me.cmd1999.Text = "1999"
		Me.cmd1999.UseVisualStyleBackColor = True
		Me.cmd2006.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2006.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2006.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2006.ForeColor = System.Drawing.Color.Black
		Me.cmd2006.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2006.Location = New System.Drawing.Point(102, 123)
		Me.cmd2006.Name = "cmd2006"
		Me.cmd2006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2006.Size = New System.Drawing.Size(46, 20)
		Me.cmd2006.TabIndex = 113
		Me.cmd2006.Text = "2006"
		Me.cmd2006.UseVisualStyleBackColor = True
		Me.cmd2007.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2007.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2007.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2007.ForeColor = System.Drawing.Color.Black
		Me.cmd2007.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2007.Location = New System.Drawing.Point(102, 149)
		Me.cmd2007.Name = "cmd2007"
		Me.cmd2007.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2007.Size = New System.Drawing.Size(46, 20)
		Me.cmd2007.TabIndex = 113
		Me.cmd2007.Text = "2007"
		Me.cmd2007.UseVisualStyleBackColor = True
		Me.cmd2008.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.cmd2008.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd2008.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.cmd2008.ForeColor = System.Drawing.Color.Black
		Me.cmd2008.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmd2008.Location = New System.Drawing.Point(102, 175)
		Me.cmd2008.Name = "cmd2008"
		Me.cmd2008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd2008.Size = New System.Drawing.Size(46, 20)
		Me.cmd2008.TabIndex = 113
		Me.cmd2008.Text = "2008"
		Me.cmd2008.UseVisualStyleBackColor = True
		Me._tabMark6_TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._tabMark6_TabPage4.Controls.Add(Me.grpSort)
		Me._tabMark6_TabPage4.Controls.Add(Me.grpMatchRecords)
		Me._tabMark6_TabPage4.Controls.Add(Me.grpTotal)
		Me._tabMark6_TabPage4.Location = New System.Drawing.Point(4, 22)
		Me._tabMark6_TabPage4.Name = "_tabMark6_TabPage4"
		Me._tabMark6_TabPage4.Size = New System.Drawing.Size(874, 421)
		Me._tabMark6_TabPage4.TabIndex = 4
		Me._tabMark6_TabPage4.Text = "各號碼開獎次數"
		Me.grpSort.Controls.Add(Me.optSortTotal)
		Me.grpSort.Controls.Add(Me.optSortSpecial)
		Me.grpSort.Controls.Add(Me.optSortSeparate)
		Me.grpSort.Controls.Add(Me.optSortNumber)
		Me.grpSort.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.grpSort.ForeColor = System.Drawing.Color.Blue
		Me.grpSort.Location = New System.Drawing.Point(8, 383)
		Me.grpSort.Name = "grpSort"
		Me.grpSort.Size = New System.Drawing.Size(547, 36)
		Me.grpSort.TabIndex = 197
		Me.grpSort.TabStop = False
		Me.grpSort.Text = "排列次序 (由大至細, 上至下, 左至右)"
		Me.optSortTotal.Appearance = System.Windows.Forms.Appearance.Button
		Me.optSortTotal.BackColor = System.Drawing.Color.Silver
		Me.optSortTotal.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optSortTotal.ForeColor = System.Drawing.Color.Black
		Me.optSortTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optSortTotal.Location = New System.Drawing.Point(136, 13)
		Me.optSortTotal.Name = "optSortTotal"
		Me.optSortTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortTotal.Size = New System.Drawing.Size(121, 20)
		Me.optSortTotal.TabIndex = 259
		Me.optSortTotal.Text = "順開獎次數排列"
		Me.optSortTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optSortTotal.UseVisualStyleBackColor = True
		Me.optSortSpecial.Appearance = System.Windows.Forms.Appearance.Button
		Me.optSortSpecial.BackColor = System.Drawing.Color.Silver
		Me.optSortSpecial.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortSpecial.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optSortSpecial.ForeColor = System.Drawing.Color.Black
		Me.optSortSpecial.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optSortSpecial.Location = New System.Drawing.Point(266, 13)
		Me.optSortSpecial.Name = "optSortSpecial"
		Me.optSortSpecial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortSpecial.Size = New System.Drawing.Size(144, 20)
		Me.optSortSpecial.TabIndex = 259
		Me.optSortSpecial.Text = "順特別號碼次數排列"
		Me.optSortSpecial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optSortSpecial.UseVisualStyleBackColor = True
		Me.optSortSeparate.Appearance = System.Windows.Forms.Appearance.Button
		Me.optSortSeparate.BackColor = System.Drawing.Color.Silver
		Me.optSortSeparate.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortSeparate.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optSortSeparate.ForeColor = System.Drawing.Color.Black
		Me.optSortSeparate.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optSortSeparate.Location = New System.Drawing.Point(419, 13)
		Me.optSortSeparate.Name = "optSortSeparate"
		Me.optSortSeparate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortSeparate.Size = New System.Drawing.Size(120, 20)
		Me.optSortSeparate.TabIndex = 259
		Me.optSortSeparate.Text = "順相隔期數排列"
		Me.optSortSeparate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optSortSeparate.UseVisualStyleBackColor = True
		Me.optSortNumber.Appearance = System.Windows.Forms.Appearance.Button
		Me.optSortNumber.BackColor = System.Drawing.Color.Silver
		Me.optSortNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.optSortNumber.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optSortNumber.ForeColor = System.Drawing.Color.Black
		Me.optSortNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optSortNumber.Location = New System.Drawing.Point(8, 13)
		Me.optSortNumber.Name = "optSortNumber"
		Me.optSortNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optSortNumber.Size = New System.Drawing.Size(121, 20)
		Me.optSortNumber.TabIndex = 259
		Me.optSortNumber.Text = "順號碼大小排列"
		Me.optSortNumber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optSortNumber.UseVisualStyleBackColor = True
		Me.grpMatchRecords.Controls.Add(Me.rtbTotal)
		Me.grpMatchRecords.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.grpMatchRecords.ForeColor = System.Drawing.Color.Blue
		Me.grpMatchRecords.Location = New System.Drawing.Point(556, 3)
		Me.grpMatchRecords.Name = "grpMatchRecords"
		Me.grpMatchRecords.Size = New System.Drawing.Size(311, 416)
		Me.grpMatchRecords.TabIndex = 195
		Me.grpMatchRecords.TabStop = False
		Me.grpMatchRecords.Text = "各號碼出現的期數"
		Me.rtbTotal.AcceptsTab = True
		Me.rtbTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.rtbTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.rtbTotal.Location = New System.Drawing.Point(8, 13)
		Me.rtbTotal.Name = "rtbTotal"
		Me.rtbTotal.ReadOnly = True
		Me.rtbTotal.Size = New System.Drawing.Size(297, 396)
		Me.rtbTotal.TabIndex = 197
		Me.rtbTotal.Text = "請選擇號碼!"
		Me.grpTotal.BackColor = System.Drawing.SystemColors.Control
		Me.grpTotal.Controls.Add(Me.btnLastSomething)
		Me.grpTotal.Controls.Add(Me.optLastSomething)
		Me.grpTotal.Controls.Add(Me.btnOneYear)
		Me.grpTotal.Controls.Add(Me.optOneYear)
		Me.grpTotal.Controls.Add(Me.nudCountTotal)
		Me.grpTotal.Controls.Add(Me.optAllYear)
		Me.grpTotal.Controls.Add(Me.opt49)
		Me.grpTotal.Controls.Add(Me.opt47)
		Me.grpTotal.Controls.Add(Me.opt45)
		Me.grpTotal.Controls.Add(Me.opt42)
		Me.grpTotal.Controls.Add(Me.opt40)
		Me.grpTotal.Controls.Add(Me.opt36)
		Me.grpTotal.Controls.Add(Me.lblOdd)
		Me.grpTotal.Controls.Add(Me.imgOdd)
		Me.grpTotal.Controls.Add(Me.lblEven)
		Me.grpTotal.Controls.Add(Me.imgEven)
		Me.grpTotal.Controls.Add(Me.lblRed)
		Me.grpTotal.Controls.Add(Me.lblBlue)
		Me.grpTotal.Controls.Add(Me.lblGreen)
		Me.grpTotal.Controls.Add(Me.imgRed)
		Me.grpTotal.Controls.Add(Me.imgBlue)
		Me.grpTotal.Controls.Add(Me.imgGreen)
		Me.grpTotal.Controls.Add(Me.imgBall1)
		Me.grpTotal.Controls.Add(Me.lblTotal49)
		Me.grpTotal.Controls.Add(Me.lblTotal48)
		Me.grpTotal.Controls.Add(Me.lblTotal47)
		Me.grpTotal.Controls.Add(Me.lblTotal46)
		Me.grpTotal.Controls.Add(Me.lblTotal45)
		Me.grpTotal.Controls.Add(Me.lblTotal44)
		Me.grpTotal.Controls.Add(Me.lblTotal43)
		Me.grpTotal.Controls.Add(Me.lblTotal42)
		Me.grpTotal.Controls.Add(Me.lblTotal41)
		Me.grpTotal.Controls.Add(Me.lblTotal40)
		Me.grpTotal.Controls.Add(Me.lblTotal39)
		Me.grpTotal.Controls.Add(Me.lblTotal38)
		Me.grpTotal.Controls.Add(Me.lblTotal37)
		Me.grpTotal.Controls.Add(Me.lblTotal36)
		Me.grpTotal.Controls.Add(Me.lblTotal35)
		Me.grpTotal.Controls.Add(Me.lblTotal34)
		Me.grpTotal.Controls.Add(Me.lblTotal33)
		Me.grpTotal.Controls.Add(Me.lblTotal32)
		Me.grpTotal.Controls.Add(Me.lblTotal31)
		Me.grpTotal.Controls.Add(Me.lblTotal30)
		Me.grpTotal.Controls.Add(Me.lblTotal29)
		Me.grpTotal.Controls.Add(Me.lblTotal28)
		Me.grpTotal.Controls.Add(Me.lblTotal27)
		Me.grpTotal.Controls.Add(Me.lblTotal26)
		Me.grpTotal.Controls.Add(Me.lblTotal25)
		Me.grpTotal.Controls.Add(Me.lblTotal24)
		Me.grpTotal.Controls.Add(Me.lblTotal23)
		Me.grpTotal.Controls.Add(Me.lblTotal22)
		Me.grpTotal.Controls.Add(Me.lblTotal21)
		Me.grpTotal.Controls.Add(Me.lblTotal20)
		Me.grpTotal.Controls.Add(Me.lblTotal19)
		Me.grpTotal.Controls.Add(Me.lblTotal18)
		Me.grpTotal.Controls.Add(Me.lblTotal17)
		Me.grpTotal.Controls.Add(Me.lblTotal16)
		Me.grpTotal.Controls.Add(Me.lblTotal15)
		Me.grpTotal.Controls.Add(Me.lblTotal14)
		Me.grpTotal.Controls.Add(Me.lblTotal13)
		Me.grpTotal.Controls.Add(Me.lblTotal12)
		Me.grpTotal.Controls.Add(Me.lblTotal11)
		Me.grpTotal.Controls.Add(Me.lblTotal10)
		Me.grpTotal.Controls.Add(Me.lblTotal9)
		Me.grpTotal.Controls.Add(Me.lblTotal8)
		Me.grpTotal.Controls.Add(Me.lblTotal7)
		Me.grpTotal.Controls.Add(Me.lblTotal6)
		Me.grpTotal.Controls.Add(Me.lblTotal5)
		Me.grpTotal.Controls.Add(Me.lblTotal4)
		Me.grpTotal.Controls.Add(Me.lblTotal3)
		Me.grpTotal.Controls.Add(Me.lblTotal2)
		Me.grpTotal.Controls.Add(Me.lblTotal1)
		Me.grpTotal.Controls.Add(Me.imgBall48)
		Me.grpTotal.Controls.Add(Me.imgBall49)
		Me.grpTotal.Controls.Add(Me.imgBall47)
		Me.grpTotal.Controls.Add(Me.imgBall44)
		Me.grpTotal.Controls.Add(Me.imgBall45)
		Me.grpTotal.Controls.Add(Me.imgBall46)
		Me.grpTotal.Controls.Add(Me.imgBall42)
		Me.grpTotal.Controls.Add(Me.imgBall43)
		Me.grpTotal.Controls.Add(Me.imgBall41)
		Me.grpTotal.Controls.Add(Me.imgBall38)
		Me.grpTotal.Controls.Add(Me.imgBall39)
		Me.grpTotal.Controls.Add(Me.imgBall40)
		Me.grpTotal.Controls.Add(Me.imgBall37)
		Me.grpTotal.Controls.Add(Me.imgBall34)
		Me.grpTotal.Controls.Add(Me.imgBall35)
		Me.grpTotal.Controls.Add(Me.imgBall36)
		Me.grpTotal.Controls.Add(Me.imgBall32)
		Me.grpTotal.Controls.Add(Me.imgBall33)
		Me.grpTotal.Controls.Add(Me.imgBall31)
		Me.grpTotal.Controls.Add(Me.imgBall28)
		Me.grpTotal.Controls.Add(Me.imgBall29)
		Me.grpTotal.Controls.Add(Me.imgBall30)
		Me.grpTotal.Controls.Add(Me.imgBall27)
		Me.grpTotal.Controls.Add(Me.imgBall24)
		Me.grpTotal.Controls.Add(Me.imgBall25)
		Me.grpTotal.Controls.Add(Me.imgBall26)
		Me.grpTotal.Controls.Add(Me.imgBall22)
		Me.grpTotal.Controls.Add(Me.imgBall23)
		Me.grpTotal.Controls.Add(Me.imgBall21)
		Me.grpTotal.Controls.Add(Me.imgBall18)
		Me.grpTotal.Controls.Add(Me.imgBall19)
		Me.grpTotal.Controls.Add(Me.imgBall20)
		Me.grpTotal.Controls.Add(Me.imgBall17)
		Me.grpTotal.Controls.Add(Me.imgBall14)
		Me.grpTotal.Controls.Add(Me.imgBall15)
		Me.grpTotal.Controls.Add(Me.imgBall16)
		Me.grpTotal.Controls.Add(Me.imgBall12)
		Me.grpTotal.Controls.Add(Me.imgBall13)
		Me.grpTotal.Controls.Add(Me.imgBall11)
		Me.grpTotal.Controls.Add(Me.imgBall8)
		Me.grpTotal.Controls.Add(Me.imgBall9)
		Me.grpTotal.Controls.Add(Me.imgBall10)
		Me.grpTotal.Controls.Add(Me.imgBall7)
		Me.grpTotal.Controls.Add(Me.imgBall4)
		Me.grpTotal.Controls.Add(Me.imgBall5)
		Me.grpTotal.Controls.Add(Me.imgBall6)
		Me.grpTotal.Controls.Add(Me.imgBall2)
		Me.grpTotal.Controls.Add(Me.imgBall3)
		Me.grpTotal.Controls.Add(Me.btnClearTotalBalls)
		Me.grpTotal.Controls.Add(Me.lblHot)
		Me.grpTotal.Controls.Add(Me.lblCold)
		Me.grpTotal.Controls.Add(Me.nudLastSomething)
		Me.grpTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.grpTotal.ForeColor = System.Drawing.Color.Blue
		Me.grpTotal.Location = New System.Drawing.Point(8, 3)
		Me.grpTotal.Name = "grpTotal"
		Me.grpTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.grpTotal.Size = New System.Drawing.Size(547, 381)
		Me.grpTotal.TabIndex = 145
		Me.grpTotal.TabStop = False
		Me.grpTotal.Text = "1976 - 2007 各號碼開獎次數(其中是特別號碼的次數) / 相隔期數"
		Me.btnLastSomething.Appearance = System.Windows.Forms.Appearance.Button
		Me.btnLastSomething.BackColor = System.Drawing.Color.Silver
		Me.btnLastSomething.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.btnLastSomething.ForeColor = System.Drawing.Color.Black
		Me.btnLastSomething.Location = New System.Drawing.Point(459, 334)
		Me.btnLastSomething.Name = "btnLastSomething"
		Me.btnLastSomething.Size = New System.Drawing.Size(67, 20)
		Me.btnLastSomething.TabIndex = 262
		Me.btnLastSomething.Text = "近1期"
		Me.btnLastSomething.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnLastSomething.UseVisualStyleBackColor = True
		Me.optLastSomething.Appearance = System.Windows.Forms.Appearance.Button
		Me.optLastSomething.BackColor = System.Drawing.Color.Silver
		Me.optLastSomething.Cursor = System.Windows.Forms.Cursors.Default
		Me.optLastSomething.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optLastSomething.ForeColor = System.Drawing.Color.Black
		Me.optLastSomething.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optLastSomething.Location = New System.Drawing.Point(459, 334)
		Me.optLastSomething.Name = "optLastSomething"
		Me.optLastSomething.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optLastSomething.Size = New System.Drawing.Size(64, 20)
		Me.optLastSomething.TabIndex = 258
		Me.optLastSomething.Text = "近1期"
		Me.optLastSomething.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optLastSomething.UseVisualStyleBackColor = False
		Me.btnOneYear.Appearance = System.Windows.Forms.Appearance.Button
		Me.btnOneYear.BackColor = System.Drawing.Color.Silver
		Me.btnOneYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.btnOneYear.ForeColor = System.Drawing.Color.Black
		Me.btnOneYear.Location = New System.Drawing.Point(401, 334)
		Me.btnOneYear.Name = "btnOneYear"
		Me.btnOneYear.Size = New System.Drawing.Size(42, 20)
		Me.btnOneYear.TabIndex = 262
		Me.btnOneYear.Text = "1976"
		Me.btnOneYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.btnOneYear.UseVisualStyleBackColor = True
		Me.optOneYear.Appearance = System.Windows.Forms.Appearance.Button
		Me.optOneYear.BackColor = System.Drawing.Color.Silver
		Me.optOneYear.Cursor = System.Windows.Forms.Cursors.Default
		Me.optOneYear.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optOneYear.ForeColor = System.Drawing.Color.Black
		Me.optOneYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optOneYear.Location = New System.Drawing.Point(402, 334)
		Me.optOneYear.Name = "optOneYear"
		Me.optOneYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optOneYear.Size = New System.Drawing.Size(41, 20)
		Me.optOneYear.TabIndex = 258
		Me.optOneYear.Text = "1976"
		Me.optOneYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optOneYear.UseVisualStyleBackColor = False
		Me.nudCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudCountTotal.Font = New System.Drawing.Font("微軟正黑體", 7!)
		Me.nudCountTotal.Location = New System.Drawing.Point(410, 334)
		Me.nudCountTotal.Maximum = New Decimal(New Integer() {2006, 0, 0, 0})
		Me.nudCountTotal.Minimum = New Decimal(New Integer() {1976, 0, 0, 0})
		Me.nudCountTotal.Name = "nudCountTotal"
		Me.nudCountTotal.Size = New System.Drawing.Size(49, 20)
		Me.nudCountTotal.TabIndex = 260
		Me.nudCountTotal.Value = New Decimal(New Integer() {1977, 0, 0, 0})
		Me.optAllYear.Appearance = System.Windows.Forms.Appearance.Button
		Me.optAllYear.BackColor = System.Drawing.Color.Silver
		Me.optAllYear.Checked = True
		Me.optAllYear.Cursor = System.Windows.Forms.Cursors.Default
		Me.optAllYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.optAllYear.ForeColor = System.Drawing.Color.Black
		Me.optAllYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.optAllYear.Location = New System.Drawing.Point(8, 334)
		Me.optAllYear.Name = "optAllYear"
		Me.optAllYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAllYear.Size = New System.Drawing.Size(56, 20)
		Me.optAllYear.TabIndex = 259
		Me.optAllYear.TabStop = True
		Me.optAllYear.Text = "全時期"
		Me.optAllYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.optAllYear.UseVisualStyleBackColor = True
		Me.opt49.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt49.BackColor = System.Drawing.Color.Silver
		Me.opt49.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt49.ForeColor = System.Drawing.Color.Black
		Me.opt49.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt49.Location = New System.Drawing.Point(346, 334)
		Me.opt49.Name = "opt49"
		Me.opt49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt49.Size = New System.Drawing.Size(55, 20)
		Me.opt49.TabIndex = 258
		Me.opt49.Text = "49時期"
		Me.opt49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt49.UseVisualStyleBackColor = True
		Me.opt47.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt47.BackColor = System.Drawing.Color.Silver
		Me.opt47.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt47.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt47.ForeColor = System.Drawing.Color.Black
		Me.opt47.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt47.Location = New System.Drawing.Point(290, 334)
		Me.opt47.Name = "opt47"
		Me.opt47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt47.Size = New System.Drawing.Size(56, 20)
		Me.opt47.TabIndex = 257
		Me.opt47.Text = "47時期"
		Me.opt47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt47.UseVisualStyleBackColor = True
		Me.opt45.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt45.BackColor = System.Drawing.Color.Silver
		Me.opt45.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt45.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt45.ForeColor = System.Drawing.Color.Black
		Me.opt45.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt45.Location = New System.Drawing.Point(233, 334)
		Me.opt45.Name = "opt45"
		Me.opt45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt45.Size = New System.Drawing.Size(57, 20)
		Me.opt45.TabIndex = 256
		Me.opt45.Text = "45時期"
		Me.opt45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt45.UseVisualStyleBackColor = True
		Me.opt42.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt42.BackColor = System.Drawing.Color.Silver
		Me.opt42.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt42.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt42.ForeColor = System.Drawing.Color.Black
		Me.opt42.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt42.Location = New System.Drawing.Point(177, 334)
		Me.opt42.Name = "opt42"
		Me.opt42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt42.Size = New System.Drawing.Size(56, 20)
		Me.opt42.TabIndex = 255
		Me.opt42.Text = "42時期"
		Me.opt42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt42.UseVisualStyleBackColor = True
		Me.opt40.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt40.BackColor = System.Drawing.Color.Silver
		Me.opt40.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt40.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt40.ForeColor = System.Drawing.Color.Black
		Me.opt40.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt40.Location = New System.Drawing.Point(121, 334)
		Me.opt40.Name = "opt40"
		Me.opt40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt40.Size = New System.Drawing.Size(56, 20)
		Me.opt40.TabIndex = 254
		Me.opt40.Text = "40時期"
		Me.opt40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt40.UseVisualStyleBackColor = True
		Me.opt36.Appearance = System.Windows.Forms.Appearance.Button
		Me.opt36.BackColor = System.Drawing.Color.Silver
		Me.opt36.Cursor = System.Windows.Forms.Cursors.Default
		Me.opt36.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.opt36.ForeColor = System.Drawing.Color.Black
		Me.opt36.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.opt36.Location = New System.Drawing.Point(64, 334)
		Me.opt36.Name = "opt36"
		Me.opt36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.opt36.Size = New System.Drawing.Size(57, 20)
		Me.opt36.TabIndex = 253
		Me.opt36.Text = "36時期"
		Me.opt36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.opt36.UseVisualStyleBackColor = True
		Me.lblOdd.BackColor = System.Drawing.SystemColors.Control
		Me.lblOdd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblOdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblOdd.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblOdd.ForeColor = System.Drawing.Color.Black
		Me.lblOdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblOdd.Location = New System.Drawing.Point(386, 356)
		Me.lblOdd.Name = "lblOdd"
		Me.lblOdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblOdd.Size = New System.Drawing.Size(62, 19)
		Me.lblOdd.TabIndex = 251
		Me.lblOdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.imgOdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgOdd.Image = CType(resources.GetObject("imgOdd.Image"),System.Drawing.Image)
		Me.imgOdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgOdd.Location = New System.Drawing.Point(362, 356)
		Me.imgOdd.Name = "imgOdd"
		Me.imgOdd.Size = New System.Drawing.Size(21, 20)
		Me.imgOdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.imgOdd.TabIndex = 250
		Me.imgOdd.TabStop = False
		Me.lblEven.BackColor = System.Drawing.SystemColors.Control
		Me.lblEven.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblEven.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblEven.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblEven.ForeColor = System.Drawing.Color.Black
		Me.lblEven.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblEven.Location = New System.Drawing.Point(298, 356)
		Me.lblEven.Name = "lblEven"
		Me.lblEven.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblEven.Size = New System.Drawing.Size(62, 19)
		Me.lblEven.TabIndex = 249
		Me.lblEven.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.imgEven.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgEven.Image = CType(resources.GetObject("imgEven.Image"),System.Drawing.Image)
		Me.imgEven.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgEven.Location = New System.Drawing.Point(274, 356)
		Me.imgEven.Name = "imgEven"
		Me.imgEven.Size = New System.Drawing.Size(21, 20)
		Me.imgEven.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.imgEven.TabIndex = 248
		Me.imgEven.TabStop = False
		Me.lblRed.BackColor = System.Drawing.SystemColors.Control
		Me.lblRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblRed.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRed.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblRed.ForeColor = System.Drawing.Color.Red
		Me.lblRed.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblRed.Location = New System.Drawing.Point(32, 356)
		Me.lblRed.Name = "lblRed"
		Me.lblRed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRed.Size = New System.Drawing.Size(63, 20)
		Me.lblRed.TabIndex = 247
		Me.lblRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblBlue.BackColor = System.Drawing.SystemColors.Control
		Me.lblBlue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblBlue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBlue.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblBlue.ForeColor = System.Drawing.Color.Blue
		Me.lblBlue.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblBlue.Location = New System.Drawing.Point(209, 356)
		Me.lblBlue.Name = "lblBlue"
		Me.lblBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBlue.Size = New System.Drawing.Size(62, 20)
		Me.lblBlue.TabIndex = 246
		Me.lblBlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblGreen.BackColor = System.Drawing.SystemColors.Control
		Me.lblGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblGreen.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGreen.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblGreen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.lblGreen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblGreen.Location = New System.Drawing.Point(121, 356)
		Me.lblGreen.Name = "lblGreen"
		Me.lblGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGreen.Size = New System.Drawing.Size(62, 20)
		Me.lblGreen.TabIndex = 245
		Me.lblGreen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.imgRed.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgRed.Image = CType(resources.GetObject("imgRed.Image"),System.Drawing.Image)
		Me.imgRed.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgRed.Location = New System.Drawing.Point(8, 356)
		Me.imgRed.Name = "imgRed"
		Me.imgRed.Size = New System.Drawing.Size(20, 20)
		Me.imgRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgRed.TabIndex = 244
		Me.imgRed.TabStop = False
		Me.imgBlue.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgBlue.Image = CType(resources.GetObject("imgBlue.Image"),System.Drawing.Image)
		Me.imgBlue.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgBlue.Location = New System.Drawing.Point(185, 356)
		Me.imgBlue.Name = "imgBlue"
		Me.imgBlue.Size = New System.Drawing.Size(20, 20)
		Me.imgBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgBlue.TabIndex = 243
		Me.imgBlue.TabStop = False
		Me.imgGreen.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgGreen.Image = CType(resources.GetObject("imgGreen.Image"),System.Drawing.Image)
		Me.imgGreen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgGreen.Location = New System.Drawing.Point(97, 356)
		Me.imgGreen.Name = "imgGreen"
		Me.imgGreen.Size = New System.Drawing.Size(20, 20)
		Me.imgGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.imgGreen.TabIndex = 242
		Me.imgGreen.TabStop = False
		Me.imgBall1.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgBall1.Image = CType(resources.GetObject("imgBall1.Image"),System.Drawing.Image)
		Me.imgBall1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgBall1.Location = New System.Drawing.Point(16, 13)
		Me.imgBall1.Name = "imgBall1"
		Me.imgBall1.Size = New System.Drawing.Size(30, 28)
		Me.imgBall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgBall1.TabIndex = 240
		Me.imgBall1.TabStop = False
		Me.lblTotal49.BackColor = System.Drawing.SystemColors.Control
		Me.lblTotal49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTotal49.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTotal49.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblTotal49.ForeColor = System.Drawing.Color.Black
		Me.lblTotal49.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblTotal49.Location = New System.Drawing.Point(471, 272)
		Me.lblTotal49.Name = "lblTotal49"
		Me.lblTotal49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTotal49.Size = New System.Drawing.Size(63, 29)
		Me.lblTotal49.TabIndex = 194
		Me.lblTotal49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTotal48.BackColor = System.Drawing.SystemColors.Control
		Me.lblTotal48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTotal48.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTotal48.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136,Byte))
		Me.lblTotal48.ForeColor = System.Drawing.Color.Black
		Me.lblTotal48.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblTotal48.Location = New System.Drawing.Point(471, 239)
		Me.lblTotal48.Name = "lblTotal48"
		Me.lblTotal48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTotal48.Size = New System.Drawing.Size(63, 29)
		Me.lblTotal48.TabIndex = 193
		Me.lblTotal48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTotal47.BackColor = System.Drawing.SystemColors.Control
		Me.lblTotal47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
	End Sub
End Class
