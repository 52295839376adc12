Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSumStatistic))
        Me.rtbStatistic = New System.Windows.Forms.RichTextBox
        Me.grpSource = New System.Windows.Forms.GroupBox
        Me.lblSExtra = New System.Windows.Forms.Label
        Me.imgS1 = New System.Windows.Forms.PictureBox
        Me.imgS2 = New System.Windows.Forms.PictureBox
        Me.imgS3 = New System.Windows.Forms.PictureBox
        Me.imgS4 = New System.Windows.Forms.PictureBox
        Me.imgS5 = New System.Windows.Forms.PictureBox
        Me.imgS6 = New System.Windows.Forms.PictureBox
        Me.imgS7 = New System.Windows.Forms.PictureBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.chkShowUpdateStatus = New System.Windows.Forms.CheckBox
        Me.cmdPause = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.lblProgress = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.chkShowBallEffect = New System.Windows.Forms.CheckBox
        Me.grpSumStatistic = New System.Windows.Forms.GroupBox
        Me.pbr21_30 = New System.Windows.Forms.ProgressBar
        Me.pbr91_100 = New System.Windows.Forms.ProgressBar
        Me.pbr61_70 = New System.Windows.Forms.ProgressBar
        Me.pbr81_90 = New System.Windows.Forms.ProgressBar
        Me.pbr101_110 = New System.Windows.Forms.ProgressBar
        Me.pbr111_120 = New System.Windows.Forms.ProgressBar
        Me.pbr121_130 = New System.Windows.Forms.ProgressBar
        Me.pbr131_140 = New System.Windows.Forms.ProgressBar
        Me.pbr141_150 = New System.Windows.Forms.ProgressBar
        Me.pbr151_160 = New System.Windows.Forms.ProgressBar
        Me.pbr161_170 = New System.Windows.Forms.ProgressBar
        Me.pbr171_180 = New System.Windows.Forms.ProgressBar
        Me.pbr31_40 = New System.Windows.Forms.ProgressBar
        Me.pbr41_50 = New System.Windows.Forms.ProgressBar
        Me.pbr51_60 = New System.Windows.Forms.ProgressBar
        Me.pbr71_80 = New System.Windows.Forms.ProgressBar
        Me.pbr181_190 = New System.Windows.Forms.ProgressBar
        Me.pbr191_200 = New System.Windows.Forms.ProgressBar
        Me.pbr201_210 = New System.Windows.Forms.ProgressBar
        Me.pbr211_220 = New System.Windows.Forms.ProgressBar
        Me.pbr221_230 = New System.Windows.Forms.ProgressBar
        Me.pbr231_240 = New System.Windows.Forms.ProgressBar
        Me.pbr241_250 = New System.Windows.Forms.ProgressBar
        Me.pbr251_260 = New System.Windows.Forms.ProgressBar
        Me.pbr261_270 = New System.Windows.Forms.ProgressBar
        Me.pbr271_279 = New System.Windows.Forms.ProgressBar
        Me.lblSum21 = New System.Windows.Forms.Label
        Me.lblSum31 = New System.Windows.Forms.Label
        Me.lblPercent101_110 = New System.Windows.Forms.Label
        Me.lblPercent91_100 = New System.Windows.Forms.Label
        Me.lblPercent81_90 = New System.Windows.Forms.Label
        Me.lblPercent61_70 = New System.Windows.Forms.Label
        Me.lblPercent161_170 = New System.Windows.Forms.Label
        Me.lblPercent111_120 = New System.Windows.Forms.Label
        Me.lblPercent121_130 = New System.Windows.Forms.Label
        Me.lblPercent131_140 = New System.Windows.Forms.Label
        Me.lblPercent141_150 = New System.Windows.Forms.Label
        Me.lblPercent151_160 = New System.Windows.Forms.Label
        Me.lblPercent171_180 = New System.Windows.Forms.Label
        Me.lblPercent21_30 = New System.Windows.Forms.Label
        Me.lblSum22 = New System.Windows.Forms.Label
        Me.lblSum23 = New System.Windows.Forms.Label
        Me.lblSum24 = New System.Windows.Forms.Label
        Me.lblSum25 = New System.Windows.Forms.Label
        Me.lblSum26 = New System.Windows.Forms.Label
        Me.lblSum27 = New System.Windows.Forms.Label
        Me.lblSum28 = New System.Windows.Forms.Label
        Me.lblSum29 = New System.Windows.Forms.Label
        Me.lblSum30 = New System.Windows.Forms.Label
        Me.lblSum38 = New System.Windows.Forms.Label
        Me.lblSum32 = New System.Windows.Forms.Label
        Me.lblSum39 = New System.Windows.Forms.Label
        Me.lblSum35 = New System.Windows.Forms.Label
        Me.lblSum40 = New System.Windows.Forms.Label
        Me.lblPercent31_40 = New System.Windows.Forms.Label
        Me.lblSum33 = New System.Windows.Forms.Label
        Me.lblSum37 = New System.Windows.Forms.Label
        Me.lblSum34 = New System.Windows.Forms.Label
        Me.lblSum36 = New System.Windows.Forms.Label
        Me.lblSum44 = New System.Windows.Forms.Label
        Me.lblSum47 = New System.Windows.Forms.Label
        Me.lblSum43 = New System.Windows.Forms.Label
        Me.lblSum41 = New System.Windows.Forms.Label
        Me.lblPercent41_50 = New System.Windows.Forms.Label
        Me.lblSum50 = New System.Windows.Forms.Label
        Me.lblSum45 = New System.Windows.Forms.Label
        Me.lblSum49 = New System.Windows.Forms.Label
        Me.lblSum42 = New System.Windows.Forms.Label
        Me.lblSum48 = New System.Windows.Forms.Label
        Me.lblSum46 = New System.Windows.Forms.Label
        Me.btnSum60 = New System.Windows.Forms.Button
        Me.lblSum53 = New System.Windows.Forms.Label
        Me.lblSum55 = New System.Windows.Forms.Label
        Me.lblPercent51_60 = New System.Windows.Forms.Label
        Me.lblSum52 = New System.Windows.Forms.Label
        Me.lblSum58 = New System.Windows.Forms.Label
        Me.lblSum56 = New System.Windows.Forms.Label
        Me.lblSum60 = New System.Windows.Forms.Label
        Me.lblSum59 = New System.Windows.Forms.Label
        Me.lblSum51 = New System.Windows.Forms.Label
        Me.lblSum54 = New System.Windows.Forms.Label
        Me.lblSum57 = New System.Windows.Forms.Label
        Me.lblPercent71_80 = New System.Windows.Forms.Label
        Me.lblPercent221_230 = New System.Windows.Forms.Label
        Me.lblPercent181_190 = New System.Windows.Forms.Label
        Me.lblPercent191_200 = New System.Windows.Forms.Label
        Me.lblPercent201_210 = New System.Windows.Forms.Label
        Me.lblPercent211_220 = New System.Windows.Forms.Label
        Me.lblPercent231_240 = New System.Windows.Forms.Label
        Me.lblPercent241_250 = New System.Windows.Forms.Label
        Me.lblPercent251_260 = New System.Windows.Forms.Label
        Me.lblPercent261_270 = New System.Windows.Forms.Label
        Me.lblPercent271_279 = New System.Windows.Forms.Label
        Me.btnSum20 = New System.Windows.Forms.Button
        Me.btnSum6 = New System.Windows.Forms.Button
        Me.btnSum2 = New System.Windows.Forms.Button
        Me.btnSum4 = New System.Windows.Forms.Button
        Me.btnSum8 = New System.Windows.Forms.Button
        Me.btnSum9 = New System.Windows.Forms.Button
        Me.btnSum7 = New System.Windows.Forms.Button
        Me.btnSum3 = New System.Windows.Forms.Button
        Me.btnSum1 = New System.Windows.Forms.Button
        Me.btnSum5 = New System.Windows.Forms.Button
        Me.btnSum10 = New System.Windows.Forms.Button
        Me.btnSum = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnSumPercentage2 = New System.Windows.Forms.Button
        Me.btnSumPercentage = New System.Windows.Forms.Button
        Me.lblSum66 = New System.Windows.Forms.Label
        Me.lblSum70 = New System.Windows.Forms.Label
        Me.lblSum69 = New System.Windows.Forms.Label
        Me.lblSum61 = New System.Windows.Forms.Label
        Me.lblSum64 = New System.Windows.Forms.Label
        Me.lblSum67 = New System.Windows.Forms.Label
        Me.lblSum68 = New System.Windows.Forms.Label
        Me.lblSum62 = New System.Windows.Forms.Label
        Me.lblSum65 = New System.Windows.Forms.Label
        Me.lblSum63 = New System.Windows.Forms.Label
        Me.btnSum80 = New System.Windows.Forms.Button
        Me.btnSum70 = New System.Windows.Forms.Button
        Me.btnSum110 = New System.Windows.Forms.Button
        Me.btnSum100 = New System.Windows.Forms.Button
        Me.btnSum90 = New System.Windows.Forms.Button
        Me.btnSum140 = New System.Windows.Forms.Button
        Me.btnSum150 = New System.Windows.Forms.Button
        Me.btnSum160 = New System.Windows.Forms.Button
        Me.btnSum120 = New System.Windows.Forms.Button
        Me.btnSum130 = New System.Windows.Forms.Button
        Me.btnSum190 = New System.Windows.Forms.Button
        Me.btnSum200 = New System.Windows.Forms.Button
        Me.btnSum210 = New System.Windows.Forms.Button
        Me.btnSum170 = New System.Windows.Forms.Button
        Me.btnSum180 = New System.Windows.Forms.Button
        Me.btnSum220 = New System.Windows.Forms.Button
        Me.btnSum260 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnSum270 = New System.Windows.Forms.Button
        Me.btnSum230 = New System.Windows.Forms.Button
        Me.btnSum240 = New System.Windows.Forms.Button
        Me.btnSum250 = New System.Windows.Forms.Button
        Me.lblSum73 = New System.Windows.Forms.Label
        Me.lblSum75 = New System.Windows.Forms.Label
        Me.lblSum72 = New System.Windows.Forms.Label
        Me.lblSum78 = New System.Windows.Forms.Label
        Me.lblSum77 = New System.Windows.Forms.Label
        Me.lblSum74 = New System.Windows.Forms.Label
        Me.lblSum71 = New System.Windows.Forms.Label
        Me.lblSum79 = New System.Windows.Forms.Label
        Me.lblSum80 = New System.Windows.Forms.Label
        Me.lblSum76 = New System.Windows.Forms.Label
        Me.lblSum111 = New System.Windows.Forms.Label
        Me.lblSum121 = New System.Windows.Forms.Label
        Me.lblSum82 = New System.Windows.Forms.Label
        Me.lblSum88 = New System.Windows.Forms.Label
        Me.lblSum87 = New System.Windows.Forms.Label
        Me.lblSum84 = New System.Windows.Forms.Label
        Me.lblSum81 = New System.Windows.Forms.Label
        Me.lblSum89 = New System.Windows.Forms.Label
        Me.lblSum90 = New System.Windows.Forms.Label
        Me.lblSum86 = New System.Windows.Forms.Label
        Me.lblSum83 = New System.Windows.Forms.Label
        Me.lblSum85 = New System.Windows.Forms.Label
        Me.lblSum95 = New System.Windows.Forms.Label
        Me.lblSum93 = New System.Windows.Forms.Label
        Me.lblSum96 = New System.Windows.Forms.Label
        Me.lblSum100 = New System.Windows.Forms.Label
        Me.lblSum99 = New System.Windows.Forms.Label
        Me.lblSum91 = New System.Windows.Forms.Label
        Me.lblSum94 = New System.Windows.Forms.Label
        Me.lblSum97 = New System.Windows.Forms.Label
        Me.lblSum98 = New System.Windows.Forms.Label
        Me.lblSum92 = New System.Windows.Forms.Label
        Me.lblSum105 = New System.Windows.Forms.Label
        Me.lblSum103 = New System.Windows.Forms.Label
        Me.lblSum106 = New System.Windows.Forms.Label
        Me.lblSum110 = New System.Windows.Forms.Label
        Me.lblSum109 = New System.Windows.Forms.Label
        Me.lblSum101 = New System.Windows.Forms.Label
        Me.lblSum104 = New System.Windows.Forms.Label
        Me.lblSum107 = New System.Windows.Forms.Label
        Me.lblSum108 = New System.Windows.Forms.Label
        Me.lblSum102 = New System.Windows.Forms.Label
        Me.lblSum113 = New System.Windows.Forms.Label
        Me.lblSum115 = New System.Windows.Forms.Label
        Me.lblSum112 = New System.Windows.Forms.Label
        Me.lblSum118 = New System.Windows.Forms.Label
        Me.lblSum117 = New System.Windows.Forms.Label
        Me.lblSum114 = New System.Windows.Forms.Label
        Me.lblSum119 = New System.Windows.Forms.Label
        Me.lblSum120 = New System.Windows.Forms.Label
        Me.lblSum116 = New System.Windows.Forms.Label
        Me.lblSum127 = New System.Windows.Forms.Label
        Me.lblSum124 = New System.Windows.Forms.Label
        Me.lblSum129 = New System.Windows.Forms.Label
        Me.lblSum130 = New System.Windows.Forms.Label
        Me.lblSum126 = New System.Windows.Forms.Label
        Me.lblSum123 = New System.Windows.Forms.Label
        Me.lblSum125 = New System.Windows.Forms.Label
        Me.lblSum122 = New System.Windows.Forms.Label
        Me.lblSum128 = New System.Windows.Forms.Label
        Me.lblSum131 = New System.Windows.Forms.Label
        Me.lblSum139 = New System.Windows.Forms.Label
        Me.lblSum140 = New System.Windows.Forms.Label
        Me.lblSum136 = New System.Windows.Forms.Label
        Me.lblSum133 = New System.Windows.Forms.Label
        Me.lblSum135 = New System.Windows.Forms.Label
        Me.lblSum132 = New System.Windows.Forms.Label
        Me.lblSum134 = New System.Windows.Forms.Label
        Me.lblSum138 = New System.Windows.Forms.Label
        Me.lblSum137 = New System.Windows.Forms.Label
        Me.lblSum144 = New System.Windows.Forms.Label
        Me.lblSum148 = New System.Windows.Forms.Label
        Me.lblSum147 = New System.Windows.Forms.Label
        Me.lblSum142 = New System.Windows.Forms.Label
        Me.lblSum145 = New System.Windows.Forms.Label
        Me.lblSum143 = New System.Windows.Forms.Label
        Me.lblSum146 = New System.Windows.Forms.Label
        Me.lblSum150 = New System.Windows.Forms.Label
        Me.lblSum149 = New System.Windows.Forms.Label
        Me.lblSum141 = New System.Windows.Forms.Label
        Me.lblSum151 = New System.Windows.Forms.Label
        Me.lblSum154 = New System.Windows.Forms.Label
        Me.lblSum158 = New System.Windows.Forms.Label
        Me.lblSum157 = New System.Windows.Forms.Label
        Me.lblSum152 = New System.Windows.Forms.Label
        Me.lblSum155 = New System.Windows.Forms.Label
        Me.lblSum153 = New System.Windows.Forms.Label
        Me.lblSum156 = New System.Windows.Forms.Label
        Me.lblSum160 = New System.Windows.Forms.Label
        Me.lblSum159 = New System.Windows.Forms.Label
        Me.lblSum167 = New System.Windows.Forms.Label
        Me.lblSum162 = New System.Windows.Forms.Label
        Me.lblSum165 = New System.Windows.Forms.Label
        Me.lblSum163 = New System.Windows.Forms.Label
        Me.lblSum166 = New System.Windows.Forms.Label
        Me.lblSum170 = New System.Windows.Forms.Label
        Me.lblSum169 = New System.Windows.Forms.Label
        Me.lblSum161 = New System.Windows.Forms.Label
        Me.lblSum164 = New System.Windows.Forms.Label
        Me.lblSum168 = New System.Windows.Forms.Label
        Me.lblSum178 = New System.Windows.Forms.Label
        Me.lblSum174 = New System.Windows.Forms.Label
        Me.lblSum171 = New System.Windows.Forms.Label
        Me.lblSum179 = New System.Windows.Forms.Label
        Me.lblSum180 = New System.Windows.Forms.Label
        Me.lblSum176 = New System.Windows.Forms.Label
        Me.lblSum173 = New System.Windows.Forms.Label
        Me.lblSum175 = New System.Windows.Forms.Label
        Me.lblSum172 = New System.Windows.Forms.Label
        Me.lblSum177 = New System.Windows.Forms.Label
        Me.lblSum185 = New System.Windows.Forms.Label
        Me.lblSum182 = New System.Windows.Forms.Label
        Me.lblSum183 = New System.Windows.Forms.Label
        Me.lblSum186 = New System.Windows.Forms.Label
        Me.lblSum190 = New System.Windows.Forms.Label
        Me.lblSum189 = New System.Windows.Forms.Label
        Me.lblSum181 = New System.Windows.Forms.Label
        Me.lblSum184 = New System.Windows.Forms.Label
        Me.lblSum188 = New System.Windows.Forms.Label
        Me.lblSum187 = New System.Windows.Forms.Label
        Me.lblSum197 = New System.Windows.Forms.Label
        Me.lblSum198 = New System.Windows.Forms.Label
        Me.lblSum194 = New System.Windows.Forms.Label
        Me.lblSum191 = New System.Windows.Forms.Label
        Me.lblSum199 = New System.Windows.Forms.Label
        Me.lblSum200 = New System.Windows.Forms.Label
        Me.lblSum196 = New System.Windows.Forms.Label
        Me.lblSum193 = New System.Windows.Forms.Label
        Me.lblSum192 = New System.Windows.Forms.Label
        Me.lblSum195 = New System.Windows.Forms.Label
        Me.lblSum208 = New System.Windows.Forms.Label
        Me.lblSum207 = New System.Windows.Forms.Label
        Me.lblSum205 = New System.Windows.Forms.Label
        Me.lblSum202 = New System.Windows.Forms.Label
        Me.lblSum203 = New System.Windows.Forms.Label
        Me.lblSum206 = New System.Windows.Forms.Label
        Me.lblSum210 = New System.Windows.Forms.Label
        Me.lblSum209 = New System.Windows.Forms.Label
        Me.lblSum201 = New System.Windows.Forms.Label
        Me.lblSum204 = New System.Windows.Forms.Label
        Me.lblSum219 = New System.Windows.Forms.Label
        Me.lblSum211 = New System.Windows.Forms.Label
        Me.lblSum214 = New System.Windows.Forms.Label
        Me.lblSum213 = New System.Windows.Forms.Label
        Me.lblSum218 = New System.Windows.Forms.Label
        Me.lblSum217 = New System.Windows.Forms.Label
        Me.lblSum216 = New System.Windows.Forms.Label
        Me.lblSum215 = New System.Windows.Forms.Label
        Me.lblSum220 = New System.Windows.Forms.Label
        Me.lblSum212 = New System.Windows.Forms.Label
        Me.lblSum228 = New System.Windows.Forms.Label
        Me.lblSum227 = New System.Windows.Forms.Label
        Me.lblSum226 = New System.Windows.Forms.Label
        Me.lblSum225 = New System.Windows.Forms.Label
        Me.lblSum230 = New System.Windows.Forms.Label
        Me.lblSum222 = New System.Windows.Forms.Label
        Me.lblSum229 = New System.Windows.Forms.Label
        Me.lblSum221 = New System.Windows.Forms.Label
        Me.lblSum224 = New System.Windows.Forms.Label
        Me.lblSum223 = New System.Windows.Forms.Label
        Me.lblSum232 = New System.Windows.Forms.Label
        Me.lblSum239 = New System.Windows.Forms.Label
        Me.lblSum231 = New System.Windows.Forms.Label
        Me.lblSum234 = New System.Windows.Forms.Label
        Me.lblSum233 = New System.Windows.Forms.Label
        Me.lblSum238 = New System.Windows.Forms.Label
        Me.lblSum237 = New System.Windows.Forms.Label
        Me.lblSum236 = New System.Windows.Forms.Label
        Me.lblSum235 = New System.Windows.Forms.Label
        Me.lblSum240 = New System.Windows.Forms.Label
        Me.lblSum242 = New System.Windows.Forms.Label
        Me.lblSum249 = New System.Windows.Forms.Label
        Me.lblSum245 = New System.Windows.Forms.Label
        Me.lblSum241 = New System.Windows.Forms.Label
        Me.lblSum244 = New System.Windows.Forms.Label
        Me.lblSum243 = New System.Windows.Forms.Label
        Me.lblSum248 = New System.Windows.Forms.Label
        Me.lblSum250 = New System.Windows.Forms.Label
        Me.lblSum247 = New System.Windows.Forms.Label
        Me.lblSum246 = New System.Windows.Forms.Label
        Me.lblSum252 = New System.Windows.Forms.Label
        Me.lblSum259 = New System.Windows.Forms.Label
        Me.lblSum255 = New System.Windows.Forms.Label
        Me.lblSum251 = New System.Windows.Forms.Label
        Me.lblSum254 = New System.Windows.Forms.Label
        Me.lblSum253 = New System.Windows.Forms.Label
        Me.lblSum258 = New System.Windows.Forms.Label
        Me.lblSum260 = New System.Windows.Forms.Label
        Me.lblSum257 = New System.Windows.Forms.Label
        Me.lblSum256 = New System.Windows.Forms.Label
        Me.lblSum270 = New System.Windows.Forms.Label
        Me.lblSum267 = New System.Windows.Forms.Label
        Me.lblSum262 = New System.Windows.Forms.Label
        Me.lblSum269 = New System.Windows.Forms.Label
        Me.lblSum265 = New System.Windows.Forms.Label
        Me.lblSum261 = New System.Windows.Forms.Label
        Me.lblSum266 = New System.Windows.Forms.Label
        Me.lblSum264 = New System.Windows.Forms.Label
        Me.lblSum263 = New System.Windows.Forms.Label
        Me.lblSum268 = New System.Windows.Forms.Label
        Me.lblSum_9 = New System.Windows.Forms.Label
        Me.lblSum279 = New System.Windows.Forms.Label
        Me.lblSum_5 = New System.Windows.Forms.Label
        Me.lblSum275 = New System.Windows.Forms.Label
        Me.lblSum_1 = New System.Windows.Forms.Label
        Me.lblSum_6 = New System.Windows.Forms.Label
        Me.lblSum271 = New System.Windows.Forms.Label
        Me.lblSum_4 = New System.Windows.Forms.Label
        Me.lblSum276 = New System.Windows.Forms.Label
        Me.lblSum_3 = New System.Windows.Forms.Label
        Me.lblSum274 = New System.Windows.Forms.Label
        Me.lblSum_0 = New System.Windows.Forms.Label
        Me.lblSum273 = New System.Windows.Forms.Label
        Me.lblSum_8 = New System.Windows.Forms.Label
        Me.lblSum280 = New System.Windows.Forms.Label
        Me.lblSum_7 = New System.Windows.Forms.Label
        Me.lblSum278 = New System.Windows.Forms.Label
        Me.lblSum_2 = New System.Windows.Forms.Label
        Me.lblSum277 = New System.Windows.Forms.Label
        Me.lblSum272 = New System.Windows.Forms.Label
        Me.lblSum21_30 = New System.Windows.Forms.Label
        Me.lblSum31_40 = New System.Windows.Forms.Label
        Me.lblSum41_50 = New System.Windows.Forms.Label
        Me.lblSum51_60 = New System.Windows.Forms.Label
        Me.lblSum61_70 = New System.Windows.Forms.Label
        Me.lblSum71_80 = New System.Windows.Forms.Label
        Me.lblSum81_90 = New System.Windows.Forms.Label
        Me.lblSum91_100 = New System.Windows.Forms.Label
        Me.lblSum101_110 = New System.Windows.Forms.Label
        Me.lblSum111_120 = New System.Windows.Forms.Label
        Me.lblSum121_130 = New System.Windows.Forms.Label
        Me.lblSum131_140 = New System.Windows.Forms.Label
        Me.lblSum141_150 = New System.Windows.Forms.Label
        Me.lblSum151_160 = New System.Windows.Forms.Label
        Me.lblSum161_170 = New System.Windows.Forms.Label
        Me.lblSum171_180 = New System.Windows.Forms.Label
        Me.lblSum181_190 = New System.Windows.Forms.Label
        Me.lblSum191_200 = New System.Windows.Forms.Label
        Me.lblSum201_210 = New System.Windows.Forms.Label
        Me.lblSum211_220 = New System.Windows.Forms.Label
        Me.lblSum221_230 = New System.Windows.Forms.Label
        Me.lblSum231_240 = New System.Windows.Forms.Label
        Me.lblSum241_250 = New System.Windows.Forms.Label
        Me.lblSum251_260 = New System.Windows.Forms.Label
        Me.lblSum261_270 = New System.Windows.Forms.Label
        Me.lblSum271_279 = New System.Windows.Forms.Label
        Me.grpMaxMin = New System.Windows.Forms.GroupBox
        Me.lblMax = New System.Windows.Forms.Label
        Me.lblMin = New System.Windows.Forms.Label
        Me.lblMaxCount = New System.Windows.Forms.Label
        Me.grpSource.SuspendLayout()
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSumStatistic.SuspendLayout()
        Me.grpMaxMin.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtbStatistic
        '
        Me.rtbStatistic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbStatistic.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbStatistic.Location = New System.Drawing.Point(472, 16)
        Me.rtbStatistic.Name = "rtbStatistic"
        Me.rtbStatistic.ReadOnly = True
        Me.rtbStatistic.Size = New System.Drawing.Size(224, 64)
        Me.rtbStatistic.TabIndex = 3
        Me.rtbStatistic.Text = ""
        '
        'grpSource
        '
        Me.grpSource.Controls.Add(Me.lblSExtra)
        Me.grpSource.Controls.Add(Me.imgS1)
        Me.grpSource.Controls.Add(Me.imgS2)
        Me.grpSource.Controls.Add(Me.imgS3)
        Me.grpSource.Controls.Add(Me.imgS4)
        Me.grpSource.Controls.Add(Me.imgS5)
        Me.grpSource.Controls.Add(Me.imgS6)
        Me.grpSource.Controls.Add(Me.imgS7)
        Me.grpSource.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpSource.ForeColor = System.Drawing.Color.Blue
        Me.grpSource.Location = New System.Drawing.Point(8, 8)
        Me.grpSource.Name = "grpSource"
        Me.grpSource.Size = New System.Drawing.Size(328, 56)
        Me.grpSource.TabIndex = 2
        Me.grpSource.TabStop = False
        '
        'lblSExtra
        '
        Me.lblSExtra.BackColor = System.Drawing.SystemColors.Control
        Me.lblSExtra.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSExtra.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSExtra.ForeColor = System.Drawing.Color.Black
        Me.lblSExtra.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSExtra.Location = New System.Drawing.Point(248, 16)
        Me.lblSExtra.Name = "lblSExtra"
        Me.lblSExtra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSExtra.Size = New System.Drawing.Size(32, 32)
        Me.lblSExtra.TabIndex = 81
        Me.lblSExtra.Text = "+"
        Me.lblSExtra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgS1
        '
        Me.imgS1.Image = CType(resources.GetObject("imgS1.Image"), System.Drawing.Image)
        Me.imgS1.Location = New System.Drawing.Point(8, 16)
        Me.imgS1.Name = "imgS1"
        Me.imgS1.Size = New System.Drawing.Size(33, 33)
        Me.imgS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS1.TabIndex = 8
        Me.imgS1.TabStop = False
        '
        'imgS2
        '
        Me.imgS2.Image = CType(resources.GetObject("imgS2.Image"), System.Drawing.Image)
        Me.imgS2.Location = New System.Drawing.Point(48, 16)
        Me.imgS2.Name = "imgS2"
        Me.imgS2.Size = New System.Drawing.Size(33, 33)
        Me.imgS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS2.TabIndex = 8
        Me.imgS2.TabStop = False
        '
        'imgS3
        '
        Me.imgS3.Image = CType(resources.GetObject("imgS3.Image"), System.Drawing.Image)
        Me.imgS3.Location = New System.Drawing.Point(88, 16)
        Me.imgS3.Name = "imgS3"
        Me.imgS3.Size = New System.Drawing.Size(33, 33)
        Me.imgS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS3.TabIndex = 8
        Me.imgS3.TabStop = False
        '
        'imgS4
        '
        Me.imgS4.Image = CType(resources.GetObject("imgS4.Image"), System.Drawing.Image)
        Me.imgS4.Location = New System.Drawing.Point(128, 16)
        Me.imgS4.Name = "imgS4"
        Me.imgS4.Size = New System.Drawing.Size(33, 33)
        Me.imgS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS4.TabIndex = 8
        Me.imgS4.TabStop = False
        '
        'imgS5
        '
        Me.imgS5.Image = CType(resources.GetObject("imgS5.Image"), System.Drawing.Image)
        Me.imgS5.Location = New System.Drawing.Point(168, 16)
        Me.imgS5.Name = "imgS5"
        Me.imgS5.Size = New System.Drawing.Size(33, 33)
        Me.imgS5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS5.TabIndex = 8
        Me.imgS5.TabStop = False
        '
        'imgS6
        '
        Me.imgS6.Image = CType(resources.GetObject("imgS6.Image"), System.Drawing.Image)
        Me.imgS6.Location = New System.Drawing.Point(208, 16)
        Me.imgS6.Name = "imgS6"
        Me.imgS6.Size = New System.Drawing.Size(33, 33)
        Me.imgS6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS6.TabIndex = 8
        Me.imgS6.TabStop = False
        '
        'imgS7
        '
        Me.imgS7.Image = CType(resources.GetObject("imgS7.Image"), System.Drawing.Image)
        Me.imgS7.Location = New System.Drawing.Point(288, 16)
        Me.imgS7.Name = "imgS7"
        Me.imgS7.Size = New System.Drawing.Size(33, 33)
        Me.imgS7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgS7.TabIndex = 8
        Me.imgS7.TabStop = False
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdCancel.Location = New System.Drawing.Point(576, 560)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 32)
        Me.cmdCancel.TabIndex = 207
        Me.cmdCancel.Text = "停止"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'chkShowUpdateStatus
        '
        Me.chkShowUpdateStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkShowUpdateStatus.BackColor = System.Drawing.SystemColors.Control
        Me.chkShowUpdateStatus.Checked = True
        Me.chkShowUpdateStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowUpdateStatus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkShowUpdateStatus.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShowUpdateStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowUpdateStatus.Location = New System.Drawing.Point(480, 576)
        Me.chkShowUpdateStatus.Name = "chkShowUpdateStatus"
        Me.chkShowUpdateStatus.Size = New System.Drawing.Size(32, 16)
        Me.chkShowUpdateStatus.TabIndex = 210
        Me.chkShowUpdateStatus.Text = "On"
        Me.chkShowUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkShowUpdateStatus.UseVisualStyleBackColor = True
        '
        'cmdPause
        '
        Me.cmdPause.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdPause.ForeColor = System.Drawing.Color.Black
        Me.cmdPause.Image = CType(resources.GetObject("cmdPause.Image"), System.Drawing.Image)
        Me.cmdPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPause.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdPause.Location = New System.Drawing.Point(512, 560)
        Me.cmdPause.Name = "cmdPause"
        Me.cmdPause.Size = New System.Drawing.Size(64, 32)
        Me.cmdPause.TabIndex = 209
        Me.cmdPause.Text = "暫停"
        Me.cmdPause.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPause.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(640, 560)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(64, 32)
        Me.cmdExit.TabIndex = 208
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.ForeColor = System.Drawing.Color.Black
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(0, 576)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(480, 16)
        Me.lblProgress.TabIndex = 206
        '
        'ProgressBar
        '
        Me.ProgressBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ProgressBar.Location = New System.Drawing.Point(0, 560)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(512, 16)
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 205
        '
        'chkShowBallEffect
        '
        Me.chkShowBallEffect.Checked = True
        Me.chkShowBallEffect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowBallEffect.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chkShowBallEffect.Location = New System.Drawing.Point(16, 63)
        Me.chkShowBallEffect.Name = "chkShowBallEffect"
        Me.chkShowBallEffect.Size = New System.Drawing.Size(304, 24)
        Me.chkShowBallEffect.TabIndex = 211
        Me.chkShowBallEffect.Text = "顯示號碼波效果 (如果不顯示, 計算時間會大大減少)"
        '
        'grpSumStatistic
        '
        Me.grpSumStatistic.Controls.Add(Me.pbr21_30)
        Me.grpSumStatistic.Controls.Add(Me.pbr91_100)
        Me.grpSumStatistic.Controls.Add(Me.pbr61_70)
        Me.grpSumStatistic.Controls.Add(Me.pbr81_90)
        Me.grpSumStatistic.Controls.Add(Me.pbr101_110)
        Me.grpSumStatistic.Controls.Add(Me.pbr111_120)
        Me.grpSumStatistic.Controls.Add(Me.pbr121_130)
        Me.grpSumStatistic.Controls.Add(Me.pbr131_140)
        Me.grpSumStatistic.Controls.Add(Me.pbr141_150)
        Me.grpSumStatistic.Controls.Add(Me.pbr151_160)
        Me.grpSumStatistic.Controls.Add(Me.pbr161_170)
        Me.grpSumStatistic.Controls.Add(Me.pbr171_180)
        Me.grpSumStatistic.Controls.Add(Me.pbr31_40)
        Me.grpSumStatistic.Controls.Add(Me.pbr41_50)
        Me.grpSumStatistic.Controls.Add(Me.pbr51_60)
        Me.grpSumStatistic.Controls.Add(Me.pbr71_80)
        Me.grpSumStatistic.Controls.Add(Me.pbr181_190)
        Me.grpSumStatistic.Controls.Add(Me.pbr191_200)
        Me.grpSumStatistic.Controls.Add(Me.pbr201_210)
        Me.grpSumStatistic.Controls.Add(Me.pbr211_220)
        Me.grpSumStatistic.Controls.Add(Me.pbr221_230)
        Me.grpSumStatistic.Controls.Add(Me.pbr231_240)
        Me.grpSumStatistic.Controls.Add(Me.pbr241_250)
        Me.grpSumStatistic.Controls.Add(Me.pbr251_260)
        Me.grpSumStatistic.Controls.Add(Me.pbr261_270)
        Me.grpSumStatistic.Controls.Add(Me.pbr271_279)
        Me.grpSumStatistic.Controls.Add(Me.lblSum21)
        Me.grpSumStatistic.Controls.Add(Me.lblSum31)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent101_110)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent91_100)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent81_90)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent61_70)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent161_170)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent111_120)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent121_130)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent131_140)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent141_150)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent151_160)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent171_180)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent21_30)
        Me.grpSumStatistic.Controls.Add(Me.lblSum22)
        Me.grpSumStatistic.Controls.Add(Me.lblSum23)
        Me.grpSumStatistic.Controls.Add(Me.lblSum24)
        Me.grpSumStatistic.Controls.Add(Me.lblSum25)
        Me.grpSumStatistic.Controls.Add(Me.lblSum26)
        Me.grpSumStatistic.Controls.Add(Me.lblSum27)
        Me.grpSumStatistic.Controls.Add(Me.lblSum28)
        Me.grpSumStatistic.Controls.Add(Me.lblSum29)
        Me.grpSumStatistic.Controls.Add(Me.lblSum30)
        Me.grpSumStatistic.Controls.Add(Me.lblSum38)
        Me.grpSumStatistic.Controls.Add(Me.lblSum32)
        Me.grpSumStatistic.Controls.Add(Me.lblSum39)
        Me.grpSumStatistic.Controls.Add(Me.lblSum35)
        Me.grpSumStatistic.Controls.Add(Me.lblSum40)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent31_40)
        Me.grpSumStatistic.Controls.Add(Me.lblSum33)
        Me.grpSumStatistic.Controls.Add(Me.lblSum37)
        Me.grpSumStatistic.Controls.Add(Me.lblSum34)
        Me.grpSumStatistic.Controls.Add(Me.lblSum36)
        Me.grpSumStatistic.Controls.Add(Me.lblSum44)
        Me.grpSumStatistic.Controls.Add(Me.lblSum47)
        Me.grpSumStatistic.Controls.Add(Me.lblSum43)
        Me.grpSumStatistic.Controls.Add(Me.lblSum41)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent41_50)
        Me.grpSumStatistic.Controls.Add(Me.lblSum50)
        Me.grpSumStatistic.Controls.Add(Me.lblSum45)
        Me.grpSumStatistic.Controls.Add(Me.lblSum49)
        Me.grpSumStatistic.Controls.Add(Me.lblSum42)
        Me.grpSumStatistic.Controls.Add(Me.lblSum48)
        Me.grpSumStatistic.Controls.Add(Me.lblSum46)
        Me.grpSumStatistic.Controls.Add(Me.btnSum60)
        Me.grpSumStatistic.Controls.Add(Me.lblSum53)
        Me.grpSumStatistic.Controls.Add(Me.lblSum55)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent51_60)
        Me.grpSumStatistic.Controls.Add(Me.lblSum52)
        Me.grpSumStatistic.Controls.Add(Me.lblSum58)
        Me.grpSumStatistic.Controls.Add(Me.lblSum56)
        Me.grpSumStatistic.Controls.Add(Me.lblSum60)
        Me.grpSumStatistic.Controls.Add(Me.lblSum59)
        Me.grpSumStatistic.Controls.Add(Me.lblSum51)
        Me.grpSumStatistic.Controls.Add(Me.lblSum54)
        Me.grpSumStatistic.Controls.Add(Me.lblSum57)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent71_80)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent221_230)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent181_190)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent191_200)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent201_210)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent211_220)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent231_240)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent241_250)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent251_260)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent261_270)
        Me.grpSumStatistic.Controls.Add(Me.lblPercent271_279)
        Me.grpSumStatistic.Controls.Add(Me.btnSum20)
        Me.grpSumStatistic.Controls.Add(Me.btnSum6)
        Me.grpSumStatistic.Controls.Add(Me.btnSum2)
        Me.grpSumStatistic.Controls.Add(Me.btnSum4)
        Me.grpSumStatistic.Controls.Add(Me.btnSum8)
        Me.grpSumStatistic.Controls.Add(Me.btnSum9)
        Me.grpSumStatistic.Controls.Add(Me.btnSum7)
        Me.grpSumStatistic.Controls.Add(Me.btnSum3)
        Me.grpSumStatistic.Controls.Add(Me.btnSum1)
        Me.grpSumStatistic.Controls.Add(Me.btnSum5)
        Me.grpSumStatistic.Controls.Add(Me.btnSum10)
        Me.grpSumStatistic.Controls.Add(Me.btnSum)
        Me.grpSumStatistic.Controls.Add(Me.Button1)
        Me.grpSumStatistic.Controls.Add(Me.Button2)
        Me.grpSumStatistic.Controls.Add(Me.Button3)
        Me.grpSumStatistic.Controls.Add(Me.btnSumPercentage2)
        Me.grpSumStatistic.Controls.Add(Me.btnSumPercentage)
        Me.grpSumStatistic.Controls.Add(Me.lblSum66)
        Me.grpSumStatistic.Controls.Add(Me.lblSum70)
        Me.grpSumStatistic.Controls.Add(Me.lblSum69)
        Me.grpSumStatistic.Controls.Add(Me.lblSum61)
        Me.grpSumStatistic.Controls.Add(Me.lblSum64)
        Me.grpSumStatistic.Controls.Add(Me.lblSum67)
        Me.grpSumStatistic.Controls.Add(Me.lblSum68)
        Me.grpSumStatistic.Controls.Add(Me.lblSum62)
        Me.grpSumStatistic.Controls.Add(Me.lblSum65)
        Me.grpSumStatistic.Controls.Add(Me.lblSum63)
        Me.grpSumStatistic.Controls.Add(Me.btnSum80)
        Me.grpSumStatistic.Controls.Add(Me.btnSum70)
        Me.grpSumStatistic.Controls.Add(Me.btnSum110)
        Me.grpSumStatistic.Controls.Add(Me.btnSum100)
        Me.grpSumStatistic.Controls.Add(Me.btnSum90)
        Me.grpSumStatistic.Controls.Add(Me.btnSum140)
        Me.grpSumStatistic.Controls.Add(Me.btnSum150)
        Me.grpSumStatistic.Controls.Add(Me.btnSum160)
        Me.grpSumStatistic.Controls.Add(Me.btnSum120)
        Me.grpSumStatistic.Controls.Add(Me.btnSum130)
        Me.grpSumStatistic.Controls.Add(Me.btnSum190)
        Me.grpSumStatistic.Controls.Add(Me.btnSum200)
        Me.grpSumStatistic.Controls.Add(Me.btnSum210)
        Me.grpSumStatistic.Controls.Add(Me.btnSum170)
        Me.grpSumStatistic.Controls.Add(Me.btnSum180)
        Me.grpSumStatistic.Controls.Add(Me.btnSum220)
        Me.grpSumStatistic.Controls.Add(Me.btnSum260)
        Me.grpSumStatistic.Controls.Add(Me.Button4)
        Me.grpSumStatistic.Controls.Add(Me.btnSum270)
        Me.grpSumStatistic.Controls.Add(Me.btnSum230)
        Me.grpSumStatistic.Controls.Add(Me.btnSum240)
        Me.grpSumStatistic.Controls.Add(Me.btnSum250)
        Me.grpSumStatistic.Controls.Add(Me.lblSum73)
        Me.grpSumStatistic.Controls.Add(Me.lblSum75)
        Me.grpSumStatistic.Controls.Add(Me.lblSum72)
        Me.grpSumStatistic.Controls.Add(Me.lblSum78)
        Me.grpSumStatistic.Controls.Add(Me.lblSum77)
        Me.grpSumStatistic.Controls.Add(Me.lblSum74)
        Me.grpSumStatistic.Controls.Add(Me.lblSum71)
        Me.grpSumStatistic.Controls.Add(Me.lblSum79)
        Me.grpSumStatistic.Controls.Add(Me.lblSum80)
        Me.grpSumStatistic.Controls.Add(Me.lblSum76)
        Me.grpSumStatistic.Controls.Add(Me.lblSum111)
        Me.grpSumStatistic.Controls.Add(Me.lblSum121)
        Me.grpSumStatistic.Controls.Add(Me.lblSum82)
        Me.grpSumStatistic.Controls.Add(Me.lblSum88)
        Me.grpSumStatistic.Controls.Add(Me.lblSum87)
        Me.grpSumStatistic.Controls.Add(Me.lblSum84)
        Me.grpSumStatistic.Controls.Add(Me.lblSum81)
        Me.grpSumStatistic.Controls.Add(Me.lblSum89)
        Me.grpSumStatistic.Controls.Add(Me.lblSum90)
        Me.grpSumStatistic.Controls.Add(Me.lblSum86)
        Me.grpSumStatistic.Controls.Add(Me.lblSum83)
        Me.grpSumStatistic.Controls.Add(Me.lblSum85)
        Me.grpSumStatistic.Controls.Add(Me.lblSum95)
        Me.grpSumStatistic.Controls.Add(Me.lblSum93)
        Me.grpSumStatistic.Controls.Add(Me.lblSum96)
        Me.grpSumStatistic.Controls.Add(Me.lblSum100)
        Me.grpSumStatistic.Controls.Add(Me.lblSum99)
        Me.grpSumStatistic.Controls.Add(Me.lblSum91)
        Me.grpSumStatistic.Controls.Add(Me.lblSum94)
        Me.grpSumStatistic.Controls.Add(Me.lblSum97)
        Me.grpSumStatistic.Controls.Add(Me.lblSum98)
        Me.grpSumStatistic.Controls.Add(Me.lblSum92)
        Me.grpSumStatistic.Controls.Add(Me.lblSum105)
        Me.grpSumStatistic.Controls.Add(Me.lblSum103)
        Me.grpSumStatistic.Controls.Add(Me.lblSum106)
        Me.grpSumStatistic.Controls.Add(Me.lblSum110)
        Me.grpSumStatistic.Controls.Add(Me.lblSum109)
        Me.grpSumStatistic.Controls.Add(Me.lblSum101)
        Me.grpSumStatistic.Controls.Add(Me.lblSum104)
        Me.grpSumStatistic.Controls.Add(Me.lblSum107)
        Me.grpSumStatistic.Controls.Add(Me.lblSum108)
        Me.grpSumStatistic.Controls.Add(Me.lblSum102)
        Me.grpSumStatistic.Controls.Add(Me.lblSum113)
        Me.grpSumStatistic.Controls.Add(Me.lblSum115)
        Me.grpSumStatistic.Controls.Add(Me.lblSum112)
        Me.grpSumStatistic.Controls.Add(Me.lblSum118)
        Me.grpSumStatistic.Controls.Add(Me.lblSum117)
        Me.grpSumStatistic.Controls.Add(Me.lblSum114)
        Me.grpSumStatistic.Controls.Add(Me.lblSum119)
        Me.grpSumStatistic.Controls.Add(Me.lblSum120)
        Me.grpSumStatistic.Controls.Add(Me.lblSum116)
        Me.grpSumStatistic.Controls.Add(Me.lblSum127)
        Me.grpSumStatistic.Controls.Add(Me.lblSum124)
        Me.grpSumStatistic.Controls.Add(Me.lblSum129)
        Me.grpSumStatistic.Controls.Add(Me.lblSum130)
        Me.grpSumStatistic.Controls.Add(Me.lblSum126)
        Me.grpSumStatistic.Controls.Add(Me.lblSum123)
        Me.grpSumStatistic.Controls.Add(Me.lblSum125)
        Me.grpSumStatistic.Controls.Add(Me.lblSum122)
        Me.grpSumStatistic.Controls.Add(Me.lblSum128)
        Me.grpSumStatistic.Controls.Add(Me.lblSum131)
        Me.grpSumStatistic.Controls.Add(Me.lblSum139)
        Me.grpSumStatistic.Controls.Add(Me.lblSum140)
        Me.grpSumStatistic.Controls.Add(Me.lblSum136)
        Me.grpSumStatistic.Controls.Add(Me.lblSum133)
        Me.grpSumStatistic.Controls.Add(Me.lblSum135)
        Me.grpSumStatistic.Controls.Add(Me.lblSum132)
        Me.grpSumStatistic.Controls.Add(Me.lblSum134)
        Me.grpSumStatistic.Controls.Add(Me.lblSum138)
        Me.grpSumStatistic.Controls.Add(Me.lblSum137)
        Me.grpSumStatistic.Controls.Add(Me.lblSum144)
        Me.grpSumStatistic.Controls.Add(Me.lblSum148)
        Me.grpSumStatistic.Controls.Add(Me.lblSum147)
        Me.grpSumStatistic.Controls.Add(Me.lblSum142)
        Me.grpSumStatistic.Controls.Add(Me.lblSum145)
        Me.grpSumStatistic.Controls.Add(Me.lblSum143)
        Me.grpSumStatistic.Controls.Add(Me.lblSum146)
        Me.grpSumStatistic.Controls.Add(Me.lblSum150)
        Me.grpSumStatistic.Controls.Add(Me.lblSum149)
        Me.grpSumStatistic.Controls.Add(Me.lblSum141)
        Me.grpSumStatistic.Controls.Add(Me.lblSum151)
        Me.grpSumStatistic.Controls.Add(Me.lblSum154)
        Me.grpSumStatistic.Controls.Add(Me.lblSum158)
        Me.grpSumStatistic.Controls.Add(Me.lblSum157)
        Me.grpSumStatistic.Controls.Add(Me.lblSum152)
        Me.grpSumStatistic.Controls.Add(Me.lblSum155)
        Me.grpSumStatistic.Controls.Add(Me.lblSum153)
        Me.grpSumStatistic.Controls.Add(Me.lblSum156)
        Me.grpSumStatistic.Controls.Add(Me.lblSum160)
        Me.grpSumStatistic.Controls.Add(Me.lblSum159)
        Me.grpSumStatistic.Controls.Add(Me.lblSum167)
        Me.grpSumStatistic.Controls.Add(Me.lblSum162)
        Me.grpSumStatistic.Controls.Add(Me.lblSum165)
        Me.grpSumStatistic.Controls.Add(Me.lblSum163)
        Me.grpSumStatistic.Controls.Add(Me.lblSum166)
        Me.grpSumStatistic.Controls.Add(Me.lblSum170)
        Me.grpSumStatistic.Controls.Add(Me.lblSum169)
        Me.grpSumStatistic.Controls.Add(Me.lblSum161)
        Me.grpSumStatistic.Controls.Add(Me.lblSum164)
        Me.grpSumStatistic.Controls.Add(Me.lblSum168)
        Me.grpSumStatistic.Controls.Add(Me.lblSum178)
        Me.grpSumStatistic.Controls.Add(Me.lblSum174)
        Me.grpSumStatistic.Controls.Add(Me.lblSum171)
        Me.grpSumStatistic.Controls.Add(Me.lblSum179)
        Me.grpSumStatistic.Controls.Add(Me.lblSum180)
        Me.grpSumStatistic.Controls.Add(Me.lblSum176)
        Me.grpSumStatistic.Controls.Add(Me.lblSum173)
        Me.grpSumStatistic.Controls.Add(Me.lblSum175)
        Me.grpSumStatistic.Controls.Add(Me.lblSum172)
        Me.grpSumStatistic.Controls.Add(Me.lblSum177)
        Me.grpSumStatistic.Controls.Add(Me.lblSum185)
        Me.grpSumStatistic.Controls.Add(Me.lblSum182)
        Me.grpSumStatistic.Controls.Add(Me.lblSum183)
        Me.grpSumStatistic.Controls.Add(Me.lblSum186)
        Me.grpSumStatistic.Controls.Add(Me.lblSum190)
        Me.grpSumStatistic.Controls.Add(Me.lblSum189)
        Me.grpSumStatistic.Controls.Add(Me.lblSum181)
        Me.grpSumStatistic.Controls.Add(Me.lblSum184)
        Me.grpSumStatistic.Controls.Add(Me.lblSum188)
        Me.grpSumStatistic.Controls.Add(Me.lblSum187)
        Me.grpSumStatistic.Controls.Add(Me.lblSum197)
        Me.grpSumStatistic.Controls.Add(Me.lblSum198)
        Me.grpSumStatistic.Controls.Add(Me.lblSum194)
        Me.grpSumStatistic.Controls.Add(Me.lblSum191)
        Me.grpSumStatistic.Controls.Add(Me.lblSum199)
        Me.grpSumStatistic.Controls.Add(Me.lblSum200)
        Me.grpSumStatistic.Controls.Add(Me.lblSum196)
        Me.grpSumStatistic.Controls.Add(Me.lblSum193)
        Me.grpSumStatistic.Controls.Add(Me.lblSum192)
        Me.grpSumStatistic.Controls.Add(Me.lblSum195)
        Me.grpSumStatistic.Controls.Add(Me.lblSum208)
        Me.grpSumStatistic.Controls.Add(Me.lblSum207)
        Me.grpSumStatistic.Controls.Add(Me.lblSum205)
        Me.grpSumStatistic.Controls.Add(Me.lblSum202)
        Me.grpSumStatistic.Controls.Add(Me.lblSum203)
        Me.grpSumStatistic.Controls.Add(Me.lblSum206)
        Me.grpSumStatistic.Controls.Add(Me.lblSum210)
        Me.grpSumStatistic.Controls.Add(Me.lblSum209)
        Me.grpSumStatistic.Controls.Add(Me.lblSum201)
        Me.grpSumStatistic.Controls.Add(Me.lblSum204)
        Me.grpSumStatistic.Controls.Add(Me.lblSum219)
        Me.grpSumStatistic.Controls.Add(Me.lblSum211)
        Me.grpSumStatistic.Controls.Add(Me.lblSum214)
        Me.grpSumStatistic.Controls.Add(Me.lblSum213)
        Me.grpSumStatistic.Controls.Add(Me.lblSum218)
        Me.grpSumStatistic.Controls.Add(Me.lblSum217)
        Me.grpSumStatistic.Controls.Add(Me.lblSum216)
        Me.grpSumStatistic.Controls.Add(Me.lblSum215)
        Me.grpSumStatistic.Controls.Add(Me.lblSum220)
        Me.grpSumStatistic.Controls.Add(Me.lblSum212)
        Me.grpSumStatistic.Controls.Add(Me.lblSum228)
        Me.grpSumStatistic.Controls.Add(Me.lblSum227)
        Me.grpSumStatistic.Controls.Add(Me.lblSum226)
        Me.grpSumStatistic.Controls.Add(Me.lblSum225)
        Me.grpSumStatistic.Controls.Add(Me.lblSum230)
        Me.grpSumStatistic.Controls.Add(Me.lblSum222)
        Me.grpSumStatistic.Controls.Add(Me.lblSum229)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
