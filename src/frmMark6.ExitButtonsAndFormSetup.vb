Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        '
        'ImageStyle4On
        '
        ImageStyle4On.Images.SetKeyName(39, "")
        ImageStyle4On.Images.SetKeyName(40, "")
        ImageStyle4On.Images.SetKeyName(41, "")
        ImageStyle4On.Images.SetKeyName(42, "")
        ImageStyle4On.Images.SetKeyName(43, "")
        ImageStyle4On.Images.SetKeyName(44, "")
        ImageStyle4On.Images.SetKeyName(45, "")
        ImageStyle4On.Images.SetKeyName(46, "")
        ImageStyle4On.Images.SetKeyName(47, "")
        ImageStyle4On.Images.SetKeyName(48, "")
        ImageStyle4On.Images.SetKeyName(49, "")
        ImageStyle4On.Images.SetKeyName(50, "")
        ImageStyle4On.Images.SetKeyName(51, "")
        '
        'ImageList12Animals
        '
        Me.ImageList12Animals.ImageStream = CType(resources.GetObject("ImageList12Animals.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList12Animals.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList12Animals.Images.SetKeyName(0, "horo_rabbit.gif")
        Me.ImageList12Animals.Images.SetKeyName(1, "horo_dragon.gif")
        Me.ImageList12Animals.Images.SetKeyName(2, "horo_snake.gif")
        Me.ImageList12Animals.Images.SetKeyName(3, "horo_horse.gif")
        Me.ImageList12Animals.Images.SetKeyName(4, "horo_goat.gif")
        Me.ImageList12Animals.Images.SetKeyName(5, "horo_monkey.gif")
        Me.ImageList12Animals.Images.SetKeyName(6, "horo_rooster.gif")
        Me.ImageList12Animals.Images.SetKeyName(7, "horo_dog.gif")
        Me.ImageList12Animals.Images.SetKeyName(8, "horo_pig.gif")
        Me.ImageList12Animals.Images.SetKeyName(9, "horo_rat.gif")
        Me.ImageList12Animals.Images.SetKeyName(10, "horo_buffalo.gif")
        Me.ImageList12Animals.Images.SetKeyName(11, "horo_tiger.gif")
        Me.ImageList12Animals.Images.SetKeyName(12, "Calendar.gif")
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImageIndex = 6
        Me.cmdExit.ImageList = Me.ImageListButton24
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(136, 9)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(65, 28)
        Me.cmdExit.TabIndex = 198
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImageIndex = 11
        Me.cmdCancel.ImageList = Me.ImageListButton24
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(70, 9)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(65, 28)
        Me.cmdCancel.TabIndex = 197
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdPause
        '
        Me.cmdPause.Enabled = False
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImageIndex = 3
        Me.cmdPause.ImageList = Me.ImageListButton24
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(4, 9)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(65, 28)
        Me.cmdPause.TabIndex = 199
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.cmdPause)
        Me.grpExit.Controls.Add(Me.cmdCancel)
        Me.grpExit.Controls.Add(Me.cmdExit)
        Me.grpExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpExit.Location = New System.Drawing.Point(676, 439)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(204, 40)
        Me.grpExit.TabIndex = 202
        Me.grpExit.TabStop = False
        '
        'grpDonation
        '
        Me.grpDonation.Controls.Add(Me.imgPaypal)
        Me.grpDonation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpDonation.Location = New System.Drawing.Point(0, 437)
        Me.grpDonation.Name = "grpDonation"
        Me.grpDonation.Size = New System.Drawing.Size(70, 42)
        Me.grpDonation.TabIndex = 203
        Me.grpDonation.TabStop = False
        '
        'lnkNewsgroup1
        '
        Me.lnkNewsgroup1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkNewsgroup1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkNewsgroup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkNewsgroup1.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.lnkNewsgroup1.Location = New System.Drawing.Point(461, 17)
        Me.lnkNewsgroup1.Name = "lnkNewsgroup1"
        Me.lnkNewsgroup1.Size = New System.Drawing.Size(106, 19)
        Me.lnkNewsgroup1.TabIndex = 217
        Me.lnkNewsgroup1.TabStop = True
        Me.lnkNewsgroup1.Text = "好有計"
        Me.lnkNewsgroup1.UseCompatibleTextRendering = True
        Me.lnkNewsgroup1.Visible = False
        '
        'lblBlog
        '
        Me.lblBlog.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblBlog.ForeColor = System.Drawing.Color.Black
        Me.lblBlog.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBlog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBlog.Location = New System.Drawing.Point(387, 14)
        Me.lblBlog.Name = "lblBlog"
        Me.lblBlog.Size = New System.Drawing.Size(76, 19)
        Me.lblBlog.TabIndex = 216
        Me.lblBlog.Text = "連理枝Blog:"
        Me.lblBlog.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblBlog.Visible = False
        '
        'frmMark6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(13, 31)
        Me.ClientSize = New System.Drawing.Size(885, 480)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.tabMark6)
        Me.Controls.Add(Me.lblFace)
        Me.Controls.Add(Me.grpExit)
        Me.Controls.Add(Me.grpDonation)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 56)
        Me.MaximizeBox = False
        Me.Name = "frmMark6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "亞米路聰明組合2026 6.0.0.25126 Alpha"
        Me.tabMark6.ResumeLayout(False)
        Me._tabMark6_TabPage0.ResumeLayout(False)
        Me.grpFilter.ResumeLayout(False)
        Me.grpStyle.ResumeLayout(False)
        Me.grpComputerGen.ResumeLayout(False)
        CType(Me.nudLast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCompGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCompRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCompBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCompGenNoRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCompGenNoLast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNews.ResumeLayout(False)
        Me.grpButton.ResumeLayout(False)
        Me.grpBalls.ResumeLayout(False)
        Me.grpTotalBalls.ResumeLayout(False)
        Me.grpGenResult.ResumeLayout(False)
        Me.grpGenResult.PerformLayout()
        Me.grlOrder.ResumeLayout(False)
        Me._tabMark6_TabPage1.ResumeLayout(False)
        Me.grpCheckResult.ResumeLayout(False)
        Me.grpCheckResult.PerformLayout()
        Me.grpCheck.ResumeLayout(False)
        CType(Me.nudManyCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCheckYear.ResumeLayout(False)
        Me.grpResult.ResumeLayout(False)
        Me.grpResult.PerformLayout()
        CType(Me.picCalculator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWin.ResumeLayout(False)
        Me._tabMark6_TabPage3.ResumeLayout(False)
        Me.grpLastDraw.ResumeLayout(False)
        Me.grpLastDraw.PerformLayout()
        CType(Me.imgLastDraw2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRefrence.ResumeLayout(False)
        Me.grpRefrence.PerformLayout()
        CType(Me.img12Animals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassWeekdayYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassWeekday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPassDigit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUpdate.ResumeLayout(False)
        Me.grpGraph1.ResumeLayout(False)
        Me.grpPassResult.ResumeLayout(False)
        Me.grpOrder.ResumeLayout(False)
        Me.grpSum.ResumeLayout(False)
        CType(Me.imgSmall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpYear.ResumeLayout(False)
        Me._tabMark6_TabPage4.ResumeLayout(False)
        Me.grpSort.ResumeLayout(False)
        Me.grpMatchRecords.ResumeLayout(False)
        Me.grpTotal.ResumeLayout(False)
        CType(Me.nudCountTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgEven, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgBall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLastSomething, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabMark6_TabPage5.ResumeLayout(False)
        Me.grpAnalysisSpecialResult.ResumeLayout(False)
        CType(Me.imgAnalysisSpecial49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysisSpecial2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPeriod.ResumeLayout(False)
        Me.grpMust.ResumeLayout(False)
        Me.grpBelieve.ResumeLayout(False)
        CType(Me.imgTips, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAnalysisResult.ResumeLayout(False)
        CType(Me.imgAnalysis49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgAnalysis2, System.ComponentModel.ISupportInitialize).EndInit()
        Me._tabMark6_TabPage7.ResumeLayout(False)
        Me.grpPrizeDiv.ResumeLayout(False)
        Me.grpPrizeDiv.PerformLayout()
        Me.grpHistory.ResumeLayout(False)
        Me.grpHistory.PerformLayout()
        Me.grpTelephone.ResumeLayout(False)
        Me.grpTelephone.PerformLayout()
        Me.grpTime.ResumeLayout(False)
        Me.grpTime.PerformLayout()
        Me.grpProbability.ResumeLayout(False)
        Me.grpProbability.PerformLayout()
        Me._tabMark6_TabPage8.ResumeLayout(False)
        Me.grpLink.ResumeLayout(False)
        Me.grpReadme.ResumeLayout(False)
        Me.grpReadme.PerformLayout()
        CType(Me.imgBalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPaypal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpExit.ResumeLayout(False)
        Me.grpDonation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
