Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Load reads Frm1's position, and every image helper reads Frm1's image lists, so this must be
    ''' set before the form is shown.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    ''' <summary>
    ''' Load disables Frm2 and Closed re-enables it, so this must be set before the form is shown.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmFilter)
        Frm2 = frm
    End Sub

    Private Sub frmSumStatistic_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Centres horizontally over Frm1; e.g. Frm1.Left 100, Frm1.Width 800, Me.Width 400 gives
        ' 100 + 400 - 200 = 300.
        Me.Left = (Frm1.Left + (Frm1.Width / 2)) - (Me.Width / 2)
        ' If the dialog would stick out past the left or right edge of the primary screen, it is
        ' centred on that screen instead.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then
            Me.Left = (Screen.PrimaryScreen.Bounds.Width / 2) - (Me.Width / 2)
        End If
        Me.Top = (Frm1.Top + (Frm1.Height / 2)) - (Me.Height / 2)
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then
            Me.Top = (Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2)
        End If

        ' A window is not on screen until Load returns, so sumStatistic is posted to run after it;
        ' the dialog is then visible while it runs.
        Me.Show()
        ' Keeps the user out of Frm2 while the run is going; Closed undoes this.
        Frm2.Enabled = False

        Me.BeginInvoke(New MethodInvoker(AddressOf sumStatistic))
    End Sub

    Private Sub frmSumStatistic_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Undoes the disable from Load; Frm2's btnSumStatistic is re-enabled explicitly as well.
        Frm2.Enabled = True
        Frm2.btnSumStatistic.Enabled = True
    End Sub

    Private Sub tmrButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrButton.Tick
        ' animationButtonSelect is set by the MouseEnter handlers and picks the button under the
        ' mouse. The counter 1..4 walks ImageListButton24, 22, 20 and 18 at the same index that
        ' MouseLeave restores, so the icon cycles through four sizes.
        If animationButtonSelect = 1 Then 'Pause button
            Select Case animationButtonCount
                Case 1
                    cmdPause.Image = Frm1.ImageListButton24.Images(3)
                Case 2
                    cmdPause.Image = Frm1.ImageListButton22.Images(3)
                Case 3
                    cmdPause.Image = Frm1.ImageListButton20.Images(3)
                Case 4
                    cmdPause.Image = Frm1.ImageListButton18.Images(3)
            End Select
        ElseIf animationButtonSelect = 2 Then 'Cancel button
            Select Case animationButtonCount
                Case 1
                    cmdCancel.Image = Frm1.ImageListButton24.Images(11)
                Case 2
                    cmdCancel.Image = Frm1.ImageListButton22.Images(11)
                Case 3
                    cmdCancel.Image = Frm1.ImageListButton20.Images(11)
                Case 4
                    cmdCancel.Image = Frm1.ImageListButton18.Images(11)
            End Select
        ElseIf animationButtonSelect = 3 Then 'Exit button
            Select Case animationButtonCount
                Case 1
                    cmdExit.Image = Frm1.ImageListButton24.Images(6)
                Case 2
                    cmdExit.Image = Frm1.ImageListButton22.Images(6)
                Case 3
                    cmdExit.Image = Frm1.ImageListButton20.Images(6)
                Case 4
                    cmdExit.Image = Frm1.ImageListButton18.Images(6)
            End Select
        End If

        ' Wraps 4 back to 1, giving the frame cycle 1, 2, 3, 4, 1.
        If animationButtonCount < 4 Then
            animationButtonCount = animationButtonCount + 1
        Else
            animationButtonCount = 1
        End If

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Column k of row draw holds the ball number shown in imgSk. All seven are first set to off
    ''' and then each one whose flag is True is set to on. Nothing happens when chkShowBallEffect is
    ''' unchecked.
    ''' </summary>
    Private Sub showSourceSelect(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal f7 As Boolean)
        If chkShowBallEffect.Checked = True Then
            'off
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            'on
            If f1 = True Then
                showImage(imgS1, inputArray(draw, 1), "on")
            End If
            If f2 = True Then
                showImage(imgS2, inputArray(draw, 2), "on")
            End If
            If f3 = True Then
                showImage(imgS3, inputArray(draw, 3), "on")
            End If
            If f4 = True Then
                showImage(imgS4, inputArray(draw, 4), "on")
            End If
            If f5 = True Then
                showImage(imgS5, inputArray(draw, 5), "on")
            End If
            If f6 = True Then
                showImage(imgS6, inputArray(draw, 6), "on")
            End If
            If f7 = True Then
                showImage(imgS7, inputArray(draw, 7), "on")
            End If

            ' The run keeps the UI thread busy, so this lets the changed pictures repaint.
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Lights the contiguous fields startField..endField; e.g. 2 and 4 light imgS2 to imgS4. Values
    ''' outside 1..7 match no case, and startField &gt; endField lights nothing. The Byte counter
    ''' needs both bounds in 0..255.
    ''' </summary>
    Private Sub showSourceGroup(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal startField As Int16, ByVal endField As Int16)
        If chkShowBallEffect.Checked = True Then
            'off
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            'on
            Dim counter As Byte
            For counter = startField To endField
                Select Case counter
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

            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Only onoff "OFF" clears all seven first; any other value keeps earlier lit balls, so
    ''' repeated calls build up a set before the single field is lit.
    ''' </summary>
    Private Sub showSource(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal field As Int16, ByVal onoff As String)
        If chkShowBallEffect.Checked = True Then
            If onoff = "OFF" Then
                'off
                showImage(imgS1, inputArray(draw, 1), "off")
                showImage(imgS2, inputArray(draw, 2), "off")
                showImage(imgS3, inputArray(draw, 3), "off")
                showImage(imgS4, inputArray(draw, 4), "off")
                showImage(imgS5, inputArray(draw, 5), "off")
                showImage(imgS6, inputArray(draw, 6), "off")
                showImage(imgS7, inputArray(draw, 7), "off")
            End If

            'on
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

        ' Unlike the two helpers above, this pumps messages even when the ball effect is off.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' number is a 1-based ball number, while the image lists are 0-based, so ball 1 uses
    ''' Images(0). A status other than "on" or "off" leaves the picture unchanged.
    ''' </summary>
    Private Sub showImage(ByRef IB As System.Windows.Forms.PictureBox, ByVal number As Int16, ByVal status As String)
        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images(number - 1)
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images(number - 1)
        End If
    End Sub

    ''' <summary>
    ''' All seven pictures get the same ImageListOrange image, so no lit balls remain once the
    ''' effect is switched off.
    ''' </summary>
    Private Sub clearBalls()
        imgS1.Image = Frm1.ImageListOrange.Images(1)
        imgS2.Image = Frm1.ImageListOrange.Images(1)
        imgS3.Image = Frm1.ImageListOrange.Images(1)
        imgS4.Image = Frm1.ImageListOrange.Images(1)
        imgS5.Image = Frm1.ImageListOrange.Images(1)
        imgS6.Image = Frm1.ImageListOrange.Images(1)
        imgS7.Image = Frm1.ImageListOrange.Images(1)
    End Sub

    Private Sub chkShowBallEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBallEffect.CheckedChanged
        If chkShowBallEffect.Checked = False Then
            ' Clears the pictures at once, because the show* helpers stop drawing while the box is
            ' unchecked.
            clearBalls()
        End If
    End Sub

    Private Sub chkShowUpdateStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowUpdateStatus.CheckedChanged
        ' Only the caption changes here; updateStatusBar reads Checked on each call and blanks
        ' lblProgress when it is off.
        If chkShowUpdateStatus.Checked = True Then
            chkShowUpdateStatus.Text = "On"
        Else
            chkShowUpdateStatus.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Must run before the first updateStatusBar: startTime is the base for the elapsed total, and
    ''' lastCalculateSec/lastCount are the base for the rate. time (remaining seconds) stays 0 until
    ''' the clock second first changes.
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

    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        ' startTime is earlier than now, so this span is negative; Duration below makes it
        ' positive.
        Dim dateDiff As System.TimeSpan = startTime.Subtract(DateTime.Now)

        ' The estimate is refreshed only when the clock's second changes: remaining items divided
        ' by items done since the last refresh. E.g. maxCount 10000, count 4000, lastCount 3800
        ' gives 6000 / 200 = 30 s. If count has not moved, the previous estimate is kept.
        If lastCalculateSec <> DateTime.Now.Second Then
            lastCalculateSec = DateTime.Now.Second
            If count <> lastCount Then
                time = (maxCount - count) / Math.Abs(count - lastCount)
            End If
            lastCount = count
        End If

        Dim percentageCompleted As Double
        ' Needs maxCount > 0 and 0 <= count <= maxCount, so the progress value stays in 0..100.
        percentageCompleted = count / maxCount
        ProgressBar.Value = percentageCompleted * 100

        If (chkShowUpdateStatus.Checked = True) Then
            ' 0 and 1 are shown exactly. Any other value is lowered by 0.0001 so an unfinished run
            ' never rounds up to 100.00%; e.g. 0.99996 becomes 0.99986, shown as 99.99%.
            If (percentageCompleted < 0.0001) Or (percentageCompleted = 1) Then
                lblProgress.Text = s & CStr(count) & "/" & CStr(maxCount) & " " & type & " [" & FormatPercent(percentageCompleted, 2) & "]"
            Else
                lblProgress.Text = s & CStr(count) & "/" & CStr(maxCount) & " " & type & " [" & FormatPercent(percentageCompleted - 0.0001, 2) & "]"
            End If

            ' Splits time into hh:mm:ss; e.g. 3725 s gives 1 h, 125 Mod 60 leaves 2 min, and 5 s
            ' remain, shown as 01:02:05.
            lblProgress.Text = lblProgress.Text & " [剩餘時間: "
            lblProgress.Text = lblProgress.Text & CStr(Format(Math.Floor(time / 3600), "00")) & ":"
            lblProgress.Text = lblProgress.Text & CStr(Format(Math.Floor((time Mod 3600) / 60), "00")) & ":"
            lblProgress.Text = lblProgress.Text & CStr(Format(Math.Floor(((time Mod 3600) Mod 60)), "00")) & "]"

            ' TimeSpan.ToString ends in a seven-digit fraction such as "00:01:23.4567890";
            ' dropping the last 8 characters leaves "00:01:23".
            Dim diff As String = dateDiff.Duration.ToString
            lblProgress.Text = lblProgress.Text & " [總時間: " & diff.Substring(0, diff.Length - 8) & "]"
        Else
            lblProgress.Text = ""
        End If

        ' The run calls this on the UI thread, so pumping messages is what lets Pause, Cancel and
        ' Exit clicks be handled mid-run.
        Application.DoEvents()
    End Sub

    Private Sub cmdPause_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.MouseEnter
        ' Starts the icon animation for this button from frame 1; MouseLeave stops the timer and
        ' restores the 24 image.
        animationButtonCount = 1
        animationButtonSelect = 1
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdPause_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.MouseLeave
        tmrButton.Enabled = False
        cmdPause.Image = Frm1.ImageListButton24.Images(3)
    End Sub

    Private Sub cmdPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        ' The click is handled inside the run's DoEvents, and the modal box holds the run there
        ' until it is answered. Yes resumes the run, while No sets cancelGeneration.
        If MsgBox("計算暫停! 你要繼續嗎?", vbYesNo + vbInformation, "計算暫停") = vbNo Then
            cancelGeneration = True
        End If
    End Sub

    Private Sub cmdCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 2
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseLeave
        tmrButton.Enabled = False
        cmdCancel.Image = Frm1.ImageListButton24.Images(11)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Only raises the flag; the run stops at whichever point it checks cancelGeneration.
        cancelGeneration = True
    End Sub

    Private Sub cmdExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 3
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseLeave
        tmrButton.Enabled = False
        cmdExit.Image = Frm1.ImageListButton24.Images(6)
    End Sub

    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closing raises Closed, which re-enables Frm2 and its button.
        Me.Close()
    End Sub
End Class
