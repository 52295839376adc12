<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.txtReadme = New System.Windows.Forms.TextBox
        Me.imgBalls = New System.Windows.Forms.PictureBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lnkEmail = New System.Windows.Forms.LinkLabel
        Me.lnkHomepage = New System.Windows.Forms.LinkLabel
        Me.lblHomapage = New System.Windows.Forms.Label
        Me.lblSoftwareName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.imgBalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtReadme
        '
        Me.txtReadme.AcceptsReturn = True
        Me.txtReadme.AcceptsTab = True
        Me.txtReadme.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReadme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReadme.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtReadme.ForeColor = System.Drawing.Color.Black
        Me.txtReadme.Location = New System.Drawing.Point(185, 104)
        Me.txtReadme.MaxLength = 0
        Me.txtReadme.Multiline = True
        Me.txtReadme.Name = "txtReadme"
        Me.txtReadme.ReadOnly = True
        Me.txtReadme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReadme.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReadme.Size = New System.Drawing.Size(443, 107)
        Me.txtReadme.TabIndex = 205
        Me.txtReadme.Text = resources.GetString("txtReadme.Text")
        '
        'imgBalls
        '
        Me.imgBalls.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgBalls.Image = CType(resources.GetObject("imgBalls.Image"), System.Drawing.Image)
        Me.imgBalls.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.imgBalls.Location = New System.Drawing.Point(12, 11)
        Me.imgBalls.Name = "imgBalls"
        Me.imgBalls.Size = New System.Drawing.Size(164, 238)
        Me.imgBalls.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgBalls.TabIndex = 207
        Me.imgBalls.TabStop = False
        '
        'lblEmail
        '
        Me.lblEmail.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.Black
        Me.lblEmail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblEmail.Location = New System.Drawing.Point(182, 83)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(68, 18)
        Me.lblEmail.TabIndex = 215
        Me.lblEmail.Text = "電子郵件 :"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lnkEmail
        '
        Me.lnkEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkEmail.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkEmail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkEmail.LinkArea = New System.Windows.Forms.LinkArea(0, 18)
        Me.lnkEmail.Location = New System.Drawing.Point(242, 84)
        Me.lnkEmail.Name = "lnkEmail"
        Me.lnkEmail.Size = New System.Drawing.Size(169, 15)
        Me.lnkEmail.TabIndex = 214
        Me.lnkEmail.TabStop = True
        Me.lnkEmail.Text = "info@lotto.example"
        '
        'lnkHomepage
        '
        Me.lnkHomepage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkHomepage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lnkHomepage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lnkHomepage.LinkArea = New System.Windows.Forms.LinkArea(0, 41)
        Me.lnkHomepage.Location = New System.Drawing.Point(217, 66)
        Me.lnkHomepage.Name = "lnkHomepage"
        Me.lnkHomepage.Size = New System.Drawing.Size(194, 15)
        Me.lnkHomepage.TabIndex = 213
        Me.lnkHomepage.TabStop = True
        Me.lnkHomepage.Text = "http://www.lotto.example"
        Me.lnkHomepage.UseCompatibleTextRendering = True
        '
        'lblHomapage
        '
        Me.lblHomapage.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblHomapage.ForeColor = System.Drawing.Color.Black
        Me.lblHomapage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHomapage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHomapage.Location = New System.Drawing.Point(182, 65)
        Me.lblHomapage.Name = "lblHomapage"
        Me.lblHomapage.Size = New System.Drawing.Size(60, 18)
        Me.lblHomapage.TabIndex = 207
        Me.lblHomapage.Text = "主頁 :"
        Me.lblHomapage.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSoftwareName
        '
        Me.lblSoftwareName.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblSoftwareName.ForeColor = System.Drawing.Color.Black
        Me.lblSoftwareName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoftwareName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSoftwareName.Location = New System.Drawing.Point(182, 11)
        Me.lblSoftwareName.Name = "lblSoftwareName"
        Me.lblSoftwareName.Size = New System.Drawing.Size(229, 18)
        Me.lblSoftwareName.TabIndex = 216
        Me.lblSoftwareName.Text = "軟件名稱 : 亞米路聰明組合"
        Me.lblSoftwareName.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(533, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 217
        Me.PictureBox1.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmdExit.ForeColor = System.Drawing.Color.Black
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdExit.Location = New System.Drawing.Point(558, 213)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 36)
        Me.cmdExit.TabIndex = 218
        Me.cmdExit.Text = "關閉"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(182, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 18)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "版本 : 2008 5.0.08064"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(182, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(229, 18)
        Me.Label2.TabIndex = 220
        Me.Label2.Text = "作者 : braranor(香港)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'AboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 260)
        Me.Controls.Add(Me.lnkEmail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtReadme)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.imgBalls)
        Me.Controls.Add(Me.lnkHomepage)
        Me.Controls.Add(Me.lblHomapage)
        Me.Controls.Add(Me.lblSoftwareName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "關於"
        CType(Me.imgBalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtReadme As System.Windows.Forms.TextBox
    Public WithEvents imgBalls As System.Windows.Forms.PictureBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lnkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHomepage As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHomapage As System.Windows.Forms.Label
    Friend WithEvents lblSoftwareName As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
