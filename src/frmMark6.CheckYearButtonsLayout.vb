Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.nudManyCheck.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.grpCheckYear.Controls.Add(Me.cmdPass2040)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2039)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2038)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2037)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2036)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2035)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2034)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2030)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2029)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2028)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2031)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2032)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2033)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2027)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2026)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2025)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2024)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2023)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2022)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2021)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2017)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2016)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2015)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2014)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2013)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2012)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2018)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2019)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2020)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2011)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2010)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2009)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1983)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1988)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1987)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1986)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1985)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1984)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1982)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1981)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1980)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1979)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1978)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1977)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1976)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2005)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1999)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1998)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1997)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1996)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1995)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1994)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1993)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1992)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1991)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2004)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2003)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2002)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2001)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1990)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2000)
        Me.grpCheckYear.Controls.Add(Me.cmdPass1989)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2006)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2007)
        Me.grpCheckYear.Controls.Add(Me.cmdPass2008)
        Me.grpCheckYear.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.grpCheckYear.ForeColor = System.Drawing.Color.Blue
        Me.grpCheckYear.Location = New System.Drawing.Point(10, 98)
        Me.grpCheckYear.Name = "grpCheckYear"
        Me.grpCheckYear.Size = New System.Drawing.Size(251, 322)
        Me.grpCheckYear.TabIndex = 145
        Me.grpCheckYear.TabStop = False
        Me.grpCheckYear.Text = "全年真實攪珠結果對獎"
        '
        'cmdPass2040
        '
        Me.cmdPass2040.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2040.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2040.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2040.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2040.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2040.Location = New System.Drawing.Point(197, 290)
        Me.cmdPass2040.Name = "cmdPass2040"
        Me.cmdPass2040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2040.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2040.TabIndex = 182
        Me.cmdPass2040.Text = "2040"
        Me.cmdPass2040.UseVisualStyleBackColor = True
        Me.cmdPass2040.Visible = False
        '
        'cmdPass2039
        '
        Me.cmdPass2039.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2039.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2039.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2039.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2039.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2039.Location = New System.Drawing.Point(197, 267)
        Me.cmdPass2039.Name = "cmdPass2039"
        Me.cmdPass2039.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2039.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2039.TabIndex = 181
        Me.cmdPass2039.Text = "2039"
        Me.cmdPass2039.UseVisualStyleBackColor = True
        Me.cmdPass2039.Visible = False
        '
        'cmdPass2038
        '
        Me.cmdPass2038.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2038.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2038.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2038.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2038.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2038.Location = New System.Drawing.Point(197, 244)
        Me.cmdPass2038.Name = "cmdPass2038"
        Me.cmdPass2038.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2038.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2038.TabIndex = 183
        Me.cmdPass2038.Text = "2038"
        Me.cmdPass2038.UseVisualStyleBackColor = True
        Me.cmdPass2038.Visible = False
        '
        'cmdPass2037
        '
        Me.cmdPass2037.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2037.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2037.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2037.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2037.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2037.Location = New System.Drawing.Point(197, 223)
        Me.cmdPass2037.Name = "cmdPass2037"
        Me.cmdPass2037.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2037.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2037.TabIndex = 185
        Me.cmdPass2037.Text = "2037"
        Me.cmdPass2037.UseVisualStyleBackColor = True
        Me.cmdPass2037.Visible = False
        '
        'cmdPass2036
        '
        Me.cmdPass2036.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2036.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2036.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2036.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2036.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2036.Location = New System.Drawing.Point(197, 200)
        Me.cmdPass2036.Name = "cmdPass2036"
        Me.cmdPass2036.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2036.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2036.TabIndex = 184
        Me.cmdPass2036.Text = "2036"
        Me.cmdPass2036.UseVisualStyleBackColor = True
        Me.cmdPass2036.Visible = False
        '
        'cmdPass2035
        '
        Me.cmdPass2035.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2035.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2035.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2035.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2035.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2035.Location = New System.Drawing.Point(197, 177)
        Me.cmdPass2035.Name = "cmdPass2035"
        Me.cmdPass2035.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2035.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2035.TabIndex = 180
        Me.cmdPass2035.Text = "2035"
        Me.cmdPass2035.UseVisualStyleBackColor = True
        Me.cmdPass2035.Visible = False
        '
        'cmdPass2034
        '
        Me.cmdPass2034.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2034.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2034.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2034.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2034.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2034.Location = New System.Drawing.Point(197, 154)
        Me.cmdPass2034.Name = "cmdPass2034"
        Me.cmdPass2034.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2034.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2034.TabIndex = 179
        Me.cmdPass2034.Text = "2034"
        Me.cmdPass2034.UseVisualStyleBackColor = True
        Me.cmdPass2034.Visible = False
        '
        'cmdPass2030
        '
        Me.cmdPass2030.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2030.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2030.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2030.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2030.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2030.Location = New System.Drawing.Point(197, 62)
        Me.cmdPass2030.Name = "cmdPass2030"
        Me.cmdPass2030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2030.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2030.TabIndex = 177
        Me.cmdPass2030.Text = "2030"
        Me.cmdPass2030.UseVisualStyleBackColor = True
        Me.cmdPass2030.Visible = False
        '
        'cmdPass2029
        '
        Me.cmdPass2029.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2029.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2029.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2029.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2029.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2029.Location = New System.Drawing.Point(197, 39)
        Me.cmdPass2029.Name = "cmdPass2029"
        Me.cmdPass2029.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2029.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2029.TabIndex = 174
        Me.cmdPass2029.Text = "2029"
        Me.cmdPass2029.UseVisualStyleBackColor = True
        Me.cmdPass2029.Visible = False
        '
        'cmdPass2028
        '
        Me.cmdPass2028.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2028.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2028.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2028.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2028.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2028.Location = New System.Drawing.Point(197, 16)
        Me.cmdPass2028.Name = "cmdPass2028"
        Me.cmdPass2028.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2028.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2028.TabIndex = 173
        Me.cmdPass2028.Text = "2028"
        Me.cmdPass2028.UseVisualStyleBackColor = True
        Me.cmdPass2028.Visible = False
        '
        'cmdPass2031
        '
        Me.cmdPass2031.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2031.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2031.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2031.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2031.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2031.Location = New System.Drawing.Point(197, 85)
        Me.cmdPass2031.Name = "cmdPass2031"
        Me.cmdPass2031.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2031.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2031.TabIndex = 175
        Me.cmdPass2031.Text = "2031"
        Me.cmdPass2031.UseVisualStyleBackColor = True
        Me.cmdPass2031.Visible = False
        '
        'cmdPass2032
        '
        Me.cmdPass2032.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2032.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2032.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2032.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2032.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2032.Location = New System.Drawing.Point(197, 108)
        Me.cmdPass2032.Name = "cmdPass2032"
        Me.cmdPass2032.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2032.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2032.TabIndex = 176
        Me.cmdPass2032.Text = "2032"
        Me.cmdPass2032.UseVisualStyleBackColor = True
        Me.cmdPass2032.Visible = False
        '
        'cmdPass2033
        '
        Me.cmdPass2033.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2033.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2033.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2033.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2033.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2033.Location = New System.Drawing.Point(197, 131)
        Me.cmdPass2033.Name = "cmdPass2033"
        Me.cmdPass2033.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2033.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2033.TabIndex = 178
        Me.cmdPass2033.Text = "2033"
        Me.cmdPass2033.UseVisualStyleBackColor = True
        Me.cmdPass2033.Visible = False
        '
        'cmdPass2027
        '
        Me.cmdPass2027.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2027.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2027.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2027.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2027.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2027.Location = New System.Drawing.Point(149, 290)
        Me.cmdPass2027.Name = "cmdPass2027"
        Me.cmdPass2027.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2027.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2027.TabIndex = 172
        Me.cmdPass2027.Text = "2027"
        Me.cmdPass2027.UseVisualStyleBackColor = True
        Me.cmdPass2027.Visible = False
        '
        'cmdPass2026
        '
        Me.cmdPass2026.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2026.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2026.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2026.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2026.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2026.Location = New System.Drawing.Point(149, 267)
        Me.cmdPass2026.Name = "cmdPass2026"
        Me.cmdPass2026.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2026.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2026.TabIndex = 172
        Me.cmdPass2026.Text = "2026"
        Me.cmdPass2026.UseVisualStyleBackColor = True
        Me.cmdPass2026.Visible = False
        '
        'cmdPass2025
        '
        Me.cmdPass2025.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2025.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2025.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2025.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2025.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2025.Location = New System.Drawing.Point(149, 244)
        Me.cmdPass2025.Name = "cmdPass2025"
        Me.cmdPass2025.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2025.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2025.TabIndex = 172
        Me.cmdPass2025.Text = "2025"
        Me.cmdPass2025.UseVisualStyleBackColor = True
        Me.cmdPass2025.Visible = False
        '
        'cmdPass2024
        '
        Me.cmdPass2024.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2024.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2024.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2024.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2024.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2024.Location = New System.Drawing.Point(149, 223)
        Me.cmdPass2024.Name = "cmdPass2024"
        Me.cmdPass2024.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2024.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2024.TabIndex = 172
        Me.cmdPass2024.Text = "2024"
        Me.cmdPass2024.UseVisualStyleBackColor = True
        Me.cmdPass2024.Visible = False
        '
        'cmdPass2023
        '
        Me.cmdPass2023.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2023.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2023.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2023.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2023.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2023.Location = New System.Drawing.Point(149, 200)
        Me.cmdPass2023.Name = "cmdPass2023"
        Me.cmdPass2023.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2023.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2023.TabIndex = 172
        Me.cmdPass2023.Text = "2023"
        Me.cmdPass2023.UseVisualStyleBackColor = True
        Me.cmdPass2023.Visible = False
        '
        'cmdPass2022
        '
        Me.cmdPass2022.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2022.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2022.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2022.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2022.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2022.Location = New System.Drawing.Point(149, 177)
        Me.cmdPass2022.Name = "cmdPass2022"
        Me.cmdPass2022.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2022.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2022.TabIndex = 171
        Me.cmdPass2022.Text = "2022"
        Me.cmdPass2022.UseVisualStyleBackColor = True
        Me.cmdPass2022.Visible = False
        '
        'cmdPass2021
        '
        Me.cmdPass2021.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2021.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2021.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2021.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2021.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2021.Location = New System.Drawing.Point(149, 154)
        Me.cmdPass2021.Name = "cmdPass2021"
        Me.cmdPass2021.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2021.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2021.TabIndex = 170
        Me.cmdPass2021.Text = "2021"
        Me.cmdPass2021.UseVisualStyleBackColor = True
        Me.cmdPass2021.Visible = False
        '
        'cmdPass2017
        '
        Me.cmdPass2017.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2017.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2017.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2017.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2017.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2017.Location = New System.Drawing.Point(149, 62)
        Me.cmdPass2017.Name = "cmdPass2017"
        Me.cmdPass2017.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2017.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2017.TabIndex = 168
        Me.cmdPass2017.Text = "2017"
        Me.cmdPass2017.UseVisualStyleBackColor = True
        Me.cmdPass2017.Visible = False
        '
        'cmdPass2016
        '
        Me.cmdPass2016.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2016.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2016.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2016.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2016.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2016.Location = New System.Drawing.Point(149, 39)
        Me.cmdPass2016.Name = "cmdPass2016"
        Me.cmdPass2016.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2016.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2016.TabIndex = 165
        Me.cmdPass2016.Text = "2016"
        Me.cmdPass2016.UseVisualStyleBackColor = True
        Me.cmdPass2016.Visible = False
        '
        'cmdPass2015
        '
        Me.cmdPass2015.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2015.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2015.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2015.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2015.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2015.Location = New System.Drawing.Point(149, 16)
        Me.cmdPass2015.Name = "cmdPass2015"
        Me.cmdPass2015.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2015.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2015.TabIndex = 164
        Me.cmdPass2015.Text = "2015"
        Me.cmdPass2015.UseVisualStyleBackColor = True
        Me.cmdPass2015.Visible = False
        '
        'cmdPass2014
        '
        Me.cmdPass2014.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2014.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2014.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2014.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2014.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2014.Location = New System.Drawing.Point(101, 290)
        Me.cmdPass2014.Name = "cmdPass2014"
        Me.cmdPass2014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2014.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2014.TabIndex = 163
        Me.cmdPass2014.Text = "2014"
        Me.cmdPass2014.UseVisualStyleBackColor = True
        '
        'cmdPass2013
        '
        Me.cmdPass2013.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2013.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2013.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2013.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2013.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2013.Location = New System.Drawing.Point(101, 267)
        Me.cmdPass2013.Name = "cmdPass2013"
        Me.cmdPass2013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2013.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2013.TabIndex = 162
        Me.cmdPass2013.Text = "2013"
        Me.cmdPass2013.UseVisualStyleBackColor = True
        '
        'cmdPass2012
        '
        Me.cmdPass2012.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2012.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2012.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2012.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2012.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2012.Location = New System.Drawing.Point(101, 244)
        Me.cmdPass2012.Name = "cmdPass2012"
        Me.cmdPass2012.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2012.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2012.TabIndex = 161
        Me.cmdPass2012.Text = "2012"
        Me.cmdPass2012.UseVisualStyleBackColor = True
        '
        'cmdPass2018
        '
        Me.cmdPass2018.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2018.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2018.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2018.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2018.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2018.Location = New System.Drawing.Point(149, 85)
        Me.cmdPass2018.Name = "cmdPass2018"
        Me.cmdPass2018.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2018.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2018.TabIndex = 166
        Me.cmdPass2018.Text = "2018"
        Me.cmdPass2018.UseVisualStyleBackColor = True
        Me.cmdPass2018.Visible = False
        '
        'cmdPass2019
        '
        Me.cmdPass2019.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2019.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2019.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2019.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2019.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2019.Location = New System.Drawing.Point(149, 108)
        Me.cmdPass2019.Name = "cmdPass2019"
        Me.cmdPass2019.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2019.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2019.TabIndex = 167
        Me.cmdPass2019.Text = "2019"
        Me.cmdPass2019.UseVisualStyleBackColor = True
        Me.cmdPass2019.Visible = False
        '
        'cmdPass2020
        '
        Me.cmdPass2020.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2020.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2020.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2020.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2020.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2020.Location = New System.Drawing.Point(149, 131)
        Me.cmdPass2020.Name = "cmdPass2020"
        Me.cmdPass2020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2020.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2020.TabIndex = 169
        Me.cmdPass2020.Text = "2020"
        Me.cmdPass2020.UseVisualStyleBackColor = True
        Me.cmdPass2020.Visible = False
        '
        'cmdPass2011
        '
        Me.cmdPass2011.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2011.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2011.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2011.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2011.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2011.Location = New System.Drawing.Point(101, 223)
        Me.cmdPass2011.Name = "cmdPass2011"
        Me.cmdPass2011.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2011.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2011.TabIndex = 160
        Me.cmdPass2011.Text = "2011"
        Me.cmdPass2011.UseVisualStyleBackColor = True
        '
        'cmdPass2010
        '
        Me.cmdPass2010.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2010.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2010.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2010.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2010.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2010.Location = New System.Drawing.Point(101, 200)
        Me.cmdPass2010.Name = "cmdPass2010"
        Me.cmdPass2010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2010.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2010.TabIndex = 159
        Me.cmdPass2010.Text = "2010"
        Me.cmdPass2010.UseVisualStyleBackColor = True
        '
        'cmdPass2009
        '
        Me.cmdPass2009.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2009.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2009.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2009.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2009.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2009.Location = New System.Drawing.Point(101, 177)
        Me.cmdPass2009.Name = "cmdPass2009"
        Me.cmdPass2009.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2009.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2009.TabIndex = 158
        Me.cmdPass2009.Text = "2009"
        Me.cmdPass2009.UseVisualStyleBackColor = True
        '
        'cmdPass1983
        '
        Me.cmdPass1983.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1983.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1983.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1983.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1983.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1983.Location = New System.Drawing.Point(5, 175)
        Me.cmdPass1983.Name = "cmdPass1983"
        Me.cmdPass1983.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1983.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1983.TabIndex = 157
        Me.cmdPass1983.Text = "1983"
        Me.cmdPass1983.UseVisualStyleBackColor = True
        '
        'cmdPass1988
        '
        Me.cmdPass1988.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1988.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1988.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1988.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1988.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1988.Location = New System.Drawing.Point(5, 290)
        Me.cmdPass1988.Name = "cmdPass1988"
        Me.cmdPass1988.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1988.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1988.TabIndex = 156
        Me.cmdPass1988.Text = "1988"
        Me.cmdPass1988.UseVisualStyleBackColor = True
        '
        'cmdPass1987
        '
        Me.cmdPass1987.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1987.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1987.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1987.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1987.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1987.Location = New System.Drawing.Point(5, 267)
        Me.cmdPass1987.Name = "cmdPass1987"
        Me.cmdPass1987.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1987.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1987.TabIndex = 155
        Me.cmdPass1987.Text = "1987"
        Me.cmdPass1987.UseVisualStyleBackColor = True
        '
        'cmdPass1986
        '
        Me.cmdPass1986.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1986.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1986.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1986.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1986.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1986.Location = New System.Drawing.Point(5, 244)
        Me.cmdPass1986.Name = "cmdPass1986"
        Me.cmdPass1986.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1986.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1986.TabIndex = 154
        Me.cmdPass1986.Text = "1986"
        Me.cmdPass1986.UseVisualStyleBackColor = True
        '
        'cmdPass1985
        '
        Me.cmdPass1985.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1985.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1985.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1985.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1985.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1985.Location = New System.Drawing.Point(5, 221)
        Me.cmdPass1985.Name = "cmdPass1985"
        Me.cmdPass1985.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1985.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1985.TabIndex = 153
        Me.cmdPass1985.Text = "1985"
        Me.cmdPass1985.UseVisualStyleBackColor = True
        '
        'cmdPass1984
        '
        Me.cmdPass1984.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1984.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1984.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1984.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1984.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1984.Location = New System.Drawing.Point(5, 198)
        Me.cmdPass1984.Name = "cmdPass1984"
        Me.cmdPass1984.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1984.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1984.TabIndex = 152
        Me.cmdPass1984.Text = "1984"
        Me.cmdPass1984.UseVisualStyleBackColor = True
        '
        'cmdPass1982
        '
        Me.cmdPass1982.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1982.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1982.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1982.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1982.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1982.Location = New System.Drawing.Point(5, 152)
        Me.cmdPass1982.Name = "cmdPass1982"
        Me.cmdPass1982.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1982.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1982.TabIndex = 151
        Me.cmdPass1982.Text = "1982"
        Me.cmdPass1982.UseVisualStyleBackColor = True
        '
        'cmdPass1981
        '
        Me.cmdPass1981.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1981.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1981.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1981.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1981.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1981.Location = New System.Drawing.Point(5, 129)
        Me.cmdPass1981.Name = "cmdPass1981"
        Me.cmdPass1981.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1981.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1981.TabIndex = 150
        Me.cmdPass1981.Text = "1981"
        Me.cmdPass1981.UseVisualStyleBackColor = True
        '
        'cmdPass1980
        '
        Me.cmdPass1980.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1980.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1980.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1980.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1980.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1980.Location = New System.Drawing.Point(5, 106)
        Me.cmdPass1980.Name = "cmdPass1980"
        Me.cmdPass1980.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1980.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1980.TabIndex = 149
        Me.cmdPass1980.Text = "1980"
        Me.cmdPass1980.UseVisualStyleBackColor = True
        '
        'cmdPass1979
        '
        Me.cmdPass1979.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1979.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1979.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1979.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1979.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1979.Location = New System.Drawing.Point(5, 83)
        Me.cmdPass1979.Name = "cmdPass1979"
        Me.cmdPass1979.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1979.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1979.TabIndex = 148
        Me.cmdPass1979.Text = "1979"
        Me.cmdPass1979.UseVisualStyleBackColor = True
        '
        'cmdPass1978
        '
        Me.cmdPass1978.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1978.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1978.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1978.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1978.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1978.Location = New System.Drawing.Point(5, 61)
        Me.cmdPass1978.Name = "cmdPass1978"
        Me.cmdPass1978.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1978.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1978.TabIndex = 147
        Me.cmdPass1978.Text = "1978"
        Me.cmdPass1978.UseVisualStyleBackColor = True
        '
        'cmdPass1977
        '
        Me.cmdPass1977.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1977.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1977.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1977.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1977.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1977.Location = New System.Drawing.Point(5, 39)
        Me.cmdPass1977.Name = "cmdPass1977"
        Me.cmdPass1977.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1977.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1977.TabIndex = 146
        Me.cmdPass1977.Text = "1977"
        Me.cmdPass1977.UseVisualStyleBackColor = True
        '
        'cmdPass1976
        '
        Me.cmdPass1976.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1976.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1976.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1976.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1976.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1976.Location = New System.Drawing.Point(5, 16)
        Me.cmdPass1976.Name = "cmdPass1976"
        Me.cmdPass1976.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1976.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1976.TabIndex = 145
        Me.cmdPass1976.Text = "1976"
        Me.cmdPass1976.UseVisualStyleBackColor = True
        '
        'cmdPass2005
        '
        Me.cmdPass2005.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2005.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2005.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2005.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2005.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2005.Location = New System.Drawing.Point(101, 85)
        Me.cmdPass2005.Name = "cmdPass2005"
        Me.cmdPass2005.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2005.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2005.TabIndex = 144
        Me.cmdPass2005.Text = "2005"
        Me.cmdPass2005.UseVisualStyleBackColor = True
        '
        'cmdPass1999
        '
        Me.cmdPass1999.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1999.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1999.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1999.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1999.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1999.Location = New System.Drawing.Point(53, 245)
        Me.cmdPass1999.Name = "cmdPass1999"
        Me.cmdPass1999.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1999.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1999.TabIndex = 143
        Me.cmdPass1999.Text = "1999"
        Me.cmdPass1999.UseVisualStyleBackColor = True
        '
        'cmdPass1998
        '
        Me.cmdPass1998.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1998.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1998.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1998.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1998.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1998.Location = New System.Drawing.Point(53, 222)
        Me.cmdPass1998.Name = "cmdPass1998"
        Me.cmdPass1998.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1998.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1998.TabIndex = 142
        Me.cmdPass1998.Text = "1998"
        Me.cmdPass1998.UseVisualStyleBackColor = True
        '
        'cmdPass1997
        '
        Me.cmdPass1997.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1997.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1997.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1997.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1997.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1997.Location = New System.Drawing.Point(53, 199)
        Me.cmdPass1997.Name = "cmdPass1997"
        Me.cmdPass1997.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1997.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1997.TabIndex = 141
        Me.cmdPass1997.Text = "1997"
        Me.cmdPass1997.UseVisualStyleBackColor = True
        '
        'cmdPass1996
        '
        Me.cmdPass1996.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1996.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1996.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1996.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1996.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1996.Location = New System.Drawing.Point(53, 176)
        Me.cmdPass1996.Name = "cmdPass1996"
        Me.cmdPass1996.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1996.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1996.TabIndex = 140
        Me.cmdPass1996.Text = "1996"
        Me.cmdPass1996.UseVisualStyleBackColor = True
        '
        'cmdPass1995
        '
        Me.cmdPass1995.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1995.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1995.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1995.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1995.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1995.Location = New System.Drawing.Point(53, 153)
        Me.cmdPass1995.Name = "cmdPass1995"
        Me.cmdPass1995.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1995.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1995.TabIndex = 139
        Me.cmdPass1995.Text = "1995"
        Me.cmdPass1995.UseVisualStyleBackColor = True
        '
        'cmdPass1994
        '
        Me.cmdPass1994.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1994.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1994.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1994.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1994.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1994.Location = New System.Drawing.Point(53, 130)
        Me.cmdPass1994.Name = "cmdPass1994"
        Me.cmdPass1994.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1994.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1994.TabIndex = 138
        Me.cmdPass1994.Text = "1994"
        Me.cmdPass1994.UseVisualStyleBackColor = True
        '
        'cmdPass1993
        '
        Me.cmdPass1993.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1993.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1993.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1993.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1993.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1993.Location = New System.Drawing.Point(53, 107)
        Me.cmdPass1993.Name = "cmdPass1993"
        Me.cmdPass1993.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1993.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1993.TabIndex = 137
        Me.cmdPass1993.Text = "1993"
        Me.cmdPass1993.UseVisualStyleBackColor = True
        '
        'cmdPass1992
        '
        Me.cmdPass1992.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1992.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1992.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1992.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1992.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1992.Location = New System.Drawing.Point(53, 84)
        Me.cmdPass1992.Name = "cmdPass1992"
        Me.cmdPass1992.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1992.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1992.TabIndex = 136
        Me.cmdPass1992.Text = "1992"
        Me.cmdPass1992.UseVisualStyleBackColor = True
        '
        'cmdPass1991
        '
        Me.cmdPass1991.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass1991.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass1991.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass1991.ForeColor = System.Drawing.Color.Black
        Me.cmdPass1991.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass1991.Location = New System.Drawing.Point(53, 61)
        Me.cmdPass1991.Name = "cmdPass1991"
        Me.cmdPass1991.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass1991.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass1991.TabIndex = 135
        Me.cmdPass1991.Text = "1991"
        Me.cmdPass1991.UseVisualStyleBackColor = True
        '
        'cmdPass2004
        '
        Me.cmdPass2004.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2004.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPass2004.Font = New Font("微軟正黑體", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPass2004.ForeColor = System.Drawing.Color.Black
        Me.cmdPass2004.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPass2004.Location = New System.Drawing.Point(101, 62)
        Me.cmdPass2004.Name = "cmdPass2004"
        Me.cmdPass2004.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPass2004.Size = New System.Drawing.Size(46, 20)
        Me.cmdPass2004.TabIndex = 134
        Me.cmdPass2004.Text = "2004"
        Me.cmdPass2004.UseVisualStyleBackColor = True
        '
        'cmdPass2003
        '
        Me.cmdPass2003.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPass2003.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

End Class
