Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        '
        'grpGraph1
        '
        Me.grpGraph1.Size = New System.Drawing.Size(418, 44)
        Me.grpGraph1.TabIndex = 198
        Me.grpGraph1.TabStop = False
        Me.grpGraph1.Text = "圖表"
        '
        'btnSeperateGraph
        '
        Me.btnSeperateGraph.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSeperateGraph.ForeColor = System.Drawing.Color.Black
        Me.btnSeperateGraph.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSeperateGraph.ImageIndex = 14
        Me.btnSeperateGraph.ImageList = Me.ImageListButton24
        Me.btnSeperateGraph.Location = New System.Drawing.Point(281, 13)
        Me.btnSeperateGraph.Name = "btnSeperateGraph"
        Me.btnSeperateGraph.Size = New System.Drawing.Size(129, 26)
        Me.btnSeperateGraph.TabIndex = 198
        Me.btnSeperateGraph.Text = "       相隔期數統計表"
        Me.btnSeperateGraph.UseVisualStyleBackColor = True
        '
        'btnLast20Draws
        '
        Me.btnLast20Draws.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLast20Draws.ForeColor = System.Drawing.Color.Black
        Me.btnLast20Draws.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLast20Draws.ImageIndex = 1
        Me.btnLast20Draws.ImageList = Me.ImageListButton24
        Me.btnLast20Draws.Location = New System.Drawing.Point(8, 13)
        Me.btnLast20Draws.Name = "btnLast20Draws"
        Me.btnLast20Draws.Size = New System.Drawing.Size(128, 26)
        Me.btnLast20Draws.TabIndex = 197
        Me.btnLast20Draws.Text = "       自選20期走勢圖"
        Me.btnLast20Draws.UseVisualStyleBackColor = True
        '
        'btnTwoInSameDraw
        '
        Me.btnTwoInSameDraw.BackColor = System.Drawing.SystemColors.Control
        Me.btnTwoInSameDraw.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnTwoInSameDraw.ForeColor = System.Drawing.Color.Black
        Me.btnTwoInSameDraw.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTwoInSameDraw.ImageIndex = 13
        Me.btnTwoInSameDraw.ImageList = Me.ImageListButton24
        Me.btnTwoInSameDraw.Location = New System.Drawing.Point(145, 13)
        Me.btnTwoInSameDraw.Name = "btnTwoInSameDraw"
        Me.btnTwoInSameDraw.Size = New System.Drawing.Size(129, 26)
        Me.btnTwoInSameDraw.TabIndex = 197
        Me.btnTwoInSameDraw.Text = "       同期開出次數表"
        Me.btnTwoInSameDraw.UseVisualStyleBackColor = True
        '
        'grpPassResult
        '
        Me.grpPassResult.Controls.Add(Me.rtbPassResult)
        Me.grpPassResult.Controls.Add(Me.grpOrder)
        Me.grpPassResult.Controls.Add(Me.grpSum)
        Me.grpPassResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpPassResult.ForeColor = System.Drawing.Color.Blue
        Me.grpPassResult.Location = New System.Drawing.Point(266, 52)
        Me.grpPassResult.Name = "grpPassResult"
        Me.grpPassResult.Size = New System.Drawing.Size(603, 317)
        Me.grpPassResult.TabIndex = 123
        Me.grpPassResult.TabStop = False
        Me.grpPassResult.Text = "攪珠結果 (顥示全年六合彩結果, 日期, 總和, 大小, 雙單, 生肖和攪出次序)"
        '
        'rtbPassResult
        '
        Me.rtbPassResult.AcceptsTab = True
        Me.rtbPassResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbPassResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbPassResult.Location = New System.Drawing.Point(8, 13)
        Me.rtbPassResult.Name = "rtbPassResult"
        Me.rtbPassResult.ReadOnly = True
        Me.rtbPassResult.Size = New System.Drawing.Size(587, 272)
        Me.rtbPassResult.TabIndex = 124
        Me.rtbPassResult.Text = "請選擇年份!"
        Me.rtbPassResult.WordWrap = False
        '
        'grpOrder
        '
        Me.grpOrder.Controls.Add(Me.optPrize)
        Me.grpOrder.Controls.Add(Me.optOrder)
        Me.grpOrder.Controls.Add(Me.chkPassColor)
        Me.grpOrder.Controls.Add(Me.optSort)
        Me.grpOrder.Controls.Add(Me.optOther)
        Me.grpOrder.Location = New System.Drawing.Point(355, 282)
        Me.grpOrder.Name = "grpOrder"
        Me.grpOrder.Size = New System.Drawing.Size(240, 31)
        Me.grpOrder.TabIndex = 203
        Me.grpOrder.TabStop = False
        '
        'optPrize
        '
        Me.optPrize.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPrize.BackColor = System.Drawing.Color.Silver
        Me.optPrize.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optPrize.ForeColor = System.Drawing.Color.Black
        Me.optPrize.Location = New System.Drawing.Point(113, 9)
        Me.optPrize.Name = "optPrize"
        Me.optPrize.Size = New System.Drawing.Size(41, 20)
        Me.optPrize.TabIndex = 200
        Me.optPrize.Text = "派彩"
        Me.optPrize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPrize.UseVisualStyleBackColor = True
        '
        'optOrder
        '
        Me.optOrder.Appearance = System.Windows.Forms.Appearance.Button
        Me.optOrder.BackColor = System.Drawing.Color.Silver
        Me.optOrder.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optOrder.ForeColor = System.Drawing.Color.Black
        Me.optOrder.Location = New System.Drawing.Point(48, 9)
        Me.optOrder.Name = "optOrder"
        Me.optOrder.Size = New System.Drawing.Size(65, 20)
        Me.optOrder.TabIndex = 200
        Me.optOrder.Text = "攪出次序"
        Me.optOrder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optOrder.UseVisualStyleBackColor = True
        '
        'chkPassColor
        '
        Me.chkPassColor.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkPassColor.BackColor = System.Drawing.Color.Silver
        Me.chkPassColor.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkPassColor.ForeColor = System.Drawing.Color.Black
        Me.chkPassColor.Location = New System.Drawing.Point(194, 9)
        Me.chkPassColor.Name = "chkPassColor"
        Me.chkPassColor.Size = New System.Drawing.Size(40, 20)
        Me.chkPassColor.TabIndex = 201
        Me.chkPassColor.Text = "顏色"
        Me.chkPassColor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPassColor.UseVisualStyleBackColor = True
        '
        'optSort
        '
        Me.optSort.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSort.BackColor = System.Drawing.Color.Silver
        Me.optSort.Checked = True
        Me.optSort.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optSort.ForeColor = System.Drawing.Color.Black
        Me.optSort.Location = New System.Drawing.Point(3, 9)
        Me.optSort.Name = "optSort"
        Me.optSort.Size = New System.Drawing.Size(45, 20)
        Me.optSort.TabIndex = 200
        Me.optSort.TabStop = True
        Me.optSort.Text = "順序"
        Me.optSort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSort.UseVisualStyleBackColor = True
        '
        'optOther
        '
        Me.optOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.optOther.BackColor = System.Drawing.Color.Silver
        Me.optOther.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optOther.ForeColor = System.Drawing.Color.Black
        Me.optOther.Location = New System.Drawing.Point(154, 9)
        Me.optOther.Name = "optOther"
        Me.optOther.Size = New System.Drawing.Size(40, 20)
        Me.optOther.TabIndex = 200
        Me.optOther.Text = "其他"
        Me.optOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optOther.UseVisualStyleBackColor = True
        '
        'grpSum
        '
        Me.grpSum.Controls.Add(Me.optSum6)
        Me.grpSum.Controls.Add(Me.optSum7)
        Me.grpSum.Controls.Add(Me.imgSmall)
        Me.grpSum.Controls.Add(Me.imgLarge)
        Me.grpSum.Controls.Add(Me.lblSmall)
        Me.grpSum.Controls.Add(Me.lblLarge)
        Me.grpSum.Location = New System.Drawing.Point(8, 282)
        Me.grpSum.Name = "grpSum"
        Me.grpSum.Size = New System.Drawing.Size(344, 31)
        Me.grpSum.TabIndex = 202
        Me.grpSum.TabStop = False
        '
        'optSum6
        '
        Me.optSum6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSum6.BackColor = System.Drawing.Color.Silver
        Me.optSum6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optSum6.ForeColor = System.Drawing.Color.Black
        Me.optSum6.Location = New System.Drawing.Point(169, 9)
        Me.optSum6.Name = "optSum6"
        Me.optSum6.Size = New System.Drawing.Size(84, 20)
        Me.optSum6.TabIndex = 3
        Me.optSum6.Text = "6號碼總和"
        Me.optSum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSum6.UseVisualStyleBackColor = True
        '
        'optSum7
        '
        Me.optSum7.Appearance = System.Windows.Forms.Appearance.Button
        Me.optSum7.BackColor = System.Drawing.Color.Silver
        Me.optSum7.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optSum7.ForeColor = System.Drawing.Color.Black
        Me.optSum7.Location = New System.Drawing.Point(254, 9)
        Me.optSum7.Name = "optSum7"
        Me.optSum7.Size = New System.Drawing.Size(84, 20)
        Me.optSum7.TabIndex = 3
        Me.optSum7.Text = "7號碼總和"
        Me.optSum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optSum7.UseVisualStyleBackColor = True
        '
        'imgSmall
        '
        Me.imgSmall.Image = CType(resources.GetObject("imgSmall.Image"), System.Drawing.Image)
        Me.imgSmall.Location = New System.Drawing.Point(4, 9)
        Me.imgSmall.Name = "imgSmall"
        Me.imgSmall.Size = New System.Drawing.Size(21, 20)
        Me.imgSmall.TabIndex = 121
        Me.imgSmall.TabStop = False
        '
        'imgLarge
        '
        Me.imgLarge.Image = CType(resources.GetObject("imgLarge.Image"), System.Drawing.Image)
        Me.imgLarge.Location = New System.Drawing.Point(84, 9)
        Me.imgLarge.Name = "imgLarge"
        Me.imgLarge.Size = New System.Drawing.Size(22, 20)
        Me.imgLarge.TabIndex = 122
        Me.imgLarge.TabStop = False
        '
        'lblSmall
        '
        Me.lblSmall.BackColor = System.Drawing.SystemColors.Control
        Me.lblSmall.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSmall.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSmall.ForeColor = System.Drawing.Color.Black
        Me.lblSmall.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSmall.Location = New System.Drawing.Point(28, 9)
        Me.lblSmall.Name = "lblSmall"
        Me.lblSmall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSmall.Size = New System.Drawing.Size(56, 21)
        Me.lblSmall.TabIndex = 120
        Me.lblSmall.Text = "21至150"
        Me.lblSmall.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLarge
        '
        Me.lblLarge.BackColor = System.Drawing.SystemColors.Control
        Me.lblLarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLarge.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblLarge.ForeColor = System.Drawing.Color.Black
        Me.lblLarge.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLarge.Location = New System.Drawing.Point(105, 9)
        Me.lblLarge.Name = "lblLarge"
        Me.lblLarge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLarge.Size = New System.Drawing.Size(72, 21)
        Me.lblLarge.TabIndex = 123
        Me.lblLarge.Text = "151至279"
        Me.lblLarge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpYear
        '
        Me.grpYear.Controls.Add(Me.cmd2040)
        Me.grpYear.Controls.Add(Me.cmd2039)
        Me.grpYear.Controls.Add(Me.cmd2038)
        Me.grpYear.Controls.Add(Me.cmd2037)
        Me.grpYear.Controls.Add(Me.cmd2036)
        Me.grpYear.Controls.Add(Me.cmd2035)
        Me.grpYear.Controls.Add(Me.cmd2031)
        Me.grpYear.Controls.Add(Me.cmd2030)
        Me.grpYear.Controls.Add(Me.cmd2029)
        Me.grpYear.Controls.Add(Me.cmd2032)
        Me.grpYear.Controls.Add(Me.cmd2033)
        Me.grpYear.Controls.Add(Me.cmd2034)
        Me.grpYear.Controls.Add(Me.cmd2028)
        Me.grpYear.Controls.Add(Me.cmd2027)
        Me.grpYear.Controls.Add(Me.cmd2026)
        Me.grpYear.Controls.Add(Me.cmd2025)
        Me.grpYear.Controls.Add(Me.cmd2024)
        Me.grpYear.Controls.Add(Me.cmd2023)
        Me.grpYear.Controls.Add(Me.cmd2022)
        Me.grpYear.Controls.Add(Me.cmd2018)
        Me.grpYear.Controls.Add(Me.cmd2017)
        Me.grpYear.Controls.Add(Me.cmd2016)
        Me.grpYear.Controls.Add(Me.cmd2019)
        Me.grpYear.Controls.Add(Me.cmd2020)
        Me.grpYear.Controls.Add(Me.cmd2021)
        Me.grpYear.Controls.Add(Me.cmd2015)
        Me.grpYear.Controls.Add(Me.cmd2014)
        Me.grpYear.Controls.Add(Me.cmd2013)
        Me.grpYear.Controls.Add(Me.cmd2012)
        Me.grpYear.Controls.Add(Me.cmd2011)
        Me.grpYear.Controls.Add(Me.cmd2010)
        Me.grpYear.Controls.Add(Me.cmd2009)
        Me.grpYear.Controls.Add(Me.cmd1988)
        Me.grpYear.Controls.Add(Me.cmd1987)
        Me.grpYear.Controls.Add(Me.cmd1986)
        Me.grpYear.Controls.Add(Me.cmd1985)
        Me.grpYear.Controls.Add(Me.cmd1984)
        Me.grpYear.Controls.Add(Me.cmd1983)
        Me.grpYear.Controls.Add(Me.cmd1982)
        Me.grpYear.Controls.Add(Me.cmd1981)
        Me.grpYear.Controls.Add(Me.cmd1980)
        Me.grpYear.Controls.Add(Me.cmd1979)
        Me.grpYear.Controls.Add(Me.cmd1978)
        Me.grpYear.Controls.Add(Me.cmd1977)
        Me.grpYear.Controls.Add(Me.cmd1976)
        Me.grpYear.Controls.Add(Me.cmd2005)
        Me.grpYear.Controls.Add(Me.cmd1990)
        Me.grpYear.Controls.Add(Me.cmd1989)
        Me.grpYear.Controls.Add(Me.cmd1991)
        Me.grpYear.Controls.Add(Me.cmd2000)
        Me.grpYear.Controls.Add(Me.cmd2001)
        Me.grpYear.Controls.Add(Me.cmd2002)
        Me.grpYear.Controls.Add(Me.cmd2004)
        Me.grpYear.Controls.Add(Me.cmd2003)
        Me.grpYear.Controls.Add(Me.cmd1992)
        Me.grpYear.Controls.Add(Me.cmd1993)
        Me.grpYear.Controls.Add(Me.cmd1994)
        Me.grpYear.Controls.Add(Me.cmd1995)
        Me.grpYear.Controls.Add(Me.cmd1996)
        Me.grpYear.Controls.Add(Me.cmd1997)
        Me.grpYear.Controls.Add(Me.cmd1998)
        Me.grpYear.Controls.Add(Me.cmd1999)
        Me.grpYear.Controls.Add(Me.cmd2006)
        Me.grpYear.Controls.Add(Me.cmd2007)
        Me.grpYear.Controls.Add(Me.cmd2008)
        Me.grpYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpYear.ForeColor = System.Drawing.Color.Blue
        Me.grpYear.Location = New System.Drawing.Point(8, 52)
        Me.grpYear.Name = "grpYear"
        Me.grpYear.Size = New System.Drawing.Size(252, 362)
        Me.grpYear.TabIndex = 120
        Me.grpYear.TabStop = False
        Me.grpYear.Text = "選擇開獎結果年份"
        '
        'cmd2040
        '
        Me.cmd2040.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2040.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2040.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2040.ForeColor = System.Drawing.Color.Black
        Me.cmd2040.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2040.Location = New System.Drawing.Point(198, 330)
        Me.cmd2040.Name = "cmd2040"
        Me.cmd2040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2040.Size = New System.Drawing.Size(46, 20)
        Me.cmd2040.TabIndex = 158
        Me.cmd2040.Text = "2040"
        Me.cmd2040.UseVisualStyleBackColor = True
        Me.cmd2040.Visible = False
        '
        'cmd2039
        '
        Me.cmd2039.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2039.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2039.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2039.ForeColor = System.Drawing.Color.Black
        Me.cmd2039.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2039.Location = New System.Drawing.Point(198, 304)
        Me.cmd2039.Name = "cmd2039"
        Me.cmd2039.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2039.Size = New System.Drawing.Size(46, 20)
        Me.cmd2039.TabIndex = 157
        Me.cmd2039.Text = "2039"
        Me.cmd2039.UseVisualStyleBackColor = True
        Me.cmd2039.Visible = False
        '
        'cmd2038
        '
        Me.cmd2038.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2038.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2038.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2038.ForeColor = System.Drawing.Color.Black
        Me.cmd2038.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2038.Location = New System.Drawing.Point(198, 278)
        Me.cmd2038.Name = "cmd2038"
        Me.cmd2038.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2038.Size = New System.Drawing.Size(46, 20)
        Me.cmd2038.TabIndex = 156
        Me.cmd2038.Text = "2038"
        Me.cmd2038.UseVisualStyleBackColor = True
        Me.cmd2038.Visible = False
        '
        'cmd2037
        '
        Me.cmd2037.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2037.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2037.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2037.ForeColor = System.Drawing.Color.Black
        Me.cmd2037.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2037.Location = New System.Drawing.Point(198, 252)
        Me.cmd2037.Name = "cmd2037"
        Me.cmd2037.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2037.Size = New System.Drawing.Size(46, 20)
        Me.cmd2037.TabIndex = 155
        Me.cmd2037.Text = "2037"
        Me.cmd2037.UseVisualStyleBackColor = True
        Me.cmd2037.Visible = False
        '
        'cmd2036
        '
        Me.cmd2036.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2036.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2036.ForeColor = System.Drawing.Color.Black
        Me.cmd2036.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2036.Location = New System.Drawing.Point(198, 226)
        Me.cmd2036.Name = "cmd2036"
        Me.cmd2036.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2036.Size = New System.Drawing.Size(46, 20)
        Me.cmd2036.TabIndex = 154
        Me.cmd2036.Text = "2036"
        Me.cmd2036.UseVisualStyleBackColor = True
        Me.cmd2036.Visible = False
        '
        'cmd2035
        '
        Me.cmd2035.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2035.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2035.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2035.ForeColor = System.Drawing.Color.Black
        Me.cmd2035.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2035.Location = New System.Drawing.Point(198, 201)
        Me.cmd2035.Name = "cmd2035"
        Me.cmd2035.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2035.Size = New System.Drawing.Size(46, 20)
        Me.cmd2035.TabIndex = 153
        Me.cmd2035.Text = "2035"
        Me.cmd2035.UseVisualStyleBackColor = True
        Me.cmd2035.Visible = False
        '
        'cmd2031
        '
        Me.cmd2031.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2031.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2031.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2031.ForeColor = System.Drawing.Color.Black
        Me.cmd2031.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2031.Location = New System.Drawing.Point(198, 96)
        Me.cmd2031.Name = "cmd2031"
        Me.cmd2031.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2031.Size = New System.Drawing.Size(46, 20)
        Me.cmd2031.TabIndex = 149
        Me.cmd2031.Text = "2031"
        Me.cmd2031.UseVisualStyleBackColor = True
        Me.cmd2031.Visible = False
        '
        'cmd2030
        '
        Me.cmd2030.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2030.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2030.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2030.ForeColor = System.Drawing.Color.Black
        Me.cmd2030.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2030.Location = New System.Drawing.Point(198, 71)
        Me.cmd2030.Name = "cmd2030"
        Me.cmd2030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2030.Size = New System.Drawing.Size(46, 20)
        Me.cmd2030.TabIndex = 148
        Me.cmd2030.Text = "2030"
        Me.cmd2030.UseVisualStyleBackColor = True
        Me.cmd2030.Visible = False
        '
        'cmd2029
        '
        Me.cmd2029.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2029.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2029.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2029.ForeColor = System.Drawing.Color.Black
        Me.cmd2029.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2029.Location = New System.Drawing.Point(198, 45)
        Me.cmd2029.Name = "cmd2029"
        Me.cmd2029.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2029.Size = New System.Drawing.Size(46, 20)
        Me.cmd2029.TabIndex = 147
        Me.cmd2029.Text = "2029"
        Me.cmd2029.UseVisualStyleBackColor = True
        Me.cmd2029.Visible = False
        '
        'cmd2032
        '
        Me.cmd2032.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2032.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2032.ForeColor = System.Drawing.Color.Black
        Me.cmd2032.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2032.Location = New System.Drawing.Point(198, 123)
        Me.cmd2032.Name = "cmd2032"
        Me.cmd2032.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2032.Size = New System.Drawing.Size(46, 20)
        Me.cmd2032.TabIndex = 152
        Me.cmd2032.Text = "2032"
        Me.cmd2032.UseVisualStyleBackColor = True
        Me.cmd2032.Visible = False
        '
        'cmd2033
        '
        Me.cmd2033.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2033.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2033.ForeColor = System.Drawing.Color.Black
        Me.cmd2033.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2033.Location = New System.Drawing.Point(198, 149)
        Me.cmd2033.Name = "cmd2033"
        Me.cmd2033.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2033.Size = New System.Drawing.Size(46, 20)
        Me.cmd2033.TabIndex = 151
        Me.cmd2033.Text = "2033"
        Me.cmd2033.UseVisualStyleBackColor = True
        Me.cmd2033.Visible = False
        '
        'cmd2034
        '
        Me.cmd2034.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2034.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2034.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2034.ForeColor = System.Drawing.Color.Black
        Me.cmd2034.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2034.Location = New System.Drawing.Point(198, 175)
        Me.cmd2034.Name = "cmd2034"
        Me.cmd2034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2034.Size = New System.Drawing.Size(46, 20)
        Me.cmd2034.TabIndex = 150
        Me.cmd2034.Text = "2034"
        Me.cmd2034.UseVisualStyleBackColor = True
        Me.cmd2034.Visible = False
        '
        'cmd2028
        '
        Me.cmd2028.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2028.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2028.ForeColor = System.Drawing.Color.Black
        Me.cmd2028.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2028.Location = New System.Drawing.Point(198, 19)
        Me.cmd2028.Name = "cmd2028"
        Me.cmd2028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2028.Size = New System.Drawing.Size(46, 20)
        Me.cmd2028.TabIndex = 146
        Me.cmd2028.Text = "2028"
        Me.cmd2028.UseVisualStyleBackColor = True
        Me.cmd2028.Visible = False
        '
        'cmd2027
        '
        Me.cmd2027.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2027.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2027.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2027.ForeColor = System.Drawing.Color.Black
        Me.cmd2027.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2027.Location = New System.Drawing.Point(150, 330)
        Me.cmd2027.Name = "cmd2027"
        Me.cmd2027.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2027.Size = New System.Drawing.Size(46, 20)
        Me.cmd2027.TabIndex = 145
        Me.cmd2027.Text = "2027"
        Me.cmd2027.UseVisualStyleBackColor = True
        Me.cmd2027.Visible = False
        '
        'cmd2026
        '
        Me.cmd2026.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2026.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2026.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2026.ForeColor = System.Drawing.Color.Black
        Me.cmd2026.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2026.Location = New System.Drawing.Point(150, 304)
        Me.cmd2026.Name = "cmd2026"
        Me.cmd2026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2026.Size = New System.Drawing.Size(46, 20)
        Me.cmd2026.TabIndex = 144
        Me.cmd2026.Text = "2026"
        Me.cmd2026.UseVisualStyleBackColor = True
        Me.cmd2026.Visible = False
        '
        'cmd2025
        '
        Me.cmd2025.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2025.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2025.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2025.ForeColor = System.Drawing.Color.Black
        Me.cmd2025.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2025.Location = New System.Drawing.Point(150, 278)
        Me.cmd2025.Name = "cmd2025"
        Me.cmd2025.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2025.Size = New System.Drawing.Size(46, 20)
        Me.cmd2025.TabIndex = 143
        Me.cmd2025.Text = "2025"
        Me.cmd2025.UseVisualStyleBackColor = True
        Me.cmd2025.Visible = False
        '
        'cmd2024
        '
        Me.cmd2024.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2024.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2024.ForeColor = System.Drawing.Color.Black
        Me.cmd2024.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2024.Location = New System.Drawing.Point(150, 252)
        Me.cmd2024.Name = "cmd2024"
        Me.cmd2024.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2024.Size = New System.Drawing.Size(46, 20)
        Me.cmd2024.TabIndex = 142
        Me.cmd2024.Text = "2024"
        Me.cmd2024.UseVisualStyleBackColor = True
        Me.cmd2024.Visible = False
        '
        'cmd2023
        '
        Me.cmd2023.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2023.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2023.ForeColor = System.Drawing.Color.Black
        Me.cmd2023.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2023.Location = New System.Drawing.Point(150, 226)
        Me.cmd2023.Name = "cmd2023"
        Me.cmd2023.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2023.Size = New System.Drawing.Size(46, 20)
        Me.cmd2023.TabIndex = 141
        Me.cmd2023.Text = "2023"
        Me.cmd2023.UseVisualStyleBackColor = True
        Me.cmd2023.Visible = False
        '
        'cmd2022
        '
        Me.cmd2022.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2022.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2022.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2022.ForeColor = System.Drawing.Color.Black
        Me.cmd2022.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2022.Location = New System.Drawing.Point(150, 201)
        Me.cmd2022.Name = "cmd2022"
        Me.cmd2022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2022.Size = New System.Drawing.Size(46, 20)
        Me.cmd2022.TabIndex = 140
        Me.cmd2022.Text = "2022"
        Me.cmd2022.UseVisualStyleBackColor = True
        Me.cmd2022.Visible = False
        '
        'cmd2018
        '
        Me.cmd2018.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2018.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2018.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2018.ForeColor = System.Drawing.Color.Black
        Me.cmd2018.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2018.Location = New System.Drawing.Point(150, 96)
        Me.cmd2018.Name = "cmd2018"
        Me.cmd2018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2018.Size = New System.Drawing.Size(46, 20)
        Me.cmd2018.TabIndex = 136
        Me.cmd2018.Text = "2018"
        Me.cmd2018.UseVisualStyleBackColor = True
        Me.cmd2018.Visible = False
        '
        'cmd2017
        '
        Me.cmd2017.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2017.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2017.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2017.ForeColor = System.Drawing.Color.Black
        Me.cmd2017.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2017.Location = New System.Drawing.Point(150, 71)
        Me.cmd2017.Name = "cmd2017"
        Me.cmd2017.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2017.Size = New System.Drawing.Size(46, 20)
        Me.cmd2017.TabIndex = 135
        Me.cmd2017.Text = "2017"
        Me.cmd2017.UseVisualStyleBackColor = True
        Me.cmd2017.Visible = False
        '
        'cmd2016
        '
        Me.cmd2016.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2016.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2016.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2016.ForeColor = System.Drawing.Color.Black
        Me.cmd2016.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2016.Location = New System.Drawing.Point(150, 45)
        Me.cmd2016.Name = "cmd2016"
        Me.cmd2016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2016.Size = New System.Drawing.Size(46, 20)
        Me.cmd2016.TabIndex = 134
        Me.cmd2016.Text = "2016"
        Me.cmd2016.UseVisualStyleBackColor = True
        Me.cmd2016.Visible = False
        '
        'cmd2019
        '
        Me.cmd2019.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2019.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2019.ForeColor = System.Drawing.Color.Black
        Me.cmd2019.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2019.Location = New System.Drawing.Point(150, 123)
        Me.cmd2019.Name = "cmd2019"
        Me.cmd2019.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2019.Size = New System.Drawing.Size(46, 20)
        Me.cmd2019.TabIndex = 139
        Me.cmd2019.Text = "2019"
        Me.cmd2019.UseVisualStyleBackColor = True
        Me.cmd2019.Visible = False
        '
        'cmd2020
        '
        Me.cmd2020.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2020.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2020.ForeColor = System.Drawing.Color.Black
        Me.cmd2020.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2020.Location = New System.Drawing.Point(150, 149)
        Me.cmd2020.Name = "cmd2020"
        Me.cmd2020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2020.Size = New System.Drawing.Size(46, 20)
        Me.cmd2020.TabIndex = 138
        Me.cmd2020.Text = "2020"
        Me.cmd2020.UseVisualStyleBackColor = True
        Me.cmd2020.Visible = False
        '
        'cmd2021
        '
        Me.cmd2021.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2021.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2021.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2021.ForeColor = System.Drawing.Color.Black
        Me.cmd2021.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2021.Location = New System.Drawing.Point(150, 175)
        Me.cmd2021.Name = "cmd2021"
        Me.cmd2021.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2021.Size = New System.Drawing.Size(46, 20)
        Me.cmd2021.TabIndex = 137
        Me.cmd2021.Text = "2021"
        Me.cmd2021.UseVisualStyleBackColor = True
        Me.cmd2021.Visible = False
        '
        'cmd2015
        '
        Me.cmd2015.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2015.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2015.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2015.ForeColor = System.Drawing.Color.Black
        Me.cmd2015.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2015.Location = New System.Drawing.Point(150, 19)
        Me.cmd2015.Name = "cmd2015"
        Me.cmd2015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2015.Size = New System.Drawing.Size(46, 20)
        Me.cmd2015.TabIndex = 133
        Me.cmd2015.Text = "2015"
        Me.cmd2015.UseVisualStyleBackColor = True
        Me.cmd2015.Visible = False
        '
        'cmd2014
        '
        Me.cmd2014.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2014.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2014.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2014.ForeColor = System.Drawing.Color.Black
        Me.cmd2014.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2014.Location = New System.Drawing.Point(102, 330)
        Me.cmd2014.Name = "cmd2014"
        Me.cmd2014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2014.Size = New System.Drawing.Size(46, 20)
        Me.cmd2014.TabIndex = 132
        Me.cmd2014.Text = "2014"
        Me.cmd2014.UseVisualStyleBackColor = True
        '
        'cmd2013
        '
        Me.cmd2013.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2013.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2013.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2013.ForeColor = System.Drawing.Color.Black
        Me.cmd2013.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2013.Location = New System.Drawing.Point(102, 304)
        Me.cmd2013.Name = "cmd2013"
        Me.cmd2013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2013.Size = New System.Drawing.Size(46, 20)
        Me.cmd2013.TabIndex = 131
        Me.cmd2013.Text = "2013"
        Me.cmd2013.UseVisualStyleBackColor = True
        '
        'cmd2012
        '
        Me.cmd2012.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2012.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2012.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2012.ForeColor = System.Drawing.Color.Black
        Me.cmd2012.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2012.Location = New System.Drawing.Point(102, 278)
        Me.cmd2012.Name = "cmd2012"
        Me.cmd2012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2012.Size = New System.Drawing.Size(46, 20)
        Me.cmd2012.TabIndex = 130
        Me.cmd2012.Text = "2012"
        Me.cmd2012.UseVisualStyleBackColor = True
        '
        'cmd2011
        '
        Me.cmd2011.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2011.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2011.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2011.ForeColor = System.Drawing.Color.Black
        Me.cmd2011.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2011.Location = New System.Drawing.Point(102, 252)
        Me.cmd2011.Name = "cmd2011"
        Me.cmd2011.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2011.Size = New System.Drawing.Size(46, 20)
        Me.cmd2011.TabIndex = 129
        Me.cmd2011.Text = "2011"
        Me.cmd2011.UseVisualStyleBackColor = True
        '
        'cmd2010
        '
        Me.cmd2010.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2010.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2010.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2010.ForeColor = System.Drawing.Color.Black
        Me.cmd2010.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2010.Location = New System.Drawing.Point(102, 226)
        Me.cmd2010.Name = "cmd2010"
        Me.cmd2010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2010.Size = New System.Drawing.Size(46, 20)
        Me.cmd2010.TabIndex = 128
        Me.cmd2010.Text = "2010"
        Me.cmd2010.UseVisualStyleBackColor = True
        '
        'cmd2009
        '
        Me.cmd2009.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2009.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2009.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd2009.ForeColor = System.Drawing.Color.Black
        Me.cmd2009.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd2009.Location = New System.Drawing.Point(102, 201)
        Me.cmd2009.Name = "cmd2009"
        Me.cmd2009.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2009.Size = New System.Drawing.Size(46, 20)
        Me.cmd2009.TabIndex = 127
        Me.cmd2009.Text = "2009"
        Me.cmd2009.UseVisualStyleBackColor = True
        '
        'cmd1988
        '
        Me.cmd1988.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1988.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1988.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1988.ForeColor = System.Drawing.Color.Black
        Me.cmd1988.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1988.Location = New System.Drawing.Point(6, 330)
        Me.cmd1988.Name = "cmd1988"
        Me.cmd1988.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1988.Size = New System.Drawing.Size(46, 20)
        Me.cmd1988.TabIndex = 126
        Me.cmd1988.Text = "1988"
        Me.cmd1988.UseVisualStyleBackColor = True
        '
        'cmd1987
        '
        Me.cmd1987.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1987.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1987.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1987.ForeColor = System.Drawing.Color.Black
        Me.cmd1987.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1987.Location = New System.Drawing.Point(6, 304)
        Me.cmd1987.Name = "cmd1987"
        Me.cmd1987.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1987.Size = New System.Drawing.Size(46, 20)
        Me.cmd1987.TabIndex = 125
        Me.cmd1987.Text = "1987"
        Me.cmd1987.UseVisualStyleBackColor = True
        '
        'cmd1986
        '
        Me.cmd1986.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1986.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1986.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1986.ForeColor = System.Drawing.Color.Black
        Me.cmd1986.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1986.Location = New System.Drawing.Point(6, 278)
        Me.cmd1986.Name = "cmd1986"
        Me.cmd1986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1986.Size = New System.Drawing.Size(46, 20)
        Me.cmd1986.TabIndex = 124
        Me.cmd1986.Text = "1986"
        Me.cmd1986.UseVisualStyleBackColor = True
        '
        'cmd1985
        '
        Me.cmd1985.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1985.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1985.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1985.ForeColor = System.Drawing.Color.Black
        Me.cmd1985.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1985.Location = New System.Drawing.Point(6, 252)
        Me.cmd1985.Name = "cmd1985"
        Me.cmd1985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1985.Size = New System.Drawing.Size(46, 20)
        Me.cmd1985.TabIndex = 123
        Me.cmd1985.Text = "1985"
        Me.cmd1985.UseVisualStyleBackColor = True
        '
        'cmd1984
        '
        Me.cmd1984.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1984.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1984.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1984.ForeColor = System.Drawing.Color.Black
        Me.cmd1984.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1984.Location = New System.Drawing.Point(6, 226)
        Me.cmd1984.Name = "cmd1984"
        Me.cmd1984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1984.Size = New System.Drawing.Size(46, 20)
        Me.cmd1984.TabIndex = 122
        Me.cmd1984.Text = "1984"
        Me.cmd1984.UseVisualStyleBackColor = True
        '
        'cmd1983
        '
        Me.cmd1983.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1983.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1983.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1983.ForeColor = System.Drawing.Color.Black
        Me.cmd1983.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1983.Location = New System.Drawing.Point(6, 200)
        Me.cmd1983.Name = "cmd1983"
        Me.cmd1983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1983.Size = New System.Drawing.Size(46, 20)
        Me.cmd1983.TabIndex = 121
        Me.cmd1983.Text = "1983"
        Me.cmd1983.UseVisualStyleBackColor = True
        '
        'cmd1982
        '
        Me.cmd1982.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1982.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1982.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1982.ForeColor = System.Drawing.Color.Black
        Me.cmd1982.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1982.Location = New System.Drawing.Point(6, 174)
        Me.cmd1982.Name = "cmd1982"
        Me.cmd1982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1982.Size = New System.Drawing.Size(46, 20)
        Me.cmd1982.TabIndex = 120
        Me.cmd1982.Text = "1982"
        Me.cmd1982.UseVisualStyleBackColor = True
        '
        'cmd1981
        '
        Me.cmd1981.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1981.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1981.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1981.ForeColor = System.Drawing.Color.Black
        Me.cmd1981.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1981.Location = New System.Drawing.Point(6, 148)
        Me.cmd1981.Name = "cmd1981"
        Me.cmd1981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1981.Size = New System.Drawing.Size(46, 20)
        Me.cmd1981.TabIndex = 119
        Me.cmd1981.Text = "1981"
        Me.cmd1981.UseVisualStyleBackColor = True
        '
        'cmd1980
        '
        Me.cmd1980.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1980.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1980.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1980.ForeColor = System.Drawing.Color.Black
        Me.cmd1980.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1980.Location = New System.Drawing.Point(6, 122)
        Me.cmd1980.Name = "cmd1980"
        Me.cmd1980.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1980.Size = New System.Drawing.Size(46, 20)
        Me.cmd1980.TabIndex = 118
        Me.cmd1980.Text = "1980"
        Me.cmd1980.UseVisualStyleBackColor = True
        '
        'cmd1979
        '
        Me.cmd1979.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1979.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1979.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1979.ForeColor = System.Drawing.Color.Black
        Me.cmd1979.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1979.Location = New System.Drawing.Point(6, 96)
        Me.cmd1979.Name = "cmd1979"
        Me.cmd1979.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1979.Size = New System.Drawing.Size(46, 20)
        Me.cmd1979.TabIndex = 117
        Me.cmd1979.Text = "1979"
        Me.cmd1979.UseVisualStyleBackColor = True
        '
        'cmd1978
        '
        Me.cmd1978.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1978.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1978.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1978.ForeColor = System.Drawing.Color.Black
        Me.cmd1978.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1978.Location = New System.Drawing.Point(6, 71)
        Me.cmd1978.Name = "cmd1978"
        Me.cmd1978.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1978.Size = New System.Drawing.Size(46, 20)
        Me.cmd1978.TabIndex = 116
        Me.cmd1978.Text = "1978"
        Me.cmd1978.UseVisualStyleBackColor = True
        '
        'cmd1977
        '
        Me.cmd1977.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1977.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1977.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmd1977.ForeColor = System.Drawing.Color.Black
        Me.cmd1977.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmd1977.Location = New System.Drawing.Point(6, 45)
        Me.cmd1977.Name = "cmd1977"
        Me.cmd1977.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

#End Region
End Class
