Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        '
        'grpAnalysisResult
        '
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis10)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis11)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis35)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis34)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis36)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis32)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis31)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis33)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis30)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis28)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis29)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis26)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis25)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis27)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis23)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis22)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis24)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis21)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis19)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis20)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis8)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis7)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis9)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis5)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis4)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis6)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis3)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis1)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis2)
        Me.grpAnalysisResult.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpAnalysisResult.ForeColor = System.Drawing.Color.Blue
        Me.grpAnalysisResult.Location = New System.Drawing.Point(47, 166)
        Me.grpAnalysisResult.Name = "grpAnalysisResult"
        Me.grpAnalysisResult.Size = New System.Drawing.Size(383, 250)
        Me.grpAnalysisResult.TabIndex = 6
        Me.grpAnalysisResult.TabStop = False
        Me.grpAnalysisResult.Text = "頭獎分析結果"
        '
        'lblAnalysis47
        '
        Me.lblAnalysis47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis47.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis47.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis47.Location = New System.Drawing.Point(104, 220)
        Me.lblAnalysis47.Name = "lblAnalysis47"
        Me.lblAnalysis47.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis47.TabIndex = 113
        Me.lblAnalysis47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis48
        '
        Me.lblAnalysis48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis48.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis48.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis48.Location = New System.Drawing.Point(178, 220)
        Me.lblAnalysis48.Name = "lblAnalysis48"
        Me.lblAnalysis48.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysis48.TabIndex = 112
        Me.lblAnalysis48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis49
        '
        Me.lblAnalysis49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis49.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis49.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis49.Location = New System.Drawing.Point(253, 220)
        Me.lblAnalysis49.Name = "lblAnalysis49"
        Me.lblAnalysis49.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis49.TabIndex = 111
        Me.lblAnalysis49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis46
        '
        Me.lblAnalysis46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis46.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis46.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis46.Location = New System.Drawing.Point(30, 220)
        Me.lblAnalysis46.Name = "lblAnalysis46"
        Me.lblAnalysis46.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis46.TabIndex = 110
        Me.lblAnalysis46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis38
        '
        Me.lblAnalysis38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis38.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis38.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis38.Location = New System.Drawing.Point(178, 176)
        Me.lblAnalysis38.Name = "lblAnalysis38"
        Me.lblAnalysis38.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysis38.TabIndex = 109
        Me.lblAnalysis38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis39
        '
        Me.lblAnalysis39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis39.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis39.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis39.Location = New System.Drawing.Point(253, 176)
        Me.lblAnalysis39.Name = "lblAnalysis39"
        Me.lblAnalysis39.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis39.TabIndex = 108
        Me.lblAnalysis39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis40
        '
        Me.lblAnalysis40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis40.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis40.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis40.Location = New System.Drawing.Point(327, 176)
        Me.lblAnalysis40.Name = "lblAnalysis40"
        Me.lblAnalysis40.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis40.TabIndex = 107
        Me.lblAnalysis40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis41
        '
        Me.lblAnalysis41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis41.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis41.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis41.Location = New System.Drawing.Point(30, 198)
        Me.lblAnalysis41.Name = "lblAnalysis41"
        Me.lblAnalysis41.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis41.TabIndex = 106
        Me.lblAnalysis41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis42
        '
        Me.lblAnalysis42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis42.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis42.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis42.Location = New System.Drawing.Point(104, 198)
        Me.lblAnalysis42.Name = "lblAnalysis42"
        Me.lblAnalysis42.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis42.TabIndex = 105
        Me.lblAnalysis42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis43
        '
        Me.lblAnalysis43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis43.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis43.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis43.Location = New System.Drawing.Point(178, 198)
        Me.lblAnalysis43.Name = "lblAnalysis43"
        Me.lblAnalysis43.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysis43.TabIndex = 104
        Me.lblAnalysis43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis44
        '
        Me.lblAnalysis44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis44.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis44.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis44.Location = New System.Drawing.Point(253, 198)
        Me.lblAnalysis44.Name = "lblAnalysis44"
        Me.lblAnalysis44.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis44.TabIndex = 103
        Me.lblAnalysis44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis45
        '
        Me.lblAnalysis45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis45.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis45.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis45.Location = New System.Drawing.Point(327, 198)
        Me.lblAnalysis45.Name = "lblAnalysis45"
        Me.lblAnalysis45.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis45.TabIndex = 102
        Me.lblAnalysis45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis37
        '
        Me.lblAnalysis37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis37.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis37.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis37.Location = New System.Drawing.Point(104, 176)
        Me.lblAnalysis37.Name = "lblAnalysis37"
        Me.lblAnalysis37.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis37.TabIndex = 101
        Me.lblAnalysis37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis29
        '
        Me.lblAnalysis29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis29.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis29.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis29.Location = New System.Drawing.Point(253, 131)
        Me.lblAnalysis29.Name = "lblAnalysis29"
        Me.lblAnalysis29.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis29.TabIndex = 100
        Me.lblAnalysis29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis30
        '
        Me.lblAnalysis30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis30.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis30.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis30.Location = New System.Drawing.Point(327, 131)
        Me.lblAnalysis30.Name = "lblAnalysis30"
        Me.lblAnalysis30.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis30.TabIndex = 99
        Me.lblAnalysis30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis31
        '
        Me.lblAnalysis31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis31.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis31.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis31.Location = New System.Drawing.Point(30, 153)
        Me.lblAnalysis31.Name = "lblAnalysis31"
        Me.lblAnalysis31.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis31.TabIndex = 98
        Me.lblAnalysis31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis32
        '
        Me.lblAnalysis32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis32.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis32.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis32.Location = New System.Drawing.Point(104, 153)
        Me.lblAnalysis32.Name = "lblAnalysis32"
        Me.lblAnalysis32.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis32.TabIndex = 97
        Me.lblAnalysis32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis33
        '
        Me.lblAnalysis33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis33.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis33.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis33.Location = New System.Drawing.Point(178, 153)
        Me.lblAnalysis33.Name = "lblAnalysis33"
        Me.lblAnalysis33.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysis33.TabIndex = 96
        Me.lblAnalysis33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis34
        '
        Me.lblAnalysis34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis34.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis34.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis34.Location = New System.Drawing.Point(253, 153)
        Me.lblAnalysis34.Name = "lblAnalysis34"
        Me.lblAnalysis34.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis34.TabIndex = 95
        Me.lblAnalysis34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis35
        '
        Me.lblAnalysis35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis35.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis35.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis35.Location = New System.Drawing.Point(327, 153)
        Me.lblAnalysis35.Name = "lblAnalysis35"
        Me.lblAnalysis35.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis35.TabIndex = 94
        Me.lblAnalysis35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis36
        '
        Me.lblAnalysis36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis36.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis36.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis36.Location = New System.Drawing.Point(30, 176)
        Me.lblAnalysis36.Name = "lblAnalysis36"
        Me.lblAnalysis36.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis36.TabIndex = 93
        Me.lblAnalysis36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis28
        '
        Me.lblAnalysis28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis28.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis28.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis28.Location = New System.Drawing.Point(178, 131)
        Me.lblAnalysis28.Name = "lblAnalysis28"
        Me.lblAnalysis28.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysis28.TabIndex = 92
        Me.lblAnalysis28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis20
        '
        Me.lblAnalysis20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis20.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis20.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis20.Location = New System.Drawing.Point(327, 87)
        Me.lblAnalysis20.Name = "lblAnalysis20"
        Me.lblAnalysis20.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis20.TabIndex = 91
        Me.lblAnalysis20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis21
        '
        Me.lblAnalysis21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis21.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis21.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis21.Location = New System.Drawing.Point(30, 109)
        Me.lblAnalysis21.Name = "lblAnalysis21"
        Me.lblAnalysis21.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis21.TabIndex = 90
        Me.lblAnalysis21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis22
        '
        Me.lblAnalysis22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis22.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis22.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis22.Location = New System.Drawing.Point(104, 109)
        Me.lblAnalysis22.Name = "lblAnalysis22"
        Me.lblAnalysis22.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis22.TabIndex = 89
        Me.lblAnalysis22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis23
        '
        Me.lblAnalysis23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis23.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis23.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis23.Location = New System.Drawing.Point(178, 109)
        Me.lblAnalysis23.Name = "lblAnalysis23"
        Me.lblAnalysis23.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysis23.TabIndex = 88
        Me.lblAnalysis23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis24
        '
        Me.lblAnalysis24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis24.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis24.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis24.Location = New System.Drawing.Point(253, 109)
        Me.lblAnalysis24.Name = "lblAnalysis24"
        Me.lblAnalysis24.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis24.TabIndex = 87
        Me.lblAnalysis24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis25
        '
        Me.lblAnalysis25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis25.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis25.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis25.Location = New System.Drawing.Point(327, 108)
        Me.lblAnalysis25.Name = "lblAnalysis25"
        Me.lblAnalysis25.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis25.TabIndex = 86
        Me.lblAnalysis25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis26
        '
        Me.lblAnalysis26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis26.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis26.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis26.Location = New System.Drawing.Point(30, 130)
        Me.lblAnalysis26.Name = "lblAnalysis26"
        Me.lblAnalysis26.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis26.TabIndex = 85
        Me.lblAnalysis26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis27
        '
        Me.lblAnalysis27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis27.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis27.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis27.Location = New System.Drawing.Point(104, 131)
        Me.lblAnalysis27.Name = "lblAnalysis27"
        Me.lblAnalysis27.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis27.TabIndex = 84
        Me.lblAnalysis27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis19
        '
        Me.lblAnalysis19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis19.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis19.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis19.Location = New System.Drawing.Point(253, 87)
        Me.lblAnalysis19.Name = "lblAnalysis19"
        Me.lblAnalysis19.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis19.TabIndex = 83
        Me.lblAnalysis19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis11
        '
        Me.lblAnalysis11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis11.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis11.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis11.Location = New System.Drawing.Point(30, 65)
        Me.lblAnalysis11.Name = "lblAnalysis11"
        Me.lblAnalysis11.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis11.TabIndex = 82
        Me.lblAnalysis11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis12
        '
        Me.lblAnalysis12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis12.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis12.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis12.Location = New System.Drawing.Point(104, 65)
        Me.lblAnalysis12.Name = "lblAnalysis12"
        Me.lblAnalysis12.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis12.TabIndex = 81
        Me.lblAnalysis12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis13
        '
        Me.lblAnalysis13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis13.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis13.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis13.Location = New System.Drawing.Point(178, 65)
        Me.lblAnalysis13.Name = "lblAnalysis13"
        Me.lblAnalysis13.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysis13.TabIndex = 80
        Me.lblAnalysis13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis14
        '
        Me.lblAnalysis14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis14.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis14.Location = New System.Drawing.Point(253, 65)
        Me.lblAnalysis14.Name = "lblAnalysis14"
        Me.lblAnalysis14.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis14.TabIndex = 79
        Me.lblAnalysis14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis15
        '
        Me.lblAnalysis15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis15.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis15.Location = New System.Drawing.Point(327, 65)
        Me.lblAnalysis15.Name = "lblAnalysis15"
        Me.lblAnalysis15.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis15.TabIndex = 78
        Me.lblAnalysis15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis16
        '
        Me.lblAnalysis16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis16.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis16.Location = New System.Drawing.Point(30, 87)
        Me.lblAnalysis16.Name = "lblAnalysis16"
        Me.lblAnalysis16.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis16.TabIndex = 77
        Me.lblAnalysis16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis17
        '
        Me.lblAnalysis17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis17.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis17.Location = New System.Drawing.Point(104, 87)
        Me.lblAnalysis17.Name = "lblAnalysis17"
        Me.lblAnalysis17.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis17.TabIndex = 76
        Me.lblAnalysis17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis18
        '
        Me.lblAnalysis18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis18.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis18.Location = New System.Drawing.Point(178, 87)
        Me.lblAnalysis18.Name = "lblAnalysis18"
        Me.lblAnalysis18.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysis18.TabIndex = 75
        Me.lblAnalysis18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis10
        '
        Me.lblAnalysis10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis10.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis10.Location = New System.Drawing.Point(327, 42)
        Me.lblAnalysis10.Name = "lblAnalysis10"
        Me.lblAnalysis10.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis10.TabIndex = 74
        Me.lblAnalysis10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis2
        '
        Me.lblAnalysis2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis2.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis2.Location = New System.Drawing.Point(104, 20)
        Me.lblAnalysis2.Name = "lblAnalysis2"
        Me.lblAnalysis2.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis2.TabIndex = 73
        Me.lblAnalysis2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis3
        '
        Me.lblAnalysis3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis3.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis3.Location = New System.Drawing.Point(178, 20)
        Me.lblAnalysis3.Name = "lblAnalysis3"
        Me.lblAnalysis3.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysis3.TabIndex = 72
        Me.lblAnalysis3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis4
        '
        Me.lblAnalysis4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis4.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis4.Location = New System.Drawing.Point(253, 20)
        Me.lblAnalysis4.Name = "lblAnalysis4"
        Me.lblAnalysis4.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis4.TabIndex = 71
        Me.lblAnalysis4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis5
        '
        Me.lblAnalysis5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis5.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis5.Location = New System.Drawing.Point(327, 20)
        Me.lblAnalysis5.Name = "lblAnalysis5"
        Me.lblAnalysis5.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis5.TabIndex = 70
        Me.lblAnalysis5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis6
        '
        Me.lblAnalysis6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis6.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis6.Location = New System.Drawing.Point(30, 42)
        Me.lblAnalysis6.Name = "lblAnalysis6"
        Me.lblAnalysis6.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis6.TabIndex = 69
        Me.lblAnalysis6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis7
        '
        Me.lblAnalysis7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis7.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis7.Location = New System.Drawing.Point(104, 42)
        Me.lblAnalysis7.Name = "lblAnalysis7"
        Me.lblAnalysis7.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis7.TabIndex = 68
        Me.lblAnalysis7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis8
        '
        Me.lblAnalysis8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis8.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis8.Location = New System.Drawing.Point(178, 42)
        Me.lblAnalysis8.Name = "lblAnalysis8"
        Me.lblAnalysis8.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysis8.TabIndex = 67
        Me.lblAnalysis8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis9
        '
        Me.lblAnalysis9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis9.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis9.Location = New System.Drawing.Point(253, 42)
        Me.lblAnalysis9.Name = "lblAnalysis9"
        Me.lblAnalysis9.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysis9.TabIndex = 66
        Me.lblAnalysis9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAnalysis1
        '
        Me.lblAnalysis1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysis1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis1.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysis1.Location = New System.Drawing.Point(30, 20)
        Me.lblAnalysis1.Name = "lblAnalysis1"
        Me.lblAnalysis1.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysis1.TabIndex = 65
        Me.lblAnalysis1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgAnalysis49
        '
        Me.imgAnalysis49.Image = CType(resources.GetObject("imgAnalysis49.Image"), System.Drawing.Image)
        Me.imgAnalysis49.Location = New System.Drawing.Point(228, 220)
        Me.imgAnalysis49.Name = "imgAnalysis49"
        Me.imgAnalysis49.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysis49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis49.TabIndex = 64
        Me.imgAnalysis49.TabStop = False
        '
        'imgAnalysis48
        '
        Me.imgAnalysis48.Image = CType(resources.GetObject("imgAnalysis48.Image"), System.Drawing.Image)
        Me.imgAnalysis48.Location = New System.Drawing.Point(154, 220)
        Me.imgAnalysis48.Name = "imgAnalysis48"
        Me.imgAnalysis48.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis48.TabIndex = 62
        Me.imgAnalysis48.TabStop = False
        '
        'imgAnalysis46
        '
        Me.imgAnalysis46.Image = CType(resources.GetObject("imgAnalysis46.Image"), System.Drawing.Image)
        Me.imgAnalysis46.Location = New System.Drawing.Point(6, 220)
        Me.imgAnalysis46.Name = "imgAnalysis46"
        Me.imgAnalysis46.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis46.TabIndex = 61
        Me.imgAnalysis46.TabStop = False
        '
        'imgAnalysis47
        '
        Me.imgAnalysis47.Image = CType(resources.GetObject("imgAnalysis47.Image"), System.Drawing.Image)
        Me.imgAnalysis47.Location = New System.Drawing.Point(80, 220)
        Me.imgAnalysis47.Name = "imgAnalysis47"
        Me.imgAnalysis47.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis47.TabIndex = 60
        Me.imgAnalysis47.TabStop = False
        '
        'imgAnalysis44
        '
        Me.imgAnalysis44.Image = CType(resources.GetObject("imgAnalysis44.Image"), System.Drawing.Image)
        Me.imgAnalysis44.Location = New System.Drawing.Point(228, 198)
        Me.imgAnalysis44.Name = "imgAnalysis44"
        Me.imgAnalysis44.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysis44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis44.TabIndex = 59
        Me.imgAnalysis44.TabStop = False
        '
        'imgAnalysis43
        '
        Me.imgAnalysis43.Image = CType(resources.GetObject("imgAnalysis43.Image"), System.Drawing.Image)
        Me.imgAnalysis43.Location = New System.Drawing.Point(154, 198)
        Me.imgAnalysis43.Name = "imgAnalysis43"
        Me.imgAnalysis43.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis43.TabIndex = 57
        Me.imgAnalysis43.TabStop = False
        '
        'imgAnalysis45
        '
        Me.imgAnalysis45.Image = CType(resources.GetObject("imgAnalysis45.Image"), System.Drawing.Image)
        Me.imgAnalysis45.Location = New System.Drawing.Point(303, 198)
        Me.imgAnalysis45.Name = "imgAnalysis45"
        Me.imgAnalysis45.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis45.TabIndex = 58
        Me.imgAnalysis45.TabStop = False
        '
        'imgAnalysis41
        '
        Me.imgAnalysis41.Image = CType(resources.GetObject("imgAnalysis41.Image"), System.Drawing.Image)
        Me.imgAnalysis41.Location = New System.Drawing.Point(6, 198)
        Me.imgAnalysis41.Name = "imgAnalysis41"
        Me.imgAnalysis41.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis41.TabIndex = 56
        Me.imgAnalysis41.TabStop = False
        '
        'imgAnalysis40
        '
        Me.imgAnalysis40.Image = CType(resources.GetObject("imgAnalysis40.Image"), System.Drawing.Image)
        Me.imgAnalysis40.Location = New System.Drawing.Point(303, 176)
        Me.imgAnalysis40.Name = "imgAnalysis40"
        Me.imgAnalysis40.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis40.TabIndex = 54
        Me.imgAnalysis40.TabStop = False
        '
        'imgAnalysis42
        '
        Me.imgAnalysis42.Image = CType(resources.GetObject("imgAnalysis42.Image"), System.Drawing.Image)
        Me.imgAnalysis42.Location = New System.Drawing.Point(80, 198)
        Me.imgAnalysis42.Name = "imgAnalysis42"
        Me.imgAnalysis42.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis42.TabIndex = 55
        Me.imgAnalysis42.TabStop = False
        '
        'imgAnalysis39
        '
        Me.imgAnalysis39.Image = CType(resources.GetObject("imgAnalysis39.Image"), System.Drawing.Image)
        Me.imgAnalysis39.Location = New System.Drawing.Point(228, 176)
        Me.imgAnalysis39.Name = "imgAnalysis39"
        Me.imgAnalysis39.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysis39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis39.TabIndex = 52
        Me.imgAnalysis39.TabStop = False
        '
        'imgAnalysis37
        '
        Me.imgAnalysis37.Image = CType(resources.GetObject("imgAnalysis37.Image"), System.Drawing.Image)
        Me.imgAnalysis37.Location = New System.Drawing.Point(80, 176)
        Me.imgAnalysis37.Name = "imgAnalysis37"
        Me.imgAnalysis37.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis37.TabIndex = 51
        Me.imgAnalysis37.TabStop = False
        '
        'imgAnalysis38
        '
        Me.imgAnalysis38.Image = CType(resources.GetObject("imgAnalysis38.Image"), System.Drawing.Image)
        Me.imgAnalysis38.Location = New System.Drawing.Point(154, 176)
        Me.imgAnalysis38.Name = "imgAnalysis38"
        Me.imgAnalysis38.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis38.TabIndex = 53
        Me.imgAnalysis38.TabStop = False
        '
        'imgAnalysis17
        '
        Me.imgAnalysis17.Image = CType(resources.GetObject("imgAnalysis17.Image"), System.Drawing.Image)
        Me.imgAnalysis17.Location = New System.Drawing.Point(80, 87)
        Me.imgAnalysis17.Name = "imgAnalysis17"
        Me.imgAnalysis17.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis17.TabIndex = 50
        Me.imgAnalysis17.TabStop = False
        '
        'imgAnalysis16
        '
        Me.imgAnalysis16.Image = CType(resources.GetObject("imgAnalysis16.Image"), System.Drawing.Image)
        Me.imgAnalysis16.Location = New System.Drawing.Point(6, 87)
        Me.imgAnalysis16.Name = "imgAnalysis16"
        Me.imgAnalysis16.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis16.TabIndex = 48
        Me.imgAnalysis16.TabStop = False
        '
        'imgAnalysis18
        '
        Me.imgAnalysis18.Image = CType(resources.GetObject("imgAnalysis18.Image"), System.Drawing.Image)
        Me.imgAnalysis18.Location = New System.Drawing.Point(154, 87)
        Me.imgAnalysis18.Name = "imgAnalysis18"
        Me.imgAnalysis18.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis18.TabIndex = 49
        Me.imgAnalysis18.TabStop = False
        '
        'imgAnalysis14
        '
        Me.imgAnalysis14.Image = CType(resources.GetObject("imgAnalysis14.Image"), System.Drawing.Image)
        Me.imgAnalysis14.Location = New System.Drawing.Point(228, 65)
        Me.imgAnalysis14.Name = "imgAnalysis14"
        Me.imgAnalysis14.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysis14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis14.TabIndex = 47
        Me.imgAnalysis14.TabStop = False
        '
        'imgAnalysis13
        '
        Me.imgAnalysis13.Image = CType(resources.GetObject("imgAnalysis13.Image"), System.Drawing.Image)
        Me.imgAnalysis13.Location = New System.Drawing.Point(154, 65)
        Me.imgAnalysis13.Name = "imgAnalysis13"
        Me.imgAnalysis13.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis13.TabIndex = 45
        Me.imgAnalysis13.TabStop = False
        '
        'imgAnalysis15
        '
        Me.imgAnalysis15.Image = CType(resources.GetObject("imgAnalysis15.Image"), System.Drawing.Image)
        Me.imgAnalysis15.Location = New System.Drawing.Point(303, 65)
        Me.imgAnalysis15.Name = "imgAnalysis15"
        Me.imgAnalysis15.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis15.TabIndex = 46
        Me.imgAnalysis15.TabStop = False
        '
        'imgAnalysis12
        '
        Me.imgAnalysis12.Image = CType(resources.GetObject("imgAnalysis12.Image"), System.Drawing.Image)
        Me.imgAnalysis12.Location = New System.Drawing.Point(80, 65)
        Me.imgAnalysis12.Name = "imgAnalysis12"
        Me.imgAnalysis12.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis12.TabIndex = 43
        Me.imgAnalysis12.TabStop = False
        '
        'imgAnalysis10
        '
        Me.imgAnalysis10.Image = CType(resources.GetObject("imgAnalysis10.Image"), System.Drawing.Image)
        Me.imgAnalysis10.Location = New System.Drawing.Point(303, 42)
        Me.imgAnalysis10.Name = "imgAnalysis10"
        Me.imgAnalysis10.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis10.TabIndex = 42
        Me.imgAnalysis10.TabStop = False
        '
        'imgAnalysis11
        '
        Me.imgAnalysis11.Image = CType(resources.GetObject("imgAnalysis11.Image"), System.Drawing.Image)
        Me.imgAnalysis11.Location = New System.Drawing.Point(6, 65)
        Me.imgAnalysis11.Name = "imgAnalysis11"
        Me.imgAnalysis11.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis11.TabIndex = 44
        Me.imgAnalysis11.TabStop = False
        '
        'imgAnalysis35
        '
        Me.imgAnalysis35.Image = CType(resources.GetObject("imgAnalysis35.Image"), System.Drawing.Image)
        Me.imgAnalysis35.Location = New System.Drawing.Point(303, 153)
        Me.imgAnalysis35.Name = "imgAnalysis35"
        Me.imgAnalysis35.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis35.TabIndex = 41
        Me.imgAnalysis35.TabStop = False
        '
        'imgAnalysis34
        '
        Me.imgAnalysis34.Image = CType(resources.GetObject("imgAnalysis34.Image"), System.Drawing.Image)
        Me.imgAnalysis34.Location = New System.Drawing.Point(228, 153)
        Me.imgAnalysis34.Name = "imgAnalysis34"
        Me.imgAnalysis34.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysis34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis34.TabIndex = 39
        Me.imgAnalysis34.TabStop = False
        '
        'imgAnalysis36
        '
        Me.imgAnalysis36.Image = CType(resources.GetObject("imgAnalysis36.Image"), System.Drawing.Image)
        Me.imgAnalysis36.Location = New System.Drawing.Point(6, 176)
        Me.imgAnalysis36.Name = "imgAnalysis36"
        Me.imgAnalysis36.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis36.TabIndex = 40
        Me.imgAnalysis36.TabStop = False
        '
        'imgAnalysis32
        '
        Me.imgAnalysis32.Image = CType(resources.GetObject("imgAnalysis32.Image"), System.Drawing.Image)
        Me.imgAnalysis32.Location = New System.Drawing.Point(80, 153)
        Me.imgAnalysis32.Name = "imgAnalysis32"
        Me.imgAnalysis32.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis32.TabIndex = 38
        Me.imgAnalysis32.TabStop = False
        '
        'imgAnalysis31
        '
        Me.imgAnalysis31.Image = CType(resources.GetObject("imgAnalysis31.Image"), System.Drawing.Image)
        Me.imgAnalysis31.Location = New System.Drawing.Point(6, 153)
        Me.imgAnalysis31.Name = "imgAnalysis31"
        Me.imgAnalysis31.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis31.TabIndex = 36
        Me.imgAnalysis31.TabStop = False
        '
        'imgAnalysis33
        '
        Me.imgAnalysis33.Image = CType(resources.GetObject("imgAnalysis33.Image"), System.Drawing.Image)
        Me.imgAnalysis33.Location = New System.Drawing.Point(154, 153)
        Me.imgAnalysis33.Name = "imgAnalysis33"
        Me.imgAnalysis33.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis33.TabIndex = 37
        Me.imgAnalysis33.TabStop = False
        '
        'imgAnalysis30
        '
        Me.imgAnalysis30.Image = CType(resources.GetObject("imgAnalysis30.Image"), System.Drawing.Image)
        Me.imgAnalysis30.Location = New System.Drawing.Point(303, 131)
        Me.imgAnalysis30.Name = "imgAnalysis30"
        Me.imgAnalysis30.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis30.TabIndex = 34
        Me.imgAnalysis30.TabStop = False
        '
        'imgAnalysis28
        '
        Me.imgAnalysis28.Image = CType(resources.GetObject("imgAnalysis28.Image"), System.Drawing.Image)
        Me.imgAnalysis28.Location = New System.Drawing.Point(154, 131)
        Me.imgAnalysis28.Name = "imgAnalysis28"
        Me.imgAnalysis28.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis28.TabIndex = 33
        Me.imgAnalysis28.TabStop = False
        '
        'imgAnalysis29
        '
        Me.imgAnalysis29.Image = CType(resources.GetObject("imgAnalysis29.Image"), System.Drawing.Image)
        Me.imgAnalysis29.Location = New System.Drawing.Point(228, 131)
        Me.imgAnalysis29.Name = "imgAnalysis29"
        Me.imgAnalysis29.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysis29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis29.TabIndex = 35
        Me.imgAnalysis29.TabStop = False
        '
        'imgAnalysis26
        '
        Me.imgAnalysis26.Image = CType(resources.GetObject("imgAnalysis26.Image"), System.Drawing.Image)
        Me.imgAnalysis26.Location = New System.Drawing.Point(6, 131)
        Me.imgAnalysis26.Name = "imgAnalysis26"
        Me.imgAnalysis26.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysis26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis26.TabIndex = 32
        Me.imgAnalysis26.TabStop = False
        '
        'imgAnalysis25
        '
        Me.imgAnalysis25.Image = CType(resources.GetObject("imgAnalysis25.Image"), System.Drawing.Image)
        Me.imgAnalysis25.Location = New System.Drawing.Point(303, 109)
        Me.imgAnalysis25.Name = "imgAnalysis25"
        Me.imgAnalysis25.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis25.TabIndex = 30
        Me.imgAnalysis25.TabStop = False
        '
        'imgAnalysis27
        '
        Me.imgAnalysis27.Image = CType(resources.GetObject("imgAnalysis27.Image"), System.Drawing.Image)
        Me.imgAnalysis27.Location = New System.Drawing.Point(80, 130)
        Me.imgAnalysis27.Name = "imgAnalysis27"
        Me.imgAnalysis27.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis27.TabIndex = 31
        Me.imgAnalysis27.TabStop = False
        '
        'imgAnalysis23
        '
        Me.imgAnalysis23.Image = CType(resources.GetObject("imgAnalysis23.Image"), System.Drawing.Image)
        Me.imgAnalysis23.Location = New System.Drawing.Point(154, 109)
        Me.imgAnalysis23.Name = "imgAnalysis23"
        Me.imgAnalysis23.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis23.TabIndex = 29
        Me.imgAnalysis23.TabStop = False
        '
        'imgAnalysis22
        '
        Me.imgAnalysis22.Image = CType(resources.GetObject("imgAnalysis22.Image"), System.Drawing.Image)
        Me.imgAnalysis22.Location = New System.Drawing.Point(80, 109)
        Me.imgAnalysis22.Name = "imgAnalysis22"
        Me.imgAnalysis22.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysis22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysis22.TabIndex = 27
        Me.imgAnalysis22.TabStop = False
        '
        'imgAnalysis24
        '
        Me.imgAnalysis24.Image = CType(resources.GetObject("imgAnalysis24.Image"), System.Drawing.Image)
        Me.imgAnalysis24.Location = New System.Drawing.Point(228, 109)
        Me.imgAnalysis24.Name = "imgAnalysis24"

    End Sub
End Class
