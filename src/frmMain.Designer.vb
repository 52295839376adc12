Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.開啟舊檔OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.功能FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.計算聰明組合SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.攪珠結果及派彩RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.下期推測AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.統計圖表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.自選20期走勢圖ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.同期開出次數表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.相隔期數統計表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.各號碼開獎次數ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.相關資訊ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.相關資訊IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.關於AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.grpSmart = New System.Windows.Forms.GroupBox
        Me.btnOpen = New System.Windows.Forms.Button
        Me.btnSmart = New System.Windows.Forms.Button
        Me.grpNews = New System.Windows.Forms.GroupBox
        Me.lblNews = New System.Windows.Forms.Label
        Me.grpRecords = New System.Windows.Forms.GroupBox
        Me.btnRecords = New System.Windows.Forms.Button
        Me.grpStatistic = New System.Windows.Forms.GroupBox
        Me.btnSeperateGraph = New System.Windows.Forms.Button
        Me.ImageListButton24 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnLast20Draws = New System.Windows.Forms.Button
        Me.btnTwoInSameDraw = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.grpNextDrawPrediction = New System.Windows.Forms.GroupBox
        Me.btnNextDrawPrediction = New System.Windows.Forms.Button
        Me.grpInformation = New System.Windows.Forms.GroupBox
        Me.btnInformation = New System.Windows.Forms.Button
        Me.grpHelp = New System.Windows.Forms.GroupBox
        Me.btnHelp = New System.Windows.Forms.Button
        Me.imgPaypal = New System.Windows.Forms.PictureBox
        Me.grpPaypal = New System.Windows.Forms.GroupBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.grpLinks = New System.Windows.Forms.GroupBox
        Me.lnkNewsgroup2 = New System.Windows.Forms.LinkLabel
        Me.lnkEmail = New System.Windows.Forms.LinkLabel
        Me.lnkBlog = New System.Windows.Forms.LinkLabel
        Me.lblBlog = New System.Windows.Forms.Label
        Me.lblNewsgroup = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lnkHomepage = New System.Windows.Forms.LinkLabel
        Me.lblHomapage = New System.Windows.Forms.Label
        Me.grpLastDraw = New System.Windows.Forms.GroupBox
        Me.imgLastDraw2 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw1 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw3 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw4 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw5 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw6 = New System.Windows.Forms.PictureBox
        Me.imgLastDraw7 = New System.Windows.Forms.PictureBox
        Me.imgLastDrawPlus = New System.Windows.Forms.Label
        Me.tmrNews = New System.Windows.Forms.Timer(Me.components)
        Me.grpSetting = New System.Windows.Forms.GroupBox
        Me.btnSetting = New System.Windows.Forms.Button
        Me.ImageBall1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList5 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageBall2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.grpUpdate = New System.Windows.Forms.GroupBox
        Me.btnLiveUpdate = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.ImageList10 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList11 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList8 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList7 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageStyle4Off = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageStyle4On = New System.Windows.Forms.ImageList(Me.components)
        Me.grpExit = New System.Windows.Forms.GroupBox
        Me.grpFilter = New System.Windows.Forms.GroupBox
        Me.btnFilterSetting = New System.Windows.Forms.Button
        Me.ImageListPaypal = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListOrange = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.grpSmart.SuspendLayout()
        Me.grpNews.SuspendLayout()
        Me.grpRecords.SuspendLayout()
        Me.grpStatistic.SuspendLayout()
        Me.grpNextDrawPrediction.SuspendLayout()
        Me.grpInformation.SuspendLayout()
        Me.grpHelp.SuspendLayout()
        CType(Me.imgPaypal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPaypal.SuspendLayout()
        Me.grpLinks.SuspendLayout()
        Me.grpLastDraw.SuspendLayout()
        CType(Me.imgLastDraw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLastDraw7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSetting.SuspendLayout()
        Me.grpUpdate.SuspendLayout()
        Me.grpExit.SuspendLayout()
        Me.grpFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.功能FToolStripMenuItem, Me.統計圖表ToolStripMenuItem, Me.相關資訊ToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(802, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開啟舊檔OToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.FileToolStripMenuItem.Text = "檔案(&F)"
        '
        '開啟舊檔OToolStripMenuItem
        '
        Me.開啟舊檔OToolStripMenuItem.AutoSize = False
        Me.開啟舊檔OToolStripMenuItem.Image = CType(resources.GetObject("開啟舊檔OToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開啟舊檔OToolStripMenuItem.Name = "開啟舊檔OToolStripMenuItem"
        Me.開啟舊檔OToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.開啟舊檔OToolStripMenuItem.Text = "開啟舊檔(&O)"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ExitToolStripMenuItem.Text = "離開(&E)"
        '
        '功能FToolStripMenuItem
        '
        Me.功能FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.計算聰明組合SToolStripMenuItem1, Me.攪珠結果及派彩RToolStripMenuItem, Me.下期推測AToolStripMenuItem})
        Me.功能FToolStripMenuItem.Name = "功能FToolStripMenuItem"
        Me.功能FToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.功能FToolStripMenuItem.Text = "功能(&F)"
        '
        '計算聰明組合SToolStripMenuItem1
        '
        Me.計算聰明組合SToolStripMenuItem1.Image = CType(resources.GetObject("計算聰明組合SToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.計算聰明組合SToolStripMenuItem1.Name = "計算聰明組合SToolStripMenuItem1"
        Me.計算聰明組合SToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.計算聰明組合SToolStripMenuItem1.Text = "計算聰明組合(&S)"
        '
        '攪珠結果及派彩RToolStripMenuItem
        '
        Me.攪珠結果及派彩RToolStripMenuItem.Image = CType(resources.GetObject("攪珠結果及派彩RToolStripMenuItem.Image"), System.Drawing.Image)
        Me.攪珠結果及派彩RToolStripMenuItem.Name = "攪珠結果及派彩RToolStripMenuItem"
        Me.攪珠結果及派彩RToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.攪珠結果及派彩RToolStripMenuItem.Text = "攪珠結果 及 派彩(&R)"
        '
        '下期推測AToolStripMenuItem
        '
        Me.下期推測AToolStripMenuItem.Image = CType(resources.GetObject("下期推測AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.下期推測AToolStripMenuItem.Name = "下期推測AToolStripMenuItem"
        Me.下期推測AToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.下期推測AToolStripMenuItem.Text = "下期推測(&A)"
        '
        '統計圖表ToolStripMenuItem
        '
        Me.統計圖表ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.自選20期走勢圖ToolStripMenuItem, Me.同期開出次數表ToolStripMenuItem, Me.相隔期數統計表ToolStripMenuItem, Me.各號碼開獎次數ToolStripMenuItem})
        Me.統計圖表ToolStripMenuItem.Name = "統計圖表ToolStripMenuItem"
        Me.統計圖表ToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.統計圖表ToolStripMenuItem.Text = "統計圖表(&G)"
        '
        '自選20期走勢圖ToolStripMenuItem
        '
        Me.自選20期走勢圖ToolStripMenuItem.Image = CType(resources.GetObject("自選20期走勢圖ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.自選20期走勢圖ToolStripMenuItem.Name = "自選20期走勢圖ToolStripMenuItem"
        Me.自選20期走勢圖ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.自選20期走勢圖ToolStripMenuItem.Text = "自選20期走勢圖"
        '
        '同期開出次數表ToolStripMenuItem
        '
        Me.同期開出次數表ToolStripMenuItem.Image = CType(resources.GetObject("同期開出次數表ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.同期開出次數表ToolStripMenuItem.Name = "同期開出次數表ToolStripMenuItem"
        Me.同期開出次數表ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.同期開出次數表ToolStripMenuItem.Text = "同期開出次數表"
        '
        '相隔期數統計表ToolStripMenuItem
        '
        Me.相隔期數統計表ToolStripMenuItem.Image = CType(resources.GetObject("相隔期數統計表ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.相隔期數統計表ToolStripMenuItem.Name = "相隔期數統計表ToolStripMenuItem"
        Me.相隔期數統計表ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.相隔期數統計表ToolStripMenuItem.Text = "相隔期數統計表"
        '
        '各號碼開獎次數ToolStripMenuItem
        '
        Me.各號碼開獎次數ToolStripMenuItem.Image = CType(resources.GetObject("各號碼開獎次數ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.各號碼開獎次數ToolStripMenuItem.Name = "各號碼開獎次數ToolStripMenuItem"
        Me.各號碼開獎次數ToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.各號碼開獎次數ToolStripMenuItem.Text = "各號碼開獎次數"
        '
        '相關資訊ToolStripMenuItem
        '
        Me.相關資訊ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.相關資訊IToolStripMenuItem})
        Me.相關資訊ToolStripMenuItem.Name = "相關資訊ToolStripMenuItem"
        Me.相關資訊ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.相關資訊ToolStripMenuItem.Text = "資訊(&I)"
        '
        '相關資訊IToolStripMenuItem
        '
        Me.相關資訊IToolStripMenuItem.Image = CType(resources.GetObject("相關資訊IToolStripMenuItem.Image"), System.Drawing.Image)
        Me.相關資訊IToolStripMenuItem.Name = "相關資訊IToolStripMenuItem"
        Me.相關資訊IToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.相關資訊IToolStripMenuItem.Text = "相關資訊(&I)"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.關於AToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.HelpToolStripMenuItem.Text = "說明(&H)"
        '
        '關於AToolStripMenuItem
        '
        Me.關於AToolStripMenuItem.Image = CType(resources.GetObject("關於AToolStripMenuItem.Image"), System.Drawing.Image)
        Me.關於AToolStripMenuItem.Name = "關於AToolStripMenuItem"
        Me.關於AToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.關於AToolStripMenuItem.Text = "關於(&A)"
        '
        'grpSmart
        '
        Me.grpSmart.Controls.Add(Me.btnOpen)
        Me.grpSmart.Controls.Add(Me.btnSmart)
        Me.grpSmart.ForeColor = System.Drawing.Color.Blue
        Me.grpSmart.Location = New System.Drawing.Point(1, 75)
        Me.grpSmart.Name = "grpSmart"
        Me.grpSmart.Size = New System.Drawing.Size(800, 46)
        Me.grpSmart.TabIndex = 1
        Me.grpSmart.TabStop = False
        Me.grpSmart.Text = "組合計算 / 模擬對獎機"
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.SystemColors.Control
        Me.btnOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOpen.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOpen.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOpen.ForeColor = System.Drawing.Color.Black
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpen.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOpen.Location = New System.Drawing.Point(6, 11)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOpen.Size = New System.Drawing.Size(85, 32)
        Me.btnOpen.TabIndex = 26
        Me.btnOpen.Text = "開啟舊檔"
        Me.btnOpen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpen.UseVisualStyleBackColor = True
        '
        'btnSmart
        '
        Me.btnSmart.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSmart.ForeColor = System.Drawing.Color.Black
        Me.btnSmart.Image = CType(resources.GetObject("btnSmart.Image"), System.Drawing.Image)
        Me.btnSmart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSmart.Location = New System.Drawing.Point(93, 11)
        Me.btnSmart.Name = "btnSmart"
        Me.btnSmart.Size = New System.Drawing.Size(109, 32)
        Me.btnSmart.TabIndex = 0
        Me.btnSmart.Text = "計算聰明組合"
        Me.btnSmart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSmart.UseVisualStyleBackColor = True
        '
        'grpNews
        '
        Me.grpNews.Controls.Add(Me.lblNews)
        Me.grpNews.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpNews.ForeColor = System.Drawing.Color.Blue
        Me.grpNews.Location = New System.Drawing.Point(222, 27)
        Me.grpNews.Name = "grpNews"
        Me.grpNews.Size = New System.Drawing.Size(579, 45)
        Me.grpNews.TabIndex = 33
        Me.grpNews.TabStop = False
        Me.grpNews.Text = "最新消息"
        '
        'lblNews
        '
        Me.lblNews.BackColor = System.Drawing.Color.Black
        Me.lblNews.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNews.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblNews.ForeColor = System.Drawing.Color.White
        Me.lblNews.Image = CType(resources.GetObject("lblNews.Image"), System.Drawing.Image)
        Me.lblNews.Location = New System.Drawing.Point(9, 15)
        Me.lblNews.Name = "lblNews"
        Me.lblNews.Size = New System.Drawing.Size(563, 23)
        Me.lblNews.TabIndex = 0
        Me.lblNews.Text = "   "
        Me.lblNews.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpRecords
        '
        Me.grpRecords.Controls.Add(Me.btnRecords)
        Me.grpRecords.ForeColor = System.Drawing.Color.Blue
        Me.grpRecords.Location = New System.Drawing.Point(1, 130)
        Me.grpRecords.Name = "grpRecords"
        Me.grpRecords.Size = New System.Drawing.Size(800, 46)
        Me.grpRecords.TabIndex = 1
        Me.grpRecords.TabStop = False
        Me.grpRecords.Text = "攪珠結果 / 派彩"
        '
        'btnRecords
        '
        Me.btnRecords.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnRecords.ForeColor = System.Drawing.Color.Black
        Me.btnRecords.Image = CType(resources.GetObject("btnRecords.Image"), System.Drawing.Image)
        Me.btnRecords.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRecords.Location = New System.Drawing.Point(6, 11)
        Me.btnRecords.Name = "btnRecords"
        Me.btnRecords.Size = New System.Drawing.Size(145, 32)
        Me.btnRecords.TabIndex = 0
        Me.btnRecords.Text = "攪珠結果 及 派彩"
        Me.btnRecords.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRecords.UseVisualStyleBackColor = True
        '
        'grpStatistic
        '
        Me.grpStatistic.Controls.Add(Me.btnSeperateGraph)
        Me.grpStatistic.Controls.Add(Me.btnLast20Draws)
        Me.grpStatistic.Controls.Add(Me.btnTwoInSameDraw)
        Me.grpStatistic.Controls.Add(Me.Button12)
        Me.grpStatistic.ForeColor = System.Drawing.Color.Blue
        Me.grpStatistic.Location = New System.Drawing.Point(1, 185)
        Me.grpStatistic.Name = "grpStatistic"
        Me.grpStatistic.Size = New System.Drawing.Size(800, 46)
        Me.grpStatistic.TabIndex = 1
        Me.grpStatistic.TabStop = False
        Me.grpStatistic.Text = "統計 / 圖表"
        '
        'btnSeperateGraph
        '
        Me.btnSeperateGraph.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSeperateGraph.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSeperateGraph.ForeColor = System.Drawing.Color.Black
        Me.btnSeperateGraph.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSeperateGraph.ImageIndex = 14
        Me.btnSeperateGraph.ImageList = Me.ImageListButton24
        Me.btnSeperateGraph.Location = New System.Drawing.Point(278, 11)
        Me.btnSeperateGraph.Name = "btnSeperateGraph"
        Me.btnSeperateGraph.Size = New System.Drawing.Size(130, 32)
        Me.btnSeperateGraph.TabIndex = 201
        Me.btnSeperateGraph.Text = "相隔期數統計表"
        Me.btnSeperateGraph.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSeperateGraph.UseVisualStyleBackColor = False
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
        'btnLast20Draws
        '
        Me.btnLast20Draws.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLast20Draws.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLast20Draws.ForeColor = System.Drawing.Color.Black
        Me.btnLast20Draws.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLast20Draws.ImageIndex = 1
        Me.btnLast20Draws.ImageList = Me.ImageListButton24
        Me.btnLast20Draws.Location = New System.Drawing.Point(6, 11)
        Me.btnLast20Draws.Name = "btnLast20Draws"
        Me.btnLast20Draws.Size = New System.Drawing.Size(130, 32)
        Me.btnLast20Draws.TabIndex = 200
        Me.btnLast20Draws.Text = "自選20期走勢圖"
        Me.btnLast20Draws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLast20Draws.UseVisualStyleBackColor = False
        '
        'btnTwoInSameDraw
        '
        Me.btnTwoInSameDraw.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTwoInSameDraw.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnTwoInSameDraw.ForeColor = System.Drawing.Color.Black
        Me.btnTwoInSameDraw.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTwoInSameDraw.ImageIndex = 13
        Me.btnTwoInSameDraw.ImageList = Me.ImageListButton24
        Me.btnTwoInSameDraw.Location = New System.Drawing.Point(142, 11)
        Me.btnTwoInSameDraw.Name = "btnTwoInSameDraw"
        Me.btnTwoInSameDraw.Size = New System.Drawing.Size(130, 32)
        Me.btnTwoInSameDraw.TabIndex = 199
        Me.btnTwoInSameDraw.Text = "同期開出次數表"
        Me.btnTwoInSameDraw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTwoInSameDraw.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(414, 11)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 32)
        Me.Button12.TabIndex = 3
        Me.Button12.Text = "各號碼開獎次數"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = True
        '
        'grpNextDrawPrediction
        '
        Me.grpNextDrawPrediction.Controls.Add(Me.btnNextDrawPrediction)
        Me.grpNextDrawPrediction.ForeColor = System.Drawing.Color.Blue
        Me.grpNextDrawPrediction.Location = New System.Drawing.Point(1, 240)
        Me.grpNextDrawPrediction.Name = "grpNextDrawPrediction"
        Me.grpNextDrawPrediction.Size = New System.Drawing.Size(100, 46)
        Me.grpNextDrawPrediction.TabIndex = 1
        Me.grpNextDrawPrediction.TabStop = False
        Me.grpNextDrawPrediction.Text = "下期推測"
        '
        'btnNextDrawPrediction
        '
        Me.btnNextDrawPrediction.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnNextDrawPrediction.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNextDrawPrediction.ForeColor = System.Drawing.Color.Black
        Me.btnNextDrawPrediction.Image = CType(resources.GetObject("btnNextDrawPrediction.Image"), System.Drawing.Image)
        Me.btnNextDrawPrediction.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNextDrawPrediction.Location = New System.Drawing.Point(6, 11)
        Me.btnNextDrawPrediction.Name = "btnNextDrawPrediction"
        Me.btnNextDrawPrediction.Size = New System.Drawing.Size(90, 32)
        Me.btnNextDrawPrediction.TabIndex = 0
        Me.btnNextDrawPrediction.Text = "下期推測"
        Me.btnNextDrawPrediction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNextDrawPrediction.UseVisualStyleBackColor = False
        '
        'grpInformation
        '
        Me.grpInformation.Controls.Add(Me.btnInformation)
        Me.grpInformation.ForeColor = System.Drawing.Color.Blue
        Me.grpInformation.Location = New System.Drawing.Point(107, 240)
        Me.grpInformation.Name = "grpInformation"
        Me.grpInformation.Size = New System.Drawing.Size(140, 46)
        Me.grpInformation.TabIndex = 1
        Me.grpInformation.TabStop = False
        Me.grpInformation.Text = "相關資訊"
        '
        'btnInformation
        '
        Me.btnInformation.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnInformation.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnInformation.ForeColor = System.Drawing.Color.Black
        Me.btnInformation.Image = CType(resources.GetObject("btnInformation.Image"), System.Drawing.Image)
        Me.btnInformation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInformation.Location = New System.Drawing.Point(6, 11)
        Me.btnInformation.Name = "btnInformation"
        Me.btnInformation.Size = New System.Drawing.Size(90, 32)
        Me.btnInformation.TabIndex = 0
        Me.btnInformation.Text = "相關資訊"
        Me.btnInformation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInformation.UseVisualStyleBackColor = False
        '
        'grpHelp
        '
        Me.grpHelp.Controls.Add(Me.btnHelp)
        Me.grpHelp.ForeColor = System.Drawing.Color.Blue
        Me.grpHelp.Location = New System.Drawing.Point(577, 240)
        Me.grpHelp.Name = "grpHelp"
        Me.grpHelp.Size = New System.Drawing.Size(87, 46)
        Me.grpHelp.TabIndex = 1
        Me.grpHelp.TabStop = False
        Me.grpHelp.Text = "說明"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnHelp.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.Black
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(6, 11)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(70, 32)
        Me.btnHelp.TabIndex = 0
        Me.btnHelp.Text = "關於"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'imgPaypal
        '
        Me.imgPaypal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPaypal.Image = CType(resources.GetObject("imgPaypal.Image"), System.Drawing.Image)
        Me.imgPaypal.Location = New System.Drawing.Point(8, 14)
        Me.imgPaypal.Name = "imgPaypal"
        Me.imgPaypal.Size = New System.Drawing.Size(62, 31)
        Me.imgPaypal.TabIndex = 201
        Me.imgPaypal.TabStop = False
        '
        'grpPaypal
        '
        Me.grpPaypal.Controls.Add(Me.imgPaypal)
        Me.grpPaypal.ForeColor = System.Drawing.Color.Blue
        Me.grpPaypal.Location = New System.Drawing.Point(1, 295)
        Me.grpPaypal.Name = "grpPaypal"
        Me.grpPaypal.Size = New System.Drawing.Size(79, 53)
        Me.grpPaypal.TabIndex = 1
        Me.grpPaypal.TabStop = False
        Me.grpPaypal.Text = "捐款"
        '
        'BackgroundWorker1
        '
        '
        'grpLinks
        '
        Me.grpLinks.Controls.Add(Me.lnkNewsgroup2)
        Me.grpLinks.Controls.Add(Me.lnkEmail)
        Me.grpLinks.Controls.Add(Me.lnkBlog)
        Me.grpLinks.Controls.Add(Me.lblBlog)
        Me.grpLinks.Controls.Add(Me.lblNewsgroup)
        Me.grpLinks.Controls.Add(Me.lblEmail)
        Me.grpLinks.Controls.Add(Me.lnkHomepage)
        Me.grpLinks.Controls.Add(Me.lblHomapage)
        Me.grpLinks.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpLinks.ForeColor = System.Drawing.Color.Blue
        Me.grpLinks.Location = New System.Drawing.Point(81, 295)
        Me.grpLinks.Name = "grpLinks"
        Me.grpLinks.Size = New System.Drawing.Size(640, 53)
        Me.grpLinks.TabIndex = 214
        Me.grpLinks.TabStop = False
        Me.grpLinks.Text = "連結"
        '
        'lnkNewsgroup2
        '
        Me.lnkNewsgroup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkNewsgroup2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewsgroup2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkNewsgroup2.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.lnkNewsgroup2.Location = New System.Drawing.Point(72, 32)
        Me.lnkNewsgroup2.Name = "lnkNewsgroup2"
        Me.lnkNewsgroup2.Size = New System.Drawing.Size(298, 15)
        Me.lnkNewsgroup2.TabIndex = 220
        Me.lnkNewsgroup2.TabStop = True
        Me.lnkNewsgroup2.Text = "news://newsgroup.com.hk/newgroup.talk.marksix"
        Me.lnkNewsgroup2.UseCompatibleTextRendering = True
        '
        'lnkEmail
        '
        Me.lnkEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkEmail.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkEmail.LinkArea = New System.Windows.Forms.LinkArea(0, 18)
        Me.lnkEmail.Location = New System.Drawing.Point(303, 14)
        Me.lnkEmail.Name = "lnkEmail"
        Me.lnkEmail.Size = New System.Drawing.Size(135, 15)
        Me.lnkEmail.TabIndex = 214
        Me.lnkEmail.TabStop = True
        Me.lnkEmail.Text = "info@numberpicks.example"
        '
        'lnkBlog
        '
        Me.lnkBlog.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkBlog.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkBlog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkBlog.LinkArea = New System.Windows.Forms.LinkArea(0, 28)
        Me.lnkBlog.Location = New System.Drawing.Point(519, 14)
        Me.lnkBlog.Name = "lnkBlog"
        Me.lnkBlog.Size = New System.Drawing.Size(111, 15)
        Me.lnkBlog.TabIndex = 219
        Me.lnkBlog.TabStop = True
        Me.lnkBlog.Text = "一個五蚊,改變一生"
        Me.lnkBlog.UseCompatibleTextRendering = True
        '
        'lblBlog
        '
        Me.lblBlog.ForeColor = System.Drawing.Color.Black
        Me.lblBlog.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBlog.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBlog.Location = New System.Drawing.Point(433, 14)
        Me.lblBlog.Name = "lblBlog"
        Me.lblBlog.Size = New System.Drawing.Size(80, 17)
        Me.lblBlog.TabIndex = 218
        Me.lblBlog.Text = "連理枝Blog :"
        Me.lblBlog.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblNewsgroup
        '
        Me.lblNewsgroup.ForeColor = System.Drawing.Color.Black
        Me.lblNewsgroup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNewsgroup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNewsgroup.Location = New System.Drawing.Point(6, 32)
        Me.lblNewsgroup.Name = "lblNewsgroup"
        Me.lblNewsgroup.Size = New System.Drawing.Size(65, 17)
        Me.lblNewsgroup.TabIndex = 216
        Me.lblNewsgroup.Text = "新聞群組 :"
        Me.lblNewsgroup.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblEmail
        '
        Me.lblEmail.ForeColor = System.Drawing.Color.Black
        Me.lblEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEmail.Location = New System.Drawing.Point(231, 14)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(66, 17)
        Me.lblEmail.TabIndex = 215
        Me.lblEmail.Text = "電子郵件 :"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lnkHomepage
        '
        Me.lnkHomepage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkHomepage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkHomepage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkHomepage.LinkArea = New System.Windows.Forms.LinkArea(0, 41)
        Me.lnkHomepage.Location = New System.Drawing.Point(49, 14)
        Me.lnkHomepage.Name = "lnkHomepage"
        Me.lnkHomepage.Size = New System.Drawing.Size(176, 15)
        Me.lnkHomepage.TabIndex = 213
        Me.lnkHomepage.TabStop = True
        Me.lnkHomepage.Text = "http://www.numberpicks.example"
        Me.lnkHomepage.UseCompatibleTextRendering = True
        '
        'lblHomapage
        '
        Me.lblHomapage.ForeColor = System.Drawing.Color.Black
        Me.lblHomapage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHomapage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHomapage.Location = New System.Drawing.Point(6, 14)
        Me.lblHomapage.Name = "lblHomapage"
        Me.lblHomapage.Size = New System.Drawing.Size(43, 17)
        Me.lblHomapage.TabIndex = 207
        Me.lblHomapage.Text = "主頁 :"
        Me.lblHomapage.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'grpLastDraw
        '
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw2)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw1)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw3)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw4)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw5)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw6)
        Me.grpLastDraw.Controls.Add(Me.imgLastDraw7)
        Me.grpLastDraw.Controls.Add(Me.imgLastDrawPlus)
        Me.grpLastDraw.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpLastDraw.ForeColor = System.Drawing.Color.Blue
        Me.grpLastDraw.Location = New System.Drawing.Point(1, 27)
        Me.grpLastDraw.Name = "grpLastDraw"
        Me.grpLastDraw.Size = New System.Drawing.Size(220, 45)
        Me.grpLastDraw.TabIndex = 215
        Me.grpLastDraw.TabStop = False
        Me.grpLastDraw.Text = "最新一期攪珠結果"
        '
        'imgLastDraw2
        '
        Me.imgLastDraw2.Image = CType(resources.GetObject("imgLastDraw2.Image"), System.Drawing.Image)
        Me.imgLastDraw2.Location = New System.Drawing.Point(33, 15)
        Me.imgLastDraw2.Name = "imgLastDraw2"
        Me.imgLastDraw2.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw2.TabIndex = 0
        Me.imgLastDraw2.TabStop = False
        '
        'imgLastDraw1
        '
        Me.imgLastDraw1.Image = CType(resources.GetObject("imgLastDraw1.Image"), System.Drawing.Image)
        Me.imgLastDraw1.Location = New System.Drawing.Point(6, 15)
        Me.imgLastDraw1.Name = "imgLastDraw1"
        Me.imgLastDraw1.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw1.TabIndex = 0
        Me.imgLastDraw1.TabStop = False
        '
        'imgLastDraw3
        '
        Me.imgLastDraw3.Image = CType(resources.GetObject("imgLastDraw3.Image"), System.Drawing.Image)
        Me.imgLastDraw3.Location = New System.Drawing.Point(60, 15)
        Me.imgLastDraw3.Name = "imgLastDraw3"
        Me.imgLastDraw3.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw3.TabIndex = 0
        Me.imgLastDraw3.TabStop = False
        '
        'imgLastDraw4
        '
        Me.imgLastDraw4.Image = CType(resources.GetObject("imgLastDraw4.Image"), System.Drawing.Image)
        Me.imgLastDraw4.Location = New System.Drawing.Point(87, 15)
        Me.imgLastDraw4.Name = "imgLastDraw4"
        Me.imgLastDraw4.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw4.TabIndex = 0
        Me.imgLastDraw4.TabStop = False
        '
        'imgLastDraw5
        '
        Me.imgLastDraw5.Image = CType(resources.GetObject("imgLastDraw5.Image"), System.Drawing.Image)
        Me.imgLastDraw5.Location = New System.Drawing.Point(115, 15)
        Me.imgLastDraw5.Name = "imgLastDraw5"
        Me.imgLastDraw5.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw5.TabIndex = 0
        Me.imgLastDraw5.TabStop = False
        '
        'imgLastDraw6
        '
        Me.imgLastDraw6.Image = CType(resources.GetObject("imgLastDraw6.Image"), System.Drawing.Image)
        Me.imgLastDraw6.Location = New System.Drawing.Point(142, 15)
        Me.imgLastDraw6.Name = "imgLastDraw6"
        Me.imgLastDraw6.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw6.TabIndex = 0
        Me.imgLastDraw6.TabStop = False
        '
        'imgLastDraw7
        '
        Me.imgLastDraw7.Image = CType(resources.GetObject("imgLastDraw7.Image"), System.Drawing.Image)
        Me.imgLastDraw7.Location = New System.Drawing.Point(188, 15)
        Me.imgLastDraw7.Name = "imgLastDraw7"
        Me.imgLastDraw7.Size = New System.Drawing.Size(25, 25)
        Me.imgLastDraw7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgLastDraw7.TabIndex = 0
        Me.imgLastDraw7.TabStop = False
        '
        'imgLastDrawPlus
        '
        Me.imgLastDrawPlus.BackColor = System.Drawing.SystemColors.Control
        Me.imgLastDrawPlus.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLastDrawPlus.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.imgLastDrawPlus.ForeColor = System.Drawing.Color.Black
        Me.imgLastDrawPlus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgLastDrawPlus.Location = New System.Drawing.Point(167, 13)
        Me.imgLastDrawPlus.Name = "imgLastDrawPlus"
        Me.imgLastDrawPlus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.imgLastDrawPlus.Size = New System.Drawing.Size(26, 23)
        Me.imgLastDrawPlus.TabIndex = 81
        Me.imgLastDrawPlus.Text = "+"
        Me.imgLastDrawPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrNews
        '
        Me.tmrNews.Interval = 200
        '
        'grpSetting
        '
        Me.grpSetting.Controls.Add(Me.btnSetting)
        Me.grpSetting.ForeColor = System.Drawing.Color.Blue
        Me.grpSetting.Location = New System.Drawing.Point(470, 240)
        Me.grpSetting.Name = "grpSetting"
        Me.grpSetting.Size = New System.Drawing.Size(107, 46)
        Me.grpSetting.TabIndex = 1
        Me.grpSetting.TabStop = False
        Me.grpSetting.Text = "設定"
        '
        'btnSetting
        '
        Me.btnSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSetting.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetting.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnSetting.ForeColor = System.Drawing.Color.Black
        Me.btnSetting.Image = CType(resources.GetObject("btnSetting.Image"), System.Drawing.Image)
        Me.btnSetting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSetting.Location = New System.Drawing.Point(6, 11)
        Me.btnSetting.Name = "btnSetting"
        Me.btnSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSetting.Size = New System.Drawing.Size(70, 32)
        Me.btnSetting.TabIndex = 28
        Me.btnSetting.Text = "設定"
        Me.btnSetting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSetting.UseVisualStyleBackColor = False
        '
        'ImageBall1
        '
        Me.ImageBall1.ImageStream = CType(resources.GetObject("ImageBall1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageBall1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageBall1.Images.SetKeyName(0, "no_01_s.gif")
        Me.ImageBall1.Images.SetKeyName(1, "no_02_s.gif")
        Me.ImageBall1.Images.SetKeyName(2, "no_03_s.gif")
        Me.ImageBall1.Images.SetKeyName(3, "no_04_s.gif")
        Me.ImageBall1.Images.SetKeyName(4, "no_05_s.gif")
        Me.ImageBall1.Images.SetKeyName(5, "no_06_s.gif")
        Me.ImageBall1.Images.SetKeyName(6, "no_07_s.gif")
        Me.ImageBall1.Images.SetKeyName(7, "no_08_s.gif")
        Me.ImageBall1.Images.SetKeyName(8, "no_09_s.gif")
        Me.ImageBall1.Images.SetKeyName(9, "no_10_s.gif")
        Me.ImageBall1.Images.SetKeyName(10, "no_11_s.gif")
        Me.ImageBall1.Images.SetKeyName(11, "no_12_s.gif")
        Me.ImageBall1.Images.SetKeyName(12, "no_13_s.gif")
        Me.ImageBall1.Images.SetKeyName(13, "no_14_s.gif")
        Me.ImageBall1.Images.SetKeyName(14, "no_15_s.gif")
        Me.ImageBall1.Images.SetKeyName(15, "no_16_s.gif")
        Me.ImageBall1.Images.SetKeyName(16, "no_17_s.gif")
        Me.ImageBall1.Images.SetKeyName(17, "no_18_s.gif")
        Me.ImageBall1.Images.SetKeyName(18, "no_19_s.gif")
        Me.ImageBall1.Images.SetKeyName(19, "no_20_s.gif")
        Me.ImageBall1.Images.SetKeyName(20, "no_21_s.gif")
        Me.ImageBall1.Images.SetKeyName(21, "no_22_s.gif")
        Me.ImageBall1.Images.SetKeyName(22, "no_23_s.gif")
        Me.ImageBall1.Images.SetKeyName(23, "no_24_s.gif")
        Me.ImageBall1.Images.SetKeyName(24, "no_25_s.gif")
        Me.ImageBall1.Images.SetKeyName(25, "no_26_s.gif")
        Me.ImageBall1.Images.SetKeyName(26, "no_27_s.gif")
        Me.ImageBall1.Images.SetKeyName(27, "no_28_s.gif")
        Me.ImageBall1.Images.SetKeyName(28, "no_29_s.gif")
        Me.ImageBall1.Images.SetKeyName(29, "no_30_s.gif")
        Me.ImageBall1.Images.SetKeyName(30, "no_31_s.gif")
        Me.ImageBall1.Images.SetKeyName(31, "no_32_s.gif")
        Me.ImageBall1.Images.SetKeyName(32, "no_33_s.gif")
        Me.ImageBall1.Images.SetKeyName(33, "no_34_s.gif")
        Me.ImageBall1.Images.SetKeyName(34, "no_35_s.gif")
        Me.ImageBall1.Images.SetKeyName(35, "no_36_s.gif")
        Me.ImageBall1.Images.SetKeyName(36, "no_37_s.gif")
        Me.ImageBall1.Images.SetKeyName(37, "no_38_s.gif")
        Me.ImageBall1.Images.SetKeyName(38, "no_39_s.gif")
        Me.ImageBall1.Images.SetKeyName(39, "no_40_s.gif")
        Me.ImageBall1.Images.SetKeyName(40, "no_41_s.gif")
        Me.ImageBall1.Images.SetKeyName(41, "no_42_s.gif")
        Me.ImageBall1.Images.SetKeyName(42, "no_43_s.gif")
        Me.ImageBall1.Images.SetKeyName(43, "no_44_s.gif")
        Me.ImageBall1.Images.SetKeyName(44, "no_45_s.gif")
        Me.ImageBall1.Images.SetKeyName(45, "no_46_s.gif")
        Me.ImageBall1.Images.SetKeyName(46, "no_47_s.gif")
        Me.ImageBall1.Images.SetKeyName(47, "no_48_s.gif")
        Me.ImageBall1.Images.SetKeyName(48, "no_49_s.gif")
        '
        'ImageList5
        '
        Me.ImageList5.ImageStream = CType(resources.GetObject("ImageList5.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList5.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList5.Images.SetKeyName(0, "")
        Me.ImageList5.Images.SetKeyName(1, "")
        Me.ImageList5.Images.SetKeyName(2, "")
        '
        'ImageBall2
        '
        Me.ImageBall2.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageBall2.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageBall2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListSmall
        '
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
        '
        'grpUpdate
        '
        Me.grpUpdate.Controls.Add(Me.btnLiveUpdate)
        Me.grpUpdate.ForeColor = System.Drawing.Color.Blue
        Me.grpUpdate.Location = New System.Drawing.Point(366, 240)
        Me.grpUpdate.Name = "grpUpdate"
        Me.grpUpdate.Size = New System.Drawing.Size(107, 46)
        Me.grpUpdate.TabIndex = 1
        Me.grpUpdate.TabStop = False
        Me.grpUpdate.Text = "更新"
        '
        'btnLiveUpdate
        '
        Me.btnLiveUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnLiveUpdate.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnLiveUpdate.ForeColor = System.Drawing.Color.Black
        Me.btnLiveUpdate.Image = CType(resources.GetObject("btnLiveUpdate.Image"), System.Drawing.Image)
        Me.btnLiveUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLiveUpdate.Location = New System.Drawing.Point(6, 11)
        Me.btnLiveUpdate.Name = "btnLiveUpdate"
        Me.btnLiveUpdate.Size = New System.Drawing.Size(70, 32)
        Me.btnLiveUpdate.TabIndex = 130
        Me.btnLiveUpdate.Text = "更新"
        Me.btnLiveUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLiveUpdate.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(4, 14)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 32)
        Me.cmdExit.TabIndex = 216
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'ImageList10
        '
        Me.ImageList10.ImageStream = CType(resources.GetObject("ImageList10.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList10.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList10.Images.SetKeyName(0, "")
        Me.ImageList10.Images.SetKeyName(1, "")
        Me.ImageList10.Images.SetKeyName(2, "")
        Me.ImageList10.Images.SetKeyName(3, "")
        Me.ImageList10.Images.SetKeyName(4, "")
        Me.ImageList10.Images.SetKeyName(5, "")
        Me.ImageList10.Images.SetKeyName(6, "")
        Me.ImageList10.Images.SetKeyName(7, "")
        Me.ImageList10.Images.SetKeyName(8, "")
        Me.ImageList10.Images.SetKeyName(9, "")
        Me.ImageList10.Images.SetKeyName(10, "")
        Me.ImageList10.Images.SetKeyName(11, "")
        Me.ImageList10.Images.SetKeyName(12, "")
        Me.ImageList10.Images.SetKeyName(13, "")
        Me.ImageList10.Images.SetKeyName(14, "")
        Me.ImageList10.Images.SetKeyName(15, "")
        Me.ImageList10.Images.SetKeyName(16, "")
        Me.ImageList10.Images.SetKeyName(17, "")
        Me.ImageList10.Images.SetKeyName(18, "")
        Me.ImageList10.Images.SetKeyName(19, "")
        Me.ImageList10.Images.SetKeyName(20, "")
        Me.ImageList10.Images.SetKeyName(21, "")
        Me.ImageList10.Images.SetKeyName(22, "")
        Me.ImageList10.Images.SetKeyName(23, "")
        Me.ImageList10.Images.SetKeyName(24, "")
        Me.ImageList10.Images.SetKeyName(25, "")
        Me.ImageList10.Images.SetKeyName(26, "")
        Me.ImageList10.Images.SetKeyName(27, "")
        Me.ImageList10.Images.SetKeyName(28, "")
        Me.ImageList10.Images.SetKeyName(29, "")
        Me.ImageList10.Images.SetKeyName(30, "")
        Me.ImageList10.Images.SetKeyName(31, "")
        Me.ImageList10.Images.SetKeyName(32, "")
        Me.ImageList10.Images.SetKeyName(33, "")
        Me.ImageList10.Images.SetKeyName(34, "")
        Me.ImageList10.Images.SetKeyName(35, "")
        Me.ImageList10.Images.SetKeyName(36, "")
        Me.ImageList10.Images.SetKeyName(37, "")
        Me.ImageList10.Images.SetKeyName(38, "")
        Me.ImageList10.Images.SetKeyName(39, "")
        Me.ImageList10.Images.SetKeyName(40, "")
        Me.ImageList10.Images.SetKeyName(41, "")
        Me.ImageList10.Images.SetKeyName(42, "")
        Me.ImageList10.Images.SetKeyName(43, "")
        Me.ImageList10.Images.SetKeyName(44, "")
        Me.ImageList10.Images.SetKeyName(45, "")
        Me.ImageList10.Images.SetKeyName(46, "")
        Me.ImageList10.Images.SetKeyName(47, "")
        Me.ImageList10.Images.SetKeyName(48, "")
        Me.ImageList10.Images.SetKeyName(49, "")
        '
        'ImageList11
        '
        Me.ImageList11.ImageStream = CType(resources.GetObject("ImageList11.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList11.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList11.Images.SetKeyName(0, "")
        Me.ImageList11.Images.SetKeyName(1, "")
        Me.ImageList11.Images.SetKeyName(2, "")
        Me.ImageList11.Images.SetKeyName(3, "")
        Me.ImageList11.Images.SetKeyName(4, "")
        Me.ImageList11.Images.SetKeyName(5, "")
        Me.ImageList11.Images.SetKeyName(6, "")
        Me.ImageList11.Images.SetKeyName(7, "")
        Me.ImageList11.Images.SetKeyName(8, "")
        Me.ImageList11.Images.SetKeyName(9, "")
        Me.ImageList11.Images.SetKeyName(10, "")
        Me.ImageList11.Images.SetKeyName(11, "")
        Me.ImageList11.Images.SetKeyName(12, "")
        Me.ImageList11.Images.SetKeyName(13, "")
        Me.ImageList11.Images.SetKeyName(14, "")
        Me.ImageList11.Images.SetKeyName(15, "")
        Me.ImageList11.Images.SetKeyName(16, "")
        Me.ImageList11.Images.SetKeyName(17, "")
        Me.ImageList11.Images.SetKeyName(18, "")
        Me.ImageList11.Images.SetKeyName(19, "")
        Me.ImageList11.Images.SetKeyName(20, "")
        Me.ImageList11.Images.SetKeyName(21, "")
        Me.ImageList11.Images.SetKeyName(22, "")
        Me.ImageList11.Images.SetKeyName(23, "")
        Me.ImageList11.Images.SetKeyName(24, "")
        Me.ImageList11.Images.SetKeyName(25, "")
        Me.ImageList11.Images.SetKeyName(26, "")
        Me.ImageList11.Images.SetKeyName(27, "")
        Me.ImageList11.Images.SetKeyName(28, "")
        Me.ImageList11.Images.SetKeyName(29, "")
        Me.ImageList11.Images.SetKeyName(30, "")
        Me.ImageList11.Images.SetKeyName(31, "")
        Me.ImageList11.Images.SetKeyName(32, "")
        Me.ImageList11.Images.SetKeyName(33, "")
        Me.ImageList11.Images.SetKeyName(34, "")
        Me.ImageList11.Images.SetKeyName(35, "")
        Me.ImageList11.Images.SetKeyName(36, "")
        Me.ImageList11.Images.SetKeyName(37, "")
        Me.ImageList11.Images.SetKeyName(38, "")
        Me.ImageList11.Images.SetKeyName(39, "")
        Me.ImageList11.Images.SetKeyName(40, "")
        Me.ImageList11.Images.SetKeyName(41, "")
        Me.ImageList11.Images.SetKeyName(42, "")
        Me.ImageList11.Images.SetKeyName(43, "")
        Me.ImageList11.Images.SetKeyName(44, "")
        Me.ImageList11.Images.SetKeyName(45, "")
        Me.ImageList11.Images.SetKeyName(46, "")
        Me.ImageList11.Images.SetKeyName(47, "")
        Me.ImageList11.Images.SetKeyName(48, "")
        Me.ImageList11.Images.SetKeyName(49, "")
        Me.ImageList11.Images.SetKeyName(50, "")
        Me.ImageList11.Images.SetKeyName(51, "")
        '
        'ImageList8
        '
        Me.ImageList8.ImageStream = CType(resources.GetObject("ImageList8.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList8.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList8.Images.SetKeyName(0, "")
        Me.ImageList8.Images.SetKeyName(1, "")
        Me.ImageList8.Images.SetKeyName(2, "")
        Me.ImageList8.Images.SetKeyName(3, "")
        Me.ImageList8.Images.SetKeyName(4, "")
        Me.ImageList8.Images.SetKeyName(5, "")
        Me.ImageList8.Images.SetKeyName(6, "")
        Me.ImageList8.Images.SetKeyName(7, "")
        Me.ImageList8.Images.SetKeyName(8, "")
        Me.ImageList8.Images.SetKeyName(9, "")
        Me.ImageList8.Images.SetKeyName(10, "")
        Me.ImageList8.Images.SetKeyName(11, "")
        Me.ImageList8.Images.SetKeyName(12, "")
        Me.ImageList8.Images.SetKeyName(13, "")
        Me.ImageList8.Images.SetKeyName(14, "")
        Me.ImageList8.Images.SetKeyName(15, "")
        Me.ImageList8.Images.SetKeyName(16, "")
        Me.ImageList8.Images.SetKeyName(17, "")
        Me.ImageList8.Images.SetKeyName(18, "")
        Me.ImageList8.Images.SetKeyName(19, "")
        Me.ImageList8.Images.SetKeyName(20, "")
        Me.ImageList8.Images.SetKeyName(21, "")
        Me.ImageList8.Images.SetKeyName(22, "")
        Me.ImageList8.Images.SetKeyName(23, "")
        Me.ImageList8.Images.SetKeyName(24, "")
        Me.ImageList8.Images.SetKeyName(25, "")
        Me.ImageList8.Images.SetKeyName(26, "")
        Me.ImageList8.Images.SetKeyName(27, "")
        Me.ImageList8.Images.SetKeyName(28, "")
        Me.ImageList8.Images.SetKeyName(29, "")
        Me.ImageList8.Images.SetKeyName(30, "")
        Me.ImageList8.Images.SetKeyName(31, "")
        Me.ImageList8.Images.SetKeyName(32, "")
        Me.ImageList8.Images.SetKeyName(33, "")
        Me.ImageList8.Images.SetKeyName(34, "")
        Me.ImageList8.Images.SetKeyName(35, "")
        Me.ImageList8.Images.SetKeyName(36, "")
        Me.ImageList8.Images.SetKeyName(37, "")
        Me.ImageList8.Images.SetKeyName(38, "")
        Me.ImageList8.Images.SetKeyName(39, "")
        Me.ImageList8.Images.SetKeyName(40, "")
        Me.ImageList8.Images.SetKeyName(41, "")
        Me.ImageList8.Images.SetKeyName(42, "")
        Me.ImageList8.Images.SetKeyName(43, "")
        Me.ImageList8.Images.SetKeyName(44, "")
        Me.ImageList8.Images.SetKeyName(45, "")
        Me.ImageList8.Images.SetKeyName(46, "")
        Me.ImageList8.Images.SetKeyName(47, "")
        Me.ImageList8.Images.SetKeyName(48, "")
        Me.ImageList8.Images.SetKeyName(49, "")
        Me.ImageList8.Images.SetKeyName(50, "")
        Me.ImageList8.Images.SetKeyName(51, "")
        '
        'ImageList7
        '
        Me.ImageList7.ImageStream = CType(resources.GetObject("ImageList7.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList7.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList7.Images.SetKeyName(0, "")
        Me.ImageList7.Images.SetKeyName(1, "")
        Me.ImageList7.Images.SetKeyName(2, "")
        Me.ImageList7.Images.SetKeyName(3, "")
        Me.ImageList7.Images.SetKeyName(4, "")
        Me.ImageList7.Images.SetKeyName(5, "")
        Me.ImageList7.Images.SetKeyName(6, "")
        Me.ImageList7.Images.SetKeyName(7, "")
        Me.ImageList7.Images.SetKeyName(8, "")
        Me.ImageList7.Images.SetKeyName(9, "")
        Me.ImageList7.Images.SetKeyName(10, "")
        Me.ImageList7.Images.SetKeyName(11, "")
        Me.ImageList7.Images.SetKeyName(12, "")
        Me.ImageList7.Images.SetKeyName(13, "")
        Me.ImageList7.Images.SetKeyName(14, "")
        Me.ImageList7.Images.SetKeyName(15, "")
        Me.ImageList7.Images.SetKeyName(16, "")
        Me.ImageList7.Images.SetKeyName(17, "")
        Me.ImageList7.Images.SetKeyName(18, "")
        Me.ImageList7.Images.SetKeyName(19, "")
        Me.ImageList7.Images.SetKeyName(20, "")
        Me.ImageList7.Images.SetKeyName(21, "")
        Me.ImageList7.Images.SetKeyName(22, "")
        Me.ImageList7.Images.SetKeyName(23, "")
        Me.ImageList7.Images.SetKeyName(24, "")
        Me.ImageList7.Images.SetKeyName(25, "")
        Me.ImageList7.Images.SetKeyName(26, "")
        Me.ImageList7.Images.SetKeyName(27, "")
        Me.ImageList7.Images.SetKeyName(28, "")
        Me.ImageList7.Images.SetKeyName(29, "")
        Me.ImageList7.Images.SetKeyName(30, "")
        Me.ImageList7.Images.SetKeyName(31, "")
        Me.ImageList7.Images.SetKeyName(32, "")
        Me.ImageList7.Images.SetKeyName(33, "")
        Me.ImageList7.Images.SetKeyName(34, "")
        Me.ImageList7.Images.SetKeyName(35, "")
        Me.ImageList7.Images.SetKeyName(36, "")
        Me.ImageList7.Images.SetKeyName(37, "")
        Me.ImageList7.Images.SetKeyName(38, "")
        Me.ImageList7.Images.SetKeyName(39, "")
        Me.ImageList7.Images.SetKeyName(40, "")
        Me.ImageList7.Images.SetKeyName(41, "")
        Me.ImageList7.Images.SetKeyName(42, "")
        Me.ImageList7.Images.SetKeyName(43, "")
        Me.ImageList7.Images.SetKeyName(44, "")
        Me.ImageList7.Images.SetKeyName(45, "")
        Me.ImageList7.Images.SetKeyName(46, "")
        Me.ImageList7.Images.SetKeyName(47, "")
        Me.ImageList7.Images.SetKeyName(48, "")
        Me.ImageList7.Images.SetKeyName(49, "")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "")
        Me.ImageList3.Images.SetKeyName(1, "")
        Me.ImageList3.Images.SetKeyName(2, "")
        Me.ImageList3.Images.SetKeyName(3, "")
        Me.ImageList3.Images.SetKeyName(4, "")
        Me.ImageList3.Images.SetKeyName(5, "")
        Me.ImageList3.Images.SetKeyName(6, "")
        Me.ImageList3.Images.SetKeyName(7, "")
        Me.ImageList3.Images.SetKeyName(8, "")
        Me.ImageList3.Images.SetKeyName(9, "")
        Me.ImageList3.Images.SetKeyName(10, "")
        Me.ImageList3.Images.SetKeyName(11, "")
        Me.ImageList3.Images.SetKeyName(12, "")
        Me.ImageList3.Images.SetKeyName(13, "")
        Me.ImageList3.Images.SetKeyName(14, "")
        Me.ImageList3.Images.SetKeyName(15, "")
        Me.ImageList3.Images.SetKeyName(16, "")
        Me.ImageList3.Images.SetKeyName(17, "")
        Me.ImageList3.Images.SetKeyName(18, "")
        Me.ImageList3.Images.SetKeyName(19, "")
        Me.ImageList3.Images.SetKeyName(20, "")
        Me.ImageList3.Images.SetKeyName(21, "")
        Me.ImageList3.Images.SetKeyName(22, "")
        Me.ImageList3.Images.SetKeyName(23, "")
        Me.ImageList3.Images.SetKeyName(24, "")
        Me.ImageList3.Images.SetKeyName(25, "")
        Me.ImageList3.Images.SetKeyName(26, "")
        Me.ImageList3.Images.SetKeyName(27, "")
        Me.ImageList3.Images.SetKeyName(28, "")
        Me.ImageList3.Images.SetKeyName(29, "")
        Me.ImageList3.Images.SetKeyName(30, "")
        Me.ImageList3.Images.SetKeyName(31, "")
        Me.ImageList3.Images.SetKeyName(32, "")
        Me.ImageList3.Images.SetKeyName(33, "")
        Me.ImageList3.Images.SetKeyName(34, "")
        Me.ImageList3.Images.SetKeyName(35, "")
        Me.ImageList3.Images.SetKeyName(36, "")
        Me.ImageList3.Images.SetKeyName(37, "")
        Me.ImageList3.Images.SetKeyName(38, "")
        Me.ImageList3.Images.SetKeyName(39, "")
        Me.ImageList3.Images.SetKeyName(40, "")
        Me.ImageList3.Images.SetKeyName(41, "")
        Me.ImageList3.Images.SetKeyName(42, "")
        Me.ImageList3.Images.SetKeyName(43, "")
        Me.ImageList3.Images.SetKeyName(44, "")
        Me.ImageList3.Images.SetKeyName(45, "")
        Me.ImageList3.Images.SetKeyName(46, "")
        Me.ImageList3.Images.SetKeyName(47, "")
        Me.ImageList3.Images.SetKeyName(48, "")
        Me.ImageList3.Images.SetKeyName(49, "")
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "")
        Me.ImageList4.Images.SetKeyName(1, "")
        Me.ImageList4.Images.SetKeyName(2, "")
        Me.ImageList4.Images.SetKeyName(3, "")
        Me.ImageList4.Images.SetKeyName(4, "")
        Me.ImageList4.Images.SetKeyName(5, "")
        Me.ImageList4.Images.SetKeyName(6, "")
        Me.ImageList4.Images.SetKeyName(7, "")
        Me.ImageList4.Images.SetKeyName(8, "")
        Me.ImageList4.Images.SetKeyName(9, "")
        Me.ImageList4.Images.SetKeyName(10, "")
        Me.ImageList4.Images.SetKeyName(11, "")
        Me.ImageList4.Images.SetKeyName(12, "")
        Me.ImageList4.Images.SetKeyName(13, "")
        Me.ImageList4.Images.SetKeyName(14, "")
        Me.ImageList4.Images.SetKeyName(15, "")
        Me.ImageList4.Images.SetKeyName(16, "")
        Me.ImageList4.Images.SetKeyName(17, "")
        Me.ImageList4.Images.SetKeyName(18, "")
        Me.ImageList4.Images.SetKeyName(19, "")
        Me.ImageList4.Images.SetKeyName(20, "")
        Me.ImageList4.Images.SetKeyName(21, "")
        Me.ImageList4.Images.SetKeyName(22, "")
        Me.ImageList4.Images.SetKeyName(23, "")
        Me.ImageList4.Images.SetKeyName(24, "")
        Me.ImageList4.Images.SetKeyName(25, "")
        Me.ImageList4.Images.SetKeyName(26, "")
        Me.ImageList4.Images.SetKeyName(27, "")
        Me.ImageList4.Images.SetKeyName(28, "")
        Me.ImageList4.Images.SetKeyName(29, "")
        Me.ImageList4.Images.SetKeyName(30, "")
        Me.ImageList4.Images.SetKeyName(31, "")
        Me.ImageList4.Images.SetKeyName(32, "")
        Me.ImageList4.Images.SetKeyName(33, "")
        Me.ImageList4.Images.SetKeyName(34, "")
        Me.ImageList4.Images.SetKeyName(35, "")
        Me.ImageList4.Images.SetKeyName(36, "")
        Me.ImageList4.Images.SetKeyName(37, "")
        Me.ImageList4.Images.SetKeyName(38, "")
        Me.ImageList4.Images.SetKeyName(39, "")
        Me.ImageList4.Images.SetKeyName(40, "")
        Me.ImageList4.Images.SetKeyName(41, "")
        Me.ImageList4.Images.SetKeyName(42, "")
        Me.ImageList4.Images.SetKeyName(43, "")
        Me.ImageList4.Images.SetKeyName(44, "")
        Me.ImageList4.Images.SetKeyName(45, "")
        Me.ImageList4.Images.SetKeyName(46, "")
        Me.ImageList4.Images.SetKeyName(47, "")
        Me.ImageList4.Images.SetKeyName(48, "")
        Me.ImageList4.Images.SetKeyName(49, "")
        Me.ImageList4.Images.SetKeyName(50, "")
        Me.ImageList4.Images.SetKeyName(51, "")
        '
        'ImageStyle4Off
        '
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
        '
        'ImageStyle4On
        '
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
        Me.ImageStyle4On.Images.SetKeyName(39, "")
        Me.ImageStyle4On.Images.SetKeyName(40, "")
        Me.ImageStyle4On.Images.SetKeyName(41, "")
        Me.ImageStyle4On.Images.SetKeyName(42, "")
        Me.ImageStyle4On.Images.SetKeyName(43, "")
        Me.ImageStyle4On.Images.SetKeyName(44, "")
        Me.ImageStyle4On.Images.SetKeyName(45, "")
        Me.ImageStyle4On.Images.SetKeyName(46, "")
        Me.ImageStyle4On.Images.SetKeyName(47, "")
        Me.ImageStyle4On.Images.SetKeyName(48, "")
        Me.ImageStyle4On.Images.SetKeyName(49, "")
        Me.ImageStyle4On.Images.SetKeyName(50, "")
        Me.ImageStyle4On.Images.SetKeyName(51, "")
        '
        'grpExit
        '
        Me.grpExit.Controls.Add(Me.cmdExit)
        Me.grpExit.ForeColor = System.Drawing.Color.Blue
        Me.grpExit.Location = New System.Drawing.Point(722, 295)
        Me.grpExit.Name = "grpExit"
        Me.grpExit.Size = New System.Drawing.Size(79, 53)
        Me.grpExit.TabIndex = 216
        Me.grpExit.TabStop = False
        Me.grpExit.Text = "關閉"
        '
        'grpFilter
        '
        Me.grpFilter.Controls.Add(Me.btnFilterSetting)
        Me.grpFilter.ForeColor = System.Drawing.Color.Blue
        Me.grpFilter.Location = New System.Drawing.Point(253, 240)
        Me.grpFilter.Name = "grpFilter"
        Me.grpFilter.Size = New System.Drawing.Size(107, 46)
        Me.grpFilter.TabIndex = 1
        Me.grpFilter.TabStop = False
        Me.grpFilter.Text = "過濾器"
        '
        'btnFilterSetting
        '
        Me.btnFilterSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilterSetting.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFilterSetting.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnFilterSetting.ForeColor = System.Drawing.Color.Black
        Me.btnFilterSetting.Image = CType(resources.GetObject("btnFilterSetting.Image"), System.Drawing.Image)
        Me.btnFilterSetting.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFilterSetting.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnFilterSetting.Location = New System.Drawing.Point(6, 11)
        Me.btnFilterSetting.Name = "btnFilterSetting"
        Me.btnFilterSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnFilterSetting.Size = New System.Drawing.Size(70, 32)
        Me.btnFilterSetting.TabIndex = 28
        Me.btnFilterSetting.Text = "設定"
        Me.btnFilterSetting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFilterSetting.UseVisualStyleBackColor = False
        '
        'ImageListPaypal
        '
        Me.ImageListPaypal.ImageStream = CType(resources.GetObject("ImageListPaypal.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPaypal.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPaypal.Images.SetKeyName(0, "paypal.gif")
        Me.ImageListPaypal.Images.SetKeyName(1, "paypal2.gif")
        '
        'ImageListOrange
        '
        Me.ImageListOrange.ImageStream = CType(resources.GetObject("ImageListOrange.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListOrange.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListOrange.Images.SetKeyName(0, "")
        Me.ImageListOrange.Images.SetKeyName(1, "")
        Me.ImageListOrange.Images.SetKeyName(2, "")
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 348)
        Me.Controls.Add(Me.grpExit)
        Me.Controls.Add(Me.grpLastDraw)
        Me.Controls.Add(Me.grpLinks)
        Me.Controls.Add(Me.grpNews)
        Me.Controls.Add(Me.grpPaypal)
        Me.Controls.Add(Me.grpUpdate)
        Me.Controls.Add(Me.grpFilter)
        Me.Controls.Add(Me.grpSetting)
        Me.Controls.Add(Me.grpHelp)
        Me.Controls.Add(Me.grpRecords)
        Me.Controls.Add(Me.grpInformation)
        Me.Controls.Add(Me.grpNextDrawPrediction)
        Me.Controls.Add(Me.grpStatistic)
        Me.Controls.Add(Me.grpSmart)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "星河聰明組合2008 5.0.08064 Beta"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grpSmart.ResumeLayout(False)
        Me.grpNews.ResumeLayout(False)
        Me.grpRecords.ResumeLayout(False)
        Me.grpStatistic.ResumeLayout(False)
        Me.grpNextDrawPrediction.ResumeLayout(False)
        Me.grpInformation.ResumeLayout(False)
        Me.grpHelp.ResumeLayout(False)
        CType(Me.imgPaypal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPaypal.ResumeLayout(False)
        Me.grpLinks.ResumeLayout(False)
        Me.grpLastDraw.ResumeLayout(False)
        Me.grpLastDraw.PerformLayout()
        CType(Me.imgLastDraw2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLastDraw7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSetting.ResumeLayout(False)
        Me.grpUpdate.ResumeLayout(False)
        Me.grpExit.ResumeLayout(False)
        Me.grpFilter.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
