Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwoInSameDraw))
        '
        ' lbl5_45
        '
        Me.lbl5_45.ForeColor = System.Drawing.Color.Black
        Me.lbl5_45.Location = New System.Drawing.Point(120, 84)
        Me.lbl5_45.Name = "lbl5_45"
        Me.lbl5_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_45.TabIndex = 394
        Me.lbl5_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl5_46
        '
        Me.lbl5_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl5_46.ForeColor = System.Drawing.Color.Black
        Me.lbl5_46.Location = New System.Drawing.Point(96, 84)
        Me.lbl5_46.Name = "lbl5_46"
        Me.lbl5_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_46.TabIndex = 394
        Me.lbl5_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl5_47
        '
        Me.lbl5_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl5_47.ForeColor = System.Drawing.Color.Black
        Me.lbl5_47.Location = New System.Drawing.Point(72, 84)
        Me.lbl5_47.Name = "lbl5_47"
        Me.lbl5_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_47.TabIndex = 394
        Me.lbl5_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl5_48
        '
        Me.lbl5_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl5_48.ForeColor = System.Drawing.Color.Black
        Me.lbl5_48.Location = New System.Drawing.Point(48, 84)
        Me.lbl5_48.Name = "lbl5_48"
        Me.lbl5_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_48.TabIndex = 394
        Me.lbl5_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl5_49
        '
        Me.lbl5_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl5_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl5_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl5_49.ForeColor = System.Drawing.Color.Black
        Me.lbl5_49.Location = New System.Drawing.Point(24, 84)
        Me.lbl5_49.Name = "lbl5_49"
        Me.lbl5_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl5_49.TabIndex = 394
        Me.lbl5_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' img49
        '
        Me.img49.Cursor = System.Windows.Forms.Cursors.Default
        Me.img49.Image = CType(resources.GetObject("img49.Image"), System.Drawing.Image)
        Me.img49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img49.Location = New System.Drawing.Point(28, 14)
        Me.img49.Name = "img49"
        Me.img49.Size = New System.Drawing.Size(18, 16)
        Me.img49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img49.TabIndex = 390
        Me.img49.TabStop = False
        '
        ' img48
        '
        Me.img48.Cursor = System.Windows.Forms.Cursors.Default
        Me.img48.Image = CType(resources.GetObject("img48.Image"), System.Drawing.Image)
        Me.img48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img48.Location = New System.Drawing.Point(52, 14)
        Me.img48.Name = "img48"
        Me.img48.Size = New System.Drawing.Size(18, 16)
        Me.img48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img48.TabIndex = 391
        Me.img48.TabStop = False
        '
        ' img47
        '
        Me.img47.Cursor = System.Windows.Forms.Cursors.Default
        Me.img47.Image = CType(resources.GetObject("img47.Image"), System.Drawing.Image)
        Me.img47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img47.Location = New System.Drawing.Point(76, 14)
        Me.img47.Name = "img47"
        Me.img47.Size = New System.Drawing.Size(18, 16)
        Me.img47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img47.TabIndex = 393
        Me.img47.TabStop = False
        '
        ' img46
        '
        Me.img46.Cursor = System.Windows.Forms.Cursors.Default
        Me.img46.Image = CType(resources.GetObject("img46.Image"), System.Drawing.Image)
        Me.img46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img46.Location = New System.Drawing.Point(100, 14)
        Me.img46.Name = "img46"
        Me.img46.Size = New System.Drawing.Size(18, 16)
        Me.img46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img46.TabIndex = 388
        Me.img46.TabStop = False
        '
        ' img45
        '
        Me.img45.Cursor = System.Windows.Forms.Cursors.Default
        Me.img45.Image = CType(resources.GetObject("img45.Image"), System.Drawing.Image)
        Me.img45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img45.Location = New System.Drawing.Point(124, 14)
        Me.img45.Name = "img45"
        Me.img45.Size = New System.Drawing.Size(18, 16)
        Me.img45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img45.TabIndex = 387
        Me.img45.TabStop = False
        '
        ' img44
        '
        Me.img44.Cursor = System.Windows.Forms.Cursors.Default
        Me.img44.Image = CType(resources.GetObject("img44.Image"), System.Drawing.Image)
        Me.img44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img44.Location = New System.Drawing.Point(148, 14)
        Me.img44.Name = "img44"
        Me.img44.Size = New System.Drawing.Size(18, 16)
        Me.img44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img44.TabIndex = 389
        Me.img44.TabStop = False
        '
        ' img43
        '
        Me.img43.Cursor = System.Windows.Forms.Cursors.Default
        Me.img43.Image = CType(resources.GetObject("img43.Image"), System.Drawing.Image)
        Me.img43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img43.Location = New System.Drawing.Point(172, 14)
        Me.img43.Name = "img43"
        Me.img43.Size = New System.Drawing.Size(18, 16)
        Me.img43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img43.TabIndex = 392
        Me.img43.TabStop = False
        '
        ' img7
        '
        Me.img7.Cursor = System.Windows.Forms.Cursors.Default
        Me.img7.Image = CType(resources.GetObject("img7.Image"), System.Drawing.Image)
        Me.img7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img7.Location = New System.Drawing.Point(1036, 14)
        Me.img7.Name = "img7"
        Me.img7.Size = New System.Drawing.Size(18, 16)
        Me.img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img7.TabIndex = 386
        Me.img7.TabStop = False
        '
        ' img49_right
        '
        Me.img49_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img49_right.Image = CType(resources.GetObject("img49_right.Image"), System.Drawing.Image)
        Me.img49_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img49_right.Location = New System.Drawing.Point(1224, 28)
        Me.img49_right.Name = "img49_right"
        Me.img49_right.Size = New System.Drawing.Size(18, 16)
        Me.img49_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img49_right.TabIndex = 390
        Me.img49_right.TabStop = False
        '
        ' img48_right
        '
        Me.img48_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img48_right.Image = CType(resources.GetObject("img48_right.Image"), System.Drawing.Image)
        Me.img48_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img48_right.Location = New System.Drawing.Point(1224, 42)
        Me.img48_right.Name = "img48_right"
        Me.img48_right.Size = New System.Drawing.Size(18, 16)
        Me.img48_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img48_right.TabIndex = 391
        Me.img48_right.TabStop = False
        '
        ' img47_right
        '
        Me.img47_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img47_right.Image = CType(resources.GetObject("img47_right.Image"), System.Drawing.Image)
        Me.img47_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img47_right.Location = New System.Drawing.Point(1224, 56)
        Me.img47_right.Name = "img47_right"
        Me.img47_right.Size = New System.Drawing.Size(18, 16)
        Me.img47_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img47_right.TabIndex = 393
        Me.img47_right.TabStop = False
        '
        ' img46_right
        '
        Me.img46_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img46_right.Image = CType(resources.GetObject("img46_right.Image"), System.Drawing.Image)
        Me.img46_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img46_right.Location = New System.Drawing.Point(1224, 70)
        Me.img46_right.Name = "img46_right"
        Me.img46_right.Size = New System.Drawing.Size(18, 16)
        Me.img46_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img46_right.TabIndex = 388
        Me.img46_right.TabStop = False
        '
        ' img45_right
        '
        Me.img45_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img45_right.Image = CType(resources.GetObject("img45_right.Image"), System.Drawing.Image)
        Me.img45_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img45_right.Location = New System.Drawing.Point(1224, 84)
        Me.img45_right.Name = "img45_right"
        Me.img45_right.Size = New System.Drawing.Size(18, 16)
        Me.img45_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img45_right.TabIndex = 387
        Me.img45_right.TabStop = False
        '
        ' img44_right
        '
        Me.img44_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img44_right.Image = CType(resources.GetObject("img44_right.Image"), System.Drawing.Image)
        Me.img44_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img44_right.Location = New System.Drawing.Point(1224, 98)
        Me.img44_right.Name = "img44_right"
        Me.img44_right.Size = New System.Drawing.Size(18, 16)
        Me.img44_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img44_right.TabIndex = 389
        Me.img44_right.TabStop = False
        '
        ' img43_right
        '
        Me.img43_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img43_right.Image = CType(resources.GetObject("img43_right.Image"), System.Drawing.Image)
        Me.img43_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img43_right.Location = New System.Drawing.Point(1224, 112)
        Me.img43_right.Name = "img43_right"
        Me.img43_right.Size = New System.Drawing.Size(18, 16)
        Me.img43_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img43_right.TabIndex = 392
        Me.img43_right.TabStop = False
        '
        ' img42_right
        '
        Me.img42_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img42_right.Image = CType(resources.GetObject("img42_right.Image"), System.Drawing.Image)
        Me.img42_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img42_right.Location = New System.Drawing.Point(1224, 126)
        Me.img42_right.Name = "img42_right"
        Me.img42_right.Size = New System.Drawing.Size(18, 16)
        Me.img42_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img42_right.TabIndex = 385
        Me.img42_right.TabStop = False
        '
        ' img41_right
        '
        Me.img41_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img41_right.Image = CType(resources.GetObject("img41_right.Image"), System.Drawing.Image)
        Me.img41_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img41_right.Location = New System.Drawing.Point(1224, 140)
        Me.img41_right.Name = "img41_right"
        Me.img41_right.Size = New System.Drawing.Size(18, 16)
        Me.img41_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img41_right.TabIndex = 384
        Me.img41_right.TabStop = False
        '
        ' img40_right
        '
        Me.img40_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img40_right.Image = CType(resources.GetObject("img40_right.Image"), System.Drawing.Image)
        Me.img40_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img40_right.Location = New System.Drawing.Point(1224, 154)
        Me.img40_right.Name = "img40_right"
        Me.img40_right.Size = New System.Drawing.Size(18, 16)
        Me.img40_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img40_right.TabIndex = 381
        Me.img40_right.TabStop = False
        '
        ' B
        '
        Me.B.Cursor = System.Windows.Forms.Cursors.Default
        Me.B.Image = CType(resources.GetObject("B.Image"), System.Drawing.Image)
        Me.B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B.Location = New System.Drawing.Point(1224, 182)
        Me.B.Name = "B"
        Me.B.Size = New System.Drawing.Size(18, 16)
        Me.B.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.B.TabIndex = 383
        Me.B.TabStop = False
        '
        ' img37_right
        '
        Me.img37_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img37_right.Image = CType(resources.GetObject("img37_right.Image"), System.Drawing.Image)
        Me.img37_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img37_right.Location = New System.Drawing.Point(1224, 196)
        Me.img37_right.Name = "img37_right"
        Me.img37_right.Size = New System.Drawing.Size(18, 16)
        Me.img37_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img37_right.TabIndex = 380
        Me.img37_right.TabStop = False
        '
        ' img36_right
        '
        Me.img36_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img36_right.Image = CType(resources.GetObject("img36_right.Image"), System.Drawing.Image)
        Me.img36_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img36_right.Location = New System.Drawing.Point(1224, 210)
        Me.img36_right.Name = "img36_right"
        Me.img36_right.Size = New System.Drawing.Size(18, 16)
        Me.img36_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img36_right.TabIndex = 379
        Me.img36_right.TabStop = False
        '
        ' img35_right
        '
        Me.img35_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img35_right.Image = CType(resources.GetObject("img35_right.Image"), System.Drawing.Image)
        Me.img35_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img35_right.Location = New System.Drawing.Point(1224, 224)
        Me.img35_right.Name = "img35_right"
        Me.img35_right.Size = New System.Drawing.Size(18, 16)
        Me.img35_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img35_right.TabIndex = 356
        Me.img35_right.TabStop = False
        '
        ' img34_right
        '
        Me.img34_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img34_right.Image = CType(resources.GetObject("img34_right.Image"), System.Drawing.Image)
        Me.img34_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img34_right.Location = New System.Drawing.Point(1224, 238)
        Me.img34_right.Name = "img34_right"
        Me.img34_right.Size = New System.Drawing.Size(18, 16)
        Me.img34_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img34_right.TabIndex = 357
        Me.img34_right.TabStop = False
        '
        ' img33_right
        '
        Me.img33_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img33_right.Image = CType(resources.GetObject("img33_right.Image"), System.Drawing.Image)
        Me.img33_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img33_right.Location = New System.Drawing.Point(1224, 252)
        Me.img33_right.Name = "img33_right"
        Me.img33_right.Size = New System.Drawing.Size(18, 16)
        Me.img33_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img33_right.TabIndex = 358
        Me.img33_right.TabStop = False
        '
        ' img32_right
        '
        Me.img32_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img32_right.Image = CType(resources.GetObject("img32_right.Image"), System.Drawing.Image)
        Me.img32_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img32_right.Location = New System.Drawing.Point(1224, 266)
        Me.img32_right.Name = "img32_right"
        Me.img32_right.Size = New System.Drawing.Size(18, 16)
        Me.img32_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img32_right.TabIndex = 355
        Me.img32_right.TabStop = False
        '
        ' img31_right
        '
        Me.img31_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img31_right.Image = CType(resources.GetObject("img31_right.Image"), System.Drawing.Image)
        Me.img31_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img31_right.Location = New System.Drawing.Point(1224, 280)
        Me.img31_right.Name = "img31_right"
        Me.img31_right.Size = New System.Drawing.Size(18, 16)
        Me.img31_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img31_right.TabIndex = 359
        Me.img31_right.TabStop = False
        '
        ' img30_right
        '
        Me.img30_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img30_right.Image = CType(resources.GetObject("img30_right.Image"), System.Drawing.Image)
        Me.img30_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img30_right.Location = New System.Drawing.Point(1224, 294)
        Me.img30_right.Name = "img30_right"
        Me.img30_right.Size = New System.Drawing.Size(18, 16)
        Me.img30_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img30_right.TabIndex = 368
        Me.img30_right.TabStop = False
        '
        ' img29_right
        '
        Me.img29_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img29_right.Image = CType(resources.GetObject("img29_right.Image"), System.Drawing.Image)
        Me.img29_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img29_right.Location = New System.Drawing.Point(1224, 308)
        Me.img29_right.Name = "img29_right"
        Me.img29_right.Size = New System.Drawing.Size(18, 16)
        Me.img29_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img29_right.TabIndex = 371
        Me.img29_right.TabStop = False
        '
        ' img28_right
        '
        Me.img28_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img28_right.Image = CType(resources.GetObject("img28_right.Image"), System.Drawing.Image)
        Me.img28_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img28_right.Location = New System.Drawing.Point(1224, 322)
        Me.img28_right.Name = "img28_right"
        Me.img28_right.Size = New System.Drawing.Size(18, 16)
        Me.img28_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img28_right.TabIndex = 373
        Me.img28_right.TabStop = False
        '
        ' img27_right
        '
        Me.img27_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img27_right.Image = CType(resources.GetObject("img27_right.Image"), System.Drawing.Image)
        Me.img27_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img27_right.Location = New System.Drawing.Point(1224, 336)
        Me.img27_right.Name = "img27_right"
        Me.img27_right.Size = New System.Drawing.Size(18, 16)
        Me.img27_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img27_right.TabIndex = 366
        Me.img27_right.TabStop = False
        '
        ' img26_right
        '
        Me.img26_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img26_right.Image = CType(resources.GetObject("img26_right.Image"), System.Drawing.Image)
        Me.img26_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img26_right.Location = New System.Drawing.Point(1224, 350)
        Me.img26_right.Name = "img26_right"
        Me.img26_right.Size = New System.Drawing.Size(18, 16)
        Me.img26_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img26_right.TabIndex = 374
        Me.img26_right.TabStop = False
        '
        ' img39_right
        '
        Me.img39_right.Cursor = System.Windows.Forms.Cursors.Default
        Me.img39_right.Image = CType(resources.GetObject("img39_right.Image"), System.Drawing.Image)
        Me.img39_right.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img39_right.Location = New System.Drawing.Point(1224, 168)
        Me.img39_right.Name = "img39_right"
        Me.img39_right.Size = New System.Drawing.Size(18, 16)
        Me.img39_right.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img39_right.TabIndex = 382
        Me.img39_right.TabStop = False
        '
        ' img27_bottom
        '
        Me.img27_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img27_bottom.Image = CType(resources.GetObject("img27_bottom.Image"), System.Drawing.Image)
        Me.img27_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img27_bottom.Location = New System.Drawing.Point(676, 364)
        Me.img27_bottom.Name = "img27_bottom"
        Me.img27_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img27_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img27_bottom.TabIndex = 366
        Me.img27_bottom.TabStop = False
        '
        ' img28_bottom
        '
        Me.img28_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img28_bottom.Image = CType(resources.GetObject("img28_bottom.Image"), System.Drawing.Image)
        Me.img28_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img28_bottom.Location = New System.Drawing.Point(700, 364)
        Me.img28_bottom.Name = "img28_bottom"
        Me.img28_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img28_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img28_bottom.TabIndex = 373
        Me.img28_bottom.TabStop = False
        '
        ' img29_bottom
        '
        Me.img29_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img29_bottom.Image = CType(resources.GetObject("img29_bottom.Image"), System.Drawing.Image)
        Me.img29_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img29_bottom.Location = New System.Drawing.Point(724, 364)
        Me.img29_bottom.Name = "img29_bottom"
        Me.img29_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img29_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img29_bottom.TabIndex = 371
        Me.img29_bottom.TabStop = False
        '
        ' img30_bottom
        '
        Me.img30_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img30_bottom.Image = CType(resources.GetObject("img30_bottom.Image"), System.Drawing.Image)
        Me.img30_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img30_bottom.Location = New System.Drawing.Point(748, 364)
        Me.img30_bottom.Name = "img30_bottom"
        Me.img30_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img30_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img30_bottom.TabIndex = 368
        Me.img30_bottom.TabStop = False
        '
        ' img31_bottom
        '
        Me.img31_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img31_bottom.Image = CType(resources.GetObject("img31_bottom.Image"), System.Drawing.Image)
        Me.img31_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img31_bottom.Location = New System.Drawing.Point(772, 364)
        Me.img31_bottom.Name = "img31_bottom"
        Me.img31_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img31_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img31_bottom.TabIndex = 359
        Me.img31_bottom.TabStop = False
        '
        ' img32_bottom
        '
        Me.img32_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img32_bottom.Image = CType(resources.GetObject("img32_bottom.Image"), System.Drawing.Image)
        Me.img32_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img32_bottom.Location = New System.Drawing.Point(796, 364)
        Me.img32_bottom.Name = "img32_bottom"
        Me.img32_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img32_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img32_bottom.TabIndex = 355
        Me.img32_bottom.TabStop = False
        '
        ' img33_bottom
        '
        Me.img33_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img33_bottom.Image = CType(resources.GetObject("img33_bottom.Image"), System.Drawing.Image)
        Me.img33_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img33_bottom.Location = New System.Drawing.Point(820, 364)
        Me.img33_bottom.Name = "img33_bottom"
        Me.img33_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img33_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img33_bottom.TabIndex = 358
        Me.img33_bottom.TabStop = False
        '
        ' img34_bottom
        '
        Me.img34_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img34_bottom.Image = CType(resources.GetObject("img34_bottom.Image"), System.Drawing.Image)
        Me.img34_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img34_bottom.Location = New System.Drawing.Point(844, 364)
        Me.img34_bottom.Name = "img34_bottom"
        Me.img34_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img34_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img34_bottom.TabIndex = 357
        Me.img34_bottom.TabStop = False
        '
        ' img35_bottom
        '
        Me.img35_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img35_bottom.Image = CType(resources.GetObject("img35_bottom.Image"), System.Drawing.Image)
        Me.img35_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img35_bottom.Location = New System.Drawing.Point(868, 364)
        Me.img35_bottom.Name = "img35_bottom"
        Me.img35_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img35_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img35_bottom.TabIndex = 356
        Me.img35_bottom.TabStop = False
        '
        ' img36_bottom
        '
        Me.img36_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img36_bottom.Image = CType(resources.GetObject("img36_bottom.Image"), System.Drawing.Image)
        Me.img36_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img36_bottom.Location = New System.Drawing.Point(892, 364)
        Me.img36_bottom.Name = "img36_bottom"
        Me.img36_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img36_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img36_bottom.TabIndex = 379
        Me.img36_bottom.TabStop = False
        '
        ' img37_bottom
        '
        Me.img37_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img37_bottom.Image = CType(resources.GetObject("img37_bottom.Image"), System.Drawing.Image)
        Me.img37_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img37_bottom.Location = New System.Drawing.Point(916, 364)
        Me.img37_bottom.Name = "img37_bottom"
        Me.img37_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img37_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img37_bottom.TabIndex = 380
        Me.img37_bottom.TabStop = False
        '
        ' img38_bottom
        '
        Me.img38_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img38_bottom.Image = CType(resources.GetObject("img38_bottom.Image"), System.Drawing.Image)
        Me.img38_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img38_bottom.Location = New System.Drawing.Point(940, 364)
        Me.img38_bottom.Name = "img38_bottom"
        Me.img38_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img38_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img38_bottom.TabIndex = 383
        Me.img38_bottom.TabStop = False
        '
        ' img39_bottom
        '
        Me.img39_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img39_bottom.Image = CType(resources.GetObject("img39_bottom.Image"), System.Drawing.Image)
        Me.img39_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img39_bottom.Location = New System.Drawing.Point(964, 364)
        Me.img39_bottom.Name = "img39_bottom"
        Me.img39_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img39_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img39_bottom.TabIndex = 382
        Me.img39_bottom.TabStop = False
        '
        ' img40_bottom
        '
        Me.img40_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img40_bottom.Image = CType(resources.GetObject("img40_bottom.Image"), System.Drawing.Image)
        Me.img40_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img40_bottom.Location = New System.Drawing.Point(988, 364)
        Me.img40_bottom.Name = "img40_bottom"
        Me.img40_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img40_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img40_bottom.TabIndex = 381
        Me.img40_bottom.TabStop = False
        '
        ' img41_bottom
        '
        Me.img41_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img41_bottom.Image = CType(resources.GetObject("img41_bottom.Image"), System.Drawing.Image)
        Me.img41_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img41_bottom.Location = New System.Drawing.Point(1012, 364)
        Me.img41_bottom.Name = "img41_bottom"
        Me.img41_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img41_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img41_bottom.TabIndex = 384
        Me.img41_bottom.TabStop = False
        '
        ' img42_bottom
        '
        Me.img42_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img42_bottom.Image = CType(resources.GetObject("img42_bottom.Image"), System.Drawing.Image)
        Me.img42_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img42_bottom.Location = New System.Drawing.Point(1036, 364)
        Me.img42_bottom.Name = "img42_bottom"
        Me.img42_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img42_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img42_bottom.TabIndex = 385
        Me.img42_bottom.TabStop = False
        '
        ' img43_bottom
        '
        Me.img43_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img43_bottom.Image = CType(resources.GetObject("img43_bottom.Image"), System.Drawing.Image)
        Me.img43_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img43_bottom.Location = New System.Drawing.Point(1060, 364)
        Me.img43_bottom.Name = "img43_bottom"
        Me.img43_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img43_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img43_bottom.TabIndex = 392
        Me.img43_bottom.TabStop = False
        '
        ' img44_bottom
        '
        Me.img44_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img44_bottom.Image = CType(resources.GetObject("img44_bottom.Image"), System.Drawing.Image)
        Me.img44_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img44_bottom.Location = New System.Drawing.Point(1084, 364)
        Me.img44_bottom.Name = "img44_bottom"
        Me.img44_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img44_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img44_bottom.TabIndex = 389
        Me.img44_bottom.TabStop = False
        '
        ' img45_bottom
        '
        Me.img45_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img45_bottom.Image = CType(resources.GetObject("img45_bottom.Image"), System.Drawing.Image)
        Me.img45_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img45_bottom.Location = New System.Drawing.Point(1108, 364)
        Me.img45_bottom.Name = "img45_bottom"
        Me.img45_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img45_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img45_bottom.TabIndex = 387
        Me.img45_bottom.TabStop = False
        '
        ' img46_bottom
        '
        Me.img46_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img46_bottom.Image = CType(resources.GetObject("img46_bottom.Image"), System.Drawing.Image)
        Me.img46_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img46_bottom.Location = New System.Drawing.Point(1132, 364)
        Me.img46_bottom.Name = "img46_bottom"
        Me.img46_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img46_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img46_bottom.TabIndex = 388
        Me.img46_bottom.TabStop = False
        '
        ' img47_bottom
        '
        Me.img47_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img47_bottom.Image = CType(resources.GetObject("img47_bottom.Image"), System.Drawing.Image)
        Me.img47_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img47_bottom.Location = New System.Drawing.Point(1156, 364)
        Me.img47_bottom.Name = "img47_bottom"
        Me.img47_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img47_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img47_bottom.TabIndex = 393
        Me.img47_bottom.TabStop = False
        '
        ' img48_bottom
        '
        Me.img48_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img48_bottom.Image = CType(resources.GetObject("img48_bottom.Image"), System.Drawing.Image)
        Me.img48_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img48_bottom.Location = New System.Drawing.Point(1180, 364)
        Me.img48_bottom.Name = "img48_bottom"
        Me.img48_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img48_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img48_bottom.TabIndex = 391
        Me.img48_bottom.TabStop = False
        '
        ' img49_bottom
        '
        Me.img49_bottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.img49_bottom.Image = CType(resources.GetObject("img49_bottom.Image"), System.Drawing.Image)
        Me.img49_bottom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img49_bottom.Location = New System.Drawing.Point(1204, 364)
        Me.img49_bottom.Name = "img49_bottom"
        Me.img49_bottom.Size = New System.Drawing.Size(18, 16)
        Me.img49_bottom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img49_bottom.TabIndex = 390
        Me.img49_bottom.TabStop = False
        '
        ' lbl26_49
        '
        Me.lbl26_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_49.ForeColor = System.Drawing.Color.Black
        Me.lbl26_49.Location = New System.Drawing.Point(1200, 350)
        Me.lbl26_49.Name = "lbl26_49"
        Me.lbl26_49.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_49.TabIndex = 394
        Me.lbl26_49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_48
        '
        Me.lbl26_48.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_48.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_48.ForeColor = System.Drawing.Color.Black
        Me.lbl26_48.Location = New System.Drawing.Point(1176, 350)
        Me.lbl26_48.Name = "lbl26_48"
        Me.lbl26_48.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_48.TabIndex = 394
        Me.lbl26_48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_47
        '
        Me.lbl26_47.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_47.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_47.ForeColor = System.Drawing.Color.Black
        Me.lbl26_47.Location = New System.Drawing.Point(1152, 350)
        Me.lbl26_47.Name = "lbl26_47"
        Me.lbl26_47.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_47.TabIndex = 394
        Me.lbl26_47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_46
        '
        Me.lbl26_46.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_46.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_46.ForeColor = System.Drawing.Color.Black
        Me.lbl26_46.Location = New System.Drawing.Point(1128, 350)
        Me.lbl26_46.Name = "lbl26_46"
        Me.lbl26_46.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_46.TabIndex = 394
        Me.lbl26_46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_45
        '
        Me.lbl26_45.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_45.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_45.ForeColor = System.Drawing.Color.Black
        Me.lbl26_45.Location = New System.Drawing.Point(1104, 350)
        Me.lbl26_45.Name = "lbl26_45"
        Me.lbl26_45.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_45.TabIndex = 394
        Me.lbl26_45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_44
        '
        Me.lbl26_44.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_44.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_44.ForeColor = System.Drawing.Color.Black
        Me.lbl26_44.Location = New System.Drawing.Point(1080, 350)
        Me.lbl26_44.Name = "lbl26_44"
        Me.lbl26_44.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_44.TabIndex = 394
        Me.lbl26_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_43
        '
        Me.lbl26_43.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_43.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_43.ForeColor = System.Drawing.Color.Black
        Me.lbl26_43.Location = New System.Drawing.Point(1056, 350)
        Me.lbl26_43.Name = "lbl26_43"
        Me.lbl26_43.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_43.TabIndex = 394
        Me.lbl26_43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_42
        '
        Me.lbl26_42.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_42.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_42.ForeColor = System.Drawing.Color.Black
        Me.lbl26_42.Location = New System.Drawing.Point(1032, 350)
        Me.lbl26_42.Name = "lbl26_42"
        Me.lbl26_42.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_42.TabIndex = 394
        Me.lbl26_42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_41
        '
        Me.lbl26_41.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_41.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_41.ForeColor = System.Drawing.Color.Black
        Me.lbl26_41.Location = New System.Drawing.Point(1008, 350)
        Me.lbl26_41.Name = "lbl26_41"
        Me.lbl26_41.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_41.TabIndex = 394
        Me.lbl26_41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_40
        '
        Me.lbl26_40.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_40.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_40.ForeColor = System.Drawing.Color.Black
        Me.lbl26_40.Location = New System.Drawing.Point(984, 350)
        Me.lbl26_40.Name = "lbl26_40"
        Me.lbl26_40.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_40.TabIndex = 394
        Me.lbl26_40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_39
        '
        Me.lbl26_39.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_39.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_39.ForeColor = System.Drawing.Color.Black
        Me.lbl26_39.Location = New System.Drawing.Point(960, 350)
        Me.lbl26_39.Name = "lbl26_39"
        Me.lbl26_39.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_39.TabIndex = 394
        Me.lbl26_39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_38
        '
        Me.lbl26_38.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_38.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_38.ForeColor = System.Drawing.Color.Black
        Me.lbl26_38.Location = New System.Drawing.Point(936, 350)
        Me.lbl26_38.Name = "lbl26_38"
        Me.lbl26_38.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_38.TabIndex = 394
        Me.lbl26_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_37
        '
        Me.lbl26_37.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_37.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_37.ForeColor = System.Drawing.Color.Black
        Me.lbl26_37.Location = New System.Drawing.Point(912, 350)
        Me.lbl26_37.Name = "lbl26_37"
        Me.lbl26_37.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_37.TabIndex = 394
        Me.lbl26_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_36
        '
        Me.lbl26_36.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_36.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_36.ForeColor = System.Drawing.Color.Black
        Me.lbl26_36.Location = New System.Drawing.Point(888, 350)
        Me.lbl26_36.Name = "lbl26_36"
        Me.lbl26_36.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_36.TabIndex = 394
        Me.lbl26_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_35
        '
        Me.lbl26_35.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_35.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_35.ForeColor = System.Drawing.Color.Black
        Me.lbl26_35.Location = New System.Drawing.Point(864, 350)
        Me.lbl26_35.Name = "lbl26_35"
        Me.lbl26_35.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_35.TabIndex = 394
        Me.lbl26_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_34
        '
        Me.lbl26_34.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_34.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_34.ForeColor = System.Drawing.Color.Black
        Me.lbl26_34.Location = New System.Drawing.Point(840, 350)
        Me.lbl26_34.Name = "lbl26_34"
        Me.lbl26_34.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_34.TabIndex = 394
        Me.lbl26_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_33
        '
        Me.lbl26_33.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_33.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_33.ForeColor = System.Drawing.Color.Black
        Me.lbl26_33.Location = New System.Drawing.Point(816, 350)
        Me.lbl26_33.Name = "lbl26_33"
        Me.lbl26_33.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_33.TabIndex = 394
        Me.lbl26_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_32
        '
        Me.lbl26_32.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_32.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_32.ForeColor = System.Drawing.Color.Black
        Me.lbl26_32.Location = New System.Drawing.Point(792, 350)
        Me.lbl26_32.Name = "lbl26_32"
        Me.lbl26_32.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_32.TabIndex = 394
        Me.lbl26_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_31
        '
        Me.lbl26_31.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_31.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_31.ForeColor = System.Drawing.Color.Black
        Me.lbl26_31.Location = New System.Drawing.Point(768, 350)
        Me.lbl26_31.Name = "lbl26_31"
        Me.lbl26_31.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_31.TabIndex = 394
        Me.lbl26_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_30
        '
        Me.lbl26_30.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_30.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_30.ForeColor = System.Drawing.Color.Black
        Me.lbl26_30.Location = New System.Drawing.Point(744, 350)
        Me.lbl26_30.Name = "lbl26_30"
        Me.lbl26_30.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_30.TabIndex = 394
        Me.lbl26_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_29
        '
        Me.lbl26_29.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_29.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_29.ForeColor = System.Drawing.Color.Black
        Me.lbl26_29.Location = New System.Drawing.Point(720, 350)
        Me.lbl26_29.Name = "lbl26_29"
        Me.lbl26_29.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_29.TabIndex = 394
        Me.lbl26_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl26_28
        '
        Me.lbl26_28.BackColor = System.Drawing.SystemColors.Control
        Me.lbl26_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26_28.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl26_28.ForeColor = System.Drawing.Color.Black
        Me.lbl26_28.Location = New System.Drawing.Point(696, 350)
        Me.lbl26_28.Name = "lbl26_28"
        Me.lbl26_28.Size = New System.Drawing.Size(25, 16)
        Me.lbl26_28.TabIndex = 394
        Me.lbl26_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' lbl27_49
        '
        Me.lbl27_49.BackColor = System.Drawing.SystemColors.Control
        Me.lbl27_49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl27_49.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, _
                Byte))
        Me.lbl27_49.ForeColor = System.Drawing.Color.Black

    End Sub

End Class
