#Region "Imports"
Imports System.Windows.Forms
Imports System.Drawing
#End Region

Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSumStatistic))
        '
        'lblSum111_120
        '
        Me.lblSum111_120.Size = New System.Drawing.Size(38, 16)
        Me.lblSum111_120.TabIndex = 395
        Me.lblSum111_120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum121_130
        '
        Me.lblSum121_130.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum121_130.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum121_130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum121_130.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum121_130.ForeColor = System.Drawing.Color.Black
        Me.lblSum121_130.Location = New System.Drawing.Point(592, 192)
        Me.lblSum121_130.Name = "lblSum121_130"
        Me.lblSum121_130.Size = New System.Drawing.Size(38, 16)
        Me.lblSum121_130.TabIndex = 395
        Me.lblSum121_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum131_140
        '
        Me.lblSum131_140.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum131_140.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum131_140.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum131_140.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum131_140.ForeColor = System.Drawing.Color.Black
        Me.lblSum131_140.Location = New System.Drawing.Point(592, 208)
        Me.lblSum131_140.Name = "lblSum131_140"
        Me.lblSum131_140.Size = New System.Drawing.Size(38, 16)
        Me.lblSum131_140.TabIndex = 395
        Me.lblSum131_140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum141_150
        '
        Me.lblSum141_150.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum141_150.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum141_150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum141_150.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum141_150.ForeColor = System.Drawing.Color.Black
        Me.lblSum141_150.Location = New System.Drawing.Point(592, 224)
        Me.lblSum141_150.Name = "lblSum141_150"
        Me.lblSum141_150.Size = New System.Drawing.Size(38, 16)
        Me.lblSum141_150.TabIndex = 395
        Me.lblSum141_150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum151_160
        '
        Me.lblSum151_160.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum151_160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum151_160.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum151_160.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum151_160.ForeColor = System.Drawing.Color.Black
        Me.lblSum151_160.Location = New System.Drawing.Point(592, 240)
        Me.lblSum151_160.Name = "lblSum151_160"
        Me.lblSum151_160.Size = New System.Drawing.Size(38, 16)
        Me.lblSum151_160.TabIndex = 395
        Me.lblSum151_160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum161_170
        '
        Me.lblSum161_170.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum161_170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum161_170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum161_170.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum161_170.ForeColor = System.Drawing.Color.Black
        Me.lblSum161_170.Location = New System.Drawing.Point(592, 256)
        Me.lblSum161_170.Name = "lblSum161_170"
        Me.lblSum161_170.Size = New System.Drawing.Size(38, 16)
        Me.lblSum161_170.TabIndex = 395
        Me.lblSum161_170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum171_180
        '
        Me.lblSum171_180.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum171_180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum171_180.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum171_180.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum171_180.ForeColor = System.Drawing.Color.Black
        Me.lblSum171_180.Location = New System.Drawing.Point(592, 272)
        Me.lblSum171_180.Name = "lblSum171_180"
        Me.lblSum171_180.Size = New System.Drawing.Size(38, 16)
        Me.lblSum171_180.TabIndex = 395
        Me.lblSum171_180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum181_190
        '
        Me.lblSum181_190.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum181_190.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum181_190.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum181_190.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum181_190.ForeColor = System.Drawing.Color.Black
        Me.lblSum181_190.Location = New System.Drawing.Point(592, 288)
        Me.lblSum181_190.Name = "lblSum181_190"
        Me.lblSum181_190.Size = New System.Drawing.Size(38, 16)
        Me.lblSum181_190.TabIndex = 395
        Me.lblSum181_190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum191_200
        '
        Me.lblSum191_200.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum191_200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum191_200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum191_200.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum191_200.ForeColor = System.Drawing.Color.Black
        Me.lblSum191_200.Location = New System.Drawing.Point(592, 304)
        Me.lblSum191_200.Name = "lblSum191_200"
        Me.lblSum191_200.Size = New System.Drawing.Size(38, 16)
        Me.lblSum191_200.TabIndex = 395
        Me.lblSum191_200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum201_210
        '
        Me.lblSum201_210.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum201_210.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum201_210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum201_210.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum201_210.ForeColor = System.Drawing.Color.Black
        Me.lblSum201_210.Location = New System.Drawing.Point(592, 320)
        Me.lblSum201_210.Name = "lblSum201_210"
        Me.lblSum201_210.Size = New System.Drawing.Size(38, 16)
        Me.lblSum201_210.TabIndex = 395
        Me.lblSum201_210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum211_220
        '
        Me.lblSum211_220.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum211_220.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum211_220.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum211_220.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum211_220.ForeColor = System.Drawing.Color.Black
        Me.lblSum211_220.Location = New System.Drawing.Point(592, 336)
        Me.lblSum211_220.Name = "lblSum211_220"
        Me.lblSum211_220.Size = New System.Drawing.Size(38, 16)
        Me.lblSum211_220.TabIndex = 395
        Me.lblSum211_220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum221_230
        '
        Me.lblSum221_230.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum221_230.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum221_230.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum221_230.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum221_230.ForeColor = System.Drawing.Color.Black
        Me.lblSum221_230.Location = New System.Drawing.Point(592, 352)
        Me.lblSum221_230.Name = "lblSum221_230"
        Me.lblSum221_230.Size = New System.Drawing.Size(38, 16)
        Me.lblSum221_230.TabIndex = 395
        Me.lblSum221_230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum231_240
        '
        Me.lblSum231_240.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum231_240.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum231_240.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum231_240.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum231_240.ForeColor = System.Drawing.Color.Black
        Me.lblSum231_240.Location = New System.Drawing.Point(592, 368)
        Me.lblSum231_240.Name = "lblSum231_240"
        Me.lblSum231_240.Size = New System.Drawing.Size(38, 16)
        Me.lblSum231_240.TabIndex = 395
        Me.lblSum231_240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum241_250
        '
        Me.lblSum241_250.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum241_250.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum241_250.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum241_250.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum241_250.ForeColor = System.Drawing.Color.Black
        Me.lblSum241_250.Location = New System.Drawing.Point(592, 384)
        Me.lblSum241_250.Name = "lblSum241_250"
        Me.lblSum241_250.Size = New System.Drawing.Size(38, 16)
        Me.lblSum241_250.TabIndex = 395
        Me.lblSum241_250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum251_260
        '
        Me.lblSum251_260.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum251_260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum251_260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum251_260.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum251_260.ForeColor = System.Drawing.Color.Black
        Me.lblSum251_260.Location = New System.Drawing.Point(592, 400)
        Me.lblSum251_260.Name = "lblSum251_260"
        Me.lblSum251_260.Size = New System.Drawing.Size(38, 16)
        Me.lblSum251_260.TabIndex = 395
        Me.lblSum251_260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum261_270
        '
        Me.lblSum261_270.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum261_270.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum261_270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum261_270.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum261_270.ForeColor = System.Drawing.Color.Black
        Me.lblSum261_270.Location = New System.Drawing.Point(592, 416)
        Me.lblSum261_270.Name = "lblSum261_270"
        Me.lblSum261_270.Size = New System.Drawing.Size(38, 16)
        Me.lblSum261_270.TabIndex = 395
        Me.lblSum261_270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSum271_279
        '
        Me.lblSum271_279.BackColor = System.Drawing.SystemColors.Control
        Me.lblSum271_279.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSum271_279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSum271_279.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSum271_279.ForeColor = System.Drawing.Color.Black
        Me.lblSum271_279.Location = New System.Drawing.Point(592, 432)
        Me.lblSum271_279.Name = "lblSum271_279"
        Me.lblSum271_279.Size = New System.Drawing.Size(38, 16)
        Me.lblSum271_279.TabIndex = 395
        Me.lblSum271_279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpMaxMin
        '
        Me.grpMaxMin.Controls.Add(Me.lblMax)
        Me.grpMaxMin.Controls.Add(Me.lblMin)
        Me.grpMaxMin.Controls.Add(Me.lblMaxCount)
        Me.grpMaxMin.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpMaxMin.ForeColor = System.Drawing.Color.Blue
        Me.grpMaxMin.Location = New System.Drawing.Point(344, 8)
        Me.grpMaxMin.Name = "grpMaxMin"
        Me.grpMaxMin.Size = New System.Drawing.Size(120, 72)
        Me.grpMaxMin.TabIndex = 212
        Me.grpMaxMin.TabStop = False
        '
        'lblMax
        '
        Me.lblMax.ForeColor = System.Drawing.Color.Black
        Me.lblMax.Location = New System.Drawing.Point(4, 16)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(108, 16)
        Me.lblMax.TabIndex = 0
        Me.lblMax.Text = "最高總和記錄: "
        '
        'lblMin
        '
        Me.lblMin.ForeColor = System.Drawing.Color.Black
        Me.lblMin.Location = New System.Drawing.Point(4, 32)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(108, 16)
        Me.lblMin.TabIndex = 0
        Me.lblMin.Text = "最低總和記錄:"
        '
        'lblMaxCount
        '
        Me.lblMaxCount.ForeColor = System.Drawing.Color.Black
        Me.lblMaxCount.Location = New System.Drawing.Point(4, 48)
        Me.lblMaxCount.Name = "lblMaxCount"
        Me.lblMaxCount.Size = New System.Drawing.Size(108, 16)
        Me.lblMaxCount.TabIndex = 0
        Me.lblMaxCount.Text = "最多出現次數:"
        '
        'frmSumStatistic
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(704, 592)
        Me.Controls.Add(Me.chkShowBallEffect)
        Me.Controls.Add(Me.cmdPause)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.chkShowUpdateStatus)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.grpSource)
        Me.Controls.Add(Me.grpSumStatistic)
        Me.Controls.Add(Me.grpMaxMin)
        Me.Controls.Add(Me.rtbStatistic)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSumStatistic"
        Me.Text = "有六個號碼總和279出現過嗎?"
        Me.grpSource.ResumeLayout(False)
        CType(Me.imgS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgS7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSumStatistic.ResumeLayout(False)
        Me.grpMaxMin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
