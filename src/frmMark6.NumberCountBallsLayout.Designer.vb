Partial Class frmMark6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMark6))
        Me.lblTotal47.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal47.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal47.ForeColor = System.Drawing.Color.Black
        Me.lblTotal47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal47.Location = New System.Drawing.Point(471, 207)
        Me.lblTotal47.Name = "lblTotal47"
        Me.lblTotal47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal47.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal47.TabIndex = 192
        Me.lblTotal47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal46
        '
        Me.lblTotal46.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal46.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal46.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal46.ForeColor = System.Drawing.Color.Black
        Me.lblTotal46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal46.Location = New System.Drawing.Point(471, 175)
        Me.lblTotal46.Name = "lblTotal46"
        Me.lblTotal46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal46.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal46.TabIndex = 191
        Me.lblTotal46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal45
        '
        Me.lblTotal45.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal45.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal45.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal45.ForeColor = System.Drawing.Color.Black
        Me.lblTotal45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal45.Location = New System.Drawing.Point(471, 142)
        Me.lblTotal45.Name = "lblTotal45"
        Me.lblTotal45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal45.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal45.TabIndex = 190
        Me.lblTotal45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal44
        '
        Me.lblTotal44.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal44.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal44.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal44.ForeColor = System.Drawing.Color.Black
        Me.lblTotal44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal44.Location = New System.Drawing.Point(471, 110)
        Me.lblTotal44.Name = "lblTotal44"
        Me.lblTotal44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal44.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal44.TabIndex = 189
        Me.lblTotal44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal43
        '
        Me.lblTotal43.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal43.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal43.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal43.ForeColor = System.Drawing.Color.Black
        Me.lblTotal43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal43.Location = New System.Drawing.Point(471, 77)
        Me.lblTotal43.Name = "lblTotal43"
        Me.lblTotal43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal43.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal43.TabIndex = 188
        Me.lblTotal43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal42
        '
        Me.lblTotal42.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal42.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal42.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal42.ForeColor = System.Drawing.Color.Black
        Me.lblTotal42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal42.Location = New System.Drawing.Point(471, 46)
        Me.lblTotal42.Name = "lblTotal42"
        Me.lblTotal42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal42.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal42.TabIndex = 187
        Me.lblTotal42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal41
        '
        Me.lblTotal41.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal41.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal41.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal41.ForeColor = System.Drawing.Color.Black
        Me.lblTotal41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal41.Location = New System.Drawing.Point(471, 13)
        Me.lblTotal41.Name = "lblTotal41"
        Me.lblTotal41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal41.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal41.TabIndex = 186
        Me.lblTotal41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal40
        '
        Me.lblTotal40.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal40.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal40.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal40.ForeColor = System.Drawing.Color.Black
        Me.lblTotal40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal40.Location = New System.Drawing.Point(367, 304)
        Me.lblTotal40.Name = "lblTotal40"
        Me.lblTotal40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal40.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal40.TabIndex = 185
        Me.lblTotal40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal39
        '
        Me.lblTotal39.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal39.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal39.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal39.ForeColor = System.Drawing.Color.Black
        Me.lblTotal39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal39.Location = New System.Drawing.Point(367, 272)
        Me.lblTotal39.Name = "lblTotal39"
        Me.lblTotal39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal39.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal39.TabIndex = 184
        Me.lblTotal39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal38
        '
        Me.lblTotal38.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal38.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal38.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal38.ForeColor = System.Drawing.Color.Black
        Me.lblTotal38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal38.Location = New System.Drawing.Point(367, 239)
        Me.lblTotal38.Name = "lblTotal38"
        Me.lblTotal38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal38.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal38.TabIndex = 183
        Me.lblTotal38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal37
        '
        Me.lblTotal37.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal37.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal37.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal37.ForeColor = System.Drawing.Color.Black
        Me.lblTotal37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal37.Location = New System.Drawing.Point(367, 207)
        Me.lblTotal37.Name = "lblTotal37"
        Me.lblTotal37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal37.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal37.TabIndex = 182
        Me.lblTotal37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal36
        '
        Me.lblTotal36.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal36.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal36.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal36.ForeColor = System.Drawing.Color.Black
        Me.lblTotal36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal36.Location = New System.Drawing.Point(367, 175)
        Me.lblTotal36.Name = "lblTotal36"
        Me.lblTotal36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal36.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal36.TabIndex = 181
        Me.lblTotal36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal35
        '
        Me.lblTotal35.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal35.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal35.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal35.ForeColor = System.Drawing.Color.Black
        Me.lblTotal35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal35.Location = New System.Drawing.Point(367, 142)
        Me.lblTotal35.Name = "lblTotal35"
        Me.lblTotal35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal35.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal35.TabIndex = 180
        Me.lblTotal35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal34
        '
        Me.lblTotal34.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal34.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal34.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal34.ForeColor = System.Drawing.Color.Black
        Me.lblTotal34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal34.Location = New System.Drawing.Point(367, 110)
        Me.lblTotal34.Name = "lblTotal34"
        Me.lblTotal34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal34.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal34.TabIndex = 179
        Me.lblTotal34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal33
        '
        Me.lblTotal33.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal33.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal33.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal33.ForeColor = System.Drawing.Color.Black
        Me.lblTotal33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal33.Location = New System.Drawing.Point(367, 77)
        Me.lblTotal33.Name = "lblTotal33"
        Me.lblTotal33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal33.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal33.TabIndex = 178
        Me.lblTotal33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal32
        '
        Me.lblTotal32.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal32.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal32.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal32.ForeColor = System.Drawing.Color.Black
        Me.lblTotal32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal32.Location = New System.Drawing.Point(367, 46)
        Me.lblTotal32.Name = "lblTotal32"
        Me.lblTotal32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal32.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal32.TabIndex = 177
        Me.lblTotal32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal31
        '
        Me.lblTotal31.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal31.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal31.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal31.ForeColor = System.Drawing.Color.Black
        Me.lblTotal31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal31.Location = New System.Drawing.Point(367, 13)
        Me.lblTotal31.Name = "lblTotal31"
        Me.lblTotal31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal31.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal31.TabIndex = 176
        Me.lblTotal31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal30
        '
        Me.lblTotal30.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal30.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal30.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal30.ForeColor = System.Drawing.Color.Black
        Me.lblTotal30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal30.Location = New System.Drawing.Point(262, 304)
        Me.lblTotal30.Name = "lblTotal30"
        Me.lblTotal30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal30.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal30.TabIndex = 175
        Me.lblTotal30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal29
        '
        Me.lblTotal29.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal29.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal29.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal29.ForeColor = System.Drawing.Color.Black
        Me.lblTotal29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal29.Location = New System.Drawing.Point(262, 272)
        Me.lblTotal29.Name = "lblTotal29"
        Me.lblTotal29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal29.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal29.TabIndex = 174
        Me.lblTotal29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal28
        '
        Me.lblTotal28.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal28.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal28.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal28.ForeColor = System.Drawing.Color.Black
        Me.lblTotal28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal28.Location = New System.Drawing.Point(262, 239)
        Me.lblTotal28.Name = "lblTotal28"
        Me.lblTotal28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal28.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal28.TabIndex = 173
        Me.lblTotal28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal27
        '
        Me.lblTotal27.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal27.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal27.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal27.ForeColor = System.Drawing.Color.Black
        Me.lblTotal27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal27.Location = New System.Drawing.Point(262, 207)
        Me.lblTotal27.Name = "lblTotal27"
        Me.lblTotal27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal27.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal27.TabIndex = 172
        Me.lblTotal27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal26
        '
        Me.lblTotal26.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal26.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal26.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal26.ForeColor = System.Drawing.Color.Black
        Me.lblTotal26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal26.Location = New System.Drawing.Point(262, 175)
        Me.lblTotal26.Name = "lblTotal26"
        Me.lblTotal26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal26.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal26.TabIndex = 171
        Me.lblTotal26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal25
        '
        Me.lblTotal25.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal25.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal25.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal25.ForeColor = System.Drawing.Color.Black
        Me.lblTotal25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal25.Location = New System.Drawing.Point(262, 142)
        Me.lblTotal25.Name = "lblTotal25"
        Me.lblTotal25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal25.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal25.TabIndex = 170
        Me.lblTotal25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal24
        '
        Me.lblTotal24.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal24.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal24.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal24.ForeColor = System.Drawing.Color.Black
        Me.lblTotal24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal24.Location = New System.Drawing.Point(262, 110)
        Me.lblTotal24.Name = "lblTotal24"
        Me.lblTotal24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal24.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal24.TabIndex = 169
        Me.lblTotal24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal23
        '
        Me.lblTotal23.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal23.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal23.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal23.ForeColor = System.Drawing.Color.Black
        Me.lblTotal23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal23.Location = New System.Drawing.Point(262, 77)
        Me.lblTotal23.Name = "lblTotal23"
        Me.lblTotal23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal23.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal23.TabIndex = 168
        Me.lblTotal23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal22
        '
        Me.lblTotal22.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal22.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal22.ForeColor = System.Drawing.Color.Black
        Me.lblTotal22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal22.Location = New System.Drawing.Point(262, 46)
        Me.lblTotal22.Name = "lblTotal22"
        Me.lblTotal22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal22.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal22.TabIndex = 167
        Me.lblTotal22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal21
        '
        Me.lblTotal21.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal21.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal21.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal21.ForeColor = System.Drawing.Color.Black
        Me.lblTotal21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal21.Location = New System.Drawing.Point(262, 13)
        Me.lblTotal21.Name = "lblTotal21"
        Me.lblTotal21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal21.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal21.TabIndex = 166
        Me.lblTotal21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal20
        '
        Me.lblTotal20.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal20.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal20.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal20.ForeColor = System.Drawing.Color.Black
        Me.lblTotal20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal20.Location = New System.Drawing.Point(157, 304)
        Me.lblTotal20.Name = "lblTotal20"
        Me.lblTotal20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal20.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal20.TabIndex = 165
        Me.lblTotal20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal19
        '
        Me.lblTotal19.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal19.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal19.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal19.ForeColor = System.Drawing.Color.Black
        Me.lblTotal19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal19.Location = New System.Drawing.Point(157, 272)
        Me.lblTotal19.Name = "lblTotal19"
        Me.lblTotal19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal19.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal19.TabIndex = 164
        Me.lblTotal19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal18
        '
        Me.lblTotal18.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal18.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal18.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal18.ForeColor = System.Drawing.Color.Black
        Me.lblTotal18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal18.Location = New System.Drawing.Point(157, 239)
        Me.lblTotal18.Name = "lblTotal18"
        Me.lblTotal18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal18.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal18.TabIndex = 163
        Me.lblTotal18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal17
        '
        Me.lblTotal17.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal17.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal17.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal17.ForeColor = System.Drawing.Color.Black
        Me.lblTotal17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal17.Location = New System.Drawing.Point(157, 207)
        Me.lblTotal17.Name = "lblTotal17"
        Me.lblTotal17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal17.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal17.TabIndex = 162
        Me.lblTotal17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal16
        '
        Me.lblTotal16.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal16.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal16.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal16.ForeColor = System.Drawing.Color.Black
        Me.lblTotal16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal16.Location = New System.Drawing.Point(157, 175)
        Me.lblTotal16.Name = "lblTotal16"
        Me.lblTotal16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal16.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal16.TabIndex = 161
        Me.lblTotal16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal15
        '
        Me.lblTotal15.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal15.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal15.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal15.ForeColor = System.Drawing.Color.Black
        Me.lblTotal15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal15.Location = New System.Drawing.Point(157, 142)
        Me.lblTotal15.Name = "lblTotal15"
        Me.lblTotal15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal15.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal15.TabIndex = 160
        Me.lblTotal15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal14
        '
        Me.lblTotal14.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal14.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal14.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal14.ForeColor = System.Drawing.Color.Black
        Me.lblTotal14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal14.Location = New System.Drawing.Point(157, 110)
        Me.lblTotal14.Name = "lblTotal14"
        Me.lblTotal14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal14.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal14.TabIndex = 159
        Me.lblTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal13
        '
        Me.lblTotal13.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal13.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal13.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal13.ForeColor = System.Drawing.Color.Black
        Me.lblTotal13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal13.Location = New System.Drawing.Point(157, 77)
        Me.lblTotal13.Name = "lblTotal13"
        Me.lblTotal13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal13.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal13.TabIndex = 158
        Me.lblTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal12
        '
        Me.lblTotal12.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal12.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal12.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal12.ForeColor = System.Drawing.Color.Black
        Me.lblTotal12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal12.Location = New System.Drawing.Point(157, 46)
        Me.lblTotal12.Name = "lblTotal12"
        Me.lblTotal12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal12.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal12.TabIndex = 157
        Me.lblTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal11
        '
        Me.lblTotal11.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal11.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal11.ForeColor = System.Drawing.Color.Black
        Me.lblTotal11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal11.Location = New System.Drawing.Point(157, 13)
        Me.lblTotal11.Name = "lblTotal11"
        Me.lblTotal11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal11.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal11.TabIndex = 156
        Me.lblTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal10
        '
        Me.lblTotal10.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal10.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal10.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal10.ForeColor = System.Drawing.Color.Black
        Me.lblTotal10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal10.Location = New System.Drawing.Point(53, 304)
        Me.lblTotal10.Name = "lblTotal10"
        Me.lblTotal10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal10.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal10.TabIndex = 155
        Me.lblTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal9
        '
        Me.lblTotal9.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal9.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal9.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal9.ForeColor = System.Drawing.Color.Black
        Me.lblTotal9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal9.Location = New System.Drawing.Point(53, 272)
        Me.lblTotal9.Name = "lblTotal9"
        Me.lblTotal9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal9.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal9.TabIndex = 154
        Me.lblTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal8
        '
        Me.lblTotal8.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal8.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal8.ForeColor = System.Drawing.Color.Black
        Me.lblTotal8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal8.Location = New System.Drawing.Point(53, 239)
        Me.lblTotal8.Name = "lblTotal8"
        Me.lblTotal8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal8.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal8.TabIndex = 153
        Me.lblTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal7
        '
        Me.lblTotal7.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal7.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal7.ForeColor = System.Drawing.Color.Black
        Me.lblTotal7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal7.Location = New System.Drawing.Point(53, 207)
        Me.lblTotal7.Name = "lblTotal7"
        Me.lblTotal7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal7.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal7.TabIndex = 152
        Me.lblTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal6
        '
        Me.lblTotal6.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal6.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal6.ForeColor = System.Drawing.Color.Black
        Me.lblTotal6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal6.Location = New System.Drawing.Point(53, 175)
        Me.lblTotal6.Name = "lblTotal6"
        Me.lblTotal6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal6.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal6.TabIndex = 151
        Me.lblTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal5
        '
        Me.lblTotal5.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal5.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal5.ForeColor = System.Drawing.Color.Black
        Me.lblTotal5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal5.Location = New System.Drawing.Point(53, 142)
        Me.lblTotal5.Name = "lblTotal5"
        Me.lblTotal5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal5.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal5.TabIndex = 150
        Me.lblTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal4
        '
        Me.lblTotal4.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal4.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal4.ForeColor = System.Drawing.Color.Black
        Me.lblTotal4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal4.Location = New System.Drawing.Point(53, 110)
        Me.lblTotal4.Name = "lblTotal4"
        Me.lblTotal4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal4.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal4.TabIndex = 149
        Me.lblTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal3
        '
        Me.lblTotal3.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal3.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal3.ForeColor = System.Drawing.Color.Black
        Me.lblTotal3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal3.Location = New System.Drawing.Point(53, 77)
        Me.lblTotal3.Name = "lblTotal3"
        Me.lblTotal3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal3.Size = New System.Drawing.Size(63, 29)
        Me.lblTotal3.TabIndex = 148
        Me.lblTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal2
        '
        Me.lblTotal2.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal2.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal2.ForeColor = System.Drawing.Color.Black
        Me.lblTotal2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal2.Location = New System.Drawing.Point(53, 46)
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal2.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal2.TabIndex = 147
        Me.lblTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal1
        '
        Me.lblTotal1.BackColor = System.Drawing.SystemColors.Control
        Me.lblTotal1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotal1.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTotal1.ForeColor = System.Drawing.Color.Black
        Me.lblTotal1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal1.Location = New System.Drawing.Point(53, 13)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal1.Size = New System.Drawing.Size(63, 28)
        Me.lblTotal1.TabIndex = 146
        Me.lblTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgBall48
        '
        Me.imgBall48.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall48.Image = CType(resources.GetObject("imgBall48.Image"), System.Drawing.Image)
        Me.imgBall48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall48.Location = New System.Drawing.Point(435, 239)
        Me.imgBall48.Name = "imgBall48"
        Me.imgBall48.Size = New System.Drawing.Size(30, 29)
        Me.imgBall48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall48.TabIndex = 192
        Me.imgBall48.TabStop = False
        '
        'imgBall49
        '
        Me.imgBall49.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall49.Image = CType(resources.GetObject("imgBall49.Image"), System.Drawing.Image)
        Me.imgBall49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall49.Location = New System.Drawing.Point(435, 272)
        Me.imgBall49.Name = "imgBall49"
        Me.imgBall49.Size = New System.Drawing.Size(30, 29)
        Me.imgBall49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall49.TabIndex = 193
        Me.imgBall49.TabStop = False
        '
        'imgBall47
        '
        Me.imgBall47.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall47.Image = CType(resources.GetObject("imgBall47.Image"), System.Drawing.Image)
        Me.imgBall47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall47.Location = New System.Drawing.Point(435, 207)
        Me.imgBall47.Name = "imgBall47"
        Me.imgBall47.Size = New System.Drawing.Size(30, 28)
        Me.imgBall47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall47.TabIndex = 194
        Me.imgBall47.TabStop = False
        '
        'imgBall44
        '
        Me.imgBall44.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall44.Image = CType(resources.GetObject("imgBall44.Image"), System.Drawing.Image)
        Me.imgBall44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall44.Location = New System.Drawing.Point(435, 110)
        Me.imgBall44.Name = "imgBall44"
        Me.imgBall44.Size = New System.Drawing.Size(30, 29)
        Me.imgBall44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall44.TabIndex = 195
        Me.imgBall44.TabStop = False
        '
        'imgBall45
        '
        Me.imgBall45.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall45.Image = CType(resources.GetObject("imgBall45.Image"), System.Drawing.Image)
        Me.imgBall45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall45.Location = New System.Drawing.Point(435, 142)
        Me.imgBall45.Name = "imgBall45"
        Me.imgBall45.Size = New System.Drawing.Size(30, 28)
        Me.imgBall45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall45.TabIndex = 196
        Me.imgBall45.TabStop = False
        '
        'imgBall46
        '
        Me.imgBall46.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall46.Image = CType(resources.GetObject("imgBall46.Image"), System.Drawing.Image)
        Me.imgBall46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall46.Location = New System.Drawing.Point(435, 175)
        Me.imgBall46.Name = "imgBall46"
        Me.imgBall46.Size = New System.Drawing.Size(30, 28)
        Me.imgBall46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall46.TabIndex = 197
        Me.imgBall46.TabStop = False
        '
        'imgBall42
        '
        Me.imgBall42.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall42.Image = CType(resources.GetObject("imgBall42.Image"), System.Drawing.Image)
        Me.imgBall42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall42.Location = New System.Drawing.Point(435, 46)
        Me.imgBall42.Name = "imgBall42"
        Me.imgBall42.Size = New System.Drawing.Size(30, 28)
        Me.imgBall42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall42.TabIndex = 198
        Me.imgBall42.TabStop = False
        '
        'imgBall43
        '
        Me.imgBall43.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall43.Image = CType(resources.GetObject("imgBall43.Image"), System.Drawing.Image)
        Me.imgBall43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall43.Location = New System.Drawing.Point(435, 77)
        Me.imgBall43.Name = "imgBall43"
        Me.imgBall43.Size = New System.Drawing.Size(30, 29)
        Me.imgBall43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall43.TabIndex = 199
        Me.imgBall43.TabStop = False
        '
        'imgBall41
        '
        Me.imgBall41.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall41.Image = CType(resources.GetObject("imgBall41.Image"), System.Drawing.Image)
        Me.imgBall41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall41.Location = New System.Drawing.Point(435, 13)
        Me.imgBall41.Name = "imgBall41"
        Me.imgBall41.Size = New System.Drawing.Size(30, 28)
        Me.imgBall41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall41.TabIndex = 200
        Me.imgBall41.TabStop = False
        '
        'imgBall38
        '
        Me.imgBall38.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall38.Image = CType(resources.GetObject("imgBall38.Image"), System.Drawing.Image)
        Me.imgBall38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall38.Location = New System.Drawing.Point(330, 239)
        Me.imgBall38.Name = "imgBall38"
        Me.imgBall38.Size = New System.Drawing.Size(30, 29)
        Me.imgBall38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall38.TabIndex = 201
        Me.imgBall38.TabStop = False
        '
        'imgBall39
        '
        Me.imgBall39.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall39.Image = CType(resources.GetObject("imgBall39.Image"), System.Drawing.Image)
        Me.imgBall39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall39.Location = New System.Drawing.Point(330, 272)
        Me.imgBall39.Name = "imgBall39"
        Me.imgBall39.Size = New System.Drawing.Size(30, 29)
        Me.imgBall39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall39.TabIndex = 202
        Me.imgBall39.TabStop = False
        '
        'imgBall40
        '
        Me.imgBall40.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall40.Image = CType(resources.GetObject("imgBall40.Image"), System.Drawing.Image)
        Me.imgBall40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall40.Location = New System.Drawing.Point(330, 304)
        Me.imgBall40.Name = "imgBall40"
        Me.imgBall40.Size = New System.Drawing.Size(30, 28)
        Me.imgBall40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall40.TabIndex = 203
        Me.imgBall40.TabStop = False
        '
        'imgBall37
        '
        Me.imgBall37.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall37.Image = CType(resources.GetObject("imgBall37.Image"), System.Drawing.Image)
        Me.imgBall37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall37.Location = New System.Drawing.Point(330, 207)
        Me.imgBall37.Name = "imgBall37"
        Me.imgBall37.Size = New System.Drawing.Size(30, 28)
        Me.imgBall37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall37.TabIndex = 204
        Me.imgBall37.TabStop = False
        '
        'imgBall34
        '
        Me.imgBall34.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall34.Image = CType(resources.GetObject("imgBall34.Image"), System.Drawing.Image)
        Me.imgBall34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall34.Location = New System.Drawing.Point(330, 110)
        Me.imgBall34.Name = "imgBall34"
        Me.imgBall34.Size = New System.Drawing.Size(30, 29)
        Me.imgBall34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall34.TabIndex = 205
        Me.imgBall34.TabStop = False
        '
        'imgBall35
        '
        Me.imgBall35.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall35.Image = CType(resources.GetObject("imgBall35.Image"), System.Drawing.Image)
        Me.imgBall35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall35.Location = New System.Drawing.Point(330, 142)
        Me.imgBall35.Name = "imgBall35"
        Me.imgBall35.Size = New System.Drawing.Size(30, 28)
        Me.imgBall35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall35.TabIndex = 206
        Me.imgBall35.TabStop = False
        '
        'imgBall36
        '
        Me.imgBall36.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall36.Image = CType(resources.GetObject("imgBall36.Image"), System.Drawing.Image)
        Me.imgBall36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall36.Location = New System.Drawing.Point(330, 175)
        Me.imgBall36.Name = "imgBall36"
        Me.imgBall36.Size = New System.Drawing.Size(30, 28)
        Me.imgBall36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall36.TabIndex = 207
        Me.imgBall36.TabStop = False
        '
        'imgBall32
        '
        Me.imgBall32.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall32.Image = CType(resources.GetObject("imgBall32.Image"), System.Drawing.Image)
        Me.imgBall32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall32.Location = New System.Drawing.Point(330, 46)
        Me.imgBall32.Name = "imgBall32"
        Me.imgBall32.Size = New System.Drawing.Size(30, 28)
        Me.imgBall32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall32.TabIndex = 208
        Me.imgBall32.TabStop = False
        '
        'imgBall33
        '
        Me.imgBall33.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall33.Image = CType(resources.GetObject("imgBall33.Image"), System.Drawing.Image)
        Me.imgBall33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall33.Location = New System.Drawing.Point(330, 77)
        Me.imgBall33.Name = "imgBall33"
        Me.imgBall33.Size = New System.Drawing.Size(30, 29)
        Me.imgBall33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall33.TabIndex = 209
        Me.imgBall33.TabStop = False
        '
        'imgBall31
        '
        Me.imgBall31.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall31.Image = CType(resources.GetObject("imgBall31.Image"), System.Drawing.Image)
        Me.imgBall31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall31.Location = New System.Drawing.Point(330, 13)
        Me.imgBall31.Name = "imgBall31"
        Me.imgBall31.Size = New System.Drawing.Size(30, 28)
        Me.imgBall31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall31.TabIndex = 210
        Me.imgBall31.TabStop = False
        '
        'imgBall28
        '
        Me.imgBall28.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall28.Image = CType(resources.GetObject("imgBall28.Image"), System.Drawing.Image)
        Me.imgBall28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall28.Location = New System.Drawing.Point(226, 239)
        Me.imgBall28.Name = "imgBall28"
        Me.imgBall28.Size = New System.Drawing.Size(30, 29)
        Me.imgBall28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBall28.TabIndex = 211
        Me.imgBall28.TabStop = False
        '
        'imgBall29
        '
        Me.imgBall29.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBall29.Image = CType(resources.GetObject("imgBall29.Image"), System.Drawing.Image)
        Me.imgBall29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBall29.Location = New System.Drawing.Point(226, 272)
    End Sub
End Class
