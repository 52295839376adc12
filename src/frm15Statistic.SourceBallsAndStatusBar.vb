' Drives the statistics form's live display while a long calculation runs: seven picture boxes
' show one draw's ball numbers, with chosen positions highlighted. A progress bar and label report
' percent done, remaining and total time. The hover and click handlers of the pause, cancel and
' exit buttons also live here. Call initStatusBar before updateStatusBar, since it seeds the start
' time and rate fields that updateStatusBar reads, and several routines call Application.DoEvents
' so the window stays responsive between updates.
Option Strict Off
Option Explicit On
Partial Public Class frm15Statistic
	Inherits System.Windows.Forms.Form
	

    ''' <summary>
    ''' Sets all seven balls of row draw to their off image, then lights positions startField
    ''' through endField. Positions outside 1–7 are ignored, and endField below startField lights
    ''' none. Each stored value is a ball number, so the arrays need numbers of 1 or more.
    ''' </summary>
    Private Sub showSourceGroup(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal startField As Short, ByVal endField As Short)

        Dim i As Byte

        If chkShowBallEffect.Checked = True Then

            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            ' The Byte counter means CByte fails on bounds below 0 or above 255.
            For i = CByte(startField) To CByte(endField)
                Select Case i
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
    ''' Lights one position. All seven are reset first only when onoff is exactly "OFF" in upper
    ''' case; any other value keeps earlier highlights, so repeated calls can build up a group.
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
        ' Runs even when the ball effect is off, so the form still repaints on every call.
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Ball number n maps to image index n - 1 in Frm1's on or off list, so number 1 is the first
    ''' image; a status other than "on" or "off" leaves the picture unchanged.
    ''' </summary>
    Private Sub showImage(ByRef IB As System.Windows.Forms.PictureBox, ByVal number As Short, ByVal status As String)

        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images(number - 1)
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images(number - 1)
        End If
    End Sub
    ''' <summary>
    ''' Puts the same neutral image, index 1 of Frm1's orange list, on every ball.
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
    Private Sub chkShowBallEffect_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkShowBallEffect.CheckedChanged
        If chkShowBallEffect.Checked = False Then
            clearBalls()
        End If
    End Sub
    Private Sub chkShowUpdateStatus_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkShowUpdateStatus.CheckedChanged
        If chkShowUpdateStatus.Checked = True Then
            chkShowUpdateStatus.Text = "On"
        Else
            chkShowUpdateStatus.Text = "Off"
        End If
    End Sub
    ''' <summary>
    ''' Seeds the fields updateStatusBar uses for its rate estimate; without this the first estimate
    ''' is measured from stale values.
    ''' </summary>
    Private Sub initStatusBar()
        startTime = Date.Now
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 100
        lastCalculateSec = Date.Now.Second
        lastCount = 0
        time = 0


    End Sub
    Private Sub resetStatusBar()
        ProgressBar.Value = 0
        lblProgress.Text = ""
    End Sub
    ''' <summary>
    ''' Shows count out of maxCount with the text s and type, plus remaining and total time, when
    ''' chkShowUpdateStatus is checked; otherwise it clears the label but still moves the bar.
    ''' </summary>
    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        ' startTime minus now is negative, which is why Duration() is applied before display.
        Dim elapsedTime As TimeSpan = startTime.Subtract(Date.Now)

        ' The rate is recalculated only when the wall-clock second changes, so it means items done
        ' since the last change. Example: maxCount 1000, count 400, lastCount 300 gives (1000 -
        ' 400) / 100 = 6 seconds left.
        If lastCalculateSec <> Date.Now.Second Then
            lastCalculateSec = Date.Now.Second
            If count <> lastCount Then
                time = (maxCount - count) / Math.Abs(count - lastCount)
            End If
            lastCount = count
        End If

        Dim percent As Double = CDbl(count) / CDbl(maxCount)

        ProgressBar.Value = CInt(percent * 100)
        If chkShowUpdateStatus.Checked Then
            ' FormatPercent rounds to two decimals, so 0.99996 would read 100.00%. Taking 0.0001
            ' off gives 99.99%, and only exactly 1 shows 100.00%. Values under 0.0001 are left
            ' alone so they never go negative.
            If percent < CDbl(1) / CDbl(10000) Or percent = CDbl(1) Then
                lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percent, 2) & "]"
            Else
                lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percent - (CDbl(1) / CDbl(10000)), 2) & "]"
            End If

            lblProgress.Text = lblProgress.Text & " [剩餘時間: "
            ' Splits the remaining seconds into hh:mm:ss; for example 3725 seconds shows 01:02:05.
            lblProgress.Text = lblProgress.Text & Format(Math.Floor(time / 3600), "00") & ":"
            lblProgress.Text = lblProgress.Text & Format(Math.Floor((time Mod 3600) / 60), "00") & ":"
            lblProgress.Text = lblProgress.Text & Format(Math.Floor(time Mod 3600 Mod 60), "00") & "]"
            Dim tmp As String = elapsedTime.Duration().ToString
            ' Drops the last eight characters of the TimeSpan text, the dot and seven fraction
            ' digits in its usual form, leaving whole seconds.
            lblProgress.Text = lblProgress.Text & " [總時間: " & tmp.Substring(0, tmp.Length - 8) & "]"
        Else
            lblProgress.Text = ""
        End If
        System.Windows.Forms.Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Each hover handler sets animationButtonCount to 1 and animationButtonSelect to 1, 2 or 3 for
    ''' pause, cancel or exit, then starts tmrButton.
    ''' </summary>
    Private Sub cmdPause_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPause.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 1
        tmrButton.Enabled = True

    End Sub
    ''' <summary>
    ''' Stops the animation and restores the button's still image from ImageListButton24.
    ''' </summary>
    Private Sub cmdPause_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPause.MouseLeave

        tmrButton.Enabled = False
        cmdPause.Image = Frm1.ImageListButton24.Images(3)

    End Sub
    Private Sub cmdPause_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPause.Click
        ' The modal box keeps the handler waiting until answered; answering No sets the shared
        ' cancelGeneration flag, just as the cancel button does.
        If MsgBox("計算暫停! 你要繼續嗎?", vbInformation + vbYesNo, "計算暫停") = MsgBoxResult.No Then
            cancelGeneration = True
        End If

    End Sub
    Private Sub cmdCancel_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.MouseEnter

        animationButtonCount = 1
        animationButtonSelect = 2
        tmrButton.Enabled = True


    End Sub
    Private Sub cmdCancel_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.MouseLeave

        tmrButton.Enabled = False
        cmdCancel.Image = Frm1.ImageListButton24.Images(11)

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        cancelGeneration = True
    End Sub
    Private Sub cmdExit_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.MouseEnter

        animationButtonCount = 1
        animationButtonSelect = 3
        tmrButton.Enabled = True

    End Sub
    Private Sub cmdExit_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.MouseLeave

        tmrButton.Enabled = False
        cmdExit.Image = Frm1.ImageListButton24.Images(6)

    End Sub

    Private Sub cmdexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Takes the largest value in positions 1–15 of seqArray and seqArray_2 together. It starts
    ''' from 0, so a label of 0 means no value was above zero.
    ''' </summary>
    Private Sub updateSumCount()
        Dim i As Short
        Dim maxcount As Short = 0
        Dim mincount As Short = 0
        For i = 1 To 15
            If seqArray(i) > maxcount Then
                maxcount = seqArray(i)
            End If
            If seqArray_2(i) > maxcount Then
                maxcount = seqArray_2(i)
            End If
        Next i
        lblMaxCount.Text = "最多出現次數: " & maxcount

    End Sub


End Class
