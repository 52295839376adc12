Partial Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm2PartSumDiff))
        Me.rtbStatistic = New System.Windows.Forms.RichTextBox
        Me.grpMaxMin = New System.Windows.Forms.GroupBox
        Me.lblMax = New System.Windows.Forms.Label
        Me.lblMin = New System.Windows.Forms.Label
        Me.lblMaxCount = New System.Windows.Forms.Label
        Me.chkShowBallEffect = New System.Windows.Forms.CheckBox
        Me.grpSumStatistic = New System.Windows.Forms.GroupBox
        Me.pbr1_10 = New System.Windows.Forms.ProgressBar
        Me.pbr41_50 = New System.Windows.Forms.ProgressBar
        Me.pbr11_20 = New System.Windows.Forms.ProgressBar
        Me.pbr21_30 = New System.Windows.Forms.ProgressBar
        Me.pbr31_40 = New System.Windows.Forms.ProgressBar
        Me.lblDistance1 = New System.Windows.Forms.Label
        Me.lblDistance11 = New System.Windows.Forms.Label
        Me.lblPercent41_50 = New System.Windows.Forms.Label
        Me.lblPercent1_10 = New System.Windows.Forms.Label
        Me.lblDistance2 = New System.Windows.Forms.Label
        Me.lblDistance3 = New System.Windows.Forms.Label
        Me.lblDistance4 = New System.Windows.Forms.Label
        Me.lblDistance5 = New System.Windows.Forms.Label
        Me.lblDistance6 = New System.Windows.Forms.Label
        Me.lblDistance7 = New System.Windows.Forms.Label
        Me.lblDistance8 = New System.Windows.Forms.Label
        Me.lblDistance9 = New System.Windows.Forms.Label
        Me.lblDistance10 = New System.Windows.Forms.Label
        Me.lblDistance18 = New System.Windows.Forms.Label
        Me.lblDistance12 = New System.Windows.Forms.Label
        Me.lblDistance19 = New System.Windows.Forms.Label
        Me.lblDistance15 = New System.Windows.Forms.Label
        Me.lblDistance20 = New System.Windows.Forms.Label
        Me.lblPercent11_20 = New System.Windows.Forms.Label
        Me.lblDistance13 = New System.Windows.Forms.Label
        Me.lblDistance17 = New System.Windows.Forms.Label
        Me.lblDistance14 = New System.Windows.Forms.Label
        Me.lblDistance16 = New System.Windows.Forms.Label
        Me.lblDistance24 = New System.Windows.Forms.Label
        Me.lblDistance27 = New System.Windows.Forms.Label
        Me.lblDistance23 = New System.Windows.Forms.Label
        Me.lblDistance21 = New System.Windows.Forms.Label
        Me.lblPercent21_30 = New System.Windows.Forms.Label
        Me.lblDistance30 = New System.Windows.Forms.Label
        Me.lblDistance25 = New System.Windows.Forms.Label
        Me.lblDistance29 = New System.Windows.Forms.Label
        Me.lblDistance22 = New System.Windows.Forms.Label
        Me.lblDistance28 = New System.Windows.Forms.Label
        Me.lblDistance26 = New System.Windows.Forms.Label
        Me.btn40 = New System.Windows.Forms.Button
        Me.lblDistance33 = New System.Windows.Forms.Label
        Me.lblDistance35 = New System.Windows.Forms.Label
        Me.lblPercent31_40 = New System.Windows.Forms.Label
        Me.lblDistance32 = New System.Windows.Forms.Label
        Me.lblDistance38 = New System.Windows.Forms.Label
        Me.lblDistance36 = New System.Windows.Forms.Label
        Me.lblDistance40 = New System.Windows.Forms.Label
        Me.lblDistance39 = New System.Windows.Forms.Label
        Me.lblDistance31 = New System.Windows.Forms.Label
        Me.lblDistance34 = New System.Windows.Forms.Label
        Me.lblDistance37 = New System.Windows.Forms.Label
        Me.btn0 = New System.Windows.Forms.Button
        Me.btnAdd6 = New System.Windows.Forms.Button
        Me.btnAdd2 = New System.Windows.Forms.Button
        Me.btnAdd4 = New System.Windows.Forms.Button
        Me.btnAdd8 = New System.Windows.Forms.Button
        Me.btnAdd9 = New System.Windows.Forms.Button
        Me.btnAdd7 = New System.Windows.Forms.Button
        Me.btnAdd3 = New System.Windows.Forms.Button
        Me.btnAdd1 = New System.Windows.Forms.Button
        Me.btnAdd5 = New System.Windows.Forms.Button
        Me.btnAdd10 = New System.Windows.Forms.Button
        Me.btnBlank = New System.Windows.Forms.Button
        Me.btn10 = New System.Windows.Forms.Button
        Me.btn20 = New System.Windows.Forms.Button
        Me.btn30 = New System.Windows.Forms.Button
        Me.btnDistancePercentage = New System.Windows.Forms.Button
        Me.lblDistance46 = New System.Windows.Forms.Label
        Me.lblDistance50 = New System.Windows.Forms.Label
        Me.lblDistance49 = New System.Windows.Forms.Label
        Me.lblDistance41 = New System.Windows.Forms.Label
        Me.lblDistance44 = New System.Windows.Forms.Label
        Me.lblDistance47 = New System.Windows.Forms.Label
        Me.lblDistance48 = New System.Windows.Forms.Label
        Me.lblDistance42 = New System.Windows.Forms.Label
        Me.lblDistance45 = New System.Windows.Forms.Label
        Me.lblDistance43 = New System.Windows.Forms.Label
        Me.lblDistance1_10 = New System.Windows.Forms.Label
        Me.lblDistance11_20 = New System.Windows.Forms.Label
        Me.lblDistance21_30 = New System.Windows.Forms.Label
        Me.lblDistance31_40 = New System.Windows.Forms.Label
        Me.lblDistance41_50 = New System.Windows.Forms.Label
        Me.btn50 = New System.Windows.Forms.Button
        Me.btn90 = New System.Windows.Forms.Button
        Me.btn60 = New System.Windows.Forms.Button
        Me.btn70 = New System.Windows.Forms.Button
        Me.btn80 = New System.Windows.Forms.Button
        Me.btn130 = New System.Windows.Forms.Button
        Me.btn100 = New System.Windows.Forms.Button
        Me.btn110 = New System.Windows.Forms.Button
        Me.btn120 = New System.Windows.Forms.Button
        Me.lblDistance63 = New System.Windows.Forms.Label
        Me.lblDistance67 = New System.Windows.Forms.Label
        Me.lblDistance64 = New System.Windows.Forms.Label
        Me.lblDistance66 = New System.Windows.Forms.Label
        Me.lblDistance74 = New System.Windows.Forms.Label
        Me.lblDistance77 = New System.Windows.Forms.Label
        Me.lblDistance73 = New System.Windows.Forms.Label
        Me.lblDistance71 = New System.Windows.Forms.Label
        Me.lblDistance80 = New System.Windows.Forms.Label
        Me.lblDistance75 = New System.Windows.Forms.Label
        Me.lblDistance79 = New System.Windows.Forms.Label
        Me.lblDistance72 = New System.Windows.Forms.Label
        Me.lblDistance78 = New System.Windows.Forms.Label
        Me.lblDistance76 = New System.Windows.Forms.Label
        Me.lblDistance83 = New System.Windows.Forms.Label
        Me.lblDistance85 = New System.Windows.Forms.Label
        Me.lblDistance82 = New System.Windows.Forms.Label
        Me.lblDistance88 = New System.Windows.Forms.Label
        Me.lblDistance86 = New System.Windows.Forms.Label
        Me.lblDistance90 = New System.Windows.Forms.Label
        Me.lblDistance89 = New System.Windows.Forms.Label
        Me.lblDistance81 = New System.Windows.Forms.Label
        Me.lblDistance84 = New System.Windows.Forms.Label
        Me.lblDistance87 = New System.Windows.Forms.Label
        Me.lblDistance60 = New System.Windows.Forms.Label
        Me.lblDistance68 = New System.Windows.Forms.Label
        Me.lblDistance100 = New System.Windows.Forms.Label
        Me.lblDistance99 = New System.Windows.Forms.Label
        Me.lblDistance91 = New System.Windows.Forms.Label
        Me.lblDistance94 = New System.Windows.Forms.Label
        Me.lblDistance97 = New System.Windows.Forms.Label
        Me.lblDistance98 = New System.Windows.Forms.Label
        Me.lblDistance92 = New System.Windows.Forms.Label
        Me.lblDistance95 = New System.Windows.Forms.Label
        Me.lblDistance93 = New System.Windows.Forms.Label
        Me.lblDistance96 = New System.Windows.Forms.Label
        Me.lblDistance62 = New System.Windows.Forms.Label
        Me.lblDistance69 = New System.Windows.Forms.Label
        Me.lblDistance65 = New System.Windows.Forms.Label
        Me.lblDistance51 = New System.Windows.Forms.Label
        Me.lblDistance61 = New System.Windows.Forms.Label
        Me.lblDistance52 = New System.Windows.Forms.Label
        Me.lblDistance53 = New System.Windows.Forms.Label
        Me.lblDistance54 = New System.Windows.Forms.Label
        Me.lblDistance55 = New System.Windows.Forms.Label
        Me.lblDistance56 = New System.Windows.Forms.Label
        Me.lblDistance57 = New System.Windows.Forms.Label
        Me.lblDistance58 = New System.Windows.Forms.Label
        Me.lblDistance59 = New System.Windows.Forms.Label
        Me.lblDistance70 = New System.Windows.Forms.Label
        Me.lblDistance110 = New System.Windows.Forms.Label
        Me.lblDistance101 = New System.Windows.Forms.Label
        Me.lblDistance105 = New System.Windows.Forms.Label
        Me.lblDistance109 = New System.Windows.Forms.Label
        Me.lblDistance102 = New System.Windows.Forms.Label
        Me.lblDistance136 = New System.Windows.Forms.Label
        Me.lblDistance133 = New System.Windows.Forms.Label
        Me.lblDistance135 = New System.Windows.Forms.Label
        Me.lblDistance132 = New System.Windows.Forms.Label
        Me.lblDistance138 = New System.Windows.Forms.Label
        Me.lblDistance137 = New System.Windows.Forms.Label
        Me.lblDistance134 = New System.Windows.Forms.Label
        Me.lblDistance131 = New System.Windows.Forms.Label
        Me.lblDistance139 = New System.Windows.Forms.Label
        Me.lblDistance140 = New System.Windows.Forms.Label
        Me.lblDistance108 = New System.Windows.Forms.Label
        Me.lblDistance127 = New System.Windows.Forms.Label
        Me.lblDistance124 = New System.Windows.Forms.Label
        Me.lblDistance121 = New System.Windows.Forms.Label
        Me.lblDistance129 = New System.Windows.Forms.Label
        Me.lblDistance130 = New System.Windows.Forms.Label
        Me.lblDistance126 = New System.Windows.Forms.Label
        Me.lblDistance128 = New System.Windows.Forms.Label
        Me.lblDistance122 = New System.Windows.Forms.Label
        Me.lblDistance125 = New System.Windows.Forms.Label
        Me.lblDistance123 = New System.Windows.Forms.Label
        Me.lblDistance116 = New System.Windows.Forms.Label
        Me.lblDistance118 = New System.Windows.Forms.Label
        Me.lblDistance112 = New System.Windows.Forms.Label
        Me.lblDistance119 = New System.Windows.Forms.Label
        Me.lblDistance115 = New System.Windows.Forms.Label
        Me.lblDistance120 = New System.Windows.Forms.Label
        Me.lblDistance111 = New System.Windows.Forms.Label
        Me.lblDistance113 = New System.Windows.Forms.Label
        Me.lblDistance117 = New System.Windows.Forms.Label
        Me.lblDistance114 = New System.Windows.Forms.Label
        Me.lblDistance106 = New System.Windows.Forms.Label
        Me.lblDistance104 = New System.Windows.Forms.Label
        Me.lblDistance107 = New System.Windows.Forms.Label
        Me.lblDistance103 = New System.Windows.Forms.Label
        Me.lblPercent71_80 = New System.Windows.Forms.Label
        Me.lblPercent81_90 = New System.Windows.Forms.Label
        Me.lblDistance51_60 = New System.Windows.Forms.Label
        Me.lblDistance61_70 = New System.Windows.Forms.Label
        Me.lblDistance71_80 = New System.Windows.Forms.Label
        Me.lblDistance81_90 = New System.Windows.Forms.Label
        Me.lblDistance91_100 = New System.Windows.Forms.Label
        Me.pbr51_60 = New System.Windows.Forms.ProgressBar
        Me.pbr91_100 = New System.Windows.Forms.ProgressBar
        Me.pbr61_70 = New System.Windows.Forms.ProgressBar
        Me.pbr71_80 = New System.Windows.Forms.ProgressBar
        Me.pbr81_90 = New System.Windows.Forms.ProgressBar
        Me.lblPercent91_100 = New System.Windows.Forms.Label
        Me.lblPercent51_60 = New System.Windows.Forms.Label
        Me.lblPercent61_70 = New System.Windows.Forms.Label
        Me.lblPercent111_120 = New System.Windows.Forms.Label
        Me.lblPercent121_130 = New System.Windows.Forms.Label
        Me.lblDistance101_110 = New System.Windows.Forms.Label
        Me.lblDistance111_120 = New System.Windows.Forms.Label
        Me.lblDistance121_130 = New System.Windows.Forms.Label
        Me.lblDistance131_140 = New System.Windows.Forms.Label
        Me.lblPercent101_110 = New System.Windows.Forms.Label
        Me.lblPercent131_140 = New System.Windows.Forms.Label
        Me.pbr121_130 = New System.Windows.Forms.ProgressBar
        Me.pbr111_120 = New System.Windows.Forms.ProgressBar
        Me.pbr101_110 = New System.Windows.Forms.ProgressBar
        Me.pbr131_140 = New System.Windows.Forms.ProgressBar
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.grpSource = New System.Windows.Forms.GroupBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.cmdPause = New System.Windows.Forms.Button
        Me.grpMaxMin.SuspendLayout()
        Me.grpSumStatistic.SuspendLayout()
        Me.grpSource.SuspendLayout()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rtbStatistic
        '
        Me.rtbStatistic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.rtbStatistic.Location = New System.Drawing.Point(472, 16)
        Me.rtbStatistic.Name = "rtbStatistic"
        Me.rtbStatistic.ReadOnly = True
        Me.rtbStatistic.Size = New System.Drawing.Size(216, 64)
        Me.rtbStatistic.TabIndex = 226
        Me.rtbStatistic.Text = ""
        '
        'grpMaxMin
        '
        Me.grpMaxMin.Controls.Add(Me.lblMax)
        Me.grpMaxMin.Controls.Add(Me.lblMin)
        Me.grpMaxMin.Controls.Add(Me.lblMaxCount)
        Me.grpMaxMin.ForeColor = System.Drawing.Color.Blue
        Me.grpMaxMin.Location = New System.Drawing.Point(344, 8)
        Me.grpMaxMin.Name = "grpMaxMin"
        Me.grpMaxMin.Size = New System.Drawing.Size(120, 72)
        Me.grpMaxMin.TabIndex = 234
        Me.grpMaxMin.TabStop = False
        '
        'lblMax
        '
        Me.lblMax.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMax.ForeColor = System.Drawing.Color.Black
        Me.lblMax.Location = New System.Drawing.Point(4, 16)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(108, 16)
        Me.lblMax.TabIndex = 0
        Me.lblMax.Text = "最高總和紀錄:"
        '
        'lblMin
        '
        Me.lblMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.Black
        Me.lblMin.Location = New System.Drawing.Point(4, 32)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(108, 16)
        Me.lblMin.TabIndex = 0
        Me.lblMin.Text = "最低總和紀錄:"
        '
        'lblMaxCount
        '
        Me.lblMaxCount.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblMaxCount.ForeColor = System.Drawing.Color.Black
        Me.lblMaxCount.Location = New System.Drawing.Point(4, 48)
        Me.lblMaxCount.Name = "lblMaxCount"
        Me.lblMaxCount.Size = New System.Drawing.Size(108, 16)
        Me.lblMaxCount.TabIndex = 0
        Me.lblMaxCount.Text = "最多出現次數:"
        '
        'chkShowBallEffect
        '
        Me.chkShowBallEffect.Checked = True
        Me.chkShowBallEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowBallEffect.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowBallEffect.Location = New System.Drawing.Point(16, 64)
        Me.chkShowBallEffect.Name = "chkShowBallEffect"
        Me.chkShowBallEffect.Size = New System.Drawing.Size(304, 22)
        Me.chkShowBallEffect.TabIndex = 233
        Me.chkShowBallEffect.Text = "顯示號碼波效果 (如果不顯示, 計算時間會大大減少)"
        '
        'grpSumStatistic
        '
        Me.grpSumStatistic.Controls.Add(Me.pbr1_10)
        Me.grpSumStatistic.Controls.Add(Me.pbr41_50)
        Me.grpSumStatistic.Controls.Add(Me.pbr11_20)
        Me.grpSumStatistic.Controls.Add(Me.pbr21_30)
        Me.grpSumStatistic.Controls.Add(Me.pbr31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance1)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance11)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent41_50)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent1_10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance2)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance3)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance4)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance5)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance6)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance7)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance8)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance9)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance18)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance12)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance19)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance15)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance20)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent11_20)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance13)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance17)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance14)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance16)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance24)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance27)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance23)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance21)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent21_30)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance30)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance25)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance29)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance22)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance28)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance26)
        Me.grpSumStatistic.Controls.Add(Me.btn40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance33)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance35)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance32)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance38)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance36)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance39)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance31)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance34)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance37)
        Me.grpSumStatistic.Controls.Add(Me.btn0)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd6)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd2)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd4)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd8)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd9)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd7)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd3)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd1)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd5)
        Me.grpSumStatistic.Controls.Add(Me.btnAdd10)
        Me.grpSumStatistic.Controls.Add(Me.btnBlank)
        Me.grpSumStatistic.Controls.Add(Me.btn10)
        Me.grpSumStatistic.Controls.Add(Me.btn20)
        Me.grpSumStatistic.Controls.Add(Me.btn30)
        Me.grpSumStatistic.Controls.Add(Me.btnDistancePercentage)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance46)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance50)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance49)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance41)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance44)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance47)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance48)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance42)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance45)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance43)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance1_10)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance11_20)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance21_30)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance41_50)
        Me.grpSumStatistic.Controls.Add(Me.btn50)
        Me.grpSumStatistic.Controls.Add(Me.btn90)
        Me.grpSumStatistic.Controls.Add(Me.btn60)
        Me.grpSumStatistic.Controls.Add(Me.btn70)
        Me.grpSumStatistic.Controls.Add(Me.btn80)
        Me.grpSumStatistic.Controls.Add(Me.btn130)
        Me.grpSumStatistic.Controls.Add(Me.btn100)
        Me.grpSumStatistic.Controls.Add(Me.btn110)
        Me.grpSumStatistic.Controls.Add(Me.btn120)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance63)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance67)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance64)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance66)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance74)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance77)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance73)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance71)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance80)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance75)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance79)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance72)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance78)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance76)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance83)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance85)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance82)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance88)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance86)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance90)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance89)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance81)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance84)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance87)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance60)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance68)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance100)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance99)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance91)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance94)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance97)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance98)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance92)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance95)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance93)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance96)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance62)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance69)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance65)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance51)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance61)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance52)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance53)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance54)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance55)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance56)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance57)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance58)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance59)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance70)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance110)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance101)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance105)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance109)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance102)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance136)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance133)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance135)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance132)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance138)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance137)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance134)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance131)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance139)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance140)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance108)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance127)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance124)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance121)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance129)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance130)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance126)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance128)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance122)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance125)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance123)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance116)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance118)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance112)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance119)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance115)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance120)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance111)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance113)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance117)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance114)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance106)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance104)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance107)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance103)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent71_80)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent81_90)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance51_60)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance61_70)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance71_80)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance81_90)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance91_100)
        Me.grpSumStatistic.Controls.Add(Me.pbr51_60)
        Me.grpSumStatistic.Controls.Add(Me.pbr91_100)
        Me.grpSumStatistic.Controls.Add(Me.pbr61_70)
        Me.grpSumStatistic.Controls.Add(Me.pbr71_80)
        Me.grpSumStatistic.Controls.Add(Me.pbr81_90)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent91_100)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent51_60)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent61_70)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent111_120)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent121_130)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance101_110)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance111_120)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance121_130)
        Me.grpSumStatistic.Controls.Add(Me.lblDistance131_140)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent101_110)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent131_140)
        Me.grpSumStatistic.Controls.Add(Me.pbr121_130)
        Me.grpSumStatistic.Controls.Add(Me.pbr111_120)
        Me.grpSumStatistic.Controls.Add(Me.pbr101_110)
        Me.grpSumStatistic.Controls.Add(Me.pbr131_140)
        Me.grpSumStatistic.Location = New System.Drawing.Point(8, 80)
        Me.grpSumStatistic.Name = "grpSumStatistic"
        Me.grpSumStatistic.Size = New System.Drawing.Size(680, 264)
        Me.grpSumStatistic.TabIndex = 235
        Me.grpSumStatistic.TabStop = False
        '
        'pbr1_10
        '
        Me.pbr1_10.Location = New System.Drawing.Point(368, 32)
        Me.pbr1_10.Name = "pbr1_10"
        Me.pbr1_10.Size = New System.Drawing.Size(218, 16)
        Me.pbr1_10.Step = 1
        Me.pbr1_10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr1_10.TabIndex = 4
        '
        'pbr41_50
        '
        Me.pbr41_50.Location = New System.Drawing.Point(368, 96)
        Me.pbr41_50.Name = "pbr41_50"
        Me.pbr41_50.Size = New System.Drawing.Size(218, 16)
        Me.pbr41_50.Step = 1
        Me.pbr41_50.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr41_50.TabIndex = 4
        '
        'pbr11_20
        '
        Me.pbr11_20.Location = New System.Drawing.Point(368, 48)
        Me.pbr11_20.Name = "pbr11_20"
        Me.pbr11_20.Size = New System.Drawing.Size(218, 16)
        Me.pbr11_20.Step = 1
        Me.pbr11_20.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr11_20.TabIndex = 4
        '
        'pbr21_30
        '
        Me.pbr21_30.Location = New System.Drawing.Point(368, 64)
        Me.pbr21_30.Name = "pbr21_30"
        Me.pbr21_30.Size = New System.Drawing.Size(218, 16)
        Me.pbr21_30.Step = 1
        Me.pbr21_30.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr21_30.TabIndex = 4
        '
        'pbr31_40
        '
        Me.pbr31_40.Location = New System.Drawing.Point(368, 80)
        Me.pbr31_40.Name = "pbr31_40"
        Me.pbr31_40.Size = New System.Drawing.Size(218, 16)
        Me.pbr31_40.Step = 1
        Me.pbr31_40.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbr31_40.TabIndex = 4
        '
        'lblDistance1
        '
        Me.lblDistance1.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance1.ForeColor = System.Drawing.Color.Black
        Me.lblDistance1.Location = New System.Drawing.Point(40, 32)
        Me.lblDistance1.Name = "lblDistance1"
        Me.lblDistance1.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance1.TabIndex = 395
        Me.lblDistance1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance11
        '
        Me.lblDistance11.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance11.ForeColor = System.Drawing.Color.Black
        Me.lblDistance11.Location = New System.Drawing.Point(40, 48)
        Me.lblDistance11.Name = "lblDistance11"
        Me.lblDistance11.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance11.TabIndex = 395
        Me.lblDistance11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent41_50
        '
        Me.lblPercent41_50.BackColor = System.Drawing.Color.Black
        Me.lblPercent41_50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent41_50.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent41_50.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent41_50.ForeColor = System.Drawing.Color.White
        Me.lblPercent41_50.Image = CType(resources.GetObject("lblPercent41_50.Image"), System.Drawing.Image)
        Me.lblPercent41_50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent41_50.Location = New System.Drawing.Point(624, 96)
        Me.lblPercent41_50.Name = "lblPercent41_50"
        Me.lblPercent41_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent41_50.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent41_50.TabIndex = 90
        Me.lblPercent41_50.Text = "0%"
        Me.lblPercent41_50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPercent1_10
        '
        Me.lblPercent1_10.BackColor = System.Drawing.Color.Black
        Me.lblPercent1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent1_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent1_10.ForeColor = System.Drawing.Color.White
        Me.lblPercent1_10.Image = CType(resources.GetObject("lblPercent1_10.Image"), System.Drawing.Image)
        Me.lblPercent1_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent1_10.Location = New System.Drawing.Point(624, 32)
        Me.lblPercent1_10.Name = "lblPercent1_10"
        Me.lblPercent1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent1_10.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent1_10.TabIndex = 90
        Me.lblPercent1_10.Text = "0%"
        Me.lblPercent1_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDistance2
        '
        Me.lblDistance2.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance2.ForeColor = System.Drawing.Color.Black
        Me.lblDistance2.Location = New System.Drawing.Point(72, 32)
        Me.lblDistance2.Name = "lblDistance2"
        Me.lblDistance2.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance2.TabIndex = 395
        Me.lblDistance2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance3
        '
        Me.lblDistance3.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance3.ForeColor = System.Drawing.Color.Black
        Me.lblDistance3.Location = New System.Drawing.Point(104, 32)
        Me.lblDistance3.Name = "lblDistance3"
        Me.lblDistance3.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance3.TabIndex = 395
        Me.lblDistance3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance4
        '
        Me.lblDistance4.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance4.ForeColor = System.Drawing.Color.Black
        Me.lblDistance4.Location = New System.Drawing.Point(136, 32)
        Me.lblDistance4.Name = "lblDistance4"
        Me.lblDistance4.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance4.TabIndex = 395
        Me.lblDistance4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance5
        '
        Me.lblDistance5.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance5.ForeColor = System.Drawing.Color.Black
        Me.lblDistance5.Location = New System.Drawing.Point(168, 32)
        Me.lblDistance5.Name = "lblDistance5"
        Me.lblDistance5.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance5.TabIndex = 395
        Me.lblDistance5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance6
        '
        Me.lblDistance6.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance6.ForeColor = System.Drawing.Color.Black
        Me.lblDistance6.Location = New System.Drawing.Point(200, 32)
        Me.lblDistance6.Name = "lblDistance6"
        Me.lblDistance6.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance6.TabIndex = 395
        Me.lblDistance6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance7
        '
        Me.lblDistance7.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance7.ForeColor = System.Drawing.Color.Black
        Me.lblDistance7.Location = New System.Drawing.Point(232, 32)
        Me.lblDistance7.Name = "lblDistance7"
        Me.lblDistance7.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance7.TabIndex = 395
        Me.lblDistance7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance8
        '
        Me.lblDistance8.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance8.ForeColor = System.Drawing.Color.Black
        Me.lblDistance8.Location = New System.Drawing.Point(264, 32)
        Me.lblDistance8.Name = "lblDistance8"
        Me.lblDistance8.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance8.TabIndex = 395
        Me.lblDistance8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance9
        '
        Me.lblDistance9.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance9.ForeColor = System.Drawing.Color.Black
        Me.lblDistance9.Location = New System.Drawing.Point(296, 32)
        Me.lblDistance9.Name = "lblDistance9"
        Me.lblDistance9.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance9.TabIndex = 395
        Me.lblDistance9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance10
        '
        Me.lblDistance10.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance10.ForeColor = System.Drawing.Color.Black
        Me.lblDistance10.Location = New System.Drawing.Point(328, 32)
        Me.lblDistance10.Name = "lblDistance10"
        Me.lblDistance10.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance10.TabIndex = 395
        Me.lblDistance10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance18
        '
        Me.lblDistance18.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance18.ForeColor = System.Drawing.Color.Black
        Me.lblDistance18.Location = New System.Drawing.Point(264, 48)
        Me.lblDistance18.Name = "lblDistance18"
        Me.lblDistance18.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance18.TabIndex = 395
        Me.lblDistance18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance12
        '
        Me.lblDistance12.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance12.ForeColor = System.Drawing.Color.Black
        Me.lblDistance12.Location = New System.Drawing.Point(72, 48)
        Me.lblDistance12.Name = "lblDistance12"
        Me.lblDistance12.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance12.TabIndex = 395
        Me.lblDistance12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance19
        '
        Me.lblDistance19.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance19.ForeColor = System.Drawing.Color.Black
        Me.lblDistance19.Location = New System.Drawing.Point(296, 48)
        Me.lblDistance19.Name = "lblDistance19"
        Me.lblDistance19.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance19.TabIndex = 395
        Me.lblDistance19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance15
        '
        Me.lblDistance15.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance15.ForeColor = System.Drawing.Color.Black
        Me.lblDistance15.Location = New System.Drawing.Point(168, 48)
        Me.lblDistance15.Name = "lblDistance15"
        Me.lblDistance15.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance15.TabIndex = 395
        Me.lblDistance15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance20
        '
        Me.lblDistance20.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance20.ForeColor = System.Drawing.Color.Black
        Me.lblDistance20.Location = New System.Drawing.Point(328, 48)
        Me.lblDistance20.Name = "lblDistance20"
        Me.lblDistance20.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance20.TabIndex = 395
        Me.lblDistance20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent11_20
        '
        Me.lblPercent11_20.BackColor = System.Drawing.Color.Black
        Me.lblPercent11_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent11_20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent11_20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPercent11_20.ForeColor = System.Drawing.Color.White
        Me.lblPercent11_20.Image = CType(resources.GetObject("lblPercent11_20.Image"), System.Drawing.Image)
        Me.lblPercent11_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPercent11_20.Location = New System.Drawing.Point(624, 48)
        Me.lblPercent11_20.Name = "lblPercent11_20"
        Me.lblPercent11_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent11_20.Size = New System.Drawing.Size(52, 16)
        Me.lblPercent11_20.TabIndex = 90
        Me.lblPercent11_20.Text = "0%"
        Me.lblPercent11_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDistance13
        '
        Me.lblDistance13.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance13.ForeColor = System.Drawing.Color.Black
        Me.lblDistance13.Location = New System.Drawing.Point(104, 48)
        Me.lblDistance13.Name = "lblDistance13"
        Me.lblDistance13.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance13.TabIndex = 395
        Me.lblDistance13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance17
        '
        Me.lblDistance17.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance17.ForeColor = System.Drawing.Color.Black
        Me.lblDistance17.Location = New System.Drawing.Point(232, 48)
        Me.lblDistance17.Name = "lblDistance17"
        Me.lblDistance17.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance17.TabIndex = 395
        Me.lblDistance17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance14
        '
        Me.lblDistance14.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance14.ForeColor = System.Drawing.Color.Black
        Me.lblDistance14.Location = New System.Drawing.Point(136, 48)
        Me.lblDistance14.Name = "lblDistance14"
        Me.lblDistance14.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance14.TabIndex = 395
        Me.lblDistance14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance16
        '
        Me.lblDistance16.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance16.ForeColor = System.Drawing.Color.Black
        Me.lblDistance16.Location = New System.Drawing.Point(200, 48)
        Me.lblDistance16.Name = "lblDistance16"
        Me.lblDistance16.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance16.TabIndex = 395
        Me.lblDistance16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance24
        '
        Me.lblDistance24.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance24.ForeColor = System.Drawing.Color.Black
        Me.lblDistance24.Location = New System.Drawing.Point(136, 64)
        Me.lblDistance24.Name = "lblDistance24"
        Me.lblDistance24.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance24.TabIndex = 395
        Me.lblDistance24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance27
        '
        Me.lblDistance27.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance27.ForeColor = System.Drawing.Color.Black
        Me.lblDistance27.Location = New System.Drawing.Point(232, 64)
        Me.lblDistance27.Name = "lblDistance27"
        Me.lblDistance27.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance27.TabIndex = 395
        Me.lblDistance27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistance23
        '
        Me.lblDistance23.BackColor = System.Drawing.SystemColors.Control
        Me.lblDistance23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDistance23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDistance23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistance23.ForeColor = System.Drawing.Color.Black
        Me.lblDistance23.Location = New System.Drawing.Point(104, 64)
        Me.lblDistance23.Name = "lblDistance23"
        Me.lblDistance23.Size = New System.Drawing.Size(32, 16)
        Me.lblDistance23.TabIndex = 395
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
