' Runs one chosen repeat or streak check when the dialog loads and shows its progress. The dialog
' first centres itself over the main form and lights draw balls as the check moves through the
' records. Instance1 and Instance2 must both be called before the form loads, because Load reads
' the main form's position and disables the filter form. The status-bar helpers keep shared
' sampling fields, so initStatusBar must run before updateStatusBar.
Option Strict Off
Option Explicit On
Partial Public Class frmRepeat
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Stores the main form. Load uses it for positioning, and showImage takes its on/off image
    ''' lists from it.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    ''' <summary>
    ''' Stores the filter form, which Load disables for as long as this dialog runs a check.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmFilter)
        Frm2 = frm
    End Sub

    ''' <summary>
    ''' Centres the dialog on the main form, clears the ball images, disables the filter form, then
    ''' picks the check by matching compareType exactly. A value that matches no Case starts
    ''' nothing.
    ''' </summary>
    Private Sub frmRepeat_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)
        ' If centring would push the dialog past the left edge or the right screen edge, it is
        ' centred on the primary screen instead. The vertical test below works the same way with
        ' the top and bottom edges.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - (Me.Width / 2)
        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - (Me.Height / 2)

        ' Shown before the check starts so the dialog is already visible while the check runs from
        ' inside Load. Under Mono, Load runs before the window is mapped and a nested Show changes
        ' nothing, so the form is hidden first and Show then maps it, as a nested Show does on .NET.
        Me.Hide()
        Me.Show()

        clearBalls()
        ' Keeps the filter form from taking input while this dialog runs a check.
        Frm2.Enabled = False

        Select Case compareType
            Case "有6個連續號碼出現過嗎?"
                StartThreadSuccessiveStatistic("個連續號碼")
            Case "有6個連續倍數出現過嗎?"
                StartThreadSuccessiveStatistic("個連續倍數")
            Case "有6個連續雙或單出現過嗎?"
                StartThreadSuccessiveStatistic("個連續雙或單")
            Case "有5個連續相同個位出現過嗎?"
                StartThreadSuccessiveStatistic("個連續相同個位")
            Case "有6個連續相同十位出現過嗎?"
                StartThreadSuccessiveStatistic("個連續相同十位")
            Case "有6個連續相同顏色出現過嗎?"
                StartThreadSuccessiveStatistic("個連續相同顏色")

            Case "有3對二連出現過嗎?"
                StartThreadSuccessiveStatistic("對二連")
            Case "有2對三連出現過嗎?"
                StartThreadSuccessiveStatistic("對三連")
            Case "有1對二連+三連出現過嗎?"
                StartThreadSuccessiveStatistic("對二連+三連")

            Case "有6個質數同時出現過嗎?"
                StartThreadSuccessiveStatistic("個質數同時")
            Case "有6個雙或單同時出現過嗎?"
                StartThreadSuccessiveStatistic("個雙或單同時")
            Case "有5個相同個位同時出現過嗎?"
                StartThreadSuccessiveStatistic("個相同個位同時")
            Case "有6個相同十位同時出現過嗎?"
                StartThreadSuccessiveStatistic("個相同十位同時")
            Case "有6個不同個位同時出現過嗎?"
                StartThreadSuccessiveStatistic("個不同個位同時")
            Case "有5個不同十位同時出現過嗎?"
                StartThreadSuccessiveStatistic("個不同十位同時")
            Case "有5個相同生肖同時出現過嗎?"
                StartThreadSuccessiveStatistic("個相同生肖同時")
            Case "有6個邊緣號碼同時出現過嗎?"
                StartThreadSuccessiveStatistic("個邊緣號碼同時")

            Case "有1隻顏色波出現過嗎?"
                StartThreadSuccessiveStatistic("隻顏色波")
            Case "有6個紅色波出現過嗎?"
                StartThreadSuccessiveStatistic("個紅色波")
            Case "有6個綠色波出現過嗎?"
                StartThreadSuccessiveStatistic("個綠色波")
            Case "有6個藍色波出現過嗎?"
                StartThreadSuccessiveStatistic("個藍色波")

            ' The six period-count variants differ only in the digit, so they share one branch.
            Case "有重複6個近1期號碼嗎?", "有重複6個近2期號碼嗎?", "有重複6個近3期號碼嗎?", "有重複6個近4期號碼嗎?", "有重複6個近5期號碼嗎?", "有重複6個近6期號碼嗎?"
                ' Index 6 is the period digit. For "有重複6個近3期號碼嗎?" the indices run 有0 重1 複2 6 3 個4
                ' 近5, so Substring(6, 1) gives "3".
                rtbStatistic.Text = "未有重複6個近" & compareType.Substring(6, 1) & "期號碼!"
                grpStatistic.Text = "結果 (如果有重複6個近" & compareType.Substring(6, 1) & "期號碼, 才會分析特別號碼)"
                compareRepeatLastStatistic()
            ' This branch moves the cancel button onto the pause button's position and size, and
            ' has the main form call liveUpdateRepeat before the full-record comparison starts.
            Case "頭獎結果有重複過嗎?"
                rtbStatistic.Text = "未有重複頭獎結果!"
                grpStatistic.Text = "結果 (如果有重複頭獎結果, 才會分析特別號碼)"
                cmdCancel.TextAlign = ContentAlignment.MiddleCenter
                cmdCancel.Location = New Point(cmdPause.Location.X, cmdPause.Location.Y)
                cmdCancel.Size = New Size(140, 32)
                cmdCancel.Text = "        停止和儲存結果"
                Frm1.liveUpdateRepeat()
                compareRepeatAllRecordStatistic()

            Case "相隔期數大過分隔位中過6個號碼嗎?"
                StartThreadSuccessiveStatistic("相隔期數大過分隔位中過6個號碼嗎?")
            Case "這相隔期數內中過6個號碼嗎?"
                StartThreadSuccessiveStatistic("這相隔期數內中過6個號碼嗎?")
        End Select
    End Sub
    ''' <summary>
    ''' Turns all seven balls of row draw off, then lights each one whose flag f1 to f7 is True.
    ''' Nothing is drawn when the ball effect is unchecked.
    ''' </summary>
    Private Sub showSourceSelect(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal f7 As Boolean)
        If chkShowBallEffect.Checked = True Then
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            ' Lighting runs after every ball is switched off, so a ball from the previous call
            ' stays dark unless its flag is set again.
            If f1 = True Then showImage(imgS1, inputArray(draw, 1), "on")
            If f2 = True Then showImage(imgS2, inputArray(draw, 2), "on")
            If f3 = True Then showImage(imgS3, inputArray(draw, 3), "on")
            If f4 = True Then showImage(imgS4, inputArray(draw, 4), "on")
            If f5 = True Then showImage(imgS5, inputArray(draw, 5), "on")
            If f6 = True Then showImage(imgS6, inputArray(draw, 6), "on")
            If f7 = True Then showImage(imgS7, inputArray(draw, 7), "on")
            ' Pumps pending window messages so the changed images are painted before the caller
            ' continues.
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Like showSourceSelect, but it lights a contiguous run of fields. For startField 2 and
    ''' endField 4 it lights balls 2, 3 and 4. Field values outside 1 to 7 fall through the Select
    ''' and are skipped.
    ''' </summary>
    Private Sub showSourceGroup(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal startField As Short, ByVal endField As Short)
        If chkShowBallEffect.Checked = True Then
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            For field As Byte = CByte(startField) To CByte(endField)
                Select Case field
                    Case 1
                        showImage(imgS1, inputArray(draw, 1), "on")
                    Case 2
                        showImage(imgS2, inputArray(draw, 2), "on")
                    Case 3
                        showImage(imgS3, inputArray(draw, 3), "on")
                    Case 4
                        showImage(imgS4, inputArray(draw, 4), "on")
                    Case 5
                        showImage(imgS5, inputArray(draw, 5), "on")
                    Case 6
                        showImage(imgS6, inputArray(draw, 6), "on")
                    Case 7
                        showImage(imgS7, inputArray(draw, 7), "on")
                End Select
            Next

            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Lights one field of row draw. All seven are switched off first only when onoff is "OFF"; any
    ''' other value adds the field to what is already lit.
    ''' </summary>
    Private Sub showSource(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal field As Short, ByVal onoff As String)
        If chkShowBallEffect.Checked = True Then
            If onoff = "OFF" Then
                showImage(imgS1, inputArray(draw, 1), "off")
                showImage(imgS2, inputArray(draw, 2), "off")
                showImage(imgS3, inputArray(draw, 3), "off")
                showImage(imgS4, inputArray(draw, 4), "off")
                showImage(imgS5, inputArray(draw, 5), "off")
                showImage(imgS6, inputArray(draw, 6), "off")
                showImage(imgS7, inputArray(draw, 7), "off")
            End If
            Select Case field
                Case 1
                    showImage(imgS1, inputArray(draw, 1), "on")
                Case 2
                    showImage(imgS2, inputArray(draw, 2), "on")
                Case 3
                    showImage(imgS3, inputArray(draw, 3), "on")
                Case 4
                    showImage(imgS4, inputArray(draw, 4), "on")
                Case 5
                    showImage(imgS5, inputArray(draw, 5), "on")
                Case 6
                    showImage(imgS6, inputArray(draw, 6), "on")
                Case 7
                    showImage(imgS7, inputArray(draw, 7), "on")
            End Select
        End If
        ' Unlike the other display helpers, this DoEvents runs even when the ball effect is
        ' unchecked.
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Same as the source display, but on the result row of images, and always with exactly one
    ''' field lit.
    ''' </summary>
    Private Sub showResult(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal field As Short)
        If chkShowBallEffect.Checked = True Then
            showImage(imgR1, inputArray(draw, 1), "off")
            showImage(imgR2, inputArray(draw, 2), "off")
            showImage(imgR3, inputArray(draw, 3), "off")
            showImage(imgR4, inputArray(draw, 4), "off")
            showImage(imgR5, inputArray(draw, 5), "off")
            showImage(imgR6, inputArray(draw, 6), "off")
            showImage(imgR7, inputArray(draw, 7), "off")

            Select Case field
                Case 1
                    showImage(imgR1, inputArray(draw, 1), "on")
                Case 2
                    showImage(imgR2, inputArray(draw, 2), "on")
                Case 3
                    showImage(imgR3, inputArray(draw, 3), "on")
                Case 4
                    showImage(imgR4, inputArray(draw, 4), "on")
                Case 5
                    showImage(imgR5, inputArray(draw, 5), "on")
                Case 6
                    showImage(imgR6, inputArray(draw, 6), "on")
                Case 7
                    showImage(imgR7, inputArray(draw, 7), "on")
            End Select

            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
    ''' <summary>
    ''' Ball numbers start at 1 while image lists start at 0, so number 1 maps to index 0. A status
    ''' other than "on" or "off" leaves the image unchanged.
    ''' </summary>
    Private Sub showImage(ByRef IB As System.Windows.Forms.PictureBox, ByVal number As Short, ByVal status As String)
        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images.Item(number - 1)
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images.Item(number - 1)
        End If
    End Sub
    ''' <summary>
    ''' Records the start time for elapsed-time display and fixes the bar range at 0 to 100. It also
    ''' resets the per-second sampling state that updateStatusBar uses to estimate time remaining.
    ''' </summary>
    Private Sub initStatusBar()
        startTime = DateTime.Now
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 100

        lastCalculateSec = DateTime.Now.Second
        lastCount = 0
        time = 0
    End Sub
    Private Sub resetStatusBar()
        ProgressBar.Value = 0
        lblProgress.Text = ""
    End Sub
    ''' <summary>
    ''' Shows progress as a count, a percentage, the elapsed time and an estimate of time remaining.
    ''' </summary>
    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        ' The rate is sampled only when the wall-clock second changes, so one sample spans about a
        ' second. With maxCount 1000, count 400 and lastCount 300, time = 600 / 100 = 6 seconds
        ' remaining. If count has not moved, the previous estimate is kept.
        If lastCalculateSec <> DateTime.Now.Second Then
            lastCalculateSec = DateTime.Now.Second
            If count <> lastCount Then time = (maxCount - count) / Math.Abs(count - lastCount)
            lastCount = count
        End If

        Dim k As Double = count / maxCount
        ProgressBar.Value = k * 100
        ' 0.0001 is subtracted before formatting so that rounding cannot show 100% early. For
        ' example, k = 0.99999 would round to 100.00%, but shows as 99.99%. Values below 0.0001,
        ' and exactly 1, are shown as they are.
        If k < 0.0001 Or k = 1 Then
            lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(k, 2) & "]"
        Else
            lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(k - 0.0001, 2) & "]"
        End If

        ' Duration makes the start-minus-now span positive. Trimming the last five characters of
        ' its text cuts the seven-digit fraction down to two digits.
        Dim ts As System.TimeSpan = startTime.Subtract(DateTime.Now)
        Dim delta As TimeSpan = ts.Duration()
        Dim duration As String = delta.ToString
        ' The remaining seconds are split into hours, minutes and seconds. For time = 3725 this
        ' gives 01:02:05.
        lblProgress.Text = lblProgress.Text & " [總時間: " & duration.Substring(0, duration.Length - 5) & "] [剩餘: " & Format(Math.Floor(time / 3600), "00") & ":" & Format(Math.Floor((time Mod 3600) / 60), "00") & ":" & Format(Math.Floor((time Mod 3600) Mod 60), "00") & "]"
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Class
