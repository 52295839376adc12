<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoading
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpLoading As System.Windows.Forms.GroupBox
    Friend WithEvents rtbLoading As System.Windows.Forms.RichTextBox
    Friend WithEvents imgLoading As System.Windows.Forms.PictureBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意!  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoading))
        Me.grpLoading = New System.Windows.Forms.GroupBox
        Me.imgLoading = New System.Windows.Forms.PictureBox
        Me.rtbLoading = New System.Windows.Forms.RichTextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.grpLoading.SuspendLayout()
        CType(Me.imgLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpLoading
        '
        Me.grpLoading.Controls.Add(Me.imgLoading)
        Me.grpLoading.Controls.Add(Me.rtbLoading)
        Me.grpLoading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpLoading.ForeColor = System.Drawing.Color.Blue
        Me.grpLoading.Location = New System.Drawing.Point(8, 0)
        Me.grpLoading.Name = "grpLoading"
        Me.grpLoading.Size = New System.Drawing.Size(350, 80)
        Me.grpLoading.TabIndex = 0
        Me.grpLoading.TabStop = False
        '
        'imgLoading
        '
        Me.imgLoading.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.imgLoading.ForeColor = System.Drawing.Color.White
        Me.imgLoading.Image = CType(resources.GetObject("imgLoading.Image"), System.Drawing.Image)
        Me.imgLoading.Location = New System.Drawing.Point(8, 18)
        Me.imgLoading.Margin = New System.Windows.Forms.Padding(1)
        Me.imgLoading.Name = "imgLoading"
        Me.imgLoading.Size = New System.Drawing.Size(48, 48)
        Me.imgLoading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLoading.TabIndex = 0
        Me.imgLoading.TabStop = False
        '
        'rtbLoading
        '
        Me.rtbLoading.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtbLoading.Font = New System.Drawing.Font("微軟正黑體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rtbLoading.Location = New System.Drawing.Point(64, 16)
        Me.rtbLoading.Name = "rtbLoading"
        Me.rtbLoading.ReadOnly = True
        Me.rtbLoading.Size = New System.Drawing.Size(280, 56)
        Me.rtbLoading.TabIndex = 2
        Me.rtbLoading.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 88)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1
        Me.ProgressBar1.Maximum = 12
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(363, 12)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'frmLoading
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(363, 99)
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.grpLoading)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLoading"
        Me.Text = "亞米路聰明組合 啟動中"
        Me.TopMost = True
        Me.grpLoading.ResumeLayout(False)
        CType(Me.imgLoading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
