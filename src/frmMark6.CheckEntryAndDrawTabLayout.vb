Option Strict Off
Option Explicit On
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
		Me.cmdPass2003.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2003.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2003.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2003.Location = New System.Drawing.Point(101, 39)
		Me.cmdPass2003.Name = "cmdPass2003"
		Me.cmdPass2003.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2003.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2003.TabIndex = 133
		Me.cmdPass2003.Text = "2003"
		Me.cmdPass2003.UseVisualStyleBackColor = True
		Me.cmdPass2002.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2002.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2002.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2002.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2002.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2002.Location = New System.Drawing.Point(101, 16)
		Me.cmdPass2002.Name = "cmdPass2002"
		Me.cmdPass2002.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2002.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2002.TabIndex = 132
		Me.cmdPass2002.Text = "2002"
		Me.cmdPass2002.UseVisualStyleBackColor = True
		Me.cmdPass2001.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2001.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2001.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2001.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2001.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2001.Location = New System.Drawing.Point(53, 290)
		Me.cmdPass2001.Name = "cmdPass2001"
		Me.cmdPass2001.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2001.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2001.TabIndex = 131
		Me.cmdPass2001.Text = "2001"
		Me.cmdPass2001.UseVisualStyleBackColor = True
		Me.cmdPass1990.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass1990.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass1990.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass1990.ForeColor = System.Drawing.Color.Black
		Me.cmdPass1990.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass1990.Location = New System.Drawing.Point(53, 39)
		Me.cmdPass1990.Name = "cmdPass1990"
		Me.cmdPass1990.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass1990.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass1990.TabIndex = 130
		Me.cmdPass1990.Text = "1990"
		Me.cmdPass1990.UseVisualStyleBackColor = True
		Me.cmdPass2000.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2000.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2000.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2000.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2000.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2000.Location = New System.Drawing.Point(53, 267)
		Me.cmdPass2000.Name = "cmdPass2000"
		Me.cmdPass2000.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2000.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2000.TabIndex = 129
		Me.cmdPass2000.Text = "2000"
		Me.cmdPass2000.UseVisualStyleBackColor = True
		Me.cmdPass1989.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass1989.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass1989.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass1989.ForeColor = System.Drawing.Color.Black
		Me.cmdPass1989.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass1989.Location = New System.Drawing.Point(53, 16)
		Me.cmdPass1989.Name = "cmdPass1989"
		Me.cmdPass1989.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass1989.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass1989.TabIndex = 118
		Me.cmdPass1989.Text = "1989"
		Me.cmdPass1989.UseVisualStyleBackColor = True
		Me.cmdPass2006.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2006.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2006.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2006.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2006.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2006.Location = New System.Drawing.Point(101, 108)
		Me.cmdPass2006.Name = "cmdPass2006"
		Me.cmdPass2006.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2006.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2006.TabIndex = 144
		Me.cmdPass2006.Text = "2006"
		Me.cmdPass2006.UseVisualStyleBackColor = True
		Me.cmdPass2007.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2007.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2007.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2007.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2007.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2007.Location = New System.Drawing.Point(101, 131)
		Me.cmdPass2007.Name = "cmdPass2007"
		Me.cmdPass2007.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2007.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2007.TabIndex = 144
		Me.cmdPass2007.Text = "2007"
		Me.cmdPass2007.UseVisualStyleBackColor = True
		Me.cmdPass2008.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cmdPass2008.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdPass2008.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdPass2008.ForeColor = System.Drawing.Color.Black
		Me.cmdPass2008.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdPass2008.Location = New System.Drawing.Point(101, 154)
		Me.cmdPass2008.Name = "cmdPass2008"
		Me.cmdPass2008.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdPass2008.Size = New System.Drawing.Size(46, 20)
		Me.cmdPass2008.TabIndex = 144
		Me.cmdPass2008.Text = "2008"
		Me.cmdPass2008.UseVisualStyleBackColor = True
		Me.grpResult.Controls.Add(Me.cmdCompGen)
		Me.grpResult.Controls.Add(Me.lblDraw)
		Me.grpResult.Controls.Add(Me.lblCheckYear)
		Me.grpResult.Controls.Add(Me.cboCheckDraw)
		Me.grpResult.Controls.Add(Me.cboCheckYear)
		Me.grpResult.Controls.Add(Me.txtResult1)
		Me.grpResult.Controls.Add(Me.txtResult2)
		Me.grpResult.Controls.Add(Me.txtResult3)
		Me.grpResult.Controls.Add(Me.txtResult4)
		Me.grpResult.Controls.Add(Me.txtResult5)
		Me.grpResult.Controls.Add(Me.txtResult6)
		Me.grpResult.Controls.Add(Me.txtResult7)
		Me.grpResult.Controls.Add(Me.lblPlus)
		Me.grpResult.Controls.Add(Me.cboStartYear)
		Me.grpResult.Controls.Add(Me.lblCheckPeriod)
		Me.grpResult.Controls.Add(Me.lblTo)
		Me.grpResult.Controls.Add(Me.cboEndYear)
		Me.grpResult.Controls.Add(Me.cboStartDraw)
		Me.grpResult.Controls.Add(Me.cboEndDraw)
		Me.grpResult.Controls.Add(Me.btnLastDraw)
		Me.grpResult.Controls.Add(Me.picCalculator)
		Me.grpResult.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpResult.ForeColor = System.Drawing.Color.Blue
		Me.grpResult.Location = New System.Drawing.Point(8, 5)
		Me.grpResult.Name = "grpResult"
		Me.grpResult.Size = New System.Drawing.Size(563, 90)
		Me.grpResult.TabIndex = 73
		Me.grpResult.TabStop = False
		Me.grpResult.Text = "對獎號碼"
		Me.cmdCompGen.BackColor = System.Drawing.SystemColors.Control
		Me.cmdCompGen.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdCompGen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdCompGen.ForeColor = System.Drawing.Color.Black
		Me.cmdCompGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdCompGen.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdCompGen.Location = New System.Drawing.Point(484, 12)
		Me.cmdCompGen.Name = "cmdCompGen"
		Me.cmdCompGen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdCompGen.Size = New System.Drawing.Size(69, 20)
		Me.cmdCompGen.TabIndex = 147
		Me.cmdCompGen.Text = "電腦攪珠"
		Me.cmdCompGen.UseVisualStyleBackColor = True
		Me.lblDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblDraw.ForeColor = System.Drawing.Color.Black
		Me.lblDraw.Location = New System.Drawing.Point(290, 12)
		Me.lblDraw.Name = "lblDraw"
		Me.lblDraw.Size = New System.Drawing.Size(40, 20)
		Me.lblDraw.TabIndex = 85
		Me.lblDraw.Text = "期數:"
		Me.lblDraw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblCheckYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblCheckYear.ForeColor = System.Drawing.Color.Black
		Me.lblCheckYear.Location = New System.Drawing.Point(86, 12)
		Me.lblCheckYear.Name = "lblCheckYear"
		Me.lblCheckYear.Size = New System.Drawing.Size(131, 20)
		Me.lblCheckYear.TabIndex = 84
		Me.lblCheckYear.Text = "真實記錄  開獎年份:"
		Me.lblCheckYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cboCheckDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboCheckDraw.Enabled = False
		Me.cboCheckDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboCheckDraw.ForeColor = System.Drawing.Color.Black
		Me.cboCheckDraw.IntegralHeight = False
		Me.cboCheckDraw.ItemHeight = 15
		Me.cboCheckDraw.Items.AddRange(New Object(){"未選期數"})
		Me.cboCheckDraw.Location = New System.Drawing.Point(330, 11)
		Me.cboCheckDraw.MaxDropDownItems = 15
		Me.cboCheckDraw.Name = "cboCheckDraw"
		Me.cboCheckDraw.Size = New System.Drawing.Size(72, 23)
		Me.cboCheckDraw.TabIndex = 83
		Me.cboCheckDraw.Text = "未選期數"
		Me.cboCheckYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboCheckYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboCheckYear.ForeColor = System.Drawing.Color.Black
		Me.cboCheckYear.Items.AddRange(New Object(){"未選年份", "2009年", "2008年", "2007年", "2006年", "2005年", "2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
		Me.cboCheckYear.Location = New System.Drawing.Point(217, 11)
		Me.cboCheckYear.MaxDropDownItems = 15
		Me.cboCheckYear.Name = "cboCheckYear"
		Me.cboCheckYear.Size = New System.Drawing.Size(73, 23)
		Me.cboCheckYear.TabIndex = 82
		Me.cboCheckYear.Text = "未選年份"
		Me.lblPlus.BackColor = System.Drawing.SystemColors.Control
		Me.lblPlus.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPlus.ForeColor = System.Drawing.Color.Black
		Me.lblPlus.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblPlus.Location = New System.Drawing.Point(443, 33)
		Me.lblPlus.Name = "lblPlus"
		Me.lblPlus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPlus.Size = New System.Drawing.Size(41, 26)
		Me.lblPlus.TabIndex = 80
		Me.lblPlus.Text = "+"
		Me.lblPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cboStartYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboStartYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboStartYear.ForeColor = System.Drawing.Color.Black
		Me.cboStartYear.Items.AddRange(New Object(){"2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
		Me.cboStartYear.Location = New System.Drawing.Point(217, 64)
		Me.cboStartYear.MaxDropDownItems = 15
		Me.cboStartYear.Name = "cboStartYear"
		Me.cboStartYear.Size = New System.Drawing.Size(70, 23)
		Me.cboStartYear.TabIndex = 82
		Me.cboStartYear.Text = "1976年"
		Me.lblCheckPeriod.BackColor = System.Drawing.SystemColors.Control
		Me.lblCheckPeriod.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblCheckPeriod.ForeColor = System.Drawing.Color.Black
		Me.lblCheckPeriod.Location = New System.Drawing.Point(86, 66)
		Me.lblCheckPeriod.Name = "lblCheckPeriod"
		Me.lblCheckPeriod.Size = New System.Drawing.Size(131, 20)
		Me.lblCheckPeriod.TabIndex = 84
		Me.lblCheckPeriod.Text = "真實記錄  自選時期:"
		Me.lblCheckPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblTo.Font = New System.Drawing.Font("微軟正黑體", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblTo.ForeColor = System.Drawing.Color.Black
		Me.lblTo.Location = New System.Drawing.Point(378, 66)
		Me.lblTo.Name = "lblTo"
		Me.lblTo.Size = New System.Drawing.Size(17, 20)
		Me.lblTo.TabIndex = 84
		Me.lblTo.Text = "至"
		Me.lblTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.cboEndYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboEndYear.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboEndYear.ForeColor = System.Drawing.Color.Black
		Me.cboEndYear.Items.AddRange(New Object(){"2004年", "2003年", "2002年", "2001年", "2000年", "1999年", "1998年", "1997年", "1996年", "1995年", "1994年", "1993年", "1992年", "1991年", "1990年", "1989年", "1988年", "1987年", "1986年", "1985年", "1984年", "1983年", "1982年", "1981年", "1980年", "1979年", "1978年", "1977年", "1976年"})
		Me.cboEndYear.Location = New System.Drawing.Point(402, 64)
		Me.cboEndYear.MaxDropDownItems = 15
		Me.cboEndYear.Name = "cboEndYear"
		Me.cboEndYear.Size = New System.Drawing.Size(70, 23)
		Me.cboEndYear.TabIndex = 82
		Me.cboEndYear.Text = "2004年"
		Me.cboStartDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboStartDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboStartDraw.ForeColor = System.Drawing.Color.Black
		Me.cboStartDraw.IntegralHeight = False
		Me.cboStartDraw.ItemHeight = 15
		Me.cboStartDraw.Items.AddRange(New Object(){"未選期數", "015期", "014期", "013期", "012期", "011期", "010期", "009期", "008期", "007期", "006期", "005期", "004期", "003期", "002期", "001期"})
		Me.cboStartDraw.Location = New System.Drawing.Point(290, 64)
		Me.cboStartDraw.MaxDropDownItems = 15
		Me.cboStartDraw.Name = "cboStartDraw"
		Me.cboStartDraw.Size = New System.Drawing.Size(80, 23)
		Me.cboStartDraw.TabIndex = 83
		Me.cboStartDraw.Text = "未選期數"
		Me.cboEndDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.cboEndDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cboEndDraw.ForeColor = System.Drawing.Color.Black
		Me.cboEndDraw.IntegralHeight = False
		Me.cboEndDraw.ItemHeight = 15
		Me.cboEndDraw.Items.AddRange(New Object(){"未選期數", "015期", "014期", "013期", "012期", "011期", "010期", "009期", "008期", "007期", "006期", "005期", "004期", "003期", "002期", "001期"})
		Me.cboEndDraw.Location = New System.Drawing.Point(473, 64)
		Me.cboEndDraw.MaxDropDownItems = 15
		Me.cboEndDraw.Name = "cboEndDraw"
		Me.cboEndDraw.Size = New System.Drawing.Size(80, 23)
		Me.cboEndDraw.TabIndex = 83
		Me.cboEndDraw.Text = "未選期數"
		Me.btnLastDraw.BackColor = System.Drawing.SystemColors.Control
		Me.btnLastDraw.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnLastDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnLastDraw.ForeColor = System.Drawing.Color.Black
		Me.btnLastDraw.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLastDraw.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.btnLastDraw.Location = New System.Drawing.Point(410, 12)
		Me.btnLastDraw.Name = "btnLastDraw"
		Me.btnLastDraw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnLastDraw.Size = New System.Drawing.Size(70, 20)
		Me.btnLastDraw.TabIndex = 147
		Me.btnLastDraw.Text = "最新一期"
		Me.btnLastDraw.UseVisualStyleBackColor = True
		Me.picCalculator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!)
		Me.picCalculator.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.picCalculator.Image = CType(resources.GetObject("picCalculator.Image"), System.Drawing.Image)
		Me.picCalculator.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.picCalculator.Location = New System.Drawing.Point(8, 17)
		Me.picCalculator.Name = "picCalculator"
		Me.picCalculator.Size = New System.Drawing.Size(73, 67)
		Me.picCalculator.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picCalculator.TabIndex = 146
		Me.picCalculator.TabStop = False
		Me.grpWin.BackColor = System.Drawing.SystemColors.Control
		Me.grpWin.Controls.Add(Me.lblWin)
		Me.grpWin.Controls.Add(Me.lbl1st)
		Me.grpWin.Controls.Add(Me.lbl2nd)
		Me.grpWin.Controls.Add(Me.lbl3rd)
		Me.grpWin.Controls.Add(Me.lbl4th)
		Me.grpWin.Controls.Add(Me.lbl5th)
		Me.grpWin.Controls.Add(Me.lbl6th)
		Me.grpWin.Controls.Add(Me.lbl7th)
		Me.grpWin.Controls.Add(Me.lblPrincipal)
		Me.grpWin.Controls.Add(Me.lblWinLose)
		Me.grpWin.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpWin.ForeColor = System.Drawing.Color.Blue
		Me.grpWin.Location = New System.Drawing.Point(660, 123)
		Me.grpWin.Name = "grpWin"
		Me.grpWin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.grpWin.Size = New System.Drawing.Size(209, 297)
		Me.grpWin.TabIndex = 87
		Me.grpWin.TabStop = False
		Me.grpWin.Text = "中獎金額"
		Me.lblWin.BackColor = System.Drawing.Color.Black
		Me.lblWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblWin.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWin.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblWin.ForeColor = System.Drawing.Color.White
		Me.lblWin.Image = CType(resources.GetObject("lblWin.Image"), System.Drawing.Image)
		Me.lblWin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblWin.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblWin.Location = New System.Drawing.Point(8, 201)
		Me.lblWin.Name = "lblWin"
		Me.lblWin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWin.Size = New System.Drawing.Size(193, 25)
		Me.lblWin.TabIndex = 95
		Me.lblWin.Text = "獎金$ 0"
		Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl1st.BackColor = System.Drawing.Color.Black
		Me.lbl1st.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl1st.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl1st.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl1st.ForeColor = System.Drawing.Color.White
		Me.lbl1st.Image = CType(resources.GetObject("lbl1st.Image"), System.Drawing.Image)
		Me.lbl1st.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl1st.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl1st.Location = New System.Drawing.Point(8, 13)
		Me.lbl1st.Name = "lbl1st"
		Me.lbl1st.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl1st.Size = New System.Drawing.Size(193, 27)
		Me.lbl1st.TabIndex = 88
		Me.lbl1st.Text = "頭獎: 0"
		Me.lbl1st.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl2nd.BackColor = System.Drawing.Color.Black
		Me.lbl2nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl2nd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl2nd.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl2nd.ForeColor = System.Drawing.Color.White
		Me.lbl2nd.Image = CType(resources.GetObject("lbl2nd.Image"), System.Drawing.Image)
		Me.lbl2nd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl2nd.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl2nd.Location = New System.Drawing.Point(8, 39)
		Me.lbl2nd.Name = "lbl2nd"
		Me.lbl2nd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl2nd.Size = New System.Drawing.Size(193, 26)
		Me.lbl2nd.TabIndex = 89
		Me.lbl2nd.Text = "二獎: 0"
		Me.lbl2nd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl3rd.BackColor = System.Drawing.Color.Black
		Me.lbl3rd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl3rd.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl3rd.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl3rd.ForeColor = System.Drawing.Color.White
		Me.lbl3rd.Image = CType(resources.GetObject("lbl3rd.Image"), System.Drawing.Image)
		Me.lbl3rd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl3rd.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl3rd.Location = New System.Drawing.Point(8, 65)
		Me.lbl3rd.Name = "lbl3rd"
		Me.lbl3rd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl3rd.Size = New System.Drawing.Size(193, 26)
		Me.lbl3rd.TabIndex = 90
		Me.lbl3rd.Text = "三獎: 0"
		Me.lbl3rd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl4th.BackColor = System.Drawing.Color.Black
		Me.lbl4th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl4th.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl4th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl4th.ForeColor = System.Drawing.Color.White
		Me.lbl4th.Image = CType(resources.GetObject("lbl4th.Image"), System.Drawing.Image)
		Me.lbl4th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl4th.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl4th.Location = New System.Drawing.Point(8, 90)
		Me.lbl4th.Name = "lbl4th"
		Me.lbl4th.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl4th.Size = New System.Drawing.Size(193, 27)
		Me.lbl4th.TabIndex = 91
		Me.lbl4th.Text = "四獎: 0"
		Me.lbl4th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl5th.BackColor = System.Drawing.Color.Black
		Me.lbl5th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl5th.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl5th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl5th.ForeColor = System.Drawing.Color.White
		Me.lbl5th.Image = CType(resources.GetObject("lbl5th.Image"), System.Drawing.Image)
		Me.lbl5th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl5th.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl5th.Location = New System.Drawing.Point(8, 116)
		Me.lbl5th.Name = "lbl5th"
		Me.lbl5th.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl5th.Size = New System.Drawing.Size(193, 27)
		Me.lbl5th.TabIndex = 92
		Me.lbl5th.Text = "五獎: 0"
		Me.lbl5th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl6th.BackColor = System.Drawing.Color.Black
		Me.lbl6th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl6th.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl6th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl6th.ForeColor = System.Drawing.Color.White
		Me.lbl6th.Image = CType(resources.GetObject("lbl6th.Image"), System.Drawing.Image)
		Me.lbl6th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl6th.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl6th.Location = New System.Drawing.Point(8, 142)
		Me.lbl6th.Name = "lbl6th"
		Me.lbl6th.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl6th.Size = New System.Drawing.Size(193, 27)
		Me.lbl6th.TabIndex = 93
		Me.lbl6th.Text = "六獎: 0"
		Me.lbl6th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl7th.BackColor = System.Drawing.Color.Black
		Me.lbl7th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl7th.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl7th.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lbl7th.ForeColor = System.Drawing.Color.White
		Me.lbl7th.Image = CType(resources.GetObject("lbl7th.Image"), System.Drawing.Image)
		Me.lbl7th.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl7th.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lbl7th.Location = New System.Drawing.Point(8, 168)
		Me.lbl7th.Name = "lbl7th"
		Me.lbl7th.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl7th.Size = New System.Drawing.Size(193, 27)
		Me.lbl7th.TabIndex = 94
		Me.lbl7th.Text = "七獎: 0"
		Me.lbl7th.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblPrincipal.BackColor = System.Drawing.Color.Black
		Me.lblPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblPrincipal.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPrincipal.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblPrincipal.ForeColor = System.Drawing.Color.White
		Me.lblPrincipal.Image = CType(resources.GetObject("lblPrincipal.Image"), System.Drawing.Image)
		Me.lblPrincipal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblPrincipal.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblPrincipal.Location = New System.Drawing.Point(8, 233)
		Me.lblPrincipal.Name = "lblPrincipal"
		Me.lblPrincipal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPrincipal.Size = New System.Drawing.Size(193, 27)
		Me.lblPrincipal.TabIndex = 96
		Me.lblPrincipal.Text = "本金$ 0"
		Me.lblPrincipal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblWinLose.BackColor = System.Drawing.Color.Black
		Me.lblWinLose.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblWinLose.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWinLose.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.lblWinLose.ForeColor = System.Drawing.Color.White
		Me.lblWinLose.Image = CType(resources.GetObject("lblWinLose.Image"), System.Drawing.Image)
		Me.lblWinLose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblWinLose.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.lblWinLose.Location = New System.Drawing.Point(8, 265)
		Me.lblWinLose.Name = "lblWinLose"
		Me.lblWinLose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWinLose.Size = New System.Drawing.Size(193, 26)
		Me.lblWinLose.TabIndex = 96
		Me.lblWinLose.Text = "利潤$ 0"
		Me.lblWinLose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._tabMark6_TabPage3.Controls.Add(Me.grpLastDraw)
		Me._tabMark6_TabPage3.Controls.Add(Me.grpRefrence)
		Me._tabMark6_TabPage3.Controls.Add(Me.grpUpdate)
		Me._tabMark6_TabPage3.Controls.Add(Me.grpGraph1)
		Me._tabMark6_TabPage3.Controls.Add(Me.grpPassResult)
		Me._tabMark6_TabPage3.Controls.Add(Me.grpYear)
		Me._tabMark6_TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me._tabMark6_TabPage3.ForeColor = System.Drawing.Color.Blue
		Me._tabMark6_TabPage3.Location = New System.Drawing.Point(4, 22)
		Me._tabMark6_TabPage3.Name = "_tabMark6_TabPage3"
		Me._tabMark6_TabPage3.Size = New System.Drawing.Size(874, 421)
		Me._tabMark6_TabPage3.TabIndex = 2
		Me._tabMark6_TabPage3.Text = "攪珠結果 及 派彩"
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw2)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw1)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw3)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw4)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw5)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw6)
		Me.grpLastDraw.Controls.Add(Me.imgLastDraw7)
		Me.grpLastDraw.Controls.Add(Me.imgLastDrawPlus)
		Me.grpLastDraw.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpLastDraw.ForeColor = System.Drawing.Color.Blue
		Me.grpLastDraw.Location = New System.Drawing.Point(8, 7)
		Me.grpLastDraw.Name = "grpLastDraw"
		Me.grpLastDraw.Size = New System.Drawing.Size(252, 39)
		Me.grpLastDraw.TabIndex = 201
		Me.grpLastDraw.TabStop = False
		Me.grpLastDraw.Text = "最新一期攪珠結果"
		Me.imgLastDraw2.Image = CType(resources.GetObject("imgLastDraw2.Image"), System.Drawing.Image)
		Me.imgLastDraw2.Location = New System.Drawing.Point(45, 13)
		Me.imgLastDraw2.Name = "imgLastDraw2"
		Me.imgLastDraw2.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw2.TabIndex = 0
		Me.imgLastDraw2.TabStop = False
		Me.imgLastDraw1.Image = CType(resources.GetObject("imgLastDraw1.Image"), System.Drawing.Image)
		Me.imgLastDraw1.Location = New System.Drawing.Point(15, 13)
		Me.imgLastDraw1.Name = "imgLastDraw1"
		Me.imgLastDraw1.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw1.TabIndex = 0
		Me.imgLastDraw1.TabStop = False
		Me.imgLastDraw3.Image = CType(resources.GetObject("imgLastDraw3.Image"), System.Drawing.Image)
		Me.imgLastDraw3.Location = New System.Drawing.Point(75, 13)
		Me.imgLastDraw3.Name = "imgLastDraw3"
		Me.imgLastDraw3.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw3.TabIndex = 0
		Me.imgLastDraw3.TabStop = False
		Me.imgLastDraw4.Image = CType(resources.GetObject("imgLastDraw4.Image"), System.Drawing.Image)
		Me.imgLastDraw4.Location = New System.Drawing.Point(105, 13)
		Me.imgLastDraw4.Name = "imgLastDraw4"
		Me.imgLastDraw4.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw4.TabIndex = 0
		Me.imgLastDraw4.TabStop = False
		Me.imgLastDraw5.Image = CType(resources.GetObject("imgLastDraw5.Image"), System.Drawing.Image)
		Me.imgLastDraw5.Location = New System.Drawing.Point(136, 13)
		Me.imgLastDraw5.Name = "imgLastDraw5"
		Me.imgLastDraw5.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw5.TabIndex = 0
		Me.imgLastDraw5.TabStop = False
		Me.imgLastDraw6.Image = CType(resources.GetObject("imgLastDraw6.Image"), System.Drawing.Image)
		Me.imgLastDraw6.Location = New System.Drawing.Point(166, 13)
		Me.imgLastDraw6.Name = "imgLastDraw6"
		Me.imgLastDraw6.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw6.TabIndex = 0
		Me.imgLastDraw6.TabStop = False
		Me.imgLastDraw7.Image = CType(resources.GetObject("imgLastDraw7.Image"), System.Drawing.Image)
		Me.imgLastDraw7.Location = New System.Drawing.Point(210, 13)
		Me.imgLastDraw7.Name = "imgLastDraw7"
		Me.imgLastDraw7.Size = New System.Drawing.Size(25, 25)
		Me.imgLastDraw7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.imgLastDraw7.TabIndex = 0
		Me.imgLastDraw7.TabStop = False
		Me.imgLastDrawPlus.BackColor = System.Drawing.SystemColors.Control
		Me.imgLastDrawPlus.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgLastDrawPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.imgLastDrawPlus.ForeColor = System.Drawing.Color.Black
		Me.imgLastDrawPlus.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.imgLastDrawPlus.Location = New System.Drawing.Point(191, 13)
		Me.imgLastDrawPlus.Name = "imgLastDrawPlus"
		Me.imgLastDrawPlus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.imgLastDrawPlus.Size = New System.Drawing.Size(24, 20)
		Me.imgLastDrawPlus.TabIndex = 81
		Me.imgLastDrawPlus.Text = "+"
		Me.imgLastDrawPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.grpRefrence.Controls.Add(Me.img12Animals)
		Me.grpRefrence.Controls.Add(Me.btnSameWeekday)
		Me.grpRefrence.Controls.Add(Me.nudPassWeekdayYear)
		Me.grpRefrence.Controls.Add(Me.nudPassWeekday)
		Me.grpRefrence.Controls.Add(Me.btnSameLastDigit)
		Me.grpRefrence.Controls.Add(Me.nudPassYear)
		Me.grpRefrence.Controls.Add(Me.btnSameDrawNumber)
		Me.grpRefrence.Controls.Add(Me.nudPassResult)
		Me.grpRefrence.Controls.Add(Me.nudPassDigit)
		Me.grpRefrence.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpRefrence.ForeColor = System.Drawing.Color.Blue
		Me.grpRefrence.Location = New System.Drawing.Point(266, 7)
		Me.grpRefrence.Name = "grpRefrence"
		Me.grpRefrence.Size = New System.Drawing.Size(603, 39)
		Me.grpRefrence.TabIndex = 199
		Me.grpRefrence.TabStop = False
		Me.grpRefrence.Text = "小參考"
		Me.img12Animals.BackColor = System.Drawing.Color.Transparent
		Me.img12Animals.Image = CType(resources.GetObject("img12Animals.Image"), System.Drawing.Image)
		Me.img12Animals.Location = New System.Drawing.Point(555, 0)
		Me.img12Animals.Name = "img12Animals"
		Me.img12Animals.Size = New System.Drawing.Size(40, 40)
		Me.img12Animals.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.img12Animals.TabIndex = 205
		Me.img12Animals.TabStop = False
		Me.btnSameWeekday.BackColor = System.Drawing.SystemColors.Control
		Me.btnSameWeekday.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnSameWeekday.ForeColor = System.Drawing.Color.Black
		Me.btnSameWeekday.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnSameWeekday.Location = New System.Drawing.Point(359, 13)
		Me.btnSameWeekday.Name = "btnSameWeekday"
		Me.btnSameWeekday.Size = New System.Drawing.Size(154, 23)
		Me.btnSameWeekday.TabIndex = 262
		Me.btnSameWeekday.Text = "所有1976年星期日期數"
		Me.btnSameWeekday.UseVisualStyleBackColor = True
		Me.nudPassWeekdayYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudPassWeekdayYear.Location = New System.Drawing.Point(480, 13)
		Me.nudPassWeekdayYear.Maximum = New Decimal(New Integer(){2006, 0, 0, 0})
		Me.nudPassWeekdayYear.Minimum = New Decimal(New Integer(){1976, 0, 0, 0})
		Me.nudPassWeekdayYear.Name = "nudPassWeekdayYear"
		Me.nudPassWeekdayYear.Size = New System.Drawing.Size(48, 22)
		Me.nudPassWeekdayYear.TabIndex = 264
		Me.nudPassWeekdayYear.Value = New Decimal(New Integer(){1976, 0, 0, 0})
		Me.nudPassWeekday.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudPassWeekday.Location = New System.Drawing.Point(495, 13)
		Me.nudPassWeekday.Maximum = New Decimal(New Integer(){7, 0, 0, 0})
		Me.nudPassWeekday.Minimum = New Decimal(New Integer(){1, 0, 0, 0})
		Me.nudPassWeekday.Name = "nudPassWeekday"
		Me.nudPassWeekday.Size = New System.Drawing.Size(49, 22)
		Me.nudPassWeekday.TabIndex = 263
		Me.nudPassWeekday.Value = New Decimal(New Integer(){3, 0, 0, 0})
		Me.btnSameLastDigit.BackColor = System.Drawing.SystemColors.Control
		Me.btnSameLastDigit.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnSameLastDigit.ForeColor = System.Drawing.Color.Black
		Me.btnSameLastDigit.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnSameLastDigit.Location = New System.Drawing.Point(185, 13)
		Me.btnSameLastDigit.Name = "btnSameLastDigit"
		Me.btnSameLastDigit.Size = New System.Drawing.Size(135, 23)
		Me.btnSameLastDigit.TabIndex = 129
		Me.btnSameLastDigit.Text = "所有1976年1字尾期數"
		Me.btnSameLastDigit.UseVisualStyleBackColor = True
		Me.nudPassYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudPassYear.Location = New System.Drawing.Point(287, 13)
		Me.nudPassYear.Maximum = New Decimal(New Integer(){2006, 0, 0, 0})
		Me.nudPassYear.Minimum = New Decimal(New Integer(){1976, 0, 0, 0})
		Me.nudPassYear.Name = "nudPassYear"
		Me.nudPassYear.Size = New System.Drawing.Size(48, 22)
		Me.nudPassYear.TabIndex = 261
		Me.nudPassYear.Value = New Decimal(New Integer(){1976, 0, 0, 0})
		Me.btnSameDrawNumber.BackColor = System.Drawing.SystemColors.Control
		Me.btnSameDrawNumber.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnSameDrawNumber.ForeColor = System.Drawing.Color.Black
		Me.btnSameDrawNumber.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
		Me.btnSameDrawNumber.Location = New System.Drawing.Point(8, 13)
		Me.btnSameDrawNumber.Name = "btnSameDrawNumber"
		Me.btnSameDrawNumber.Size = New System.Drawing.Size(154, 23)
		Me.btnSameDrawNumber.TabIndex = 129
		Me.btnSameDrawNumber.Text = "所有第001期的攪珠結果"
		Me.btnSameDrawNumber.UseVisualStyleBackColor = True
		Me.nudPassResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudPassResult.Location = New System.Drawing.Point(41, 13)
		Me.nudPassResult.Maximum = New Decimal(New Integer(){156, 0, 0, 0})
		Me.nudPassResult.Minimum = New Decimal(New Integer(){1, 0, 0, 0})
		Me.nudPassResult.Name = "nudPassResult"
		Me.nudPassResult.Size = New System.Drawing.Size(136, 22)
		Me.nudPassResult.TabIndex = 261
		Me.nudPassResult.Value = New Decimal(New Integer(){1, 0, 0, 0})
		Me.nudPassDigit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nudPassDigit.Location = New System.Drawing.Point(302, 13)
		Me.nudPassDigit.Maximum = New Decimal(New Integer(){9, 0, 0, 0})
		Me.nudPassDigit.Name = "nudPassDigit"
		Me.nudPassDigit.Size = New System.Drawing.Size(49, 22)
		Me.nudPassDigit.TabIndex = 261
		Me.nudPassDigit.Value = New Decimal(New Integer(){1, 0, 0, 0})
		Me.grpUpdate.Controls.Add(Me.cmdSavePass)
		Me.grpUpdate.Controls.Add(Me.btnLiveUpdate)
		Me.grpUpdate.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpUpdate.ForeColor = System.Drawing.Color.Blue
		Me.grpUpdate.Location = New System.Drawing.Point(266, 370)
		Me.grpUpdate.Name = "grpUpdate"
		Me.grpUpdate.Size = New System.Drawing.Size(179, 44)
		Me.grpUpdate.TabIndex = 199
		Me.grpUpdate.TabStop = False
		Me.grpUpdate.Text = "其他功能"
		Me.cmdSavePass.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSavePass.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSavePass.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.cmdSavePass.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.cmdSavePass.ForeColor = System.Drawing.Color.Black
		Me.cmdSavePass.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.cmdSavePass.ImageIndex = 8
		Me.cmdSavePass.ImageList = Me.ImageListButton24
		Me.cmdSavePass.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.cmdSavePass.Location = New System.Drawing.Point(92, 13)
		Me.cmdSavePass.Name = "cmdSavePass"
		Me.cmdSavePass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSavePass.Size = New System.Drawing.Size(80, 26)
		Me.cmdSavePass.TabIndex = 130
		Me.cmdSavePass.Text = "儲存"
		Me.cmdSavePass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.cmdSavePass.UseVisualStyleBackColor = True
		Me.btnLiveUpdate.BackColor = System.Drawing.SystemColors.Control
		Me.btnLiveUpdate.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.btnLiveUpdate.ForeColor = System.Drawing.Color.Black
		Me.btnLiveUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLiveUpdate.ImageIndex = 12
		Me.btnLiveUpdate.ImageList = Me.ImageListButton24
		Me.btnLiveUpdate.Location = New System.Drawing.Point(8, 13)
		Me.btnLiveUpdate.Name = "btnLiveUpdate"
		Me.btnLiveUpdate.Size = New System.Drawing.Size(80, 26)
		Me.btnLiveUpdate.TabIndex = 129
		Me.btnLiveUpdate.Text = "更新"
		Me.btnLiveUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.ToolTip1.SetToolTip(Me.btnLiveUpdate, "為你連到伺服器檢查有沒有新記錄")
		Me.btnLiveUpdate.UseVisualStyleBackColor = True
		Me.grpGraph1.Controls.Add(Me.btnSeperateGraph)
		Me.grpGraph1.Controls.Add(Me.btnLast20Draws)
		Me.grpGraph1.Controls.Add(Me.btnTwoInSameDraw)
		Me.grpGraph1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
		Me.grpGraph1.ForeColor = System.Drawing.Color.Blue
		Me.grpGraph1.Location = New System.Drawing.Point(451, 370)
		Me.grpGraph1.Name = "grpGraph1"
	End Sub
#End Region 
End Class
