Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeperateGraph))
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_10)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_4)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_0)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_6)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_2)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_1)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_13)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_11)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_12)
        Me.grpSeperateGraph.Controls.Add(Me.lbl45_3)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_7)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_14)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_5)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_9)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_8)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_10)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_4)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_0)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_6)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_2)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_1)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_13)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_11)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_12)
        Me.grpSeperateGraph.Controls.Add(Me.lbl46_3)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_9)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_8)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_10)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_4)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_0)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_6)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_2)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_1)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_13)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_11)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_12)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_3)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_7)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_14)
        Me.grpSeperateGraph.Controls.Add(Me.lbl47_5)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_4)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_0)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_6)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_2)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_9)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_8)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_1)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_10)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_13)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_11)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_12)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_3)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_7)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_14)
        Me.grpSeperateGraph.Controls.Add(Me.lbl48_5)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_4)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_13)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_11)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_12)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_3)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_0)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_6)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_2)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_14)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_9)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_7)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_8)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_1)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_10)
        Me.grpSeperateGraph.Controls.Add(Me.lbl49_5)
        Me.grpSeperateGraph.Font = New System.Drawing.Font("微軟正黑體", 8.0!)
        Me.grpSeperateGraph.ForeColor = System.Drawing.Color.Blue
        Me.grpSeperateGraph.Location = New System.Drawing.Point(8, 8)
        Me.grpSeperateGraph.Name = "grpSeperateGraph"
        Me.grpSeperateGraph.Size = New System.Drawing.Size(1008, 440)
        Me.grpSeperateGraph.TabIndex = 0
        Me.grpSeperateGraph.TabStop = False
        Me.grpSeperateGraph.Text = "相隔期數統計"
        '
        'btnNone1
        '
        Me.btnNone1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNone1.ForeColor = System.Drawing.Color.Black
        Me.btnNone1.Location = New System.Drawing.Point(8, 16)
        Me.btnNone1.Name = "btnNone1"
        Me.btnNone1.Size = New System.Drawing.Size(16, 16)
        Me.btnNone1.TabIndex = 1036
        '
        'lbl1_1
        '
        Me.lbl1_1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_1.ForeColor = System.Drawing.Color.Black
        Me.lbl1_1.Location = New System.Drawing.Point(56, 32)
        Me.lbl1_1.Name = "lbl1_1"
        Me.lbl1_1.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_1.TabIndex = 610
        Me.lbl1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGroup1
        '
        Me.btnGroup1.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup1.ForeColor = System.Drawing.Color.Black
        Me.btnGroup1.Location = New System.Drawing.Point(56, 16)
        Me.btnGroup1.Name = "btnGroup1"
        Me.btnGroup1.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup1.TabIndex = 1039
        Me.btnGroup1.Text = "1"
        '
        'btnGroup2
        '
        Me.btnGroup2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup2.Location = New System.Drawing.Point(88, 16)
        Me.btnGroup2.Name = "btnGroup2"
        Me.btnGroup2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup2.TabIndex = 1040
        Me.btnGroup2.Text = "2"
        '
        'btnGroup3
        '
        Me.btnGroup3.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup3.ForeColor = System.Drawing.Color.Black
        Me.btnGroup3.Location = New System.Drawing.Point(120, 16)
        Me.btnGroup3.Name = "btnGroup3"
        Me.btnGroup3.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup3.TabIndex = 1041
        Me.btnGroup3.Text = "3"
        '
        'btnGroup5
        '
        Me.btnGroup5.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup5.ForeColor = System.Drawing.Color.Black
        Me.btnGroup5.Location = New System.Drawing.Point(184, 16)
        Me.btnGroup5.Name = "btnGroup5"
        Me.btnGroup5.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup5.TabIndex = 1037
        Me.btnGroup5.Text = "5"
        '
        'btnGroup4
        '
        Me.btnGroup4.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup4.ForeColor = System.Drawing.Color.Black
        Me.btnGroup4.Location = New System.Drawing.Point(152, 16)
        Me.btnGroup4.Name = "btnGroup4"
        Me.btnGroup4.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup4.TabIndex = 1036
        Me.btnGroup4.Text = "4"
        '
        'img46
        '
        Me.img46.Cursor = System.Windows.Forms.Cursors.Default
        Me.img46.Image = CType(resources.GetObject("img46.Image"), System.Drawing.Image)
        Me.img46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img46.Location = New System.Drawing.Point(504, 352)
        Me.img46.Name = "img46"
        Me.img46.Size = New System.Drawing.Size(16, 16)
        Me.img46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img46.TabIndex = 363
        Me.img46.TabStop = False
        '
        'img47
        '
        Me.img47.Cursor = System.Windows.Forms.Cursors.Default
        Me.img47.Image = CType(resources.GetObject("img47.Image"), System.Drawing.Image)
        Me.img47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img47.Location = New System.Drawing.Point(504, 368)
        Me.img47.Name = "img47"
        Me.img47.Size = New System.Drawing.Size(16, 16)
        Me.img47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img47.TabIndex = 366
        Me.img47.TabStop = False
        '
        'img48
        '
        Me.img48.Cursor = System.Windows.Forms.Cursors.Default
        Me.img48.Image = CType(resources.GetObject("img48.Image"), System.Drawing.Image)
        Me.img48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img48.Location = New System.Drawing.Point(504, 384)
        Me.img48.Name = "img48"
        Me.img48.Size = New System.Drawing.Size(16, 16)
        Me.img48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img48.TabIndex = 365
        Me.img48.TabStop = False
        '
        'img49
        '
        Me.img49.Cursor = System.Windows.Forms.Cursors.Default
        Me.img49.Image = CType(resources.GetObject("img49.Image"), System.Drawing.Image)
        Me.img49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img49.Location = New System.Drawing.Point(504, 400)
        Me.img49.Name = "img49"
        Me.img49.Size = New System.Drawing.Size(16, 16)
        Me.img49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img49.TabIndex = 364
        Me.img49.TabStop = False
        '
        'img41
        '
        Me.img41.Cursor = System.Windows.Forms.Cursors.Default
        Me.img41.Image = CType(resources.GetObject("img41.Image"), System.Drawing.Image)
        Me.img41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img41.Location = New System.Drawing.Point(504, 272)
        Me.img41.Name = "img41"
        Me.img41.Size = New System.Drawing.Size(16, 16)
        Me.img41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img41.TabIndex = 358
        Me.img41.TabStop = False
        '
        'img43
        '
        Me.img43.Cursor = System.Windows.Forms.Cursors.Default
        Me.img43.Image = CType(resources.GetObject("img43.Image"), System.Drawing.Image)
        Me.img43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img43.Location = New System.Drawing.Point(504, 304)
        Me.img43.Name = "img43"
        Me.img43.Size = New System.Drawing.Size(16, 16)
        Me.img43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img43.TabIndex = 362
        Me.img43.TabStop = False
        '
        'img44
        '
        Me.img44.Cursor = System.Windows.Forms.Cursors.Default
        Me.img44.Image = CType(resources.GetObject("img44.Image"), System.Drawing.Image)
        Me.img44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img44.Location = New System.Drawing.Point(504, 320)
        Me.img44.Name = "img44"
        Me.img44.Size = New System.Drawing.Size(16, 16)
        Me.img44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img44.TabIndex = 361
        Me.img44.TabStop = False
        '
        'img45
        '
        Me.img45.Cursor = System.Windows.Forms.Cursors.Default
        Me.img45.Image = CType(resources.GetObject("img45.Image"), System.Drawing.Image)
        Me.img45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img45.Location = New System.Drawing.Point(504, 336)
        Me.img45.Name = "img45"
        Me.img45.Size = New System.Drawing.Size(16, 16)
        Me.img45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img45.TabIndex = 360
        Me.img45.TabStop = False
        '
        'img42
        '
        Me.img42.Cursor = System.Windows.Forms.Cursors.Default
        Me.img42.Image = CType(resources.GetObject("img42.Image"), System.Drawing.Image)
        Me.img42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img42.Location = New System.Drawing.Point(504, 288)
        Me.img42.Name = "img42"
        Me.img42.Size = New System.Drawing.Size(16, 16)
        Me.img42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img42.TabIndex = 359
        Me.img42.TabStop = False
        '
        'img36
        '
        Me.img36.Cursor = System.Windows.Forms.Cursors.Default
        Me.img36.Image = CType(resources.GetObject("img36.Image"), System.Drawing.Image)
        Me.img36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img36.Location = New System.Drawing.Point(504, 192)
        Me.img36.Name = "img36"
        Me.img36.Size = New System.Drawing.Size(16, 16)
        Me.img36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img36.TabIndex = 353
        Me.img36.TabStop = False
        '
        'img38
        '
        Me.img38.Cursor = System.Windows.Forms.Cursors.Default
        Me.img38.Image = CType(resources.GetObject("img38.Image"), System.Drawing.Image)
        Me.img38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img38.Location = New System.Drawing.Point(504, 224)
        Me.img38.Name = "img38"
        Me.img38.Size = New System.Drawing.Size(16, 16)
        Me.img38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img38.TabIndex = 357
        Me.img38.TabStop = False
        '
        'img39
        '
        Me.img39.Cursor = System.Windows.Forms.Cursors.Default
        Me.img39.Image = CType(resources.GetObject("img39.Image"), System.Drawing.Image)
        Me.img39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img39.Location = New System.Drawing.Point(504, 240)
        Me.img39.Name = "img39"
        Me.img39.Size = New System.Drawing.Size(16, 16)
        Me.img39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img39.TabIndex = 356
        Me.img39.TabStop = False
        '
        'img40
        '
        Me.img40.Cursor = System.Windows.Forms.Cursors.Default
        Me.img40.Image = CType(resources.GetObject("img40.Image"), System.Drawing.Image)
        Me.img40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img40.Location = New System.Drawing.Point(504, 256)
        Me.img40.Name = "img40"
        Me.img40.Size = New System.Drawing.Size(16, 16)
        Me.img40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img40.TabIndex = 355
        Me.img40.TabStop = False
        '
        'img37
        '
        Me.img37.Cursor = System.Windows.Forms.Cursors.Default
        Me.img37.Image = CType(resources.GetObject("img37.Image"), System.Drawing.Image)
        Me.img37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img37.Location = New System.Drawing.Point(504, 208)
        Me.img37.Name = "img37"
        Me.img37.Size = New System.Drawing.Size(16, 16)
        Me.img37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img37.TabIndex = 354
        Me.img37.TabStop = False
        '
        'img33
        '
        Me.img33.Cursor = System.Windows.Forms.Cursors.Default
        Me.img33.Image = CType(resources.GetObject("img33.Image"), System.Drawing.Image)
        Me.img33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img33.Location = New System.Drawing.Point(504, 144)
        Me.img33.Name = "img33"
        Me.img33.Size = New System.Drawing.Size(16, 16)
        Me.img33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img33.TabIndex = 351
        Me.img33.TabStop = False
        '
        'img34
        '
        Me.img34.Cursor = System.Windows.Forms.Cursors.Default
        Me.img34.Image = CType(resources.GetObject("img34.Image"), System.Drawing.Image)
        Me.img34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img34.Location = New System.Drawing.Point(504, 160)
        Me.img34.Name = "img34"
        Me.img34.Size = New System.Drawing.Size(16, 16)
        Me.img34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img34.TabIndex = 350
        Me.img34.TabStop = False
        '
        'img35
        '
        Me.img35.Cursor = System.Windows.Forms.Cursors.Default
        Me.img35.Image = CType(resources.GetObject("img35.Image"), System.Drawing.Image)
        Me.img35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img35.Location = New System.Drawing.Point(504, 176)
        Me.img35.Name = "img35"
        Me.img35.Size = New System.Drawing.Size(16, 16)
        Me.img35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img35.TabIndex = 349
        Me.img35.TabStop = False
        '
        'img32
        '
        Me.img32.Cursor = System.Windows.Forms.Cursors.Default
        Me.img32.Image = CType(resources.GetObject("img32.Image"), System.Drawing.Image)
        Me.img32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img32.Location = New System.Drawing.Point(504, 128)
        Me.img32.Name = "img32"
        Me.img32.Size = New System.Drawing.Size(16, 16)
        Me.img32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img32.TabIndex = 348
        Me.img32.TabStop = False
        '
        'img31
        '
        Me.img31.Cursor = System.Windows.Forms.Cursors.Default
        Me.img31.Image = CType(resources.GetObject("img31.Image"), System.Drawing.Image)
        Me.img31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img31.Location = New System.Drawing.Point(504, 112)
        Me.img31.Name = "img31"
        Me.img31.Size = New System.Drawing.Size(16, 16)
        Me.img31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img31.TabIndex = 352
        Me.img31.TabStop = False
        '
        'img28
        '
        Me.img28.Cursor = System.Windows.Forms.Cursors.Default
        Me.img28.Image = CType(resources.GetObject("img28.Image"), System.Drawing.Image)
        Me.img28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img28.Location = New System.Drawing.Point(504, 64)
        Me.img28.Name = "img28"
        Me.img28.Size = New System.Drawing.Size(16, 16)
        Me.img28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img28.TabIndex = 346
        Me.img28.TabStop = False
        '
        'img29
        '
        Me.img29.Cursor = System.Windows.Forms.Cursors.Default
        Me.img29.Image = CType(resources.GetObject("img29.Image"), System.Drawing.Image)
        Me.img29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img29.Location = New System.Drawing.Point(504, 80)
        Me.img29.Name = "img29"
        Me.img29.Size = New System.Drawing.Size(16, 16)
        Me.img29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img29.TabIndex = 345
        Me.img29.TabStop = False
        '
        'img30
        '
        Me.img30.Cursor = System.Windows.Forms.Cursors.Default
        Me.img30.Image = CType(resources.GetObject("img30.Image"), System.Drawing.Image)
        Me.img30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img30.Location = New System.Drawing.Point(504, 96)
        Me.img30.Name = "img30"
        Me.img30.Size = New System.Drawing.Size(16, 16)
        Me.img30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img30.TabIndex = 344
        Me.img30.TabStop = False
        '
        'img27
        '
        Me.img27.Cursor = System.Windows.Forms.Cursors.Default
        Me.img27.Image = CType(resources.GetObject("img27.Image"), System.Drawing.Image)
        Me.img27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img27.Location = New System.Drawing.Point(504, 48)
        Me.img27.Name = "img27"
        Me.img27.Size = New System.Drawing.Size(16, 16)
        Me.img27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img27.TabIndex = 343
        Me.img27.TabStop = False
        '
        'img26
        '
        Me.img26.Cursor = System.Windows.Forms.Cursors.Default
        Me.img26.Image = CType(resources.GetObject("img26.Image"), System.Drawing.Image)
        Me.img26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img26.Location = New System.Drawing.Point(504, 32)
        Me.img26.Name = "img26"
        Me.img26.Size = New System.Drawing.Size(16, 16)
        Me.img26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img26.TabIndex = 347
        Me.img26.TabStop = False
        '
        'img23
        '
        Me.img23.Cursor = System.Windows.Forms.Cursors.Default
        Me.img23.Image = CType(resources.GetObject("img23.Image"), System.Drawing.Image)
        Me.img23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img23.Location = New System.Drawing.Point(8, 384)
        Me.img23.Name = "img23"
        Me.img23.Size = New System.Drawing.Size(16, 16)
        Me.img23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img23.TabIndex = 341
        Me.img23.TabStop = False
        '
        'img24
        '
        Me.img24.Cursor = System.Windows.Forms.Cursors.Default
        Me.img24.Image = CType(resources.GetObject("img24.Image"), System.Drawing.Image)
        Me.img24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img24.Location = New System.Drawing.Point(8, 400)
        Me.img24.Name = "img24"
        Me.img24.Size = New System.Drawing.Size(16, 16)
        Me.img24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img24.TabIndex = 340
        Me.img24.TabStop = False
        '
        'img25
        '
        Me.img25.Cursor = System.Windows.Forms.Cursors.Default
        Me.img25.Image = CType(resources.GetObject("img25.Image"), System.Drawing.Image)
        Me.img25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img25.Location = New System.Drawing.Point(8, 416)
        Me.img25.Name = "img25"
        Me.img25.Size = New System.Drawing.Size(16, 16)
        Me.img25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img25.TabIndex = 339
        Me.img25.TabStop = False
        '
        'img22
        '
        Me.img22.Cursor = System.Windows.Forms.Cursors.Default
        Me.img22.Image = CType(resources.GetObject("img22.Image"), System.Drawing.Image)
        Me.img22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img22.Location = New System.Drawing.Point(8, 368)
        Me.img22.Name = "img22"
        Me.img22.Size = New System.Drawing.Size(16, 16)
        Me.img22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img22.TabIndex = 338
        Me.img22.TabStop = False
        '
        'img21
        '
        Me.img21.Cursor = System.Windows.Forms.Cursors.Default
        Me.img21.Image = CType(resources.GetObject("img21.Image"), System.Drawing.Image)
        Me.img21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img21.Location = New System.Drawing.Point(8, 352)
        Me.img21.Name = "img21"
        Me.img21.Size = New System.Drawing.Size(16, 16)
        Me.img21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img21.TabIndex = 342
        Me.img21.TabStop = False
        '
        'img17
        '
        Me.img17.Cursor = System.Windows.Forms.Cursors.Default
        Me.img17.Image = CType(resources.GetObject("img17.Image"), System.Drawing.Image)
        Me.img17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img17.Location = New System.Drawing.Point(8, 288)
        Me.img17.Name = "img17"
        Me.img17.Size = New System.Drawing.Size(16, 16)
        Me.img17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img17.TabIndex = 335
        Me.img17.TabStop = False
        '
        'img18
        '
        Me.img18.Cursor = System.Windows.Forms.Cursors.Default
        Me.img18.Image = CType(resources.GetObject("img18.Image"), System.Drawing.Image)
        Me.img18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img18.Location = New System.Drawing.Point(8, 304)
        Me.img18.Name = "img18"
        Me.img18.Size = New System.Drawing.Size(16, 16)
        Me.img18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img18.TabIndex = 334
        Me.img18.TabStop = False
        '
        'img19
        '
        Me.img19.Cursor = System.Windows.Forms.Cursors.Default
        Me.img19.Image = CType(resources.GetObject("img19.Image"), System.Drawing.Image)
        Me.img19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img19.Location = New System.Drawing.Point(8, 320)
        Me.img19.Name = "img19"
        Me.img19.Size = New System.Drawing.Size(16, 16)
        Me.img19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img19.TabIndex = 333
        Me.img19.TabStop = False
        '
        'img16
        '
        Me.img16.Cursor = System.Windows.Forms.Cursors.Default
        Me.img16.Image = CType(resources.GetObject("img16.Image"), System.Drawing.Image)
        Me.img16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img16.Location = New System.Drawing.Point(8, 272)
        Me.img16.Name = "img16"
        Me.img16.Size = New System.Drawing.Size(16, 16)
        Me.img16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img16.TabIndex = 337
        Me.img16.TabStop = False
        '
        'img20
        '
        Me.img20.Cursor = System.Windows.Forms.Cursors.Default
        Me.img20.Image = CType(resources.GetObject("img20.Image"), System.Drawing.Image)
        Me.img20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img20.Location = New System.Drawing.Point(8, 336)
        Me.img20.Name = "img20"
        Me.img20.Size = New System.Drawing.Size(16, 16)
        Me.img20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img20.TabIndex = 336
        Me.img20.TabStop = False
        '
        'img13
        '
        Me.img13.Cursor = System.Windows.Forms.Cursors.Default
        Me.img13.Image = CType(resources.GetObject("img13.Image"), System.Drawing.Image)
        Me.img13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img13.Location = New System.Drawing.Point(8, 224)
        Me.img13.Name = "img13"
        Me.img13.Size = New System.Drawing.Size(16, 16)
        Me.img13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img13.TabIndex = 332
        Me.img13.TabStop = False
        '
        'img14
        '
        Me.img14.Cursor = System.Windows.Forms.Cursors.Default
        Me.img14.Image = CType(resources.GetObject("img14.Image"), System.Drawing.Image)
        Me.img14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img14.Location = New System.Drawing.Point(8, 240)
        Me.img14.Name = "img14"
        Me.img14.Size = New System.Drawing.Size(16, 16)
        Me.img14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img14.TabIndex = 331
        Me.img14.TabStop = False
        '
        'img15
        '
        Me.img15.Cursor = System.Windows.Forms.Cursors.Default
        Me.img15.Image = CType(resources.GetObject("img15.Image"), System.Drawing.Image)
        Me.img15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img15.Location = New System.Drawing.Point(8, 256)
        Me.img15.Name = "img15"
        Me.img15.Size = New System.Drawing.Size(16, 16)
        Me.img15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img15.TabIndex = 330
        Me.img15.TabStop = False
        '
        'img12
        '
        Me.img12.Cursor = System.Windows.Forms.Cursors.Default
        Me.img12.Image = CType(resources.GetObject("img12.Image"), System.Drawing.Image)
        Me.img12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img12.Location = New System.Drawing.Point(8, 208)
        Me.img12.Name = "img12"
        Me.img12.Size = New System.Drawing.Size(16, 16)
        Me.img12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img12.TabIndex = 329
        Me.img12.TabStop = False
        '
        'img11
        '
        Me.img11.Cursor = System.Windows.Forms.Cursors.Default
        Me.img11.Image = CType(resources.GetObject("img11.Image"), System.Drawing.Image)
        Me.img11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img11.Location = New System.Drawing.Point(8, 192)
        Me.img11.Name = "img11"
        Me.img11.Size = New System.Drawing.Size(16, 16)
        Me.img11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img11.TabIndex = 328
        Me.img11.TabStop = False
        '
        'img7
        '
        Me.img7.Cursor = System.Windows.Forms.Cursors.Default
        Me.img7.Image = CType(resources.GetObject("img7.Image"), System.Drawing.Image)
        Me.img7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img7.Location = New System.Drawing.Point(8, 128)
        Me.img7.Name = "img7"
        Me.img7.Size = New System.Drawing.Size(16, 16)
        Me.img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img7.TabIndex = 304
        Me.img7.TabStop = False
        '
        'img6
        '
        Me.img6.Cursor = System.Windows.Forms.Cursors.Default
        Me.img6.Image = CType(resources.GetObject("img6.Image"), System.Drawing.Image)
        Me.img6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img6.Location = New System.Drawing.Point(8, 112)
        Me.img6.Name = "img6"
        Me.img6.Size = New System.Drawing.Size(16, 16)
        Me.img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img6.TabIndex = 303
        Me.img6.TabStop = False
        '
        'img8
        '
        Me.img8.Cursor = System.Windows.Forms.Cursors.Default
        Me.img8.Image = CType(resources.GetObject("img8.Image"), System.Drawing.Image)
        Me.img8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img8.Location = New System.Drawing.Point(8, 144)
        Me.img8.Name = "img8"
        Me.img8.Size = New System.Drawing.Size(16, 16)
        Me.img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img8.TabIndex = 307
        Me.img8.TabStop = False
        '
        'img9
        '
        Me.img9.Cursor = System.Windows.Forms.Cursors.Default
        Me.img9.Image = CType(resources.GetObject("img9.Image"), System.Drawing.Image)
        Me.img9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img9.Location = New System.Drawing.Point(8, 160)
        Me.img9.Name = "img9"
        Me.img9.Size = New System.Drawing.Size(16, 16)
        Me.img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img9.TabIndex = 306
        Me.img9.TabStop = False
        '
        'img10
        '
        Me.img10.Cursor = System.Windows.Forms.Cursors.Default
        Me.img10.Image = CType(resources.GetObject("img10.Image"), System.Drawing.Image)
        Me.img10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img10.Location = New System.Drawing.Point(8, 176)
        Me.img10.Name = "img10"
        Me.img10.Size = New System.Drawing.Size(16, 16)
        Me.img10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img10.TabIndex = 305
        Me.img10.TabStop = False
        '
        'img1
        '
        Me.img1.Cursor = System.Windows.Forms.Cursors.Default
        Me.img1.Image = CType(resources.GetObject("img1.Image"), System.Drawing.Image)
        Me.img1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img1.Location = New System.Drawing.Point(8, 32)
        Me.img1.Name = "img1"
        Me.img1.Size = New System.Drawing.Size(16, 16)
        Me.img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img1.TabIndex = 298
        Me.img1.TabStop = False
        '
        'img5
        '
        Me.img5.Cursor = System.Windows.Forms.Cursors.Default
        Me.img5.Image = CType(resources.GetObject("img5.Image"), System.Drawing.Image)
        Me.img5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img5.Location = New System.Drawing.Point(8, 96)
        Me.img5.Name = "img5"
        Me.img5.Size = New System.Drawing.Size(16, 16)
        Me.img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img5.TabIndex = 299
        Me.img5.TabStop = False
        '
        'img4
        '
        Me.img4.Cursor = System.Windows.Forms.Cursors.Default
        Me.img4.Image = CType(resources.GetObject("img4.Image"), System.Drawing.Image)
        Me.img4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img4.Location = New System.Drawing.Point(8, 80)
        Me.img4.Name = "img4"
        Me.img4.Size = New System.Drawing.Size(16, 16)
        Me.img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img4.TabIndex = 300
        Me.img4.TabStop = False
        '
        'img3
        '
        Me.img3.Cursor = System.Windows.Forms.Cursors.Default
        Me.img3.Image = CType(resources.GetObject("img3.Image"), System.Drawing.Image)
        Me.img3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img3.Location = New System.Drawing.Point(8, 64)
        Me.img3.Name = "img3"
        Me.img3.Size = New System.Drawing.Size(16, 16)
        Me.img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img3.TabIndex = 301
        Me.img3.TabStop = False
        '
        'img2
        '
        Me.img2.Cursor = System.Windows.Forms.Cursors.Default
        Me.img2.Image = CType(resources.GetObject("img2.Image"), System.Drawing.Image)
        Me.img2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.img2.Location = New System.Drawing.Point(8, 48)
        Me.img2.Name = "img2"
        Me.img2.Size = New System.Drawing.Size(16, 16)
        Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img2.TabIndex = 302
        Me.img2.TabStop = False
        '
        'btnGroup4_2
        '
        Me.btnGroup4_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup4_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup4_2.Location = New System.Drawing.Point(648, 16)
        Me.btnGroup4_2.Name = "btnGroup4_2"
        Me.btnGroup4_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup4_2.TabIndex = 1036
        Me.btnGroup4_2.Text = "4"
        '
        'btnGroup5_2
        '
        Me.btnGroup5_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup5_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup5_2.Location = New System.Drawing.Point(680, 16)
        Me.btnGroup5_2.Name = "btnGroup5_2"
        Me.btnGroup5_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup5_2.TabIndex = 1037
        Me.btnGroup5_2.Text = "5"
        '
        'btnNone_2
        '
        Me.btnNone_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNone_2.ForeColor = System.Drawing.Color.Black
        Me.btnNone_2.Location = New System.Drawing.Point(504, 16)
        Me.btnNone_2.Name = "btnNone_2"
        Me.btnNone_2.Size = New System.Drawing.Size(16, 16)
        Me.btnNone_2.TabIndex = 1038
        '
        'btnGroup1_2
        '
        Me.btnGroup1_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup1_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup1_2.Location = New System.Drawing.Point(552, 16)
        Me.btnGroup1_2.Name = "btnGroup1_2"
        Me.btnGroup1_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup1_2.TabIndex = 1039
        Me.btnGroup1_2.Text = "1"
        '
        'btnGroup2_2
        '
        Me.btnGroup2_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup2_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup2_2.Location = New System.Drawing.Point(584, 16)
        Me.btnGroup2_2.Name = "btnGroup2_2"
        Me.btnGroup2_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup2_2.TabIndex = 1040
        Me.btnGroup2_2.Text = "2"
        '
        'btnGroup3_2
        '
        Me.btnGroup3_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup3_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup3_2.Location = New System.Drawing.Point(616, 16)
        Me.btnGroup3_2.Name = "btnGroup3_2"
        Me.btnGroup3_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup3_2.TabIndex = 1041
        Me.btnGroup3_2.Text = "3"
        '
        'btnGroup6
        '
        Me.btnGroup6.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup6.ForeColor = System.Drawing.Color.Black
        Me.btnGroup6.Location = New System.Drawing.Point(216, 16)
        Me.btnGroup6.Name = "btnGroup6"
        Me.btnGroup6.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup6.TabIndex = 1037
        Me.btnGroup6.Text = "6"
        '
        'btnGroup7
        '
        Me.btnGroup7.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup7.ForeColor = System.Drawing.Color.Black
        Me.btnGroup7.Location = New System.Drawing.Point(248, 16)
        Me.btnGroup7.Name = "btnGroup7"
        Me.btnGroup7.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup7.TabIndex = 1037
        Me.btnGroup7.Text = "7"
        '
        'btnGroup8
        '
        Me.btnGroup8.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup8.ForeColor = System.Drawing.Color.Black
        Me.btnGroup8.Location = New System.Drawing.Point(280, 16)
        Me.btnGroup8.Name = "btnGroup8"
        Me.btnGroup8.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup8.TabIndex = 1037
        Me.btnGroup8.Text = "8"
        '
        'btnGroup9
        '
        Me.btnGroup9.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup9.ForeColor = System.Drawing.Color.Black
        Me.btnGroup9.Location = New System.Drawing.Point(312, 16)
        Me.btnGroup9.Name = "btnGroup9"
        Me.btnGroup9.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup9.TabIndex = 1037
        Me.btnGroup9.Text = "9"
        '
        'btnGroup10
        '
        Me.btnGroup10.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup10.ForeColor = System.Drawing.Color.Black
        Me.btnGroup10.Location = New System.Drawing.Point(344, 16)
        Me.btnGroup10.Name = "btnGroup10"
        Me.btnGroup10.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup10.TabIndex = 1037
        Me.btnGroup10.Text = "10"
        '
        'btnGroup11
        '
        Me.btnGroup11.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup11.ForeColor = System.Drawing.Color.Black
        Me.btnGroup11.Location = New System.Drawing.Point(376, 16)
        Me.btnGroup11.Name = "btnGroup11"
        Me.btnGroup11.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup11.TabIndex = 1037
        Me.btnGroup11.Text = "11"
        '
        'btnGroup9_2
        '
        Me.btnGroup9_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup9_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup9_2.Location = New System.Drawing.Point(808, 16)
        Me.btnGroup9_2.Name = "btnGroup9_2"
        Me.btnGroup9_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup9_2.TabIndex = 1036
        Me.btnGroup9_2.Text = "9"
        '
        'btnGroup10_2
        '
        Me.btnGroup10_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup10_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup10_2.Location = New System.Drawing.Point(840, 16)
        Me.btnGroup10_2.Name = "btnGroup10_2"
        Me.btnGroup10_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup10_2.TabIndex = 1037
        Me.btnGroup10_2.Text = "10"
        '
        'btnGroup6_2
        '
        Me.btnGroup6_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup6_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup6_2.Location = New System.Drawing.Point(712, 16)
        Me.btnGroup6_2.Name = "btnGroup6_2"
        Me.btnGroup6_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup6_2.TabIndex = 1039
        Me.btnGroup6_2.Text = "6"
        '
        'btnGroup7_2
        '
        Me.btnGroup7_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup7_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup7_2.Location = New System.Drawing.Point(744, 16)
        Me.btnGroup7_2.Name = "btnGroup7_2"
        Me.btnGroup7_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup7_2.TabIndex = 1040
        Me.btnGroup7_2.Text = "7"
        '
        'btnGroup8_2
        '
        Me.btnGroup8_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup8_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup8_2.Location = New System.Drawing.Point(776, 16)
        Me.btnGroup8_2.Name = "btnGroup8_2"
        Me.btnGroup8_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup8_2.TabIndex = 1041
        Me.btnGroup8_2.Text = "8"
        '
        'btnGroup11_2
        '
        Me.btnGroup11_2.Font = New System.Drawing.Font("微軟正黑體", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGroup11_2.ForeColor = System.Drawing.Color.Black
        Me.btnGroup11_2.Location = New System.Drawing.Point(872, 16)
        Me.btnGroup11_2.Name = "btnGroup11_2"
        Me.btnGroup11_2.Size = New System.Drawing.Size(32, 16)
        Me.btnGroup11_2.TabIndex = 1037
        Me.btnGroup11_2.Text = "11"
        '
        'lbl1_4
        '
        Me.lbl1_4.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_4.ForeColor = System.Drawing.Color.Black
        Me.lbl1_4.Location = New System.Drawing.Point(152, 32)
        Me.lbl1_4.Name = "lbl1_4"
        Me.lbl1_4.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_4.TabIndex = 610
        Me.lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_2
        '
        Me.lbl1_2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_2.ForeColor = System.Drawing.Color.Black
        Me.lbl1_2.Location = New System.Drawing.Point(88, 32)
        Me.lbl1_2.Name = "lbl1_2"
        Me.lbl1_2.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_2.TabIndex = 610
        Me.lbl1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_3
        '
        Me.lbl1_3.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_3.ForeColor = System.Drawing.Color.Black
        Me.lbl1_3.Location = New System.Drawing.Point(120, 32)
        Me.lbl1_3.Name = "lbl1_3"
        Me.lbl1_3.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_3.TabIndex = 610
        Me.lbl1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_5
        '
        Me.lbl1_5.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_5.ForeColor = System.Drawing.Color.Black
        Me.lbl1_5.Location = New System.Drawing.Point(184, 32)
        Me.lbl1_5.Name = "lbl1_5"
        Me.lbl1_5.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_5.TabIndex = 610
        Me.lbl1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_6
        '
        Me.lbl1_6.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_6.ForeColor = System.Drawing.Color.Black
        Me.lbl1_6.Location = New System.Drawing.Point(216, 32)
        Me.lbl1_6.Name = "lbl1_6"
        Me.lbl1_6.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_6.TabIndex = 610
        Me.lbl1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_7
        '
        Me.lbl1_7.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_7.ForeColor = System.Drawing.Color.Black
        Me.lbl1_7.Location = New System.Drawing.Point(248, 32)
        Me.lbl1_7.Name = "lbl1_7"
        Me.lbl1_7.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_7.TabIndex = 610
        Me.lbl1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_8
        '
        Me.lbl1_8.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_8.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_8.ForeColor = System.Drawing.Color.Black
        Me.lbl1_8.Location = New System.Drawing.Point(280, 32)
        Me.lbl1_8.Name = "lbl1_8"
        Me.lbl1_8.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_8.TabIndex = 610
        Me.lbl1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_9
        '
        Me.lbl1_9.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_9.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_9.ForeColor = System.Drawing.Color.Black
        Me.lbl1_9.Location = New System.Drawing.Point(312, 32)
        Me.lbl1_9.Name = "lbl1_9"
        Me.lbl1_9.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_9.TabIndex = 610
        Me.lbl1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_10
        '
        Me.lbl1_10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl1_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1_10.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_10.ForeColor = System.Drawing.Color.Black
        Me.lbl1_10.Location = New System.Drawing.Point(344, 32)
        Me.lbl1_10.Name = "lbl1_10"
        Me.lbl1_10.Size = New System.Drawing.Size(32, 18)
        Me.lbl1_10.TabIndex = 610
        Me.lbl1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_11
        '
        Me.lbl1_11.BackColor = System.Drawing.SystemColors.Control
    End Sub

#End Region
End Class
