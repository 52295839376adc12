Option Strict Off
Option Explicit On


Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        CType(Me.imgAnalysis46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgAnalysis2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._tabMark6_TabPage7.SuspendLayout()
        Me.grpPrizeDiv.SuspendLayout()
        Me.grpHistory.SuspendLayout()
        Me.grpTelephone.SuspendLayout()
        Me.grpTime.SuspendLayout()
        Me.grpProbability.SuspendLayout()
        Me._tabMark6_TabPage8.SuspendLayout()
        Me.grpLink.SuspendLayout()
        Me.grpReadme.SuspendLayout()
        CType(Me.imgBalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPaypal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpExit.SuspendLayout()
        Me.grpDonation.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar
        '
        Me.ProgressBar.BackColor = System.Drawing.SystemColors.Control
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(70, 447)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProgressBar.Size = New System.Drawing.Size(600, 9)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 195
        '
        'txtResult1
        '
        Me.txtResult1.AcceptsReturn = True
        Me.txtResult1.BackColor = System.Drawing.Color.White
        Me.txtResult1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult1.ForeColor = System.Drawing.Color.Black
        Me.txtResult1.Location = New System.Drawing.Point(112, 35)
        Me.txtResult1.MaxLength = 2
        Me.txtResult1.Name = "txtResult1"
        Me.txtResult1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult1.Size = New System.Drawing.Size(42, 27)
        Me.txtResult1.TabIndex = 74
        Me.txtResult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult2
        '
        Me.txtResult2.AcceptsReturn = True
        Me.txtResult2.BackColor = System.Drawing.Color.White
        Me.txtResult2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult2.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult2.ForeColor = System.Drawing.Color.Black
        Me.txtResult2.Location = New System.Drawing.Point(169, 35)
        Me.txtResult2.MaxLength = 2
        Me.txtResult2.Name = "txtResult2"
        Me.txtResult2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult2.Size = New System.Drawing.Size(41, 27)
        Me.txtResult2.TabIndex = 75
        Me.txtResult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult3
        '
        Me.txtResult3.AcceptsReturn = True
        Me.txtResult3.BackColor = System.Drawing.Color.White
        Me.txtResult3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult3.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult3.ForeColor = System.Drawing.Color.Black
        Me.txtResult3.Location = New System.Drawing.Point(226, 35)
        Me.txtResult3.MaxLength = 2
        Me.txtResult3.Name = "txtResult3"
        Me.txtResult3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult3.Size = New System.Drawing.Size(40, 27)
        Me.txtResult3.TabIndex = 76
        Me.txtResult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult4
        '
        Me.txtResult4.AcceptsReturn = True
        Me.txtResult4.BackColor = System.Drawing.Color.White
        Me.txtResult4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult4.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult4.ForeColor = System.Drawing.Color.Black
        Me.txtResult4.Location = New System.Drawing.Point(281, 35)
        Me.txtResult4.MaxLength = 2
        Me.txtResult4.Name = "txtResult4"
        Me.txtResult4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult4.Size = New System.Drawing.Size(42, 27)
        Me.txtResult4.TabIndex = 77
        Me.txtResult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult5
        '
        Me.txtResult5.AcceptsReturn = True
        Me.txtResult5.BackColor = System.Drawing.Color.White
        Me.txtResult5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult5.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult5.ForeColor = System.Drawing.Color.Black
        Me.txtResult5.Location = New System.Drawing.Point(338, 35)
        Me.txtResult5.MaxLength = 2
        Me.txtResult5.Name = "txtResult5"
        Me.txtResult5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult5.Size = New System.Drawing.Size(41, 27)
        Me.txtResult5.TabIndex = 78
        Me.txtResult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult6
        '
        Me.txtResult6.AcceptsReturn = True
        Me.txtResult6.BackColor = System.Drawing.Color.White
        Me.txtResult6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult6.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult6.ForeColor = System.Drawing.Color.Black
        Me.txtResult6.HideSelection = False
        Me.txtResult6.Location = New System.Drawing.Point(395, 35)
        Me.txtResult6.MaxLength = 2
        Me.txtResult6.Name = "txtResult6"
        Me.txtResult6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult6.Size = New System.Drawing.Size(40, 27)
        Me.txtResult6.TabIndex = 79
        Me.txtResult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtResult7
        '
        Me.txtResult7.AcceptsReturn = True
        Me.txtResult7.BackColor = System.Drawing.Color.White
        Me.txtResult7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResult7.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtResult7.ForeColor = System.Drawing.Color.Black
        Me.txtResult7.Location = New System.Drawing.Point(491, 35)
        Me.txtResult7.MaxLength = 2
        Me.txtResult7.Name = "txtResult7"
        Me.txtResult7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResult7.Size = New System.Drawing.Size(41, 27)
        Me.txtResult7.TabIndex = 81
        Me.txtResult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ImageListButton24
        '
        Me.ImageListButton24.ImageStream = CType(resources.GetObject("ImageListButton24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListButton24.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListButton24.Images.SetKeyName(0, "")
        Me.ImageListButton24.Images.SetKeyName(1, "")
        Me.ImageListButton24.Images.SetKeyName(2, "")
        Me.ImageListButton24.Images.SetKeyName(3, "")
        Me.ImageListButton24.Images.SetKeyName(4, "")
        Me.ImageListButton24.Images.SetKeyName(5, "")
        Me.ImageListButton24.Images.SetKeyName(6, "")
        Me.ImageListButton24.Images.SetKeyName(7, "")
        Me.ImageListButton24.Images.SetKeyName(8, "")
        Me.ImageListButton24.Images.SetKeyName(9, "")
        Me.ImageListButton24.Images.SetKeyName(10, "")
        Me.ImageListButton24.Images.SetKeyName(11, "")
        Me.ImageListButton24.Images.SetKeyName(12, "")
        Me.ImageListButton24.Images.SetKeyName(13, "")
        Me.ImageListButton24.Images.SetKeyName(14, "")
        Me.ImageListButton24.Images.SetKeyName(15, "")
        Me.ImageListButton24.Images.SetKeyName(16, "")
        Me.ImageListButton24.Images.SetKeyName(17, "")
        '
        'tabMark6
        '
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage0)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage1)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage3)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage4)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage5)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage7)
        Me.tabMark6.Controls.Add(Me._tabMark6_TabPage8)
        Me.tabMark6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMark6.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.tabMark6.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabMark6.Location = New System.Drawing.Point(0, 0)
        Me.tabMark6.Name = "tabMark6"
        Me.tabMark6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tabMark6.SelectedIndex = 0
        Me.tabMark6.Size = New System.Drawing.Size(882, 447)
        Me.tabMark6.TabIndex = 0
        '
        '_tabMark6_TabPage0
        '
        Me._tabMark6_TabPage0.BackColor = System.Drawing.SystemColors.Control
        Me._tabMark6_TabPage0.Controls.Add(Me.grpFilter)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpStyle)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpComputerGen)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpNews)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpButton)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpBalls)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpTotalBalls)
        Me._tabMark6_TabPage0.Controls.Add(Me.grpGenResult)
        Me._tabMark6_TabPage0.Controls.Add(Me.grlOrder)
        Me._tabMark6_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._tabMark6_TabPage0.Name = "_tabMark6_TabPage0"
        Me._tabMark6_TabPage0.Size = New System.Drawing.Size(874, 421)
        Me._tabMark6_TabPage0.TabIndex = 0
        Me._tabMark6_TabPage0.Text = "計算聰明組合"
        '
        'grpFilter
        '
        Me.grpFilter.Controls.Add(Me.chkFilter)
        Me.grpFilter.Controls.Add(Me.btnFilterSetting)
        Me.grpFilter.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpFilter.ForeColor = System.Drawing.Color.Blue
        Me.grpFilter.Location = New System.Drawing.Point(504, 7)
        Me.grpFilter.Name = "grpFilter"
        Me.grpFilter.Size = New System.Drawing.Size(127, 36)
        Me.grpFilter.TabIndex = 31
        Me.grpFilter.TabStop = False
        Me.grpFilter.Text = "過濾器 ( 關 )"
        '
        'chkFilter
        '
        Me.chkFilter.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkFilter.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkFilter.ForeColor = System.Drawing.Color.Black
        Me.chkFilter.Location = New System.Drawing.Point(8, 13)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.Size = New System.Drawing.Size(56, 20)
        Me.chkFilter.TabIndex = 25
        Me.chkFilter.Text = "過濾"
        Me.chkFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFilter.UseVisualStyleBackColor = True
        '
        'btnFilterSetting
        '
        Me.btnFilterSetting.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnFilterSetting.ForeColor = System.Drawing.Color.Black
        Me.btnFilterSetting.Location = New System.Drawing.Point(65, 13)
        Me.btnFilterSetting.Name = "btnFilterSetting"
        Me.btnFilterSetting.Size = New System.Drawing.Size(56, 20)
        Me.btnFilterSetting.TabIndex = 24
        Me.btnFilterSetting.Text = "設定"
        Me.btnFilterSetting.UseVisualStyleBackColor = True
        '
        'grpStyle
        '
        Me.grpStyle.BackColor = System.Drawing.SystemColors.Control
        Me.grpStyle.Controls.Add(Me.optStyle1)
        Me.grpStyle.Controls.Add(Me.optFull)
        Me.grpStyle.Controls.Add(Me.optStyle9)
        Me.grpStyle.Controls.Add(Me.optStyle8)
        Me.grpStyle.Controls.Add(Me.optStyle7)
        Me.grpStyle.Controls.Add(Me.optStyle6)
        Me.grpStyle.Controls.Add(Me.optStyle5)
        Me.grpStyle.Controls.Add(Me.optStyle4)
        Me.grpStyle.Controls.Add(Me.optStyle3)
        Me.grpStyle.Controls.Add(Me.optStyle2)
        Me.grpStyle.Controls.Add(Me.lblLess)
        Me.grpStyle.Controls.Add(Me.lblMore)
        Me.grpStyle.Controls.Add(Me.optBanker)
        Me.grpStyle.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpStyle.ForeColor = System.Drawing.Color.Blue
        Me.grpStyle.Location = New System.Drawing.Point(8, 7)
        Me.grpStyle.Name = "grpStyle"
        Me.grpStyle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpStyle.Size = New System.Drawing.Size(490, 36)
        Me.grpStyle.TabIndex = 1
        Me.grpStyle.TabStop = False
        Me.grpStyle.Text = "組合選擇"
        '
        'optStyle1
        '
        Me.optStyle1.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle1.Enabled = False
        Me.optStyle1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle1.ForeColor = System.Drawing.Color.Black
        Me.optStyle1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle1.Location = New System.Drawing.Point(57, 11)
        Me.optStyle1.Name = "optStyle1"
        Me.optStyle1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle1.Size = New System.Drawing.Size(32, 20)
        Me.optStyle1.TabIndex = 3
        Me.optStyle1.TabStop = True
        Me.optStyle1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle1.UseVisualStyleBackColor = True
        '
        'optFull
        '
        Me.optFull.Appearance = System.Windows.Forms.Appearance.Button
        Me.optFull.BackColor = System.Drawing.SystemColors.Control
        Me.optFull.Cursor = System.Windows.Forms.Cursors.Default
        Me.optFull.Enabled = False
        Me.optFull.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optFull.ForeColor = System.Drawing.Color.Black
        Me.optFull.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optFull.Location = New System.Drawing.Point(389, 11)
        Me.optFull.Name = "optFull"
        Me.optFull.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optFull.Size = New System.Drawing.Size(46, 20)
        Me.optFull.TabIndex = 13
        Me.optFull.TabStop = True
        Me.optFull.Text = "複式"
        Me.optFull.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optFull.UseVisualStyleBackColor = True
        '
        'optStyle9
        '
        Me.optStyle9.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle9.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle9.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle9.Enabled = False
        Me.optStyle9.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle9.ForeColor = System.Drawing.Color.Black
        Me.optStyle9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle9.Location = New System.Drawing.Point(317, 11)
        Me.optStyle9.Name = "optStyle9"
        Me.optStyle9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle9.Size = New System.Drawing.Size(32, 20)
        Me.optStyle9.TabIndex = 11
        Me.optStyle9.TabStop = True
        Me.optStyle9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle9.UseVisualStyleBackColor = True
        '
        'optStyle8
        '
        Me.optStyle8.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle8.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle8.Enabled = False
        Me.optStyle8.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle8.ForeColor = System.Drawing.Color.Black
        Me.optStyle8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle8.Location = New System.Drawing.Point(284, 11)
        Me.optStyle8.Name = "optStyle8"
        Me.optStyle8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle8.Size = New System.Drawing.Size(33, 20)
        Me.optStyle8.TabIndex = 10
        Me.optStyle8.TabStop = True
        Me.optStyle8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle8.UseVisualStyleBackColor = True
        '
        'optStyle7
        '
        Me.optStyle7.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle7.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle7.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle7.Enabled = False
        Me.optStyle7.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle7.ForeColor = System.Drawing.Color.Black
        Me.optStyle7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle7.Location = New System.Drawing.Point(252, 11)
        Me.optStyle7.Name = "optStyle7"
        Me.optStyle7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle7.Size = New System.Drawing.Size(32, 20)
        Me.optStyle7.TabIndex = 9
        Me.optStyle7.TabStop = True
        Me.optStyle7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle7.UseVisualStyleBackColor = True
        '
        'optStyle6
        '
        Me.optStyle6.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle6.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle6.Enabled = False
        Me.optStyle6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle6.ForeColor = System.Drawing.Color.Black
        Me.optStyle6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle6.Location = New System.Drawing.Point(219, 11)
        Me.optStyle6.Name = "optStyle6"
        Me.optStyle6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle6.Size = New System.Drawing.Size(33, 20)
        Me.optStyle6.TabIndex = 8
        Me.optStyle6.TabStop = True
        Me.optStyle6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle6.UseVisualStyleBackColor = True
        '
        'optStyle5
        '
        Me.optStyle5.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle5.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle5.Enabled = False
        Me.optStyle5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle5.ForeColor = System.Drawing.Color.Black
        Me.optStyle5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle5.Location = New System.Drawing.Point(187, 11)
        Me.optStyle5.Name = "optStyle5"
        Me.optStyle5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle5.Size = New System.Drawing.Size(32, 20)
        Me.optStyle5.TabIndex = 7
        Me.optStyle5.TabStop = True
        Me.optStyle5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle5.UseVisualStyleBackColor = True
        '
        'optStyle4
        '
        Me.optStyle4.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle4.Enabled = False
        Me.optStyle4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle4.ForeColor = System.Drawing.Color.Black
        Me.optStyle4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle4.Location = New System.Drawing.Point(154, 11)
        Me.optStyle4.Name = "optStyle4"
        Me.optStyle4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle4.Size = New System.Drawing.Size(33, 20)
        Me.optStyle4.TabIndex = 6
        Me.optStyle4.TabStop = True
        Me.optStyle4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle4.UseVisualStyleBackColor = True
        '
        'optStyle3
        '
        Me.optStyle3.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle3.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle3.Enabled = False
        Me.optStyle3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle3.ForeColor = System.Drawing.Color.Black
        Me.optStyle3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle3.Location = New System.Drawing.Point(122, 11)
        Me.optStyle3.Name = "optStyle3"
        Me.optStyle3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle3.Size = New System.Drawing.Size(32, 20)
        Me.optStyle3.TabIndex = 5
        Me.optStyle3.TabStop = True
        Me.optStyle3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle3.UseVisualStyleBackColor = True
        '
        'optStyle2
        '
        Me.optStyle2.Appearance = System.Windows.Forms.Appearance.Button
        Me.optStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.optStyle2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStyle2.Enabled = False
        Me.optStyle2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optStyle2.ForeColor = System.Drawing.Color.Black
        Me.optStyle2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optStyle2.Location = New System.Drawing.Point(89, 11)
        Me.optStyle2.Name = "optStyle2"
        Me.optStyle2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStyle2.Size = New System.Drawing.Size(33, 20)
        Me.optStyle2.TabIndex = 4
        Me.optStyle2.TabStop = True
        Me.optStyle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optStyle2.UseVisualStyleBackColor = True
        '
        'lblLess
        '
        Me.lblLess.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblLess.ForeColor = System.Drawing.Color.Black
        Me.lblLess.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLess.Location = New System.Drawing.Point(12, 11)
        Me.lblLess.Name = "lblLess"
        Me.lblLess.Size = New System.Drawing.Size(46, 20)
        Me.lblLess.TabIndex = 2
        Me.lblLess.Text = "少注<"
        Me.lblLess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMore
        '
        Me.lblMore.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMore.ForeColor = System.Drawing.Color.Black
        Me.lblMore.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMore.Location = New System.Drawing.Point(432, 11)
        Me.lblMore.Name = "lblMore"
        Me.lblMore.Size = New System.Drawing.Size(43, 20)
        Me.lblMore.TabIndex = 12
        Me.lblMore.Text = ">多注"
        Me.lblMore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBanker
        '
        Me.optBanker.Appearance = System.Windows.Forms.Appearance.Button
        Me.optBanker.BackColor = System.Drawing.SystemColors.Control
        Me.optBanker.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBanker.Enabled = False
        Me.optBanker.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optBanker.ForeColor = System.Drawing.Color.Black
        Me.optBanker.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optBanker.Location = New System.Drawing.Point(349, 11)
        Me.optBanker.Name = "optBanker"
        Me.optBanker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBanker.Size = New System.Drawing.Size(40, 20)
        Me.optBanker.TabIndex = 11
        Me.optBanker.TabStop = True
        Me.optBanker.Text = "膽拖"
        Me.optBanker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optBanker.UseVisualStyleBackColor = True
        '
        'grpComputerGen
        '
        Me.grpComputerGen.Controls.Add(Me.optProfessor17)
        Me.grpComputerGen.Controls.Add(Me.cboTotal)
        Me.grpComputerGen.Controls.Add(Me.optCompGenNoLast)
        Me.grpComputerGen.Controls.Add(Me.nudLast)
        Me.grpComputerGen.Controls.Add(Me.optCompGenNoRepeat)
        Me.grpComputerGen.Controls.Add(Me.cboGreen)
        Me.grpComputerGen.Controls.Add(Me.lblTotal)
        Me.grpComputerGen.Controls.Add(Me.imgCompGreen)
        Me.grpComputerGen.Controls.Add(Me.imgCompRed)
        Me.grpComputerGen.Controls.Add(Me.cboBlue)
        Me.grpComputerGen.Controls.Add(Me.imgCompBlue)
        Me.grpComputerGen.Controls.Add(Me.nudCompGenNoRepeat)
        Me.grpComputerGen.Controls.Add(Me.optCompGenSmart)
        Me.grpComputerGen.Controls.Add(Me.nudCompGenNoLast)
        Me.grpComputerGen.Controls.Add(Me.cboRed)
        Me.grpComputerGen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpComputerGen.ForeColor = System.Drawing.Color.Blue
        Me.grpComputerGen.Location = New System.Drawing.Point(8, 41)
        Me.grpComputerGen.Name = "grpComputerGen"
        Me.grpComputerGen.Size = New System.Drawing.Size(623, 37)
        Me.grpComputerGen.TabIndex = 26
        Me.grpComputerGen.TabStop = False
        Me.grpComputerGen.Text = "電腦選波"
        '
        'optProfessor17
        '
        Me.optProfessor17.Appearance = System.Windows.Forms.Appearance.Button
        Me.optProfessor17.BackColor = System.Drawing.SystemColors.Control
        Me.optProfessor17.Cursor = System.Windows.Forms.Cursors.Default
        Me.optProfessor17.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optProfessor17.ForeColor = System.Drawing.Color.Black
        Me.optProfessor17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optProfessor17.Location = New System.Drawing.Point(530, 11)
        Me.optProfessor17.Name = "optProfessor17"
        Me.optProfessor17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optProfessor17.Size = New System.Drawing.Size(87, 21)
        Me.optProfessor17.TabIndex = 262
        Me.optProfessor17.TabStop = True
        Me.optProfessor17.Text = "大教17注"
        Me.optProfessor17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optProfessor17.UseVisualStyleBackColor = True
        '
        'cboTotal
        '
        Me.cboTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboTotal.ForeColor = System.Drawing.Color.Black
        Me.cboTotal.Items.AddRange(New Object() {"隨機", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49"})
        Me.cboTotal.Location = New System.Drawing.Point(233, 11)
        Me.cboTotal.MaxDropDownItems = 20
        Me.cboTotal.Name = "cboTotal"
        Me.cboTotal.Size = New System.Drawing.Size(48, 23)
        Me.cboTotal.TabIndex = 254
        Me.cboTotal.Text = "隨機"
        '
        'optCompGenNoLast
        '
        Me.optCompGenNoLast.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenNoLast.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenNoLast.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenNoLast.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenNoLast.ForeColor = System.Drawing.Color.Black
        Me.optCompGenNoLast.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenNoLast.Location = New System.Drawing.Point(322, 11)
        Me.optCompGenNoLast.Name = "optCompGenNoLast"
        Me.optCompGenNoLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenNoLast.Size = New System.Drawing.Size(70, 21)
        Me.optCompGenNoLast.TabIndex = 11
        Me.optCompGenNoLast.TabStop = True
        Me.optCompGenNoLast.Text = "絕無近1期"
        Me.optCompGenNoLast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenNoLast.UseVisualStyleBackColor = True
        '
        'nudLast
        '
        Me.nudLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudLast.Location = New System.Drawing.Point(374, 11)
        Me.nudLast.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudLast.Name = "nudLast"
        Me.nudLast.Size = New System.Drawing.Size(33, 21)
        Me.nudLast.TabIndex = 261
        '
        'optCompGenNoRepeat
        '
        Me.optCompGenNoRepeat.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenNoRepeat.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenNoRepeat.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenNoRepeat.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenNoRepeat.ForeColor = System.Drawing.Color.Black
        Me.optCompGenNoRepeat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenNoRepeat.Location = New System.Drawing.Point(422, 11)
        Me.optCompGenNoRepeat.Name = "optCompGenNoRepeat"
        Me.optCompGenNoRepeat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenNoRepeat.Size = New System.Drawing.Size(94, 21)
        Me.optCompGenNoRepeat.TabIndex = 11
        Me.optCompGenNoRepeat.TabStop = True
        Me.optCompGenNoRepeat.Text = "無重複號碼1注"
        Me.optCompGenNoRepeat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenNoRepeat.UseVisualStyleBackColor = True
        '
        'cboGreen
        '
        Me.cboGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboGreen.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboGreen.ForeColor = System.Drawing.Color.Black
        Me.cboGreen.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cboGreen.Location = New System.Drawing.Point(88, 11)
        Me.cboGreen.MaxDropDownItems = 18
        Me.cboGreen.Name = "cboGreen"
        Me.cboGreen.Size = New System.Drawing.Size(48, 23)
        Me.cboGreen.TabIndex = 250
        Me.cboGreen.Text = "隨機"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotal.Location = New System.Drawing.Point(201, 14)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(33, 13)
        Me.lblTotal.TabIndex = 253
        Me.lblTotal.Text = "總數"
        '
        'imgCompGreen
        '
        Me.imgCompGreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCompGreen.Image = CType(resources.GetObject("imgCompGreen.Image"), System.Drawing.Image)
        Me.imgCompGreen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgCompGreen.Location = New System.Drawing.Point(72, 14)
        Me.imgCompGreen.Name = "imgCompGreen"
        Me.imgCompGreen.Size = New System.Drawing.Size(18, 18)
        Me.imgCompGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgCompGreen.TabIndex = 246
        Me.imgCompGreen.TabStop = False
        '
        'imgCompRed
        '
        Me.imgCompRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCompRed.Image = CType(resources.GetObject("imgCompRed.Image"), System.Drawing.Image)
        Me.imgCompRed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgCompRed.Location = New System.Drawing.Point(8, 14)
        Me.imgCompRed.Name = "imgCompRed"
        Me.imgCompRed.Size = New System.Drawing.Size(18, 18)
        Me.imgCompRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgCompRed.TabIndex = 245
        Me.imgCompRed.TabStop = False
        '
        'cboBlue
        '
        Me.cboBlue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboBlue.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboBlue.ForeColor = System.Drawing.Color.Black
        Me.cboBlue.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cboBlue.Location = New System.Drawing.Point(153, 11)
        Me.cboBlue.MaxDropDownItems = 18
        Me.cboBlue.Name = "cboBlue"
        Me.cboBlue.Size = New System.Drawing.Size(48, 23)
        Me.cboBlue.TabIndex = 252
        Me.cboBlue.Text = "隨機"
        '
        'imgCompBlue
        '
        Me.imgCompBlue.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCompBlue.Image = CType(resources.GetObject("imgCompBlue.Image"), System.Drawing.Image)
        Me.imgCompBlue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgCompBlue.Location = New System.Drawing.Point(136, 14)
        Me.imgCompBlue.Name = "imgCompBlue"
        Me.imgCompBlue.Size = New System.Drawing.Size(18, 18)
        Me.imgCompBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgCompBlue.TabIndex = 247
        Me.imgCompBlue.TabStop = False
        '
        'nudCompGenNoRepeat
        '
        Me.nudCompGenNoRepeat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudCompGenNoRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCompGenNoRepeat.Location = New System.Drawing.Point(499, 11)
        Me.nudCompGenNoRepeat.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.nudCompGenNoRepeat.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCompGenNoRepeat.Name = "nudCompGenNoRepeat"
        Me.nudCompGenNoRepeat.Size = New System.Drawing.Size(32, 21)
        Me.nudCompGenNoRepeat.TabIndex = 261
        Me.nudCompGenNoRepeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'optCompGenSmart
        '
        Me.optCompGenSmart.Appearance = System.Windows.Forms.Appearance.Button
        Me.optCompGenSmart.BackColor = System.Drawing.SystemColors.Control
        Me.optCompGenSmart.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCompGenSmart.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.optCompGenSmart.ForeColor = System.Drawing.Color.Black
        Me.optCompGenSmart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.optCompGenSmart.Location = New System.Drawing.Point(281, 11)
        Me.optCompGenSmart.Name = "optCompGenSmart"
        Me.optCompGenSmart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCompGenSmart.Size = New System.Drawing.Size(41, 21)
        Me.optCompGenSmart.TabIndex = 11
        Me.optCompGenSmart.TabStop = True
        Me.optCompGenSmart.Text = "選波"
        Me.optCompGenSmart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optCompGenSmart.UseVisualStyleBackColor = True
        '
        'nudCompGenNoLast
        '
        Me.nudCompGenNoLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudCompGenNoLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCompGenNoLast.Location = New System.Drawing.Point(390, 11)
        Me.nudCompGenNoLast.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudCompGenNoLast.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCompGenNoLast.Name = "nudCompGenNoLast"
        Me.nudCompGenNoLast.Size = New System.Drawing.Size(32, 21)
        Me.nudCompGenNoLast.TabIndex = 261
        Me.nudCompGenNoLast.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cboRed
        '
        Me.cboRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboRed.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cboRed.ForeColor = System.Drawing.Color.Black
        Me.cboRed.Items.AddRange(New Object() {"隨機", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17"})
        Me.cboRed.Location = New System.Drawing.Point(24, 11)
        Me.cboRed.MaxDropDownItems = 19
        Me.cboRed.Name = "cboRed"
        Me.cboRed.Size = New System.Drawing.Size(48, 23)
        Me.cboRed.TabIndex = 249
        Me.cboRed.Text = "隨機"
        '
        'grpNews
        '
        Me.grpNews.Controls.Add(Me.lblNews)
        Me.grpNews.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpNews.ForeColor = System.Drawing.Color.Blue
        Me.grpNews.Location = New System.Drawing.Point(8, 77)
        Me.grpNews.Name = "grpNews"
        Me.grpNews.Size = New System.Drawing.Size(623, 39)
        Me.grpNews.TabIndex = 32
        Me.grpNews.TabStop = False
        Me.grpNews.Text = "最新消息"
        '
        'lblNews
        '
        Me.lblNews.BackColor = System.Drawing.Color.Black
        Me.lblNews.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNews.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblNews.ForeColor = System.Drawing.Color.White
        Me.lblNews.Image = CType(resources.GetObject("lblNews.Image"), System.Drawing.Image)
        Me.lblNews.Location = New System.Drawing.Point(8, 13)
        Me.lblNews.Name = "lblNews"
        Me.lblNews.Size = New System.Drawing.Size(609, 20)
        Me.lblNews.TabIndex = 0
        Me.lblNews.Text = "   "
        Me.lblNews.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpButton
        '
        Me.grpButton.Controls.Add(Me.cmdPrintGen)
        Me.grpButton.Controls.Add(Me.cmdReset)
        Me.grpButton.Controls.Add(Me.cmdSave)
        Me.grpButton.Controls.Add(Me.cmdOpen)
        Me.grpButton.Controls.Add(Me.btnSetting)
        Me.grpButton.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpButton.ForeColor = System.Drawing.Color.Blue
        Me.grpButton.Location = New System.Drawing.Point(8, 375)
        Me.grpButton.Name = "grpButton"
        Me.grpButton.Size = New System.Drawing.Size(623, 45)
        Me.grpButton.TabIndex = 28
        Me.grpButton.TabStop = False
        Me.grpButton.Text = "其他功能"
        '
        'cmdPrintGen
        '
        Me.cmdPrintGen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintGen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrintGen.Enabled = False
        Me.cmdPrintGen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPrintGen.ForeColor = System.Drawing.Color.Black
        Me.cmdPrintGen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrintGen.ImageIndex = 5
        Me.cmdPrintGen.ImageList = Me.ImageListButton24
        Me.cmdPrintGen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPrintGen.Location = New System.Drawing.Point(217, 13)
        Me.cmdPrintGen.Name = "cmdPrintGen"
        Me.cmdPrintGen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrintGen.Size = New System.Drawing.Size(97, 28)
        Me.cmdPrintGen.TabIndex = 27
        Me.cmdPrintGen.Text = "       列印本頁"
        Me.cmdPrintGen.UseVisualStyleBackColor = True
        '
        'cmdReset
        '
        Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReset.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdReset.ForeColor = System.Drawing.Color.Black
        Me.cmdReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdReset.ImageIndex = 7
        Me.cmdReset.ImageList = Me.ImageListButton24
        Me.cmdReset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdReset.Location = New System.Drawing.Point(426, 13)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReset.Size = New System.Drawing.Size(191, 28)
        Me.cmdReset.TabIndex = 28
        Me.cmdReset.Text = "      程式初始化"
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdSave.Enabled = False
        Me.cmdSave.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.Black
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.ImageIndex = 8
        Me.cmdSave.ImageList = Me.ImageListButton24
        Me.cmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdSave.Location = New System.Drawing.Point(112, 13)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(97, 28)
        Me.cmdSave.TabIndex = 26
        Me.cmdSave.Text = "       儲存結果"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdOpen
        '
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOpen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdOpen.ForeColor = System.Drawing.Color.Black
        Me.cmdOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOpen.ImageIndex = 2
        Me.cmdOpen.ImageList = Me.ImageListButton24
        Me.cmdOpen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdOpen.Location = New System.Drawing.Point(8, 13)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(97, 28)
        Me.cmdOpen.TabIndex = 25
        Me.cmdOpen.Text = "       開啟舊檔"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'btnSetting
        '
        Me.btnSetting.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetting.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetting.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSetting.ForeColor = System.Drawing.Color.Black
        Me.btnSetting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetting.ImageIndex = 9
        Me.btnSetting.ImageList = Me.ImageListButton24
        Me.btnSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSetting.Location = New System.Drawing.Point(322, 13)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSetting.Size = New System.Drawing.Size(97, 28)
        Me.btnSetting.TabIndex = 27
        Me.btnSetting.Text = "    設定"
        Me.btnSetting.UseVisualStyleBackColor = True
        '
        'grpBalls
        '
        Me.grpBalls.BackColor = System.Drawing.SystemColors.Control
        Me.grpBalls.Controls.Add(Me.btnClearBalls)
        Me.grpBalls.Controls.Add(Me.btnOpposite)
        Me.grpBalls.Controls.Add(Me.btnAllBlue)
    End Sub
#End Region 
End Class
