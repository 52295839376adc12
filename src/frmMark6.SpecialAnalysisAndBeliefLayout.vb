Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        Me.lblAnalysisSpecial13.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysisSpecial13.TabIndex = 80
        Me.lblAnalysisSpecial13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial14.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial14.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial14.Location = New System.Drawing.Point(253, 65)
        Me.lblAnalysisSpecial14.Name = "lblAnalysisSpecial14"
        Me.lblAnalysisSpecial14.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial14.TabIndex = 79
        Me.lblAnalysisSpecial14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial15.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial15.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial15.Location = New System.Drawing.Point(327, 65)
        Me.lblAnalysisSpecial15.Name = "lblAnalysisSpecial15"
        Me.lblAnalysisSpecial15.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial15.TabIndex = 78
        Me.lblAnalysisSpecial15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial16.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial16.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial16.Location = New System.Drawing.Point(30, 87)
        Me.lblAnalysisSpecial16.Name = "lblAnalysisSpecial16"
        Me.lblAnalysisSpecial16.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial16.TabIndex = 77
        Me.lblAnalysisSpecial16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial17.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial17.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial17.Location = New System.Drawing.Point(104, 87)
        Me.lblAnalysisSpecial17.Name = "lblAnalysisSpecial17"
        Me.lblAnalysisSpecial17.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial17.TabIndex = 76
        Me.lblAnalysisSpecial17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial18.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial18.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial18.Location = New System.Drawing.Point(178, 87)
        Me.lblAnalysisSpecial18.Name = "lblAnalysisSpecial18"
        Me.lblAnalysisSpecial18.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysisSpecial18.TabIndex = 75
        Me.lblAnalysisSpecial18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial10.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial10.Location = New System.Drawing.Point(327, 42)
        Me.lblAnalysisSpecial10.Name = "lblAnalysisSpecial10"
        Me.lblAnalysisSpecial10.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial10.TabIndex = 74
        Me.lblAnalysisSpecial10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial2.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial2.Location = New System.Drawing.Point(104, 20)
        Me.lblAnalysisSpecial2.Name = "lblAnalysisSpecial2"
        Me.lblAnalysisSpecial2.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial2.TabIndex = 73
        Me.lblAnalysisSpecial2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial3.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial3.Location = New System.Drawing.Point(178, 20)
        Me.lblAnalysisSpecial3.Name = "lblAnalysisSpecial3"
        Me.lblAnalysisSpecial3.Size = New System.Drawing.Size(49, 21)
        Me.lblAnalysisSpecial3.TabIndex = 72
        Me.lblAnalysisSpecial3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial4.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial4.Location = New System.Drawing.Point(253, 20)
        Me.lblAnalysisSpecial4.Name = "lblAnalysisSpecial4"
        Me.lblAnalysisSpecial4.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial4.TabIndex = 71
        Me.lblAnalysisSpecial4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial5.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial5.Location = New System.Drawing.Point(327, 20)
        Me.lblAnalysisSpecial5.Name = "lblAnalysisSpecial5"
        Me.lblAnalysisSpecial5.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial5.TabIndex = 70
        Me.lblAnalysisSpecial5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial6.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial6.Location = New System.Drawing.Point(30, 42)
        Me.lblAnalysisSpecial6.Name = "lblAnalysisSpecial6"
        Me.lblAnalysisSpecial6.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial6.TabIndex = 69
        Me.lblAnalysisSpecial6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial7.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial7.Location = New System.Drawing.Point(104, 42)
        Me.lblAnalysisSpecial7.Name = "lblAnalysisSpecial7"
        Me.lblAnalysisSpecial7.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial7.TabIndex = 68
        Me.lblAnalysisSpecial7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial8.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial8.Location = New System.Drawing.Point(178, 42)
        Me.lblAnalysisSpecial8.Name = "lblAnalysisSpecial8"
        Me.lblAnalysisSpecial8.Size = New System.Drawing.Size(49, 22)
        Me.lblAnalysisSpecial8.TabIndex = 67
        Me.lblAnalysisSpecial8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial9.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial9.Location = New System.Drawing.Point(253, 42)
        Me.lblAnalysisSpecial9.Name = "lblAnalysisSpecial9"
        Me.lblAnalysisSpecial9.Size = New System.Drawing.Size(48, 22)
        Me.lblAnalysisSpecial9.TabIndex = 66
        Me.lblAnalysisSpecial9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAnalysisSpecial1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysisSpecial1.ForeColor = System.Drawing.Color.Black
        Me.lblAnalysisSpecial1.Location = New System.Drawing.Point(30, 20)
        Me.lblAnalysisSpecial1.Name = "lblAnalysisSpecial1"
        Me.lblAnalysisSpecial1.Size = New System.Drawing.Size(48, 21)
        Me.lblAnalysisSpecial1.TabIndex = 65
        Me.lblAnalysisSpecial1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.imgAnalysisSpecial49.Image = CType(resources.GetObject("imgAnalysisSpecial49.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial49.Location = New System.Drawing.Point(228, 220)
        Me.imgAnalysisSpecial49.Name = "imgAnalysisSpecial49"
        Me.imgAnalysisSpecial49.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysisSpecial49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial49.TabIndex = 64
        Me.imgAnalysisSpecial49.TabStop = False
        Me.imgAnalysisSpecial48.Image = CType(resources.GetObject("imgAnalysisSpecial48.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial48.Location = New System.Drawing.Point(154, 220)
        Me.imgAnalysisSpecial48.Name = "imgAnalysisSpecial48"
        Me.imgAnalysisSpecial48.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial48.TabIndex = 62
        Me.imgAnalysisSpecial48.TabStop = False
        Me.imgAnalysisSpecial46.Image = CType(resources.GetObject("imgAnalysisSpecial46.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial46.Location = New System.Drawing.Point(6, 220)
        Me.imgAnalysisSpecial46.Name = "imgAnalysisSpecial46"
        Me.imgAnalysisSpecial46.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial46.TabIndex = 61
        Me.imgAnalysisSpecial46.TabStop = False
        Me.imgAnalysisSpecial47.Image = CType(resources.GetObject("imgAnalysisSpecial47.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial47.Location = New System.Drawing.Point(80, 220)
        Me.imgAnalysisSpecial47.Name = "imgAnalysisSpecial47"
        Me.imgAnalysisSpecial47.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial47.TabIndex = 60
        Me.imgAnalysisSpecial47.TabStop = False
        Me.imgAnalysisSpecial44.Image = CType(resources.GetObject("imgAnalysisSpecial44.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial44.Location = New System.Drawing.Point(228, 198)
        Me.imgAnalysisSpecial44.Name = "imgAnalysisSpecial44"
        Me.imgAnalysisSpecial44.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysisSpecial44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial44.TabIndex = 59
        Me.imgAnalysisSpecial44.TabStop = False
        Me.imgAnalysisSpecial43.Image = CType(resources.GetObject("imgAnalysisSpecial43.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial43.Location = New System.Drawing.Point(154, 198)
        Me.imgAnalysisSpecial43.Name = "imgAnalysisSpecial43"
        Me.imgAnalysisSpecial43.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial43.TabIndex = 57
        Me.imgAnalysisSpecial43.TabStop = False
        Me.imgAnalysisSpecial45.Image = CType(resources.GetObject("imgAnalysisSpecial45.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial45.Location = New System.Drawing.Point(303, 198)
        Me.imgAnalysisSpecial45.Name = "imgAnalysisSpecial45"
        Me.imgAnalysisSpecial45.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial45.TabIndex = 58
        Me.imgAnalysisSpecial45.TabStop = False
        Me.imgAnalysisSpecial41.Image = CType(resources.GetObject("imgAnalysisSpecial41.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial41.Location = New System.Drawing.Point(6, 198)
        Me.imgAnalysisSpecial41.Name = "imgAnalysisSpecial41"
        Me.imgAnalysisSpecial41.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial41.TabIndex = 56
        Me.imgAnalysisSpecial41.TabStop = False
        Me.imgAnalysisSpecial40.Image = CType(resources.GetObject("imgAnalysisSpecial40.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial40.Location = New System.Drawing.Point(303, 176)
        Me.imgAnalysisSpecial40.Name = "imgAnalysisSpecial40"
        Me.imgAnalysisSpecial40.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial40.TabIndex = 54
        Me.imgAnalysisSpecial40.TabStop = False
        Me.imgAnalysisSpecial42.Image = CType(resources.GetObject("imgAnalysisSpecial42.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial42.Location = New System.Drawing.Point(80, 198)
        Me.imgAnalysisSpecial42.Name = "imgAnalysisSpecial42"
        Me.imgAnalysisSpecial42.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial42.TabIndex = 55
        Me.imgAnalysisSpecial42.TabStop = False
        Me.imgAnalysisSpecial39.Image = CType(resources.GetObject("imgAnalysisSpecial39.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial39.Location = New System.Drawing.Point(228, 176)
        Me.imgAnalysisSpecial39.Name = "imgAnalysisSpecial39"
        Me.imgAnalysisSpecial39.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysisSpecial39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial39.TabIndex = 52
        Me.imgAnalysisSpecial39.TabStop = False
        Me.imgAnalysisSpecial37.Image = CType(resources.GetObject("imgAnalysisSpecial37.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial37.Location = New System.Drawing.Point(80, 176)
        Me.imgAnalysisSpecial37.Name = "imgAnalysisSpecial37"
        Me.imgAnalysisSpecial37.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial37.TabIndex = 51
        Me.imgAnalysisSpecial37.TabStop = False
        Me.imgAnalysisSpecial38.Image = CType(resources.GetObject("imgAnalysisSpecial38.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial38.Location = New System.Drawing.Point(154, 176)
        Me.imgAnalysisSpecial38.Name = "imgAnalysisSpecial38"
        Me.imgAnalysisSpecial38.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial38.TabIndex = 53
        Me.imgAnalysisSpecial38.TabStop = False
        Me.imgAnalysisSpecial17.Image = CType(resources.GetObject("imgAnalysisSpecial17.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial17.Location = New System.Drawing.Point(80, 87)
        Me.imgAnalysisSpecial17.Name = "imgAnalysisSpecial17"
        Me.imgAnalysisSpecial17.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial17.TabIndex = 50
        Me.imgAnalysisSpecial17.TabStop = False
        Me.imgAnalysisSpecial16.Image = CType(resources.GetObject("imgAnalysisSpecial16.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial16.Location = New System.Drawing.Point(6, 87)
        Me.imgAnalysisSpecial16.Name = "imgAnalysisSpecial16"
        Me.imgAnalysisSpecial16.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial16.TabIndex = 48
        Me.imgAnalysisSpecial16.TabStop = False
        Me.imgAnalysisSpecial18.Image = CType(resources.GetObject("imgAnalysisSpecial18.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial18.Location = New System.Drawing.Point(154, 87)
        Me.imgAnalysisSpecial18.Name = "imgAnalysisSpecial18"
        Me.imgAnalysisSpecial18.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial18.TabIndex = 49
        Me.imgAnalysisSpecial18.TabStop = False
        Me.imgAnalysisSpecial14.Image = CType(resources.GetObject("imgAnalysisSpecial14.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial14.Location = New System.Drawing.Point(228, 65)
        Me.imgAnalysisSpecial14.Name = "imgAnalysisSpecial14"
        Me.imgAnalysisSpecial14.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysisSpecial14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial14.TabIndex = 47
        Me.imgAnalysisSpecial14.TabStop = False
        Me.imgAnalysisSpecial13.Image = CType(resources.GetObject("imgAnalysisSpecial13.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial13.Location = New System.Drawing.Point(154, 65)
        Me.imgAnalysisSpecial13.Name = "imgAnalysisSpecial13"
        Me.imgAnalysisSpecial13.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial13.TabIndex = 45
        Me.imgAnalysisSpecial13.TabStop = False
        Me.imgAnalysisSpecial15.Image = CType(resources.GetObject("imgAnalysisSpecial15.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial15.Location = New System.Drawing.Point(303, 65)
        Me.imgAnalysisSpecial15.Name = "imgAnalysisSpecial15"
        Me.imgAnalysisSpecial15.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial15.TabIndex = 46
        Me.imgAnalysisSpecial15.TabStop = False
        Me.imgAnalysisSpecial12.Image = CType(resources.GetObject("imgAnalysisSpecial12.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial12.Location = New System.Drawing.Point(80, 65)
        Me.imgAnalysisSpecial12.Name = "imgAnalysisSpecial12"
        Me.imgAnalysisSpecial12.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial12.TabIndex = 43
        Me.imgAnalysisSpecial12.TabStop = False
        Me.imgAnalysisSpecial10.Image = CType(resources.GetObject("imgAnalysisSpecial10.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial10.Location = New System.Drawing.Point(303, 42)
        Me.imgAnalysisSpecial10.Name = "imgAnalysisSpecial10"
        Me.imgAnalysisSpecial10.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial10.TabIndex = 42
        Me.imgAnalysisSpecial10.TabStop = False
        Me.imgAnalysisSpecial11.Image = CType(resources.GetObject("imgAnalysisSpecial11.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial11.Location = New System.Drawing.Point(6, 65)
        Me.imgAnalysisSpecial11.Name = "imgAnalysisSpecial11"
        Me.imgAnalysisSpecial11.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial11.TabIndex = 44
        Me.imgAnalysisSpecial11.TabStop = False
        Me.imgAnalysisSpecial35.Image = CType(resources.GetObject("imgAnalysisSpecial35.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial35.Location = New System.Drawing.Point(303, 153)
        Me.imgAnalysisSpecial35.Name = "imgAnalysisSpecial35"
        Me.imgAnalysisSpecial35.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial35.TabIndex = 41
        Me.imgAnalysisSpecial35.TabStop = False
        Me.imgAnalysisSpecial34.Image = CType(resources.GetObject("imgAnalysisSpecial34.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial34.Location = New System.Drawing.Point(228, 153)
        Me.imgAnalysisSpecial34.Name = "imgAnalysisSpecial34"
        Me.imgAnalysisSpecial34.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysisSpecial34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial34.TabIndex = 39
        Me.imgAnalysisSpecial34.TabStop = False
        Me.imgAnalysisSpecial36.Image = CType(resources.GetObject("imgAnalysisSpecial36.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial36.Location = New System.Drawing.Point(6, 176)
        Me.imgAnalysisSpecial36.Name = "imgAnalysisSpecial36"
        Me.imgAnalysisSpecial36.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial36.TabIndex = 40
        Me.imgAnalysisSpecial36.TabStop = False
        Me.imgAnalysisSpecial32.Image = CType(resources.GetObject("imgAnalysisSpecial32.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial32.Location = New System.Drawing.Point(80, 153)
        Me.imgAnalysisSpecial32.Name = "imgAnalysisSpecial32"
        Me.imgAnalysisSpecial32.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial32.TabIndex = 38
        Me.imgAnalysisSpecial32.TabStop = False
        Me.imgAnalysisSpecial31.Image = CType(resources.GetObject("imgAnalysisSpecial31.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial31.Location = New System.Drawing.Point(6, 153)
        Me.imgAnalysisSpecial31.Name = "imgAnalysisSpecial31"
        Me.imgAnalysisSpecial31.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial31.TabIndex = 36
        Me.imgAnalysisSpecial31.TabStop = False
        Me.imgAnalysisSpecial33.Image = CType(resources.GetObject("imgAnalysisSpecial33.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial33.Location = New System.Drawing.Point(154, 153)
        Me.imgAnalysisSpecial33.Name = "imgAnalysisSpecial33"
        Me.imgAnalysisSpecial33.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial33.TabIndex = 37
        Me.imgAnalysisSpecial33.TabStop = False
        Me.imgAnalysisSpecial30.Image = CType(resources.GetObject("imgAnalysisSpecial30.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial30.Location = New System.Drawing.Point(303, 131)
        Me.imgAnalysisSpecial30.Name = "imgAnalysisSpecial30"
        Me.imgAnalysisSpecial30.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial30.TabIndex = 34
        Me.imgAnalysisSpecial30.TabStop = False
        Me.imgAnalysisSpecial28.Image = CType(resources.GetObject("imgAnalysisSpecial28.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial28.Location = New System.Drawing.Point(154, 131)
        Me.imgAnalysisSpecial28.Name = "imgAnalysisSpecial28"
        Me.imgAnalysisSpecial28.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial28.TabIndex = 33
        Me.imgAnalysisSpecial28.TabStop = False
        Me.imgAnalysisSpecial29.Image = CType(resources.GetObject("imgAnalysisSpecial29.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial29.Location = New System.Drawing.Point(228, 131)
        Me.imgAnalysisSpecial29.Name = "imgAnalysisSpecial29"
        Me.imgAnalysisSpecial29.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysisSpecial29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial29.TabIndex = 35
        Me.imgAnalysisSpecial29.TabStop = False
        Me.imgAnalysisSpecial26.Image = CType(resources.GetObject("imgAnalysisSpecial26.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial26.Location = New System.Drawing.Point(6, 131)
        Me.imgAnalysisSpecial26.Name = "imgAnalysisSpecial26"
        Me.imgAnalysisSpecial26.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial26.TabIndex = 32
        Me.imgAnalysisSpecial26.TabStop = False
        Me.imgAnalysisSpecial25.Image = CType(resources.GetObject("imgAnalysisSpecial25.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial25.Location = New System.Drawing.Point(303, 109)
        Me.imgAnalysisSpecial25.Name = "imgAnalysisSpecial25"
        Me.imgAnalysisSpecial25.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial25.TabIndex = 30
        Me.imgAnalysisSpecial25.TabStop = False
        Me.imgAnalysisSpecial27.Image = CType(resources.GetObject("imgAnalysisSpecial27.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial27.Location = New System.Drawing.Point(80, 130)
        Me.imgAnalysisSpecial27.Name = "imgAnalysisSpecial27"
        Me.imgAnalysisSpecial27.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial27.TabIndex = 31
        Me.imgAnalysisSpecial27.TabStop = False
        Me.imgAnalysisSpecial23.Image = CType(resources.GetObject("imgAnalysisSpecial23.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial23.Location = New System.Drawing.Point(154, 109)
        Me.imgAnalysisSpecial23.Name = "imgAnalysisSpecial23"
        Me.imgAnalysisSpecial23.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial23.TabIndex = 29
        Me.imgAnalysisSpecial23.TabStop = False
        Me.imgAnalysisSpecial22.Image = CType(resources.GetObject("imgAnalysisSpecial22.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial22.Location = New System.Drawing.Point(80, 109)
        Me.imgAnalysisSpecial22.Name = "imgAnalysisSpecial22"
        Me.imgAnalysisSpecial22.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial22.TabIndex = 27
        Me.imgAnalysisSpecial22.TabStop = False
        Me.imgAnalysisSpecial24.Image = CType(resources.GetObject("imgAnalysisSpecial24.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial24.Location = New System.Drawing.Point(228, 109)
        Me.imgAnalysisSpecial24.Name = "imgAnalysisSpecial24"
        Me.imgAnalysisSpecial24.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysisSpecial24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial24.TabIndex = 28
        Me.imgAnalysisSpecial24.TabStop = False
        Me.imgAnalysisSpecial21.Image = CType(resources.GetObject("imgAnalysisSpecial21.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial21.Location = New System.Drawing.Point(6, 109)
        Me.imgAnalysisSpecial21.Name = "imgAnalysisSpecial21"
        Me.imgAnalysisSpecial21.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial21.TabIndex = 25
        Me.imgAnalysisSpecial21.TabStop = False
        Me.imgAnalysisSpecial19.Image = CType(resources.GetObject("imgAnalysisSpecial19.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial19.Location = New System.Drawing.Point(228, 87)
        Me.imgAnalysisSpecial19.Name = "imgAnalysisSpecial19"
        Me.imgAnalysisSpecial19.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysisSpecial19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial19.TabIndex = 24
        Me.imgAnalysisSpecial19.TabStop = False
        Me.imgAnalysisSpecial20.Image = CType(resources.GetObject("imgAnalysisSpecial20.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial20.Location = New System.Drawing.Point(303, 87)
        Me.imgAnalysisSpecial20.Name = "imgAnalysisSpecial20"
        Me.imgAnalysisSpecial20.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial20.TabIndex = 26
        Me.imgAnalysisSpecial20.TabStop = False
        Me.imgAnalysisSpecial8.Image = CType(resources.GetObject("imgAnalysisSpecial8.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial8.Location = New System.Drawing.Point(154, 42)
        Me.imgAnalysisSpecial8.Name = "imgAnalysisSpecial8"
        Me.imgAnalysisSpecial8.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial8.TabIndex = 14
        Me.imgAnalysisSpecial8.TabStop = False
        Me.imgAnalysisSpecial7.Image = CType(resources.GetObject("imgAnalysisSpecial7.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial7.Location = New System.Drawing.Point(80, 42)
        Me.imgAnalysisSpecial7.Name = "imgAnalysisSpecial7"
        Me.imgAnalysisSpecial7.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial7.TabIndex = 12
        Me.imgAnalysisSpecial7.TabStop = False
        Me.imgAnalysisSpecial9.Image = CType(resources.GetObject("imgAnalysisSpecial9.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial9.Location = New System.Drawing.Point(228, 42)
        Me.imgAnalysisSpecial9.Name = "imgAnalysisSpecial9"
        Me.imgAnalysisSpecial9.Size = New System.Drawing.Size(24, 22)
        Me.imgAnalysisSpecial9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial9.TabIndex = 13
        Me.imgAnalysisSpecial9.TabStop = False
        Me.imgAnalysisSpecial5.Image = CType(resources.GetObject("imgAnalysisSpecial5.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial5.Location = New System.Drawing.Point(303, 20)
        Me.imgAnalysisSpecial5.Name = "imgAnalysisSpecial5"
        Me.imgAnalysisSpecial5.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial5.TabIndex = 11
        Me.imgAnalysisSpecial5.TabStop = False
        Me.imgAnalysisSpecial4.Image = CType(resources.GetObject("imgAnalysisSpecial4.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial4.Location = New System.Drawing.Point(228, 20)
        Me.imgAnalysisSpecial4.Name = "imgAnalysisSpecial4"
        Me.imgAnalysisSpecial4.Size = New System.Drawing.Size(24, 21)
        Me.imgAnalysisSpecial4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial4.TabIndex = 9
        Me.imgAnalysisSpecial4.TabStop = False
        Me.imgAnalysisSpecial6.Image = CType(resources.GetObject("imgAnalysisSpecial6.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial6.Location = New System.Drawing.Point(6, 42)
        Me.imgAnalysisSpecial6.Name = "imgAnalysisSpecial6"
        Me.imgAnalysisSpecial6.Size = New System.Drawing.Size(23, 22)
        Me.imgAnalysisSpecial6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial6.TabIndex = 10
        Me.imgAnalysisSpecial6.TabStop = False
        Me.imgAnalysisSpecial3.Image = CType(resources.GetObject("imgAnalysisSpecial3.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial3.Location = New System.Drawing.Point(154, 20)
        Me.imgAnalysisSpecial3.Name = "imgAnalysisSpecial3"
        Me.imgAnalysisSpecial3.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial3.TabIndex = 8
        Me.imgAnalysisSpecial3.TabStop = False
        Me.imgAnalysisSpecial1.Image = CType(resources.GetObject("imgAnalysisSpecial1.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial1.Location = New System.Drawing.Point(6, 20)
        Me.imgAnalysisSpecial1.Name = "imgAnalysisSpecial1"
        Me.imgAnalysisSpecial1.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial1.TabIndex = 7
        Me.imgAnalysisSpecial1.TabStop = False
        Me.imgAnalysisSpecial2.Image = CType(resources.GetObject("imgAnalysisSpecial2.Image"), System.Drawing.Image)
        Me.imgAnalysisSpecial2.Location = New System.Drawing.Point(80, 20)
        Me.imgAnalysisSpecial2.Name = "imgAnalysisSpecial2"
        Me.imgAnalysisSpecial2.Size = New System.Drawing.Size(23, 21)
        Me.imgAnalysisSpecial2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgAnalysisSpecial2.TabIndex = 8
        Me.imgAnalysisSpecial2.TabStop = False
        Me.grpPeriod.Controls.Add(Me.opt36_49)
        Me.grpPeriod.Controls.Add(Me.opt49Only)
        Me.grpPeriod.Enabled = False
        Me.grpPeriod.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpPeriod.ForeColor = System.Drawing.Color.Blue
        Me.grpPeriod.Location = New System.Drawing.Point(555, 7)
        Me.grpPeriod.Name = "grpPeriod"
        Me.grpPeriod.Size = New System.Drawing.Size(152, 38)
        Me.grpPeriod.TabIndex = 10
        Me.grpPeriod.TabStop = False
        Me.grpPeriod.Text = "時期選擇 ( 2 至 7 用)"
        Me.opt36_49.ForeColor = System.Drawing.Color.Black
        Me.opt36_49.Location = New System.Drawing.Point(82, 13)
        Me.opt36_49.Name = "opt36_49"
        Me.opt36_49.Size = New System.Drawing.Size(65, 20)
        Me.opt36_49.TabIndex = 0
        Me.opt36_49.Text = "全時期"
        Me.opt49Only.Checked = True
        Me.opt49Only.ForeColor = System.Drawing.Color.Black
        Me.opt49Only.Location = New System.Drawing.Point(12, 13)
        Me.opt49Only.Name = "opt49Only"
        Me.opt49Only.Size = New System.Drawing.Size(64, 20)
        Me.opt49Only.TabIndex = 0
        Me.opt49Only.TabStop = True
        Me.opt49Only.Text = "49時期"
        Me.grpMust.Controls.Add(Me.chkAnalysis1)
        Me.grpMust.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpMust.ForeColor = System.Drawing.Color.Blue
        Me.grpMust.Location = New System.Drawing.Point(47, 7)
        Me.grpMust.Name = "grpMust"
        Me.grpMust.Size = New System.Drawing.Size(494, 38)
        Me.grpMust.TabIndex = 9
        Me.grpMust.TabStop = False
        Me.grpMust.Text = "必要條件"
        Me.chkAnalysis1.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis1.Location = New System.Drawing.Point(17, 14)
        Me.chkAnalysis1.Name = "chkAnalysis1"
        Me.chkAnalysis1.Size = New System.Drawing.Size(388, 20)
        Me.chkAnalysis1.TabIndex = 1
        Me.chkAnalysis1.Text = "1. 我相信下期六合彩結果可以憑過往所有的攪珠結果去推測!"
        Me.grpBelieve.Controls.Add(Me.chkAnalysis11)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis7)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis6)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis0)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis5)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis2)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis4)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis3)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis8)
        Me.grpBelieve.Controls.Add(Me.chkAnalysis10)
        Me.grpBelieve.Enabled = False
        Me.grpBelieve.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpBelieve.ForeColor = System.Drawing.Color.Blue
        Me.grpBelieve.Location = New System.Drawing.Point(47, 51)
        Me.grpBelieve.Name = "grpBelieve"
        Me.grpBelieve.Size = New System.Drawing.Size(660, 112)
        Me.grpBelieve.TabIndex = 8
        Me.grpBelieve.TabStop = False
        Me.grpBelieve.Text = "你的信念"
        Me.chkAnalysis11.ForeColor = System.Drawing.Color.IndianRed
        Me.chkAnalysis11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis11.Location = New System.Drawing.Point(327, 90)
        Me.chkAnalysis11.Name = "chkAnalysis11"
        Me.chkAnalysis11.Size = New System.Drawing.Size(297, 19)
        Me.chkAnalysis11.TabIndex = 14
        Me.chkAnalysis11.Text = "請加入新的信念"
        Me.chkAnalysis11.Visible = False
        Me.chkAnalysis7.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis7.Location = New System.Drawing.Point(327, 33)
        Me.chkAnalysis7.Name = "chkAnalysis7"
        Me.chkAnalysis7.Size = New System.Drawing.Size(297, 19)
        Me.chkAnalysis7.TabIndex = 13
        Me.chkAnalysis7.Text = "8. 我相信個別號碼連期開出號碼統計! (49個號碼時期)"
        Me.chkAnalysis6.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis6.Location = New System.Drawing.Point(17, 33)
        Me.chkAnalysis6.Name = "chkAnalysis6"
        Me.chkAnalysis6.Size = New System.Drawing.Size(177, 19)
        Me.chkAnalysis6.TabIndex = 12
        Me.chkAnalysis6.Text = "3. 我相信開獎號碼尾數統計!"
        Me.chkAnalysis0.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis0.Location = New System.Drawing.Point(327, 52)
        Me.chkAnalysis0.Name = "chkAnalysis0"
        Me.chkAnalysis0.Size = New System.Drawing.Size(297, 19)
        Me.chkAnalysis0.TabIndex = 11
        Me.chkAnalysis0.Text = "9. 我覺得上一期的開獎號碼不會在下一期出現!"
        Me.chkAnalysis5.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis5.Location = New System.Drawing.Point(17, 71)
        Me.chkAnalysis5.Name = "chkAnalysis5"
        Me.chkAnalysis5.Size = New System.Drawing.Size(169, 19)
        Me.chkAnalysis5.TabIndex = 10
        Me.chkAnalysis5.Text = "5. 我相信雙單數號碼統計!"
        Me.chkAnalysis2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAnalysis2.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis2.Location = New System.Drawing.Point(17, 13)
        Me.chkAnalysis2.Name = "chkAnalysis2"
        Me.chkAnalysis2.Size = New System.Drawing.Size(241, 20)
        Me.chkAnalysis2.TabIndex = 9
        Me.chkAnalysis2.Text = "2. 我相信有一些號碼出現的機會比較高!"
        Me.chkAnalysis4.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis4.Location = New System.Drawing.Point(17, 52)
        Me.chkAnalysis4.Name = "chkAnalysis4"
        Me.chkAnalysis4.Size = New System.Drawing.Size(169, 19)
        Me.chkAnalysis4.TabIndex = 8
        Me.chkAnalysis4.Text = "4. 我相信號碼波顏色統計!"
        Me.chkAnalysis3.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis3.Location = New System.Drawing.Point(17, 90)
        Me.chkAnalysis3.Name = "chkAnalysis3"
        Me.chkAnalysis3.Size = New System.Drawing.Size(241, 20)
        Me.chkAnalysis3.TabIndex = 2
        Me.chkAnalysis3.Text = "6. 我相信個別號碼相隔期數週期統計!"
        Me.chkAnalysis8.ForeColor = System.Drawing.Color.Black
        Me.chkAnalysis8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis8.Location = New System.Drawing.Point(327, 13)
        Me.chkAnalysis8.Name = "chkAnalysis8"
        Me.chkAnalysis8.Size = New System.Drawing.Size(283, 20)
        Me.chkAnalysis8.TabIndex = 2
        Me.chkAnalysis8.Text = "7. 我相信整體號碼相隔期數週期統計!"
        Me.chkAnalysis10.ForeColor = System.Drawing.Color.IndianRed
        Me.chkAnalysis10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAnalysis10.Location = New System.Drawing.Point(327, 71)
        Me.chkAnalysis10.Name = "chkAnalysis10"
        Me.chkAnalysis10.Size = New System.Drawing.Size(297, 19)
        Me.chkAnalysis10.TabIndex = 13
        Me.chkAnalysis10.Text = "請加入新的信念"
        Me.chkAnalysis10.Visible = False
        Me.imgTips.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgTips.Image = CType(resources.GetObject("imgTips.Image"), System.Drawing.Image)
        Me.imgTips.Location = New System.Drawing.Point(713, 3)
        Me.imgTips.Name = "imgTips"
        Me.imgTips.Size = New System.Drawing.Size(107, 160)
        Me.imgTips.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgTips.TabIndex = 7
        Me.imgTips.TabStop = False
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis47)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis48)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis49)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis46)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis38)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis39)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis40)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis41)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis42)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis43)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis44)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis45)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis37)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis29)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis30)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis31)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis32)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis33)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis34)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis35)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis36)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis28)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis20)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis21)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis22)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis23)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis24)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis25)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis26)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis27)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis19)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis11)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis12)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis13)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis14)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis15)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis16)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis17)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis18)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis10)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis2)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis3)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis4)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis5)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis6)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis7)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis8)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis9)
        Me.grpAnalysisResult.Controls.Add(Me.lblAnalysis1)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis49)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis48)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis46)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis47)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis44)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis43)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis45)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis41)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis40)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis42)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis39)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis37)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis38)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis17)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis16)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis18)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis14)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis13)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis15)
        Me.grpAnalysisResult.Controls.Add(Me.imgAnalysis12)

    End Sub

#End Region

End Class
