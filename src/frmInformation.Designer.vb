<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInformation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInformation))
        Me.grpPrize = New System.Windows.Forms.GroupBox
        Me.lblPrize = New System.Windows.Forms.Label
        Me.grpHistory = New System.Windows.Forms.GroupBox
        Me.lblHistory = New System.Windows.Forms.Label
        Me.grpTelephone = New System.Windows.Forms.GroupBox
        Me.lblHotline = New System.Windows.Forms.Label
        Me.grpPrizeDiv = New System.Windows.Forms.GroupBox
        Me.lblPrizeDiv = New System.Windows.Forms.Label
        Me.grpTime = New System.Windows.Forms.GroupBox
        Me.lblTime = New System.Windows.Forms.Label
        Me.grpProbability = New System.Windows.Forms.GroupBox
        Me.lblWinPrize = New System.Windows.Forms.Label
        Me.grpPrize.SuspendLayout()
        Me.grpHistory.SuspendLayout()
        Me.grpTelephone.SuspendLayout()
        Me.grpPrizeDiv.SuspendLayout()
        Me.grpTime.SuspendLayout()
        Me.grpProbability.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpPrize
        '
        Me.grpPrize.BackColor = System.Drawing.SystemColors.Control
        Me.grpPrize.Controls.Add(Me.lblPrize)
        Me.grpPrize.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpPrize.ForeColor = System.Drawing.Color.Blue
        Me.grpPrize.Location = New System.Drawing.Point(2, 162)
        Me.grpPrize.Name = "grpPrize"
        Me.grpPrize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grpPrize.Size = New System.Drawing.Size(235, 194)
        Me.grpPrize.TabIndex = 217
        Me.grpPrize.TabStop = False
        Me.grpPrize.Text = "六合彩獎項(2002年7月4日起)"
        '
        'lblPrize
        '
        Me.lblPrize.BackColor = System.Drawing.Color.Blue
        Me.lblPrize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPrize.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPrize.ForeColor = System.Drawing.Color.White
        Me.lblPrize.Image = CType(resources.GetObject("lblPrize.Image"), System.Drawing.Image)
        Me.lblPrize.Location = New System.Drawing.Point(9, 15)
        Me.lblPrize.Name = "lblPrize"
        Me.lblPrize.Size = New System.Drawing.Size(217, 171)
        Me.lblPrize.TabIndex = 1
        Me.lblPrize.Text = resources.GetString("lblPrize.Text")
        Me.lblPrize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpHistory
        '
        Me.grpHistory.Controls.Add(Me.lblHistory)
        Me.grpHistory.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpHistory.ForeColor = System.Drawing.Color.Blue
        Me.grpHistory.Location = New System.Drawing.Point(2, 2)
        Me.grpHistory.Name = "grpHistory"
        Me.grpHistory.Size = New System.Drawing.Size(290, 161)
        Me.grpHistory.TabIndex = 216
        Me.grpHistory.TabStop = False
        Me.grpHistory.Text = "六合彩小歷史"
        '
        'lblHistory
        '
        Me.lblHistory.BackColor = System.Drawing.Color.Blue
        Me.lblHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblHistory.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblHistory.ForeColor = System.Drawing.Color.White
        Me.lblHistory.Image = CType(resources.GetObject("lblHistory.Image"), System.Drawing.Image)
        Me.lblHistory.Location = New System.Drawing.Point(9, 15)
        Me.lblHistory.Name = "lblHistory"
        Me.lblHistory.Size = New System.Drawing.Size(273, 137)
        Me.lblHistory.TabIndex = 1
        Me.lblHistory.Text = resources.GetString("lblHistory.Text")
        Me.lblHistory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTelephone
        '
        Me.grpTelephone.Controls.Add(Me.lblHotline)
        Me.grpTelephone.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpTelephone.ForeColor = System.Drawing.Color.Blue
        Me.grpTelephone.Location = New System.Drawing.Point(462, 2)
        Me.grpTelephone.Name = "grpTelephone"
        Me.grpTelephone.Size = New System.Drawing.Size(212, 159)
        Me.grpTelephone.TabIndex = 215
        Me.grpTelephone.TabStop = False
        Me.grpTelephone.Text = "電話熱線"
        '
        'lblHotline
        '
        Me.lblHotline.BackColor = System.Drawing.Color.Blue
        Me.lblHotline.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblHotline.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblHotline.ForeColor = System.Drawing.Color.White
        Me.lblHotline.Image = CType(resources.GetObject("lblHotline.Image"), System.Drawing.Image)
        Me.lblHotline.Location = New System.Drawing.Point(9, 15)
        Me.lblHotline.Name = "lblHotline"
        Me.lblHotline.Size = New System.Drawing.Size(193, 137)
        Me.lblHotline.TabIndex = 1
        Me.lblHotline.Text = "如要查詢六合彩結果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可致電1835288 -> 1 -> 3 -> 1。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "閣下如獲中獎金超過五百萬港元，請於第二個工作天內致電1817熱線登記。" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblHotline.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpPrizeDiv
        '
        Me.grpPrizeDiv.Controls.Add(Me.lblPrizeDiv)
        Me.grpPrizeDiv.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpPrizeDiv.ForeColor = System.Drawing.Color.Blue
        Me.grpPrizeDiv.Location = New System.Drawing.Point(2, 356)
        Me.grpPrizeDiv.Name = "grpPrizeDiv"
        Me.grpPrizeDiv.Size = New System.Drawing.Size(672, 160)
        Me.grpPrizeDiv.TabIndex = 214
        Me.grpPrizeDiv.TabStop = False
        Me.grpPrizeDiv.Text = "獎金基金分配"
        '
        'lblPrizeDiv
        '
        Me.lblPrizeDiv.BackColor = System.Drawing.Color.Blue
        Me.lblPrizeDiv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblPrizeDiv.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblPrizeDiv.ForeColor = System.Drawing.Color.White
        Me.lblPrizeDiv.Image = CType(resources.GetObject("lblPrizeDiv.Image"), System.Drawing.Image)
        Me.lblPrizeDiv.Location = New System.Drawing.Point(9, 15)
        Me.lblPrizeDiv.Name = "lblPrizeDiv"
        Me.lblPrizeDiv.Size = New System.Drawing.Size(653, 138)
        Me.lblPrizeDiv.TabIndex = 1
        Me.lblPrizeDiv.Text = resources.GetString("lblPrizeDiv.Text")
        Me.lblPrizeDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTime
        '
        Me.grpTime.Controls.Add(Me.lblTime)
        Me.grpTime.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpTime.ForeColor = System.Drawing.Color.Blue
        Me.grpTime.Location = New System.Drawing.Point(243, 162)
        Me.grpTime.Name = "grpTime"
        Me.grpTime.Size = New System.Drawing.Size(431, 194)
        Me.grpTime.TabIndex = 213
        Me.grpTime.TabStop = False
        Me.grpTime.Text = "投注時間"
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Blue
        Me.lblTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTime.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Image = CType(resources.GetObject("lblTime.Image"), System.Drawing.Image)
        Me.lblTime.Location = New System.Drawing.Point(9, 15)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(412, 171)
        Me.lblTime.TabIndex = 1
        Me.lblTime.Text = "馬季期間:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六合彩攪珠將於逢星期二、四、及非賽馬日的星期六舉行 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "馬季結束後:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六合彩攪珠將於逢星期二、四、六舉行 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "歇暑期間截止投注時間：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下午七時三十分(截止時間如有更改，馬會將另行公佈)" _
            & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "遇有巨額多寶攪珠（詳情請留意馬會公佈） "
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpProbability
        '
        Me.grpProbability.Controls.Add(Me.lblWinPrize)
        Me.grpProbability.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grpProbability.ForeColor = System.Drawing.Color.Blue
        Me.grpProbability.Location = New System.Drawing.Point(298, 2)
        Me.grpProbability.Name = "grpProbability"
        Me.grpProbability.Size = New System.Drawing.Size(158, 159)
        Me.grpProbability.TabIndex = 212
        Me.grpProbability.TabStop = False
        Me.grpProbability.Text = "機會率(49個號碼)"
        '
        'lblWinPrize
        '
        Me.lblWinPrize.BackColor = System.Drawing.Color.Blue
        Me.lblWinPrize.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblWinPrize.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblWinPrize.ForeColor = System.Drawing.Color.White
        Me.lblWinPrize.Image = CType(resources.GetObject("lblWinPrize.Image"), System.Drawing.Image)
        Me.lblWinPrize.Location = New System.Drawing.Point(9, 15)
        Me.lblWinPrize.Name = "lblWinPrize"
        Me.lblWinPrize.Size = New System.Drawing.Size(139, 137)
        Me.lblWinPrize.TabIndex = 1
        Me.lblWinPrize.Text = "頭獎 13,983,816份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "二獎 2,330,636份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "三獎 55,491份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "四獎 22,197份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "五獎 1,083份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "六獎 812份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "七獎 61份之一" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblWinPrize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmInformation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 518)
        Me.Controls.Add(Me.grpPrize)
        Me.Controls.Add(Me.grpHistory)
        Me.Controls.Add(Me.grpTelephone)
        Me.Controls.Add(Me.grpPrizeDiv)
        Me.Controls.Add(Me.grpTime)
        Me.Controls.Add(Me.grpProbability)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInformation"
        Me.Text = "相關資訊"
        Me.grpPrize.ResumeLayout(False)
        Me.grpHistory.ResumeLayout(False)
        Me.grpTelephone.ResumeLayout(False)
        Me.grpPrizeDiv.ResumeLayout(False)
        Me.grpTime.ResumeLayout(False)
        Me.grpProbability.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents grpPrize As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrize As System.Windows.Forms.Label
    Friend WithEvents grpHistory As System.Windows.Forms.GroupBox
    Friend WithEvents lblHistory As System.Windows.Forms.Label
    Friend WithEvents grpTelephone As System.Windows.Forms.GroupBox
    Friend WithEvents lblHotline As System.Windows.Forms.Label
    Friend WithEvents grpPrizeDiv As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrizeDiv As System.Windows.Forms.Label
    Friend WithEvents grpTime As System.Windows.Forms.GroupBox
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents grpProbability As System.Windows.Forms.GroupBox
    Friend WithEvents lblWinPrize As System.Windows.Forms.Label
End Class
