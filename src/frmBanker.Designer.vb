<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBanker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents chkBall41 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall31 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall21 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall11 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall1 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall42 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall32 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall22 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall12 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall2 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall43 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall33 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall23 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall13 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall3 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall44 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall34 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall24 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall14 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall4 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall45 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall35 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall25 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall15 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall5 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall46 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall36 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall26 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall16 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall6 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall47 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall37 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall27 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall17 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall7 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall48 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall38 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall28 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall18 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall8 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall49 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall39 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall29 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall19 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall9 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall40 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall30 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall20 As System.Windows.Forms.CheckBox
    Public WithEvents chkBall10 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents grpBanker As System.Windows.Forms.GroupBox
    Friend WithEvents grpButton As System.Windows.Forms.GroupBox
    Public WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents tmrButton As System.Windows.Forms.Timer
    Public WithEvents btnBlank As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCompGenBanker As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCompGenBanker1 As System.Windows.Forms.Button
    Friend WithEvents btnCompGenBanker2 As System.Windows.Forms.Button
    Friend WithEvents btnCompGenBanker3 As System.Windows.Forms.Button
    Friend WithEvents btnCompGenBanker4 As System.Windows.Forms.Button
    Friend WithEvents btnCompGenBanker5 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBanker))
        Me.chkBall41 = New System.Windows.Forms.CheckBox
        Me.chkBall31 = New System.Windows.Forms.CheckBox
        Me.chkBall21 = New System.Windows.Forms.CheckBox
        Me.chkBall11 = New System.Windows.Forms.CheckBox
        Me.chkBall1 = New System.Windows.Forms.CheckBox
        Me.chkBall42 = New System.Windows.Forms.CheckBox
        Me.chkBall32 = New System.Windows.Forms.CheckBox
        Me.chkBall22 = New System.Windows.Forms.CheckBox
        Me.chkBall12 = New System.Windows.Forms.CheckBox
        Me.chkBall2 = New System.Windows.Forms.CheckBox
        Me.chkBall43 = New System.Windows.Forms.CheckBox
        Me.chkBall33 = New System.Windows.Forms.CheckBox
        Me.chkBall23 = New System.Windows.Forms.CheckBox
        Me.chkBall13 = New System.Windows.Forms.CheckBox
        Me.chkBall3 = New System.Windows.Forms.CheckBox
        Me.chkBall44 = New System.Windows.Forms.CheckBox
        Me.chkBall34 = New System.Windows.Forms.CheckBox
        Me.chkBall24 = New System.Windows.Forms.CheckBox
        Me.chkBall14 = New System.Windows.Forms.CheckBox
        Me.chkBall4 = New System.Windows.Forms.CheckBox
        Me.chkBall45 = New System.Windows.Forms.CheckBox
        Me.chkBall35 = New System.Windows.Forms.CheckBox
        Me.chkBall25 = New System.Windows.Forms.CheckBox
        Me.chkBall15 = New System.Windows.Forms.CheckBox
        Me.chkBall5 = New System.Windows.Forms.CheckBox
        Me.chkBall46 = New System.Windows.Forms.CheckBox
        Me.chkBall36 = New System.Windows.Forms.CheckBox
        Me.chkBall26 = New System.Windows.Forms.CheckBox
        Me.chkBall16 = New System.Windows.Forms.CheckBox
        Me.chkBall6 = New System.Windows.Forms.CheckBox
        Me.chkBall47 = New System.Windows.Forms.CheckBox
        Me.chkBall37 = New System.Windows.Forms.CheckBox
        Me.chkBall27 = New System.Windows.Forms.CheckBox
        Me.chkBall17 = New System.Windows.Forms.CheckBox
        Me.chkBall7 = New System.Windows.Forms.CheckBox
        Me.chkBall48 = New System.Windows.Forms.CheckBox
        Me.chkBall38 = New System.Windows.Forms.CheckBox
        Me.chkBall28 = New System.Windows.Forms.CheckBox
        Me.chkBall18 = New System.Windows.Forms.CheckBox
        Me.chkBall8 = New System.Windows.Forms.CheckBox
        Me.chkBall49 = New System.Windows.Forms.CheckBox
        Me.chkBall39 = New System.Windows.Forms.CheckBox
        Me.chkBall29 = New System.Windows.Forms.CheckBox
        Me.chkBall19 = New System.Windows.Forms.CheckBox
        Me.chkBall9 = New System.Windows.Forms.CheckBox
        Me.chkBall40 = New System.Windows.Forms.CheckBox
        Me.chkBall30 = New System.Windows.Forms.CheckBox
        Me.chkBall20 = New System.Windows.Forms.CheckBox
        Me.chkBall10 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.grpBanker = New System.Windows.Forms.GroupBox
        Me.btnBlank = New System.Windows.Forms.Button
        Me.grpButton = New System.Windows.Forms.GroupBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.tmrButton = New System.Windows.Forms.Timer(Me.components)
        Me.btnCompGenBanker = New System.Windows.Forms.Button
        Me.btnCompGenBanker1 = New System.Windows.Forms.Button
        Me.btnCompGenBanker2 = New System.Windows.Forms.Button
        Me.btnCompGenBanker3 = New System.Windows.Forms.Button
        Me.btnCompGenBanker4 = New System.Windows.Forms.Button
        Me.btnCompGenBanker5 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grpBanker.SuspendLayout()
        Me.grpButton.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkBall41
        '
        Me.chkBall41.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall41.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall41.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall41.Image = CType(resources.GetObject("chkBall41.Image"), System.Drawing.Image)
        Me.chkBall41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall41.Location = New System.Drawing.Point(168, 376)
        Me.chkBall41.Name = "chkBall41"
        Me.chkBall41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall41.Size = New System.Drawing.Size(41, 41)
        Me.chkBall41.TabIndex = 119
        Me.chkBall41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall41.UseVisualStyleBackColor = False
        '
        'chkBall31
        '
        Me.chkBall31.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall31.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall31.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall31.Image = CType(resources.GetObject("chkBall31.Image"), System.Drawing.Image)
        Me.chkBall31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall31.Location = New System.Drawing.Point(128, 376)
        Me.chkBall31.Name = "chkBall31"
        Me.chkBall31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall31.Size = New System.Drawing.Size(41, 41)
        Me.chkBall31.TabIndex = 108
        Me.chkBall31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall31.UseVisualStyleBackColor = False
        '
        'chkBall21
        '
        Me.chkBall21.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall21.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall21.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall21.Image = CType(resources.GetObject("chkBall21.Image"), System.Drawing.Image)
        Me.chkBall21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall21.Location = New System.Drawing.Point(88, 376)
        Me.chkBall21.Name = "chkBall21"
        Me.chkBall21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall21.Size = New System.Drawing.Size(41, 41)
        Me.chkBall21.TabIndex = 98
        Me.chkBall21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall21.UseVisualStyleBackColor = False
        '
        'chkBall11
        '
        Me.chkBall11.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall11.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall11.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall11.Image = CType(resources.GetObject("chkBall11.Image"), System.Drawing.Image)
        Me.chkBall11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall11.Location = New System.Drawing.Point(48, 376)
        Me.chkBall11.Name = "chkBall11"
        Me.chkBall11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall11.Size = New System.Drawing.Size(41, 41)
        Me.chkBall11.TabIndex = 87
        Me.chkBall11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall11.UseVisualStyleBackColor = False
        '
        'chkBall1
        '
        Me.chkBall1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall1.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall1.Image = CType(resources.GetObject("chkBall1.Image"), System.Drawing.Image)
        Me.chkBall1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall1.Location = New System.Drawing.Point(8, 376)
        Me.chkBall1.Name = "chkBall1"
        Me.chkBall1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall1.Size = New System.Drawing.Size(41, 41)
        Me.chkBall1.TabIndex = 78
        Me.chkBall1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall1.UseVisualStyleBackColor = False
        '
        'chkBall42
        '
        Me.chkBall42.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall42.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall42.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall42.Image = CType(resources.GetObject("chkBall42.Image"), System.Drawing.Image)
        Me.chkBall42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall42.Location = New System.Drawing.Point(168, 336)
        Me.chkBall42.Name = "chkBall42"
        Me.chkBall42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall42.Size = New System.Drawing.Size(41, 41)
        Me.chkBall42.TabIndex = 120
        Me.chkBall42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall42.UseVisualStyleBackColor = False
        '
        'chkBall32
        '
        Me.chkBall32.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall32.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall32.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall32.Image = CType(resources.GetObject("chkBall32.Image"), System.Drawing.Image)
        Me.chkBall32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall32.Location = New System.Drawing.Point(128, 336)
        Me.chkBall32.Name = "chkBall32"
        Me.chkBall32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall32.Size = New System.Drawing.Size(41, 41)
        Me.chkBall32.TabIndex = 109
        Me.chkBall32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall32.UseVisualStyleBackColor = False
        '
        'chkBall22
        '
        Me.chkBall22.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall22.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall22.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall22.Image = CType(resources.GetObject("chkBall22.Image"), System.Drawing.Image)
        Me.chkBall22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall22.Location = New System.Drawing.Point(88, 336)
        Me.chkBall22.Name = "chkBall22"
        Me.chkBall22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall22.Size = New System.Drawing.Size(41, 41)
        Me.chkBall22.TabIndex = 99
        Me.chkBall22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall22.UseVisualStyleBackColor = False
        '
        'chkBall12
        '
        Me.chkBall12.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall12.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall12.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall12.Image = CType(resources.GetObject("chkBall12.Image"), System.Drawing.Image)
        Me.chkBall12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall12.Location = New System.Drawing.Point(48, 336)
        Me.chkBall12.Name = "chkBall12"
        Me.chkBall12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall12.Size = New System.Drawing.Size(41, 41)
        Me.chkBall12.TabIndex = 88
        Me.chkBall12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall12.UseVisualStyleBackColor = False
        '
        'chkBall2
        '
        Me.chkBall2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall2.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall2.Image = CType(resources.GetObject("chkBall2.Image"), System.Drawing.Image)
        Me.chkBall2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall2.Location = New System.Drawing.Point(8, 336)
        Me.chkBall2.Name = "chkBall2"
        Me.chkBall2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall2.Size = New System.Drawing.Size(41, 41)
        Me.chkBall2.TabIndex = 79
        Me.chkBall2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall2.UseVisualStyleBackColor = False
        '
        'chkBall43
        '
        Me.chkBall43.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall43.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall43.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall43.Image = CType(resources.GetObject("chkBall43.Image"), System.Drawing.Image)
        Me.chkBall43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall43.Location = New System.Drawing.Point(168, 296)
        Me.chkBall43.Name = "chkBall43"
        Me.chkBall43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall43.Size = New System.Drawing.Size(41, 41)
        Me.chkBall43.TabIndex = 121
        Me.chkBall43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall43.UseVisualStyleBackColor = False
        '
        'chkBall33
        '
        Me.chkBall33.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall33.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall33.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall33.Image = CType(resources.GetObject("chkBall33.Image"), System.Drawing.Image)
        Me.chkBall33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall33.Location = New System.Drawing.Point(128, 296)
        Me.chkBall33.Name = "chkBall33"
        Me.chkBall33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall33.Size = New System.Drawing.Size(41, 41)
        Me.chkBall33.TabIndex = 110
        Me.chkBall33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall33.UseVisualStyleBackColor = False
        '
        'chkBall23
        '
        Me.chkBall23.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall23.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall23.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall23.Image = CType(resources.GetObject("chkBall23.Image"), System.Drawing.Image)
        Me.chkBall23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall23.Location = New System.Drawing.Point(88, 296)
        Me.chkBall23.Name = "chkBall23"
        Me.chkBall23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall23.Size = New System.Drawing.Size(41, 41)
        Me.chkBall23.TabIndex = 100
        Me.chkBall23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall23.UseVisualStyleBackColor = False
        '
        'chkBall13
        '
        Me.chkBall13.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall13.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall13.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall13.Image = CType(resources.GetObject("chkBall13.Image"), System.Drawing.Image)
        Me.chkBall13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall13.Location = New System.Drawing.Point(48, 296)
        Me.chkBall13.Name = "chkBall13"
        Me.chkBall13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall13.Size = New System.Drawing.Size(41, 41)
        Me.chkBall13.TabIndex = 89
        Me.chkBall13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall13.UseVisualStyleBackColor = False
        '
        'chkBall3
        '
        Me.chkBall3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall3.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall3.Image = CType(resources.GetObject("chkBall3.Image"), System.Drawing.Image)
        Me.chkBall3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall3.Location = New System.Drawing.Point(8, 296)
        Me.chkBall3.Name = "chkBall3"
        Me.chkBall3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall3.Size = New System.Drawing.Size(41, 41)
        Me.chkBall3.TabIndex = 80
        Me.chkBall3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall3.UseVisualStyleBackColor = False
        '
        'chkBall44
        '
        Me.chkBall44.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall44.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall44.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall44.Image = CType(resources.GetObject("chkBall44.Image"), System.Drawing.Image)
        Me.chkBall44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall44.Location = New System.Drawing.Point(168, 256)
        Me.chkBall44.Name = "chkBall44"
        Me.chkBall44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall44.Size = New System.Drawing.Size(41, 41)
        Me.chkBall44.TabIndex = 122
        Me.chkBall44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall44.UseVisualStyleBackColor = False
        '
        'chkBall34
        '
        Me.chkBall34.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall34.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall34.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall34.Image = CType(resources.GetObject("chkBall34.Image"), System.Drawing.Image)
        Me.chkBall34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall34.Location = New System.Drawing.Point(128, 256)
        Me.chkBall34.Name = "chkBall34"
        Me.chkBall34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall34.Size = New System.Drawing.Size(41, 41)
        Me.chkBall34.TabIndex = 111
        Me.chkBall34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall34.UseVisualStyleBackColor = False
        '
        'chkBall24
        '
        Me.chkBall24.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall24.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall24.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall24.Image = CType(resources.GetObject("chkBall24.Image"), System.Drawing.Image)
        Me.chkBall24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall24.Location = New System.Drawing.Point(88, 256)
        Me.chkBall24.Name = "chkBall24"
        Me.chkBall24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall24.Size = New System.Drawing.Size(41, 41)
        Me.chkBall24.TabIndex = 132
        Me.chkBall24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall24.UseVisualStyleBackColor = False
        '
        'chkBall14
        '
        Me.chkBall14.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall14.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall14.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall14.Image = CType(resources.GetObject("chkBall14.Image"), System.Drawing.Image)
        Me.chkBall14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall14.Location = New System.Drawing.Point(48, 256)
        Me.chkBall14.Name = "chkBall14"
        Me.chkBall14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall14.Size = New System.Drawing.Size(41, 41)
        Me.chkBall14.TabIndex = 90
        Me.chkBall14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall14.UseVisualStyleBackColor = False
        '
        'chkBall4
        '
        Me.chkBall4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall4.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall4.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall4.Image = CType(resources.GetObject("chkBall4.Image"), System.Drawing.Image)
        Me.chkBall4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall4.Location = New System.Drawing.Point(8, 256)
        Me.chkBall4.Name = "chkBall4"
        Me.chkBall4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall4.Size = New System.Drawing.Size(41, 41)
        Me.chkBall4.TabIndex = 81
        Me.chkBall4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall4.UseVisualStyleBackColor = False
        '
        'chkBall45
        '
        Me.chkBall45.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall45.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall45.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall45.Image = CType(resources.GetObject("chkBall45.Image"), System.Drawing.Image)
        Me.chkBall45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall45.Location = New System.Drawing.Point(168, 216)
        Me.chkBall45.Name = "chkBall45"
        Me.chkBall45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall45.Size = New System.Drawing.Size(41, 41)
        Me.chkBall45.TabIndex = 123
        Me.chkBall45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall45.UseVisualStyleBackColor = False
        '
        'chkBall35
        '
        Me.chkBall35.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall35.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall35.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall35.Image = CType(resources.GetObject("chkBall35.Image"), System.Drawing.Image)
        Me.chkBall35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall35.Location = New System.Drawing.Point(128, 216)
        Me.chkBall35.Name = "chkBall35"
        Me.chkBall35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall35.Size = New System.Drawing.Size(41, 41)
        Me.chkBall35.TabIndex = 112
        Me.chkBall35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall35.UseVisualStyleBackColor = False
        '
        'chkBall25
        '
        Me.chkBall25.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall25.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall25.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall25.Image = CType(resources.GetObject("chkBall25.Image"), System.Drawing.Image)
        Me.chkBall25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall25.Location = New System.Drawing.Point(88, 216)
        Me.chkBall25.Name = "chkBall25"
        Me.chkBall25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall25.Size = New System.Drawing.Size(41, 41)
        Me.chkBall25.TabIndex = 102
        Me.chkBall25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall25.UseVisualStyleBackColor = False
        '
        'chkBall15
        '
        Me.chkBall15.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall15.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall15.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall15.Image = CType(resources.GetObject("chkBall15.Image"), System.Drawing.Image)
        Me.chkBall15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall15.Location = New System.Drawing.Point(48, 216)
        Me.chkBall15.Name = "chkBall15"
        Me.chkBall15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall15.Size = New System.Drawing.Size(41, 41)
        Me.chkBall15.TabIndex = 91
        Me.chkBall15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall15.UseVisualStyleBackColor = False
        '
        'chkBall5
        '
        Me.chkBall5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall5.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall5.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall5.Image = CType(resources.GetObject("chkBall5.Image"), System.Drawing.Image)
        Me.chkBall5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall5.Location = New System.Drawing.Point(8, 216)
        Me.chkBall5.Name = "chkBall5"
        Me.chkBall5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall5.Size = New System.Drawing.Size(41, 41)
        Me.chkBall5.TabIndex = 82
        Me.chkBall5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall5.UseVisualStyleBackColor = False
        '
        'chkBall46
        '
        Me.chkBall46.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall46.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall46.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall46.Image = CType(resources.GetObject("chkBall46.Image"), System.Drawing.Image)
        Me.chkBall46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall46.Location = New System.Drawing.Point(168, 176)
        Me.chkBall46.Name = "chkBall46"
        Me.chkBall46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall46.Size = New System.Drawing.Size(41, 41)
        Me.chkBall46.TabIndex = 124
        Me.chkBall46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall46.UseVisualStyleBackColor = False
        '
        'chkBall36
        '
        Me.chkBall36.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall36.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall36.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall36.Image = CType(resources.GetObject("chkBall36.Image"), System.Drawing.Image)
        Me.chkBall36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall36.Location = New System.Drawing.Point(128, 176)
        Me.chkBall36.Name = "chkBall36"
        Me.chkBall36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall36.Size = New System.Drawing.Size(41, 41)
        Me.chkBall36.TabIndex = 114
        Me.chkBall36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall36.UseVisualStyleBackColor = False
        '
        'chkBall26
        '
        Me.chkBall26.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall26.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall26.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall26.Image = CType(resources.GetObject("chkBall26.Image"), System.Drawing.Image)
        Me.chkBall26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall26.Location = New System.Drawing.Point(88, 176)
        Me.chkBall26.Name = "chkBall26"
        Me.chkBall26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall26.Size = New System.Drawing.Size(41, 41)
        Me.chkBall26.TabIndex = 103
        Me.chkBall26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall26.UseVisualStyleBackColor = False
        '
        'chkBall16
        '
        Me.chkBall16.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall16.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall16.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall16.Image = CType(resources.GetObject("chkBall16.Image"), System.Drawing.Image)
        Me.chkBall16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall16.Location = New System.Drawing.Point(48, 176)
        Me.chkBall16.Name = "chkBall16"
        Me.chkBall16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall16.Size = New System.Drawing.Size(41, 41)
        Me.chkBall16.TabIndex = 93
        Me.chkBall16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall16.UseVisualStyleBackColor = False
        '
        'chkBall6
        '
        Me.chkBall6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall6.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall6.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall6.Image = CType(resources.GetObject("chkBall6.Image"), System.Drawing.Image)
        Me.chkBall6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall6.Location = New System.Drawing.Point(8, 176)
        Me.chkBall6.Name = "chkBall6"
        Me.chkBall6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall6.Size = New System.Drawing.Size(41, 41)
        Me.chkBall6.TabIndex = 83
        Me.chkBall6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall6.UseVisualStyleBackColor = False
        '
        'chkBall47
        '
        Me.chkBall47.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall47.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall47.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall47.Image = CType(resources.GetObject("chkBall47.Image"), System.Drawing.Image)
        Me.chkBall47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall47.Location = New System.Drawing.Point(168, 136)
        Me.chkBall47.Name = "chkBall47"
        Me.chkBall47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall47.Size = New System.Drawing.Size(41, 41)
        Me.chkBall47.TabIndex = 125
        Me.chkBall47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall47.UseVisualStyleBackColor = False
        '
        'chkBall37
        '
        Me.chkBall37.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall37.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall37.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall37.Image = CType(resources.GetObject("chkBall37.Image"), System.Drawing.Image)
        Me.chkBall37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall37.Location = New System.Drawing.Point(128, 136)
        Me.chkBall37.Name = "chkBall37"
        Me.chkBall37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall37.Size = New System.Drawing.Size(41, 41)
        Me.chkBall37.TabIndex = 115
        Me.chkBall37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall37.UseVisualStyleBackColor = False
        '
        'chkBall27
        '
        Me.chkBall27.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall27.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall27.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall27.Image = CType(resources.GetObject("chkBall27.Image"), System.Drawing.Image)
        Me.chkBall27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall27.Location = New System.Drawing.Point(88, 136)
        Me.chkBall27.Name = "chkBall27"
        Me.chkBall27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall27.Size = New System.Drawing.Size(41, 41)
        Me.chkBall27.TabIndex = 104
        Me.chkBall27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall27.UseVisualStyleBackColor = False
        '
        'chkBall17
        '
        Me.chkBall17.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall17.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall17.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall17.Image = CType(resources.GetObject("chkBall17.Image"), System.Drawing.Image)
        Me.chkBall17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall17.Location = New System.Drawing.Point(48, 136)
        Me.chkBall17.Name = "chkBall17"
        Me.chkBall17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall17.Size = New System.Drawing.Size(41, 41)
        Me.chkBall17.TabIndex = 94
        Me.chkBall17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall17.UseVisualStyleBackColor = False
        '
        'chkBall7
        '
        Me.chkBall7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall7.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall7.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall7.Image = CType(resources.GetObject("chkBall7.Image"), System.Drawing.Image)
        Me.chkBall7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall7.Location = New System.Drawing.Point(8, 136)
        Me.chkBall7.Name = "chkBall7"
        Me.chkBall7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall7.Size = New System.Drawing.Size(41, 41)
        Me.chkBall7.TabIndex = 84
        Me.chkBall7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall7.UseVisualStyleBackColor = False
        '
        'chkBall48
        '
        Me.chkBall48.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall48.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall48.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall48.Image = CType(resources.GetObject("chkBall48.Image"), System.Drawing.Image)
        Me.chkBall48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall48.Location = New System.Drawing.Point(168, 96)
        Me.chkBall48.Name = "chkBall48"
        Me.chkBall48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall48.Size = New System.Drawing.Size(41, 41)
        Me.chkBall48.TabIndex = 126
        Me.chkBall48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall48.UseVisualStyleBackColor = False
        '
        'chkBall38
        '
        Me.chkBall38.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall38.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall38.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall38.Image = CType(resources.GetObject("chkBall38.Image"), System.Drawing.Image)
        Me.chkBall38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall38.Location = New System.Drawing.Point(128, 96)
        Me.chkBall38.Name = "chkBall38"
        Me.chkBall38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall38.Size = New System.Drawing.Size(41, 41)
        Me.chkBall38.TabIndex = 116
        Me.chkBall38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall38.UseVisualStyleBackColor = False
        '
        'chkBall28
        '
        Me.chkBall28.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall28.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall28.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall28.Image = CType(resources.GetObject("chkBall28.Image"), System.Drawing.Image)
        Me.chkBall28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall28.Location = New System.Drawing.Point(88, 96)
        Me.chkBall28.Name = "chkBall28"
        Me.chkBall28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall28.Size = New System.Drawing.Size(41, 41)
        Me.chkBall28.TabIndex = 105
        Me.chkBall28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall28.UseVisualStyleBackColor = False
        '
        'chkBall18
        '
        Me.chkBall18.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall18.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall18.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall18.Image = CType(resources.GetObject("chkBall18.Image"), System.Drawing.Image)
        Me.chkBall18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall18.Location = New System.Drawing.Point(48, 96)
        Me.chkBall18.Name = "chkBall18"
        Me.chkBall18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall18.Size = New System.Drawing.Size(41, 41)
        Me.chkBall18.TabIndex = 95
        Me.chkBall18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall18.UseVisualStyleBackColor = False
        '
        'chkBall8
        '
        Me.chkBall8.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall8.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall8.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall8.Image = CType(resources.GetObject("chkBall8.Image"), System.Drawing.Image)
        Me.chkBall8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall8.Location = New System.Drawing.Point(8, 96)
        Me.chkBall8.Name = "chkBall8"
        Me.chkBall8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall8.Size = New System.Drawing.Size(41, 41)
        Me.chkBall8.TabIndex = 85
        Me.chkBall8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall8.UseVisualStyleBackColor = False
        '
        'chkBall49
        '
        Me.chkBall49.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall49.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall49.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall49.Image = CType(resources.GetObject("chkBall49.Image"), System.Drawing.Image)
        Me.chkBall49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall49.Location = New System.Drawing.Point(168, 56)
        Me.chkBall49.Name = "chkBall49"
        Me.chkBall49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall49.Size = New System.Drawing.Size(41, 41)
        Me.chkBall49.TabIndex = 127
        Me.chkBall49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall49.UseVisualStyleBackColor = False
        '
        'chkBall39
        '
        Me.chkBall39.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall39.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall39.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall39.Image = CType(resources.GetObject("chkBall39.Image"), System.Drawing.Image)
        Me.chkBall39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall39.Location = New System.Drawing.Point(128, 56)
        Me.chkBall39.Name = "chkBall39"
        Me.chkBall39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall39.Size = New System.Drawing.Size(41, 41)
        Me.chkBall39.TabIndex = 117
        Me.chkBall39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall39.UseVisualStyleBackColor = False
        '
        'chkBall29
        '
        Me.chkBall29.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall29.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall29.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall29.Image = CType(resources.GetObject("chkBall29.Image"), System.Drawing.Image)
        Me.chkBall29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall29.Location = New System.Drawing.Point(88, 56)
        Me.chkBall29.Name = "chkBall29"
        Me.chkBall29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall29.Size = New System.Drawing.Size(41, 41)
        Me.chkBall29.TabIndex = 106
        Me.chkBall29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall29.UseVisualStyleBackColor = False
        '
        'chkBall19
        '
        Me.chkBall19.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall19.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall19.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall19.Image = CType(resources.GetObject("chkBall19.Image"), System.Drawing.Image)
        Me.chkBall19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall19.Location = New System.Drawing.Point(48, 56)
        Me.chkBall19.Name = "chkBall19"
        Me.chkBall19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall19.Size = New System.Drawing.Size(41, 41)
        Me.chkBall19.TabIndex = 96
        Me.chkBall19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall19.UseVisualStyleBackColor = False
        '
        'chkBall9
        '
        Me.chkBall9.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall9.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall9.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall9.Image = CType(resources.GetObject("chkBall9.Image"), System.Drawing.Image)
        Me.chkBall9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall9.Location = New System.Drawing.Point(8, 56)
        Me.chkBall9.Name = "chkBall9"
        Me.chkBall9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall9.Size = New System.Drawing.Size(41, 41)
        Me.chkBall9.TabIndex = 86
        Me.chkBall9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall9.UseVisualStyleBackColor = False
        '
        'chkBall40
        '
        Me.chkBall40.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall40.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall40.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall40.Image = CType(resources.GetObject("chkBall40.Image"), System.Drawing.Image)
        Me.chkBall40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall40.Location = New System.Drawing.Point(128, 16)
        Me.chkBall40.Name = "chkBall40"
        Me.chkBall40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall40.Size = New System.Drawing.Size(41, 41)
        Me.chkBall40.TabIndex = 118
        Me.chkBall40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall40.UseVisualStyleBackColor = False
        '
        'chkBall30
        '
        Me.chkBall30.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall30.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall30.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall30.Image = CType(resources.GetObject("chkBall30.Image"), System.Drawing.Image)
        Me.chkBall30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall30.Location = New System.Drawing.Point(88, 16)
        Me.chkBall30.Name = "chkBall30"
        Me.chkBall30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall30.Size = New System.Drawing.Size(41, 41)
        Me.chkBall30.TabIndex = 107
        Me.chkBall30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall30.UseVisualStyleBackColor = False
        '
        'chkBall20
        '
        Me.chkBall20.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall20.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall20.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall20.Image = CType(resources.GetObject("chkBall20.Image"), System.Drawing.Image)
        Me.chkBall20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall20.Location = New System.Drawing.Point(48, 16)
        Me.chkBall20.Name = "chkBall20"
        Me.chkBall20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall20.Size = New System.Drawing.Size(41, 41)
        Me.chkBall20.TabIndex = 97
        Me.chkBall20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBall20.UseVisualStyleBackColor = False
        '
        'chkBall10
        '
        Me.chkBall10.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBall10.BackColor = System.Drawing.SystemColors.Control
        Me.chkBall10.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBall10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkBall10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBall10.Image = CType(resources.GetObject("chkBall10.Image"), System.Drawing.Image)
        Me.chkBall10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkBall10.Location = New System.Drawing.Point(8, 16)
        Me.chkBall10.Name = "chkBall10"
        Me.chkBall10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBall10.Size = New System.Drawing.Size(41, 41)
        Me.chkBall10.TabIndex = 133
        Me.chkBall10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkBall10.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.ImageIndex = 34
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(120, 216)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox1.TabIndex = 113
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.ImageIndex = 24
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(80, 216)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox2.TabIndex = 101
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.ImageIndex = 14
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(40, 216)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(41, 41)
        Me.CheckBox3.TabIndex = 92
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'grpBanker
        '
        Me.grpBanker.Controls.Add(Me.chkBall41)
        Me.grpBanker.Controls.Add(Me.chkBall42)
        Me.grpBanker.Controls.Add(Me.chkBall31)
        Me.grpBanker.Controls.Add(Me.chkBall43)
        Me.grpBanker.Controls.Add(Me.chkBall32)
        Me.grpBanker.Controls.Add(Me.chkBall21)
        Me.grpBanker.Controls.Add(Me.chkBall44)
        Me.grpBanker.Controls.Add(Me.chkBall33)
        Me.grpBanker.Controls.Add(Me.chkBall22)
        Me.grpBanker.Controls.Add(Me.chkBall11)
        Me.grpBanker.Controls.Add(Me.chkBall45)
        Me.grpBanker.Controls.Add(Me.chkBall34)
        Me.grpBanker.Controls.Add(Me.chkBall23)
        Me.grpBanker.Controls.Add(Me.chkBall12)
        Me.grpBanker.Controls.Add(Me.chkBall1)
        Me.grpBanker.Controls.Add(Me.chkBall46)
        Me.grpBanker.Controls.Add(Me.chkBall35)
        Me.grpBanker.Controls.Add(Me.chkBall24)
        Me.grpBanker.Controls.Add(Me.chkBall13)
        Me.grpBanker.Controls.Add(Me.chkBall2)
        Me.grpBanker.Controls.Add(Me.chkBall47)
        Me.grpBanker.Controls.Add(Me.chkBall36)
        Me.grpBanker.Controls.Add(Me.chkBall25)
        Me.grpBanker.Controls.Add(Me.chkBall14)
        Me.grpBanker.Controls.Add(Me.chkBall3)
        Me.grpBanker.Controls.Add(Me.chkBall48)
        Me.grpBanker.Controls.Add(Me.chkBall37)
        Me.grpBanker.Controls.Add(Me.chkBall26)
        Me.grpBanker.Controls.Add(Me.chkBall15)
        Me.grpBanker.Controls.Add(Me.chkBall4)
        Me.grpBanker.Controls.Add(Me.chkBall49)
        Me.grpBanker.Controls.Add(Me.chkBall38)
        Me.grpBanker.Controls.Add(Me.chkBall27)
        Me.grpBanker.Controls.Add(Me.chkBall16)
        Me.grpBanker.Controls.Add(Me.chkBall5)
        Me.grpBanker.Controls.Add(Me.btnBlank)
        Me.grpBanker.Controls.Add(Me.chkBall39)
        Me.grpBanker.Controls.Add(Me.chkBall28)
        Me.grpBanker.Controls.Add(Me.chkBall17)
        Me.grpBanker.Controls.Add(Me.chkBall6)
        Me.grpBanker.Controls.Add(Me.chkBall40)
        Me.grpBanker.Controls.Add(Me.chkBall29)
        Me.grpBanker.Controls.Add(Me.chkBall18)
        Me.grpBanker.Controls.Add(Me.chkBall7)
        Me.grpBanker.Controls.Add(Me.chkBall30)
        Me.grpBanker.Controls.Add(Me.chkBall19)
        Me.grpBanker.Controls.Add(Me.chkBall8)
        Me.grpBanker.Controls.Add(Me.chkBall20)
        Me.grpBanker.Controls.Add(Me.chkBall9)
        Me.grpBanker.Controls.Add(Me.chkBall10)
        Me.grpBanker.Controls.Add(Me.CheckBox1)
        Me.grpBanker.Controls.Add(Me.CheckBox3)
        Me.grpBanker.Controls.Add(Me.CheckBox2)
        Me.grpBanker.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpBanker.ForeColor = System.Drawing.Color.Blue
        Me.grpBanker.Location = New System.Drawing.Point(88, 8)
        Me.grpBanker.Name = "grpBanker"
        Me.grpBanker.Size = New System.Drawing.Size(216, 424)
        Me.grpBanker.TabIndex = 196
        Me.grpBanker.TabStop = False
        Me.grpBanker.Text = "請選擇心水做膽號碼 (總數: 0)"
        '
        'btnBlank
        '
        Me.btnBlank.BackColor = System.Drawing.SystemColors.Control
        Me.btnBlank.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBlank.Enabled = False
        Me.btnBlank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnBlank.ForeColor = System.Drawing.Color.Black
        Me.btnBlank.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBlank.Location = New System.Drawing.Point(168, 16)
        Me.btnBlank.Name = "btnBlank"
        Me.btnBlank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBlank.Size = New System.Drawing.Size(41, 41)
        Me.btnBlank.TabIndex = 134
        Me.btnBlank.UseVisualStyleBackColor = False
        '
        'grpButton
        '
        Me.grpButton.Controls.Add(Me.btnCancel)
        Me.grpButton.Controls.Add(Me.btnReset)
        Me.grpButton.Controls.Add(Me.btnOK)
        Me.grpButton.Location = New System.Drawing.Point(8, 432)
        Me.grpButton.Name = "grpButton"
        Me.grpButton.Size = New System.Drawing.Size(296, 56)
        Me.grpButton.TabIndex = 197
        Me.grpButton.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(200, 16)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "   取消"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.SystemColors.Control
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnReset.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.Black
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnReset.Location = New System.Drawing.Point(104, 16)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnReset.Size = New System.Drawing.Size(88, 32)
        Me.btnReset.TabIndex = 29
        Me.btnReset.Text = "   重設"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Enabled = False
        Me.btnOK.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(8, 16)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "   確定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'tmrButton
        '
        '
        'btnCompGenBanker
        '
        Me.btnCompGenBanker.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker.Location = New System.Drawing.Point(8, 104)
        Me.btnCompGenBanker.Name = "btnCompGenBanker"
        Me.btnCompGenBanker.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker.TabIndex = 256
        Me.btnCompGenBanker.Text = "電腦選膽"
        Me.btnCompGenBanker.UseVisualStyleBackColor = True
        '
        'btnCompGenBanker1
        '
        Me.btnCompGenBanker1.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker1.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker1.Location = New System.Drawing.Point(8, 160)
        Me.btnCompGenBanker1.Name = "btnCompGenBanker1"
        Me.btnCompGenBanker1.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker1.TabIndex = 256
        Me.btnCompGenBanker1.Text = "電腦1膽"
        Me.btnCompGenBanker1.UseVisualStyleBackColor = True
        '
        'btnCompGenBanker2
        '
        Me.btnCompGenBanker2.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker2.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker2.Location = New System.Drawing.Point(8, 216)
        Me.btnCompGenBanker2.Name = "btnCompGenBanker2"
        Me.btnCompGenBanker2.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker2.TabIndex = 256
        Me.btnCompGenBanker2.Text = "電腦2膽"
        Me.btnCompGenBanker2.UseVisualStyleBackColor = True
        '
        'btnCompGenBanker3
        '
        Me.btnCompGenBanker3.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker3.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker3.Location = New System.Drawing.Point(8, 272)
        Me.btnCompGenBanker3.Name = "btnCompGenBanker3"
        Me.btnCompGenBanker3.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker3.TabIndex = 256
        Me.btnCompGenBanker3.Text = "電腦3膽"
        Me.btnCompGenBanker3.UseVisualStyleBackColor = True
        '
        'btnCompGenBanker4
        '
        Me.btnCompGenBanker4.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker4.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker4.Location = New System.Drawing.Point(8, 328)
        Me.btnCompGenBanker4.Name = "btnCompGenBanker4"
        Me.btnCompGenBanker4.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker4.TabIndex = 256
        Me.btnCompGenBanker4.Text = "電腦4膽"
        Me.btnCompGenBanker4.UseVisualStyleBackColor = True
        '
        'btnCompGenBanker5
        '
        Me.btnCompGenBanker5.BackColor = System.Drawing.Color.Silver
        Me.btnCompGenBanker5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompGenBanker5.ForeColor = System.Drawing.Color.Black
        Me.btnCompGenBanker5.Location = New System.Drawing.Point(8, 384)
        Me.btnCompGenBanker5.Name = "btnCompGenBanker5"
        Me.btnCompGenBanker5.Size = New System.Drawing.Size(72, 40)
        Me.btnCompGenBanker5.TabIndex = 256
        Me.btnCompGenBanker5.Text = "電腦5膽"
        Me.btnCompGenBanker5.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 73)
        Me.PictureBox1.TabIndex = 258
        Me.PictureBox1.TabStop = False
        '
        'frmBanker
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(312, 494)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCompGenBanker)
        Me.Controls.Add(Me.grpButton)
        Me.Controls.Add(Me.grpBanker)
        Me.Controls.Add(Me.btnCompGenBanker1)
        Me.Controls.Add(Me.btnCompGenBanker2)
        Me.Controls.Add(Me.btnCompGenBanker3)
        Me.Controls.Add(Me.btnCompGenBanker4)
        Me.Controls.Add(Me.btnCompGenBanker5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBanker"
        Me.Text = "膽拖"
        Me.grpBanker.ResumeLayout(False)
        Me.grpButton.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
