Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        Me.imgAnalysis24.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysis24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis24.TabIndex = 28
        Me.imgAnalysis24.TabStop = False
        Me.imgAnalysis21.Image = CType(resources.GetObject("imgAnalysis21.Image"), System.Drawing.Image)
        Me.imgAnalysis21.Location = New System.Drawing.Point(6, 109)
        Me.imgAnalysis21.Name = "imgAnalysis21"
        Me.imgAnalysis21.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis21.TabIndex = 25
        Me.imgAnalysis21.TabStop = False
        Me.imgAnalysis19.Image = CType(resources.GetObject("imgAnalysis19.Image"), System.Drawing.Image)
        Me.imgAnalysis19.Location = New System.Drawing.Point(228, 87)
        Me.imgAnalysis19.Name = "imgAnalysis19"
        Me.imgAnalysis19.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysis19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis19.TabIndex = 24
        Me.imgAnalysis19.TabStop = False
        Me.imgAnalysis20.Image = CType(resources.GetObject("imgAnalysis20.Image"), System.Drawing.Image)
        Me.imgAnalysis20.Location = New System.Drawing.Point(303, 87)
        Me.imgAnalysis20.Name = "imgAnalysis20"
        Me.imgAnalysis20.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis20.TabIndex = 26
        Me.imgAnalysis20.TabStop = False
        Me.imgAnalysis8.Image = CType(resources.GetObject("imgAnalysis8.Image"), System.Drawing.Image)
        Me.imgAnalysis8.Location = New System.Drawing.Point(154, 42)
        Me.imgAnalysis8.Name = "imgAnalysis8"
        Me.imgAnalysis8.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis8.TabIndex = 14
        Me.imgAnalysis8.TabStop = False
        Me.imgAnalysis7.Image = CType(resources.GetObject("imgAnalysis7.Image"), System.Drawing.Image)
        Me.imgAnalysis7.Location = New System.Drawing.Point(80, 42)
        Me.imgAnalysis7.Name = "imgAnalysis7"
        Me.imgAnalysis7.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis7.TabIndex = 12
        Me.imgAnalysis7.TabStop = False
        Me.imgAnalysis9.Image = CType(resources.GetObject("imgAnalysis9.Image"), System.Drawing.Image)
        Me.imgAnalysis9.Location = New System.Drawing.Point(228, 42)
        Me.imgAnalysis9.Name = "imgAnalysis9"
        Me.imgAnalysis9.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysis9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis9.TabIndex = 13
        Me.imgAnalysis9.TabStop = False
        Me.imgAnalysis5.Image = CType(resources.GetObject("imgAnalysis5.Image"), System.Drawing.Image)
        Me.imgAnalysis5.Location = New System.Drawing.Point(303, 20)
        Me.imgAnalysis5.Name = "imgAnalysis5"
        Me.imgAnalysis5.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis5.TabIndex = 11
        Me.imgAnalysis5.TabStop = False
        Me.imgAnalysis4.Image = CType(resources.GetObject("imgAnalysis4.Image"), System.Drawing.Image)
        Me.imgAnalysis4.Location = New System.Drawing.Point(228, 20)
        Me.imgAnalysis4.Name = "imgAnalysis4"
        Me.imgAnalysis4.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysis4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis4.TabIndex = 9
        Me.imgAnalysis4.TabStop = False
        Me.imgAnalysis6.Image = CType(resources.GetObject("imgAnalysis6.Image"), System.Drawing.Image)
        Me.imgAnalysis6.Location = New System.Drawing.Point(6, 42)
        Me.imgAnalysis6.Name = "imgAnalysis6"
        Me.imgAnalysis6.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis6.TabIndex = 10
        Me.imgAnalysis6.TabStop = False
        Me.imgAnalysis3.Image = CType(resources.GetObject("imgAnalysis3.Image"), System.Drawing.Image)
        Me.imgAnalysis3.Location = New System.Drawing.Point(154, 20)
        Me.imgAnalysis3.Name = "imgAnalysis3"
        Me.imgAnalysis3.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis3.TabIndex = 8
        Me.imgAnalysis3.TabStop = False
        Me.imgAnalysis1.Image = CType(resources.GetObject("imgAnalysis1.Image"), System.Drawing.Image)
        Me.imgAnalysis1.Location = New System.Drawing.Point(6, 20)
        Me.imgAnalysis1.Name = "imgAnalysis1"
        Me.imgAnalysis1.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis1.TabIndex = 7
        Me.imgAnalysis1.TabStop = False
        Me.imgAnalysis2.Image = CType(resources.GetObject("imgAnalysis2.Image"), System.Drawing.Image)
        Me.imgAnalysis2.Location = New System.Drawing.Point(80, 20)
        Me.imgAnalysis2.Name = "imgAnalysis2"
        Me.imgAnalysis2.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis2.TabIndex = 8
        Me.imgAnalysis2.TabStop = False
        Me._tabMark6_TabPage7.Controls.Add(Me.grpPrizeDiv)
        Me._tabMark6_TabPage7.Controls.Add(Me.grpHistory)
        Me._tabMark6_TabPage7.Controls.Add(Me.grpTelephone)
        Me._tabMark6_TabPage7.Controls.Add(Me.grpTime)
        Me._tabMark6_TabPage7.Controls.Add(Me.grpProbability)
        Me._tabMark6_TabPage7.Location = New System.Drawing.Point(4, 22)
        Me._tabMark6_TabPage7.Name = "_tabMark6_TabPage7"
        Me._tabMark6_TabPage7.Size = New System.Drawing.Size(874, 421)
        Me._tabMark6_TabPage7.TabIndex = 5
        Me._tabMark6_TabPage7.Text = "相關資訊"
        Me.grpPrizeDiv.Controls.Add(Me.lblPrizeDiv)
        Me.grpPrizeDiv.Controls.Add(Me.txtPrizeDiv)
        Me.grpPrizeDiv.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpPrizeDiv.ForeColor = System.Drawing.Color.Blue
        Me.grpPrizeDiv.Location = New System.Drawing.Point(8, 281)
        Me.grpPrizeDiv.Name = "grpPrizeDiv"
        Me.grpPrizeDiv.Size = New System.Drawing.Size(861, 139)
        Me.grpPrizeDiv.TabIndex = 208
        Me.grpPrizeDiv.TabStop = False
        Me.grpPrizeDiv.Text = "獎金基金分配"
        Me.lblPrizeDiv.BackColor = System.Drawing.Color.Blue
        Me.lblPrizeDiv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPrizeDiv.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.lblPrizeDiv.ForeColor = System.Drawing.Color.White
        Me.lblPrizeDiv.Image = CType(resources.GetObject("lblPrizeDiv.Image"), System.Drawing.Image)
        Me.lblPrizeDiv.Location = New System.Drawing.Point(8, 13)
        Me.lblPrizeDiv.Name = "lblPrizeDiv"
        Me.lblPrizeDiv.Size = New System.Drawing.Size(847, 120)
        Me.lblPrizeDiv.TabIndex = 1
        Me.lblPrizeDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtPrizeDiv.AcceptsReturn = True
        Me.txtPrizeDiv.BackColor = System.Drawing.SystemColors.Info
        Me.txtPrizeDiv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrizeDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrizeDiv.ForeColor = System.Drawing.Color.Black
        Me.txtPrizeDiv.Location = New System.Drawing.Point(8, 13)
        Me.txtPrizeDiv.MaxLength = 0
        Me.txtPrizeDiv.Multiline = True
        Me.txtPrizeDiv.Name = "txtPrizeDiv"
        Me.txtPrizeDiv.ReadOnly = True
        Me.txtPrizeDiv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrizeDiv.Size = New System.Drawing.Size(765, 120)
        Me.txtPrizeDiv.TabIndex = 203
        Me.txtPrizeDiv.Text = resources.GetString("txtPrizeDiv.Text")
        Me.grpHistory.Controls.Add(Me.lblHistory)
        Me.grpHistory.Controls.Add(Me.txtHistory)
        Me.grpHistory.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpHistory.ForeColor = System.Drawing.Color.Blue
        Me.grpHistory.Location = New System.Drawing.Point(8, 3)
        Me.grpHistory.Name = "grpHistory"
        Me.grpHistory.Size = New System.Drawing.Size(363, 272)
        Me.grpHistory.TabIndex = 210
        Me.grpHistory.TabStop = False
        Me.grpHistory.Text = "六合彩小歷史"
        Me.lblHistory.BackColor = System.Drawing.Color.Blue
        Me.lblHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblHistory.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.lblHistory.ForeColor = System.Drawing.Color.White
        Me.lblHistory.Image = CType(resources.GetObject("lblHistory.Image"), System.Drawing.Image)
        Me.lblHistory.Location = New System.Drawing.Point(8, 13)
        Me.lblHistory.Name = "lblHistory"
        Me.lblHistory.Size = New System.Drawing.Size(349, 253)
        Me.lblHistory.TabIndex = 1
        Me.txtHistory.BackColor = System.Drawing.SystemColors.Info
        Me.txtHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHistory.ForeColor = System.Drawing.Color.Black
        Me.txtHistory.Location = New System.Drawing.Point(8, 13)
        Me.txtHistory.Multiline = True
        Me.txtHistory.Name = "txtHistory"
        Me.txtHistory.Size = New System.Drawing.Size(314, 253)
        Me.txtHistory.TabIndex = 211
        Me.txtHistory.Text = resources.GetString("txtHistory.Text")
        Me.grpTelephone.Controls.Add(Me.lblHotline)
        Me.grpTelephone.Controls.Add(Me.txtHotline)
        Me.grpTelephone.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpTelephone.ForeColor = System.Drawing.Color.Blue
        Me.grpTelephone.Location = New System.Drawing.Point(591, 3)
        Me.grpTelephone.Name = "grpTelephone"
        Me.grpTelephone.Size = New System.Drawing.Size(278, 129)
        Me.grpTelephone.TabIndex = 209
        Me.grpTelephone.TabStop = False
        Me.grpTelephone.Text = "電話熱線"
        Me.lblHotline.BackColor = System.Drawing.Color.Blue
        Me.lblHotline.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblHotline.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.lblHotline.ForeColor = System.Drawing.Color.White
        Me.lblHotline.Image = CType(resources.GetObject("lblHotline.Image"), System.Drawing.Image)
        Me.lblHotline.Location = New System.Drawing.Point(8, 13)
        Me.lblHotline.Name = "lblHotline"
        Me.lblHotline.Size = New System.Drawing.Size(264, 109)
        Me.lblHotline.TabIndex = 1
        Me.lblHotline.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtHotline.BackColor = System.Drawing.SystemColors.Info
        Me.txtHotline.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHotline.ForeColor = System.Drawing.Color.Black
        Me.txtHotline.Location = New System.Drawing.Point(8, 13)
        Me.txtHotline.Multiline = True
        Me.txtHotline.Name = "txtHotline"
        Me.txtHotline.Size = New System.Drawing.Size(242, 103)
        Me.txtHotline.TabIndex = 202
        Me.txtHotline.Text = "如要查詢六合彩結果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可致電1835288 -> 1 -> 3 -> 1。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "閣下如獲中獎金超過" & _
            "五百萬港元，請於第二個工作天內致電1817熱線登記。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.grpTime.Controls.Add(Me.lblTime)
        Me.grpTime.Controls.Add(Me.txtTime)
        Me.grpTime.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpTime.ForeColor = System.Drawing.Color.Blue
        Me.grpTime.Location = New System.Drawing.Point(377, 133)
        Me.grpTime.Name = "grpTime"
        Me.grpTime.Size = New System.Drawing.Size(492, 142)
        Me.grpTime.TabIndex = 207
        Me.grpTime.TabStop = False
        Me.grpTime.Text = "投注時間"
        Me.lblTime.BackColor = System.Drawing.Color.Blue
        Me.lblTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTime.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Image = CType(resources.GetObject("lblTime.Image"), System.Drawing.Image)
        Me.lblTime.Location = New System.Drawing.Point(8, 13)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(478, 123)
        Me.lblTime.TabIndex = 1
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTime.BackColor = System.Drawing.SystemColors.Info
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.ForeColor = System.Drawing.Color.Black
        Me.txtTime.Location = New System.Drawing.Point(8, 13)
        Me.txtTime.Multiline = True
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(426, 123)
        Me.txtTime.TabIndex = 0
        Me.txtTime.Text = "馬季期間:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六合彩攪珠將於逢星期二、四、及非賽馬日的星期六舉行 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "馬季結束後:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六合彩攪珠將於逢星期二、四、六舉行 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "歇暑期間截止投注時間：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下午九時十五分(" & _
            "截止時間如有更改，馬會將另行公佈)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "遇有巨額多寶攪珠（詳情請留意馬會公佈） "
        Me.grpProbability.Controls.Add(Me.lblWinPrize)
        Me.grpProbability.Controls.Add(Me.txtWinPrize)
        Me.grpProbability.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpProbability.ForeColor = System.Drawing.Color.Blue
        Me.grpProbability.Location = New System.Drawing.Point(377, 3)
        Me.grpProbability.Name = "grpProbability"
        Me.grpProbability.Size = New System.Drawing.Size(208, 129)
        Me.grpProbability.TabIndex = 199
        Me.grpProbability.TabStop = False
        Me.grpProbability.Text = "機會率(49個號碼)"
        Me.lblWinPrize.BackColor = System.Drawing.Color.Blue
        Me.lblWinPrize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblWinPrize.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.lblWinPrize.ForeColor = System.Drawing.Color.White
        Me.lblWinPrize.Image = CType(resources.GetObject("lblWinPrize.Image"), System.Drawing.Image)
        Me.lblWinPrize.Location = New System.Drawing.Point(8, 13)
        Me.lblWinPrize.Name = "lblWinPrize"
        Me.lblWinPrize.Size = New System.Drawing.Size(194, 109)
        Me.lblWinPrize.TabIndex = 1
        Me.lblWinPrize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtWinPrize.BackColor = System.Drawing.SystemColors.Info
        Me.txtWinPrize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWinPrize.ForeColor = System.Drawing.Color.Black
        Me.txtWinPrize.Location = New System.Drawing.Point(8, 13)
        Me.txtWinPrize.Multiline = True
        Me.txtWinPrize.Name = "txtWinPrize"
        Me.txtWinPrize.Size = New System.Drawing.Size(161, 103)
        Me.txtWinPrize.TabIndex = 201
        Me.txtWinPrize.Text = "頭獎 13,983,816份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "二獎 2,330,636份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "三獎 55,491份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "四獎 22,197份" & _
            "之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "五獎 1,083份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六獎 812份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "七獎 61份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me._tabMark6_TabPage8.Controls.Add(Me.grpLink)
        Me._tabMark6_TabPage8.Controls.Add(Me.grpReadme)
        Me._tabMark6_TabPage8.Controls.Add(Me.imgBalls)
        Me._tabMark6_TabPage8.Location = New System.Drawing.Point(4, 22)
        Me._tabMark6_TabPage8.Name = "_tabMark6_TabPage8"
        Me._tabMark6_TabPage8.Size = New System.Drawing.Size(874, 421)
        Me._tabMark6_TabPage8.TabIndex = 6
        Me._tabMark6_TabPage8.Text = "讀我"
        Me.grpLink.Controls.Add(Me.lnkNewsgroup1)
        Me.grpLink.Controls.Add(Me.lnkEmail)
        Me.grpLink.Controls.Add(Me.lblEmail)
        Me.grpLink.Controls.Add(Me.lblBlog)
        Me.grpLink.Controls.Add(Me.lnkHomepage)
        Me.grpLink.Controls.Add(Me.lnkNewsgroup2)
        Me.grpLink.Controls.Add(Me.lblNewsgroup)
        Me.grpLink.Controls.Add(Me.lblHomapage)
        Me.grpLink.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpLink.ForeColor = System.Drawing.Color.Blue
        Me.grpLink.Location = New System.Drawing.Point(8, 353)
        Me.grpLink.Name = "grpLink"
        Me.grpLink.Size = New System.Drawing.Size(585, 58)
        Me.grpLink.TabIndex = 213
        Me.grpLink.TabStop = False
        Me.grpLink.Text = "相關連結"
        Me.lnkEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkEmail.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkEmail.LinkArea = New System.Windows.Forms.LinkArea(0, 18)
        Me.lnkEmail.Location = New System.Drawing.Point(444, 36)
        Me.lnkEmail.Name = "lnkEmail"
        Me.lnkEmail.Size = New System.Drawing.Size(123, 13)
        Me.lnkEmail.TabIndex = 214
        Me.lnkEmail.TabStop = True
        Me.lnkEmail.Text = "info@demos.example"
        Me.lblEmail.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.Black
        Me.lblEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEmail.Location = New System.Drawing.Point(387, 33)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(62, 20)
        Me.lblEmail.TabIndex = 215
        Me.lblEmail.Text = "電子郵件:"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lnkHomepage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkHomepage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkHomepage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkHomepage.LinkArea = New System.Windows.Forms.LinkArea(0, 41)
        Me.lnkHomepage.Location = New System.Drawing.Point(59, 17)
        Me.lnkHomepage.Name = "lnkHomepage"
        Me.lnkHomepage.Size = New System.Drawing.Size(217, 13)
        Me.lnkHomepage.TabIndex = 213
        Me.lnkHomepage.TabStop = True
        Me.lnkHomepage.Text = "http://www.lotto-tool.example/index.html"
        Me.lnkHomepage.UseCompatibleTextRendering = True
        Me.lnkNewsgroup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkNewsgroup2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkNewsgroup2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkNewsgroup2.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.lnkNewsgroup2.Location = New System.Drawing.Point(81, 36)
        Me.lnkNewsgroup2.Name = "lnkNewsgroup2"
        Me.lnkNewsgroup2.Size = New System.Drawing.Size(282, 13)
        Me.lnkNewsgroup2.TabIndex = 217
        Me.lnkNewsgroup2.TabStop = True
        Me.lnkNewsgroup2.Text = "news://newsgroup.com.hk/newgroup.talk.marksix"
        Me.lnkNewsgroup2.UseCompatibleTextRendering = True
        Me.lblNewsgroup.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblNewsgroup.ForeColor = System.Drawing.Color.Black
        Me.lblNewsgroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNewsgroup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNewsgroup.Location = New System.Drawing.Point(26, 33)
        Me.lblNewsgroup.Name = "lblNewsgroup"
        Me.lblNewsgroup.Size = New System.Drawing.Size(62, 19)
        Me.lblNewsgroup.TabIndex = 216
        Me.lblNewsgroup.Text = "新聞群組:"
        Me.lblNewsgroup.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblHomapage.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblHomapage.ForeColor = System.Drawing.Color.Black
        Me.lblHomapage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHomapage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHomapage.Location = New System.Drawing.Point(26, 13)
        Me.lblHomapage.Name = "lblHomapage"
        Me.lblHomapage.Size = New System.Drawing.Size(42, 20)
        Me.lblHomapage.TabIndex = 207
        Me.lblHomapage.Text = "主頁:"
        Me.lblHomapage.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.grpReadme.BackColor = System.Drawing.SystemColors.Control
        Me.grpReadme.Controls.Add(Me.txtReadme)
        Me.grpReadme.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpReadme.ForeColor = System.Drawing.Color.Blue
        Me.grpReadme.Location = New System.Drawing.Point(8, 3)
        Me.grpReadme.Name = "grpReadme"
        Me.grpReadme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpReadme.Size = New System.Drawing.Size(585, 344)
        Me.grpReadme.TabIndex = 204
        Me.grpReadme.TabStop = False
        Me.grpReadme.Text = "讀我"
        Me.txtReadme.AcceptsReturn = True
        Me.txtReadme.AcceptsTab = True
        Me.txtReadme.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReadme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReadme.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtReadme.ForeColor = System.Drawing.Color.Black
        Me.txtReadme.Location = New System.Drawing.Point(8, 15)
        Me.txtReadme.MaxLength = 0
        Me.txtReadme.Multiline = True
        Me.txtReadme.Name = "txtReadme"
        Me.txtReadme.ReadOnly = True
        Me.txtReadme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReadme.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReadme.Size = New System.Drawing.Size(571, 320)
        Me.txtReadme.TabIndex = 205
        Me.txtReadme.Text = resources.GetString("txtReadme.Text")
        Me.imgBalls.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgBalls.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBalls.Image = CType(resources.GetObject("imgBalls.Image"), System.Drawing.Image)
        Me.imgBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBalls.Location = New System.Drawing.Point(599, 3)
        Me.imgBalls.Name = "imgBalls"
        Me.imgBalls.Size = New System.Drawing.Size(270, 408)
        Me.imgBalls.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgBalls.TabIndex = 136
        Me.imgBalls.TabStop = False
        Me.ImageStyle4Off.ImageStream = CType(resources.GetObject("ImageStyle4Off.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle4Off.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle4Off.Images.SetKeyName(0, "")
        Me.ImageStyle4Off.Images.SetKeyName(1, "")
        Me.ImageStyle4Off.Images.SetKeyName(2, "")
        Me.ImageStyle4Off.Images.SetKeyName(3, "")
        Me.ImageStyle4Off.Images.SetKeyName(4, "")
        Me.ImageStyle4Off.Images.SetKeyName(5, "")
        Me.ImageStyle4Off.Images.SetKeyName(6, "")
        Me.ImageStyle4Off.Images.SetKeyName(7, "")
        Me.ImageStyle4Off.Images.SetKeyName(8, "")
        Me.ImageStyle4Off.Images.SetKeyName(9, "")
        Me.ImageStyle4Off.Images.SetKeyName(10, "")
        Me.ImageStyle4Off.Images.SetKeyName(11, "")
        Me.ImageStyle4Off.Images.SetKeyName(12, "")
        Me.ImageStyle4Off.Images.SetKeyName(13, "")
        Me.ImageStyle4Off.Images.SetKeyName(14, "")
        Me.ImageStyle4Off.Images.SetKeyName(15, "")
        Me.ImageStyle4Off.Images.SetKeyName(16, "")
        Me.ImageStyle4Off.Images.SetKeyName(17, "")
        Me.ImageStyle4Off.Images.SetKeyName(18, "")
        Me.ImageStyle4Off.Images.SetKeyName(19, "")
        Me.ImageStyle4Off.Images.SetKeyName(20, "")
        Me.ImageStyle4Off.Images.SetKeyName(21, "")
        Me.ImageStyle4Off.Images.SetKeyName(22, "")
        Me.ImageStyle4Off.Images.SetKeyName(23, "")
        Me.ImageStyle4Off.Images.SetKeyName(24, "")
        Me.ImageStyle4Off.Images.SetKeyName(25, "")
        Me.ImageStyle4Off.Images.SetKeyName(26, "")
        Me.ImageStyle4Off.Images.SetKeyName(27, "")
        Me.ImageStyle4Off.Images.SetKeyName(28, "")
        Me.ImageStyle4Off.Images.SetKeyName(29, "")
        Me.ImageStyle4Off.Images.SetKeyName(30, "")
        Me.ImageStyle4Off.Images.SetKeyName(31, "")
        Me.ImageStyle4Off.Images.SetKeyName(32, "")
        Me.ImageStyle4Off.Images.SetKeyName(33, "")
        Me.ImageStyle4Off.Images.SetKeyName(34, "")
        Me.ImageStyle4Off.Images.SetKeyName(35, "")
        Me.ImageStyle4Off.Images.SetKeyName(36, "")
        Me.ImageStyle4Off.Images.SetKeyName(37, "")
        Me.ImageStyle4Off.Images.SetKeyName(38, "")
        Me.ImageStyle4Off.Images.SetKeyName(39, "")
        Me.ImageStyle4Off.Images.SetKeyName(40, "")
        Me.ImageStyle4Off.Images.SetKeyName(41, "")
        Me.ImageStyle4Off.Images.SetKeyName(42, "")
        Me.ImageStyle4Off.Images.SetKeyName(43, "")
        Me.ImageStyle4Off.Images.SetKeyName(44, "")
        Me.ImageStyle4Off.Images.SetKeyName(45, "")
        Me.ImageStyle4Off.Images.SetKeyName(46, "")
        Me.ImageStyle4Off.Images.SetKeyName(47, "")
        Me.ImageStyle4Off.Images.SetKeyName(48, "")
        Me.ImageStyle4Off.Images.SetKeyName(49, "")
        Me.ImageListSmall.ImageStream = CType(resources.GetObject("ImageListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListSmall.Images.SetKeyName(0, "")
        Me.ImageListSmall.Images.SetKeyName(1, "")
        Me.ImageListSmall.Images.SetKeyName(2, "")
        Me.ImageListSmall.Images.SetKeyName(3, "")
        Me.ImageListSmall.Images.SetKeyName(4, "")
        Me.ImageListSmall.Images.SetKeyName(5, "")
        Me.ImageListSmall.Images.SetKeyName(6, "")
        Me.ImageListSmall.Images.SetKeyName(7, "")
        Me.ImageListSmall.Images.SetKeyName(8, "")
        Me.ImageListSmall.Images.SetKeyName(9, "")
        Me.ImageListSmall.Images.SetKeyName(10, "")
        Me.ImageListSmall.Images.SetKeyName(11, "")
        Me.ImageListSmall.Images.SetKeyName(12, "")
        Me.ImageListSmall.Images.SetKeyName(13, "")
        Me.ImageListSmall.Images.SetKeyName(14, "")
        Me.ImageListSmall.Images.SetKeyName(15, "")
        Me.ImageListSmall.Images.SetKeyName(16, "")
        Me.ImageListSmall.Images.SetKeyName(17, "")
        Me.ImageListSmall.Images.SetKeyName(18, "")
        Me.ImageListSmall.Images.SetKeyName(19, "")
        Me.ImageListSmall.Images.SetKeyName(20, "")
        Me.ImageListSmall.Images.SetKeyName(21, "")
        Me.ImageListSmall.Images.SetKeyName(22, "")
        Me.ImageListSmall.Images.SetKeyName(23, "")
        Me.ImageListSmall.Images.SetKeyName(24, "")
        Me.ImageListSmall.Images.SetKeyName(25, "")
        Me.ImageListSmall.Images.SetKeyName(26, "")
        Me.ImageListSmall.Images.SetKeyName(27, "")
        Me.ImageListSmall.Images.SetKeyName(28, "")
        Me.ImageListSmall.Images.SetKeyName(29, "")
        Me.ImageListSmall.Images.SetKeyName(30, "")
        Me.ImageListSmall.Images.SetKeyName(31, "")
        Me.ImageListSmall.Images.SetKeyName(32, "")
        Me.ImageListSmall.Images.SetKeyName(33, "")
        Me.ImageListSmall.Images.SetKeyName(34, "")
        Me.ImageListSmall.Images.SetKeyName(35, "")
        Me.ImageListSmall.Images.SetKeyName(36, "")
        Me.ImageListSmall.Images.SetKeyName(37, "")
        Me.ImageListSmall.Images.SetKeyName(38, "")
        Me.ImageListSmall.Images.SetKeyName(39, "")
        Me.ImageListSmall.Images.SetKeyName(40, "")
        Me.ImageListSmall.Images.SetKeyName(41, "")
        Me.ImageListSmall.Images.SetKeyName(42, "")
        Me.ImageListSmall.Images.SetKeyName(43, "")
        Me.ImageListSmall.Images.SetKeyName(44, "")
        Me.ImageListSmall.Images.SetKeyName(45, "")
        Me.ImageListSmall.Images.SetKeyName(46, "")
        Me.ImageListSmall.Images.SetKeyName(47, "")
        Me.ImageListSmall.Images.SetKeyName(48, "")
        Me.lblFace.BackColor = System.Drawing.Color.Blue
        Me.lblFace.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFace.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFace.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFace.ForeColor = System.Drawing.Color.White
        Me.lblFace.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFace.Location = New System.Drawing.Point(0, 434)
        Me.lblFace.Name = "lblFace"
        Me.lblFace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFace.Size = New System.Drawing.Size(1, 12)
        Me.lblFace.TabIndex = 194
        Me.lblFace.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.White
        Me.lblProgress.Image = CType(resources.GetObject("lblProgress.Image"), System.Drawing.Image)
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(70, 456)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(600, 21)
        Me.lblProgress.TabIndex = 196
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveFileDialog1.FilterIndex = 0
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDocument1.DocumentName = "六合彩聰明組合"
        Me.ImageStyle1On.ImageStream = CType(resources.GetObject("ImageStyle1On.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle1On.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle1On.Images.SetKeyName(0, "no_01_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(1, "no_02_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(2, "no_03_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(3, "no_04_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(4, "no_05_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(5, "no_06_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(6, "no_07_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(7, "no_08_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(8, "no_09_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(9, "no_10_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(10, "no_11_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(11, "no_12_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(12, "no_13_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(13, "no_14_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(14, "no_15_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(15, "no_16_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(16, "no_17_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(17, "no_18_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(18, "no_19_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(19, "no_20_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(20, "no_21_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(21, "no_22_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(22, "no_23_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(23, "no_24_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(24, "no_25_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(25, "no_26_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(26, "no_27_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(27, "no_28_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(28, "no_29_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(29, "no_30_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(30, "no_31_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(31, "no_32_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(32, "no_33_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(33, "no_34_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(34, "no_35_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(35, "no_36_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(36, "no_37_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(37, "no_38_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(38, "no_39_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(39, "no_40_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(40, "no_41_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(41, "no_42_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(42, "no_43_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(43, "no_44_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(44, "no_45_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(45, "no_46_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(46, "no_47_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(47, "no_48_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(48, "no_49_s.gif")
        Me.ImageStyle1On.Images.SetKeyName(49, "")
        Me.ImageStyle1On.Images.SetKeyName(50, "")
        Me.ImageStyle1On.Images.SetKeyName(51, "")
        Me.ImageListOrange.ImageStream = CType(resources.GetObject("ImageListOrange.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListOrange.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListOrange.Images.SetKeyName(0, "")
        Me.ImageListOrange.Images.SetKeyName(1, "")
        Me.ImageListOrange.Images.SetKeyName(2, "")
        Me.imgPaypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPaypal.Image = CType(resources.GetObject("imgPaypal.Image"), System.Drawing.Image)
        Me.imgPaypal.Location = New System.Drawing.Point(2, 11)
        Me.imgPaypal.Name = "imgPaypal"
        Me.imgPaypal.Size = New System.Drawing.Size(62, 31)
        Me.imgPaypal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgPaypal.TabIndex = 200
        Me.imgPaypal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgPaypal, "支持 六合彩聰明組合")
        Me.ImageStyle2On.ImageStream = CType(resources.GetObject("ImageStyle2On.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle2On.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle2On.Images.SetKeyName(0, "")
        Me.ImageStyle2On.Images.SetKeyName(1, "")
        Me.ImageStyle2On.Images.SetKeyName(2, "")
        Me.ImageStyle2On.Images.SetKeyName(3, "")
        Me.ImageStyle2On.Images.SetKeyName(4, "")
        Me.ImageStyle2On.Images.SetKeyName(5, "")
        Me.ImageStyle2On.Images.SetKeyName(6, "")
        Me.ImageStyle2On.Images.SetKeyName(7, "")
        Me.ImageStyle2On.Images.SetKeyName(8, "")
        Me.ImageStyle2On.Images.SetKeyName(9, "")
        Me.ImageStyle2On.Images.SetKeyName(10, "")
        Me.ImageStyle2On.Images.SetKeyName(11, "")
        Me.ImageStyle2On.Images.SetKeyName(12, "")
        Me.ImageStyle2On.Images.SetKeyName(13, "")
        Me.ImageStyle2On.Images.SetKeyName(14, "")
        Me.ImageStyle2On.Images.SetKeyName(15, "")
        Me.ImageStyle2On.Images.SetKeyName(16, "")
        Me.ImageStyle2On.Images.SetKeyName(17, "")
        Me.ImageStyle2On.Images.SetKeyName(18, "")
        Me.ImageStyle2On.Images.SetKeyName(19, "")
        Me.ImageStyle2On.Images.SetKeyName(20, "")
        Me.ImageStyle2On.Images.SetKeyName(21, "")
        Me.ImageStyle2On.Images.SetKeyName(22, "")
        Me.ImageStyle2On.Images.SetKeyName(23, "")
        Me.ImageStyle2On.Images.SetKeyName(24, "")
        Me.ImageStyle2On.Images.SetKeyName(25, "")
        Me.ImageStyle2On.Images.SetKeyName(26, "")
        Me.ImageStyle2On.Images.SetKeyName(27, "")
        Me.ImageStyle2On.Images.SetKeyName(28, "")
        Me.ImageStyle2On.Images.SetKeyName(29, "")
        Me.ImageStyle2On.Images.SetKeyName(30, "")
        Me.ImageStyle2On.Images.SetKeyName(31, "")
        Me.ImageStyle2On.Images.SetKeyName(32, "")
        Me.ImageStyle2On.Images.SetKeyName(33, "")
        Me.ImageStyle2On.Images.SetKeyName(34, "")
        Me.ImageStyle2On.Images.SetKeyName(35, "")
        Me.ImageStyle2On.Images.SetKeyName(36, "")
        Me.ImageStyle2On.Images.SetKeyName(37, "")
        Me.ImageStyle2On.Images.SetKeyName(38, "")
        Me.ImageStyle2On.Images.SetKeyName(39, "")
        Me.ImageStyle2On.Images.SetKeyName(40, "")
        Me.ImageStyle2On.Images.SetKeyName(41, "")
        Me.ImageStyle2On.Images.SetKeyName(42, "")
        Me.ImageStyle2On.Images.SetKeyName(43, "")
        Me.ImageStyle2On.Images.SetKeyName(44, "")
        Me.ImageStyle2On.Images.SetKeyName(45, "")
        Me.ImageStyle2On.Images.SetKeyName(46, "")
        Me.ImageStyle2On.Images.SetKeyName(47, "")
        Me.ImageStyle2On.Images.SetKeyName(48, "")
        Me.ImageStyle2On.Images.SetKeyName(49, "")
        Me.ImageStyle2On.Images.SetKeyName(50, "")
        Me.ImageStyle2On.Images.SetKeyName(51, "")
        Me.ImageStyle2Off.ImageStream = CType(resources.GetObject("ImageStyle2Off.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle2Off.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle2Off.Images.SetKeyName(0, "")
        Me.ImageStyle2Off.Images.SetKeyName(1, "")
        Me.ImageStyle2Off.Images.SetKeyName(2, "")
        Me.ImageStyle2Off.Images.SetKeyName(3, "")
        Me.ImageStyle2Off.Images.SetKeyName(4, "")
        Me.ImageStyle2Off.Images.SetKeyName(5, "")
        Me.ImageStyle2Off.Images.SetKeyName(6, "")
        Me.ImageStyle2Off.Images.SetKeyName(7, "")
        Me.ImageStyle2Off.Images.SetKeyName(8, "")
        Me.ImageStyle2Off.Images.SetKeyName(9, "")
        Me.ImageStyle2Off.Images.SetKeyName(10, "")
        Me.ImageStyle2Off.Images.SetKeyName(11, "")
        Me.ImageStyle2Off.Images.SetKeyName(12, "")
        Me.ImageStyle2Off.Images.SetKeyName(13, "")
        Me.ImageStyle2Off.Images.SetKeyName(14, "")
        Me.ImageStyle2Off.Images.SetKeyName(15, "")
        Me.ImageStyle2Off.Images.SetKeyName(16, "")
        Me.ImageStyle2Off.Images.SetKeyName(17, "")
        Me.ImageStyle2Off.Images.SetKeyName(18, "")
        Me.ImageStyle2Off.Images.SetKeyName(19, "")
        Me.ImageStyle2Off.Images.SetKeyName(20, "")
        Me.ImageStyle2Off.Images.SetKeyName(21, "")
        Me.ImageStyle2Off.Images.SetKeyName(22, "")
        Me.ImageStyle2Off.Images.SetKeyName(23, "")
        Me.ImageStyle2Off.Images.SetKeyName(24, "")
        Me.ImageStyle2Off.Images.SetKeyName(25, "")
        Me.ImageStyle2Off.Images.SetKeyName(26, "")
        Me.ImageStyle2Off.Images.SetKeyName(27, "")
        Me.ImageStyle2Off.Images.SetKeyName(28, "")
        Me.ImageStyle2Off.Images.SetKeyName(29, "")
        Me.ImageStyle2Off.Images.SetKeyName(30, "")
        Me.ImageStyle2Off.Images.SetKeyName(31, "")
        Me.ImageStyle2Off.Images.SetKeyName(32, "")
        Me.ImageStyle2Off.Images.SetKeyName(33, "")
        Me.ImageStyle2Off.Images.SetKeyName(34, "")
        Me.ImageStyle2Off.Images.SetKeyName(35, "")
        Me.ImageStyle2Off.Images.SetKeyName(36, "")
        Me.ImageStyle2Off.Images.SetKeyName(37, "")
        Me.ImageStyle2Off.Images.SetKeyName(38, "")
        Me.ImageStyle2Off.Images.SetKeyName(39, "")
        Me.ImageStyle2Off.Images.SetKeyName(40, "")
        Me.ImageStyle2Off.Images.SetKeyName(41, "")
        Me.ImageStyle2Off.Images.SetKeyName(42, "")
        Me.ImageStyle2Off.Images.SetKeyName(43, "")
        Me.ImageStyle2Off.Images.SetKeyName(44, "")
        Me.ImageStyle2Off.Images.SetKeyName(45, "")
        Me.ImageStyle2Off.Images.SetKeyName(46, "")
        Me.ImageStyle2Off.Images.SetKeyName(47, "")
        Me.ImageStyle2Off.Images.SetKeyName(48, "")
        Me.ImageStyle2Off.Images.SetKeyName(49, "")
        Me.tmrNews.Interval = 200
        Me.ImageStyle3On.ImageStream = CType(resources.GetObject("ImageStyle3On.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle3On.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle3On.Images.SetKeyName(0, "")
        Me.ImageStyle3On.Images.SetKeyName(1, "")
        Me.ImageStyle3On.Images.SetKeyName(2, "")
        Me.ImageStyle3On.Images.SetKeyName(3, "")
        Me.ImageStyle3On.Images.SetKeyName(4, "")
        Me.ImageStyle3On.Images.SetKeyName(5, "")
        Me.ImageStyle3On.Images.SetKeyName(6, "")
        Me.ImageStyle3On.Images.SetKeyName(7, "")
        Me.ImageStyle3On.Images.SetKeyName(8, "")
        Me.ImageStyle3On.Images.SetKeyName(9, "")
        Me.ImageStyle3On.Images.SetKeyName(10, "")
        Me.ImageStyle3On.Images.SetKeyName(11, "")
        Me.ImageStyle3On.Images.SetKeyName(12, "")
        Me.ImageStyle3On.Images.SetKeyName(13, "")
        Me.ImageStyle3On.Images.SetKeyName(14, "")
        Me.ImageStyle3On.Images.SetKeyName(15, "")
        Me.ImageStyle3On.Images.SetKeyName(16, "")
        Me.ImageStyle3On.Images.SetKeyName(17, "")
        Me.ImageStyle3On.Images.SetKeyName(18, "")
        Me.ImageStyle3On.Images.SetKeyName(19, "")
        Me.ImageStyle3On.Images.SetKeyName(20, "")
        Me.ImageStyle3On.Images.SetKeyName(21, "")
        Me.ImageStyle3On.Images.SetKeyName(22, "")
        Me.ImageStyle3On.Images.SetKeyName(23, "")
        Me.ImageStyle3On.Images.SetKeyName(24, "")
        Me.ImageStyle3On.Images.SetKeyName(25, "")
        Me.ImageStyle3On.Images.SetKeyName(26, "")
        Me.ImageStyle3On.Images.SetKeyName(27, "")
        Me.ImageStyle3On.Images.SetKeyName(28, "")
        Me.ImageStyle3On.Images.SetKeyName(29, "")
        Me.ImageStyle3On.Images.SetKeyName(30, "")
        Me.ImageStyle3On.Images.SetKeyName(31, "")
        Me.ImageStyle3On.Images.SetKeyName(32, "")
        Me.ImageStyle3On.Images.SetKeyName(33, "")
        Me.ImageStyle3On.Images.SetKeyName(34, "")
        Me.ImageStyle3On.Images.SetKeyName(35, "")
        Me.ImageStyle3On.Images.SetKeyName(36, "")
        Me.ImageStyle3On.Images.SetKeyName(37, "")
        Me.ImageStyle3On.Images.SetKeyName(38, "")
        Me.ImageStyle3On.Images.SetKeyName(39, "")
        Me.ImageStyle3On.Images.SetKeyName(40, "")
        Me.ImageStyle3On.Images.SetKeyName(41, "")
        Me.ImageStyle3On.Images.SetKeyName(42, "")
        Me.ImageStyle3On.Images.SetKeyName(43, "")
        Me.ImageStyle3On.Images.SetKeyName(44, "")
        Me.ImageStyle3On.Images.SetKeyName(45, "")
        Me.ImageStyle3On.Images.SetKeyName(46, "")
        Me.ImageStyle3On.Images.SetKeyName(47, "")
        Me.ImageStyle3On.Images.SetKeyName(48, "")
        Me.ImageStyle3On.Images.SetKeyName(49, "")
        Me.ImageStyle3On.Images.SetKeyName(50, "")
        Me.ImageStyle3On.Images.SetKeyName(51, "")
        Me.ImageStyle3Off.ImageStream = CType(resources.GetObject("ImageStyle3Off.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle3Off.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle3Off.Images.SetKeyName(0, "")
        Me.ImageStyle3Off.Images.SetKeyName(1, "")
        Me.ImageStyle3Off.Images.SetKeyName(2, "")
        Me.ImageStyle3Off.Images.SetKeyName(3, "")
        Me.ImageStyle3Off.Images.SetKeyName(4, "")
        Me.ImageStyle3Off.Images.SetKeyName(5, "")
        Me.ImageStyle3Off.Images.SetKeyName(6, "")
        Me.ImageStyle3Off.Images.SetKeyName(7, "")
        Me.ImageStyle3Off.Images.SetKeyName(8, "")
        Me.ImageStyle3Off.Images.SetKeyName(9, "")
        Me.ImageStyle3Off.Images.SetKeyName(10, "")
        Me.ImageStyle3Off.Images.SetKeyName(11, "")
        Me.ImageStyle3Off.Images.SetKeyName(12, "")
        Me.ImageStyle3Off.Images.SetKeyName(13, "")
        Me.ImageStyle3Off.Images.SetKeyName(14, "")
        Me.ImageStyle3Off.Images.SetKeyName(15, "")
        Me.ImageStyle3Off.Images.SetKeyName(16, "")
        Me.ImageStyle3Off.Images.SetKeyName(17, "")
        Me.ImageStyle3Off.Images.SetKeyName(18, "")
        Me.ImageStyle3Off.Images.SetKeyName(19, "")
        Me.ImageStyle3Off.Images.SetKeyName(20, "")
        Me.ImageStyle3Off.Images.SetKeyName(21, "")
        Me.ImageStyle3Off.Images.SetKeyName(22, "")
        Me.ImageStyle3Off.Images.SetKeyName(23, "")
        Me.ImageStyle3Off.Images.SetKeyName(24, "")
        Me.ImageStyle3Off.Images.SetKeyName(25, "")
        Me.ImageStyle3Off.Images.SetKeyName(26, "")
        Me.ImageStyle3Off.Images.SetKeyName(27, "")
        Me.ImageStyle3Off.Images.SetKeyName(28, "")
        Me.ImageStyle3Off.Images.SetKeyName(29, "")
        Me.ImageStyle3Off.Images.SetKeyName(30, "")
        Me.ImageStyle3Off.Images.SetKeyName(31, "")
        Me.ImageStyle3Off.Images.SetKeyName(32, "")
        Me.ImageStyle3Off.Images.SetKeyName(33, "")
        Me.ImageStyle3Off.Images.SetKeyName(34, "")
        Me.ImageStyle3Off.Images.SetKeyName(35, "")
        Me.ImageStyle3Off.Images.SetKeyName(36, "")
        Me.ImageStyle3Off.Images.SetKeyName(37, "")
        Me.ImageStyle3Off.Images.SetKeyName(38, "")
        Me.ImageStyle3Off.Images.SetKeyName(39, "")
        Me.ImageStyle3Off.Images.SetKeyName(40, "")
        Me.ImageStyle3Off.Images.SetKeyName(41, "")
        Me.ImageStyle3Off.Images.SetKeyName(42, "")
        Me.ImageStyle3Off.Images.SetKeyName(43, "")
        Me.ImageStyle3Off.Images.SetKeyName(44, "")
        Me.ImageStyle3Off.Images.SetKeyName(45, "")
        Me.ImageStyle3Off.Images.SetKeyName(46, "")
        Me.ImageStyle3Off.Images.SetKeyName(47, "")
        Me.ImageStyle3Off.Images.SetKeyName(48, "")
        Me.ImageStyle3Off.Images.SetKeyName(49, "")
        Me.ImageListButton22.ImageStream = CType(resources.GetObject("ImageListButton22.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton22.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton22.Images.SetKeyName(0, "")
        Me.ImageListButton22.Images.SetKeyName(1, "")
        Me.ImageListButton22.Images.SetKeyName(2, "")
        Me.ImageListButton22.Images.SetKeyName(3, "")
        Me.ImageListButton22.Images.SetKeyName(4, "")
        Me.ImageListButton22.Images.SetKeyName(5, "")
        Me.ImageListButton22.Images.SetKeyName(6, "")
        Me.ImageListButton22.Images.SetKeyName(7, "")
        Me.ImageListButton22.Images.SetKeyName(8, "")
        Me.ImageListButton22.Images.SetKeyName(9, "")
        Me.ImageListButton22.Images.SetKeyName(10, "")
        Me.ImageListButton22.Images.SetKeyName(11, "")
        Me.ImageListButton22.Images.SetKeyName(12, "")
        Me.ImageListButton22.Images.SetKeyName(13, "")
        Me.ImageListButton22.Images.SetKeyName(14, "")
        Me.ImageListButton22.Images.SetKeyName(15, "")
        Me.ImageListButton22.Images.SetKeyName(16, "")
        Me.ImageListButton22.Images.SetKeyName(17, "")
        Me.ImageListButton20.ImageStream = CType(resources.GetObject("ImageListButton20.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton20.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton20.Images.SetKeyName(0, "")
        Me.ImageListButton20.Images.SetKeyName(1, "")
        Me.ImageListButton20.Images.SetKeyName(2, "")
        Me.ImageListButton20.Images.SetKeyName(3, "")
        Me.ImageListButton20.Images.SetKeyName(4, "")
        Me.ImageListButton20.Images.SetKeyName(5, "")
        Me.ImageListButton20.Images.SetKeyName(6, "")
        Me.ImageListButton20.Images.SetKeyName(7, "")
        Me.ImageListButton20.Images.SetKeyName(8, "")
        Me.ImageListButton20.Images.SetKeyName(9, "")
        Me.ImageListButton20.Images.SetKeyName(10, "")
        Me.ImageListButton20.Images.SetKeyName(11, "")
        Me.ImageListButton20.Images.SetKeyName(12, "")
        Me.ImageListButton20.Images.SetKeyName(13, "")
        Me.ImageListButton20.Images.SetKeyName(14, "")
        Me.ImageListButton20.Images.SetKeyName(15, "")
        Me.ImageListButton20.Images.SetKeyName(16, "")
        Me.ImageListButton20.Images.SetKeyName(17, "")
        Me.ImageListButton18.ImageStream = CType(resources.GetObject("ImageListButton18.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton18.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton18.Images.SetKeyName(0, "")
        Me.ImageListButton18.Images.SetKeyName(1, "")
        Me.ImageListButton18.Images.SetKeyName(2, "")
        Me.ImageListButton18.Images.SetKeyName(3, "")
        Me.ImageListButton18.Images.SetKeyName(4, "")
        Me.ImageListButton18.Images.SetKeyName(5, "")
        Me.ImageListButton18.Images.SetKeyName(6, "")
        Me.ImageListButton18.Images.SetKeyName(7, "")
        Me.ImageListButton18.Images.SetKeyName(8, "")
        Me.ImageListButton18.Images.SetKeyName(9, "")
        Me.ImageListButton18.Images.SetKeyName(10, "")
        Me.ImageListButton18.Images.SetKeyName(11, "")
        Me.ImageListButton18.Images.SetKeyName(12, "")
        Me.ImageListButton18.Images.SetKeyName(13, "")
        Me.ImageListButton18.Images.SetKeyName(14, "")
        Me.ImageListButton18.Images.SetKeyName(15, "")
        Me.ImageListButton18.Images.SetKeyName(16, "")
        Me.ImageListButton18.Images.SetKeyName(17, "")
        Me.chkShowUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowUpdateStatus.BackColor = System.Drawing.SystemColors.Control
        Me.chkShowUpdateStatus.Checked = True
        Me.chkShowUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowUpdateStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkShowUpdateStatus.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowUpdateStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(632, 460)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(33, 13)
        Me.chkShowUpdateStatus.TabIndex = 201
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        Me.ImageListStatus.ImageStream = CType(resources.GetObject("ImageListStatus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatus.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListStatus.Images.SetKeyName(0, "")
        Me.ImageListStatus.Images.SetKeyName(1, "")
        Me.ImageListStatus.Images.SetKeyName(2, "")
        Me.ImageListStatus.Images.SetKeyName(3, "")
        Me.ImageListStatus.Images.SetKeyName(4, "")
        Me.ImageListStatus.Images.SetKeyName(5, "")
        Me.ImageStyle4On.ImageStream = CType(resources.GetObject("ImageStyle4On.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageStyle4On.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageStyle4On.Images.SetKeyName(0, "")
        Me.ImageStyle4On.Images.SetKeyName(1, "")
        Me.ImageStyle4On.Images.SetKeyName(2, "")
        Me.ImageStyle4On.Images.SetKeyName(3, "")
        Me.ImageStyle4On.Images.SetKeyName(4, "")
        Me.ImageStyle4On.Images.SetKeyName(5, "")
        Me.ImageStyle4On.Images.SetKeyName(6, "")
        Me.ImageStyle4On.Images.SetKeyName(7, "")
        Me.ImageStyle4On.Images.SetKeyName(8, "")
        Me.ImageStyle4On.Images.SetKeyName(9, "")
        Me.ImageStyle4On.Images.SetKeyName(10, "")
        Me.ImageStyle4On.Images.SetKeyName(11, "")
        Me.ImageStyle4On.Images.SetKeyName(12, "")
        Me.ImageStyle4On.Images.SetKeyName(13, "")
        Me.ImageStyle4On.Images.SetKeyName(14, "")
        Me.ImageStyle4On.Images.SetKeyName(15, "")
        Me.ImageStyle4On.Images.SetKeyName(16, "")
        Me.ImageStyle4On.Images.SetKeyName(17, "")
        Me.ImageStyle4On.Images.SetKeyName(18, "")
        Me.ImageStyle4On.Images.SetKeyName(19, "")
        Me.ImageStyle4On.Images.SetKeyName(20, "")
        Me.ImageStyle4On.Images.SetKeyName(21, "")
        Me.ImageStyle4On.Images.SetKeyName(22, "")
        Me.ImageStyle4On.Images.SetKeyName(23, "")
        Me.ImageStyle4On.Images.SetKeyName(24, "")
        Me.ImageStyle4On.Images.SetKeyName(25, "")
        Me.ImageStyle4On.Images.SetKeyName(26, "")
        Me.ImageStyle4On.Images.SetKeyName(27, "")
        Me.ImageStyle4On.Images.SetKeyName(28, "")
        Me.ImageStyle4On.Images.SetKeyName(29, "")
        Me.ImageStyle4On.Images.SetKeyName(30, "")
        Me.ImageStyle4On.Images.SetKeyName(31, "")
        Me.ImageStyle4On.Images.SetKeyName(32, "")
        Me.ImageStyle4On.Images.SetKeyName(33, "")
        Me.ImageStyle4On.Images.SetKeyName(34, "")
        Me.ImageStyle4On.Images.SetKeyName(35, "")
        Me.ImageStyle4On.Images.SetKeyName(36, "")
        Me.ImageStyle4On.Images.SetKeyName(37, "")
        Me.ImageStyle4On.Images.SetKeyName(38, "")
    End Sub
End Class
