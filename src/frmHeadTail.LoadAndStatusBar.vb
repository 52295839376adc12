' Centres this progress form over Frm1 when it loads, disables Frm2, and queues one of two
' statistic runs, chosen by compareType, to start once loading ends. Instance1 and Instance2 must
' be called before the form is shown, because Load and Closed read Frm1 and Frm2 directly. During
' a run, the show helpers light draw numbers as ball images from Frm1's image lists, and the
' status-bar helpers report progress, an estimate of the time left and the elapsed time. The
' Cancel button, a "No" in the Pause dialog and closing the form all set the shared
' cancelGeneration flag.
Partial Public Class frmHeadTail
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Code Added to Support the Windows Form Designer "

    ''' <summary>
    ''' Stores the form that this one is centred on; its image lists also supply every ball picture.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMark6)
        Me.Frm1 = frm
    End Sub

    ''' <summary>
    ''' Stores the form that is disabled while this one is open and enabled again on close.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmFilter)
        Me.Frm2 = frm
    End Sub

#End Region

#Region " Local Variables in this Module "

#End Region

    Private Sub frmHeadTail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centres over Frm1, e.g. Frm1.Left 100, Width 800 and Me.Width 400 give Left 100 + 400 -
        ' 200 = 300; a position off the primary screen falls back to centring on the screen.
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then
            Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        End If

        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then
            Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
        End If

        ' The form is not on screen until Load returns, so the statistic is posted to run after it,
        ' with the form visible while the run executes.
        Me.Show()
        ' Re-enabled in frmHeadTail_Closed.
        Me.Frm2.Enabled = False

        ' compareType must match one of these literal strings exactly; otherwise no run starts and
        ' the labels keep their designer text.
        Select Case Me.compareType

            Case "有頭尾號碼相距5出現過嗎?"
                Me.lblMax.Text = "最高總和記錄:"
                Me.lblMin.Text = "最低總和記錄:"
                Me.lblMaxCount.Text = "最多出現次數:"
                ' BeginInvoke queues the run on the form's message loop, so it starts only after
                ' Load returns and runs on the UI thread.
                Me.BeginInvoke(New MethodInvoker(AddressOf distanceStatistic))

            Case "有三段相距總和3出現過嗎?"
                Me.lblMax.Text = "最高總和記錄:"
                Me.lblMin.Text = "最低總和記錄:"
                Me.lblMaxCount.Text = "最多出現次數:"
                Me.BeginInvoke(New MethodInvoker(AddressOf threePartDiffSumStatistic))

        End Select

    End Sub

    Private Sub frmHeadTail_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        ' The same flag that Cancel sets; closing also enables Frm2 and buttonToResume again.
        cancelGeneration = True
        Frm2.Enabled = True
        Me.buttonToResume.Enabled = True

    End Sub

    ''' <summary>
    ''' Resets all seven ball pictures of the given draw row to "off", then lights each column whose
    ''' flag is True. Columns 1 to 7 of inputArray hold numbers that must be at least 1, since
    ''' showImage indexes the lists with number - 1.
    ''' </summary>
    Private Sub showSourceSelect(ByVal inputArray(,) As Short, ByVal draw As Short, _
                                 ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, _
                                 ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, _
                                 ByVal f7 As Boolean)
        If Me.chkShowBallEffect.Checked Then
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            If f1 Then showImage(imgS1, inputArray(draw, 1), "on")
            If f2 Then showImage(imgS2, inputArray(draw, 2), "on")
            If f3 Then showImage(imgS3, inputArray(draw, 3), "on")
            If f4 Then showImage(imgS4, inputArray(draw, 4), "on")
            If f5 Then showImage(imgS5, inputArray(draw, 5), "on")
            If f6 Then showImage(imgS6, inputArray(draw, 6), "on")
            If f7 Then showImage(imgS7, inputArray(draw, 7), "on")

            ' Processes pending messages so the images repaint and Pause or Cancel clicks are
            ' handled during a long run.
            Application.DoEvents()
        End If
    End Sub

    Private Sub showSourceGroup(ByVal inputArray(,) As Short, ByVal draw As Short, _
                                ByVal startField As Short, ByVal endField As Short)

        If Me.chkShowBallEffect.Checked Then
            showImage(imgS1, inputArray(draw, 1), "off")
            showImage(imgS2, inputArray(draw, 2), "off")
            showImage(imgS3, inputArray(draw, 3), "off")
            showImage(imgS4, inputArray(draw, 4), "off")
            showImage(imgS5, inputArray(draw, 5), "off")
            showImage(imgS6, inputArray(draw, 6), "off")
            showImage(imgS7, inputArray(draw, 7), "off")

            Dim field As Byte
            ' Lights every column from startField to endField; a start above the end lights none,
            ' and fields outside 1 to 7 are ignored.
            For field = startField To endField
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
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Only the uppercase "OFF" clears all balls first; any other value lights one more ball on top
    ''' of what is already shown.
    ''' </summary>
    Private Sub showSource(ByVal inputArray(,) As Short, ByVal draw As Short, _
                           ByVal field As Short, ByVal onoff As String)
        If Me.chkShowBallEffect.Checked Then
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
        ' Runs even when the ball effect is off, so the form stays responsive.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A number n maps to image index n - 1; a status other than "on" or "off" leaves the picture
    ''' unchanged.
    ''' </summary>
    Private Sub showImage(ByRef IB As PictureBox, _
                          ByVal number As Short, _
                          ByVal status As String)

        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images(number - 1)
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images(number - 1)
        End If

    End Sub

    ''' <summary>
    ''' Shows image 1 of the orange list in all seven slots.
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

    Private Sub chkShowBallEffect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowBallEffect.CheckedChanged
        ' Turning the effect on changes nothing until the next show call.
        If Me.chkShowBallEffect.Checked = False Then
            clearBalls()
        End If
    End Sub

    Private Sub chkShowUpdateStatus_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowUpdateStatus.CheckedChanged
        If Me.chkShowUpdateStatus.Checked = True Then
            Me.chkShowUpdateStatus.Text = "On"
        Else
            Me.chkShowUpdateStatus.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Must run before the first updateStatusBar call, because it sets the baseline for the
    ''' elapsed-time and rate calculations.
    ''' </summary>
    Private Sub initStatusBar()
        startTime = DateTime.Now
        Me.ProgressBar.Minimum = 0
        Me.ProgressBar.Maximum = 100
        lastCalculateSec = DateTime.Now.Second
        lastCount = 0
        time = 0
    End Sub

    Private Sub resetStatusBar()
        Me.ProgressBar.Value = 0
        Me.lblProgress.Text = ""
    End Sub

    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, _
                                ByVal type As String)

        ' Start minus now is negative; Duration below makes it positive.
        Dim elapsedTime As TimeSpan = startTime.Subtract(DateTime.Now)
        ' The estimate is updated only when the clock's seconds value changes, using progress
        ' since the last update. E.g. maxCount 10000, count 4000 and lastCount 3800 give (10000 -
        ' 4000) / 200 = 30 seconds; with no progress, the old estimate stays.
        If lastCalculateSec <> DateTime.Now.Second Then
            lastCalculateSec = DateTime.Now.Second
            If count <> lastCount Then time = (maxCount - count) / Math.Abs(count - lastCount)
            lastCount = count
        End If

        ' maxCount must be positive and count no greater than it, so the bar value stays within 0
        ' to 100.
        Dim percent As Double = count / maxCount
        Me.ProgressBar.Value = percent * 100
        If Me.chkShowUpdateStatus.Checked = True Then
            ' Subtracting 0.0001 keeps an unfinished run from showing 100.00%: 0.99996 would round
            ' up, but 0.99986 shows 99.99%.
            If percent < 0.0001 Or percent = 1 Then
                Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percent, 2) & "]"
            Else
                Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percent - 0.0001, 2) & "]"
            End If

            Me.lblProgress.Text = Me.lblProgress.Text & " [剩餘時間: "
            ' The estimate in seconds is split into hh:mm:ss, e.g. 3725 gives 01:02:05.
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor(time / 3600), "00") & ":"
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor((time Mod 3600) / 60), "00") & ":"
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor((time Mod 3600) Mod 60), "00") & "]"

            ' Dropping the last eight characters removes the dot and seven fraction digits of
            ' hh:mm:ss.fffffff.
            Dim totalTimeString As String = elapsedTime.Duration.ToString
            Me.lblProgress.Text = Me.lblProgress.Text & " [總時間: " & _
                                  totalTimeString.Substring(0, totalTimeString.Length - 8) & "]"
        Else
            Me.lblProgress.Text = ""
        End If

        Application.DoEvents()
    End Sub

    Private Sub cmdPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        ' The run shares the UI thread, so it is held while this modal dialog is open; Yes lets it
        ' continue.
        If MsgBox("計算暫停! 你要繼續嗎?", _
                MsgBoxStyle.YesNo Or MsgBoxStyle.Information, _
                "計算暫停") = MsgBoxResult.No Then
            cancelGeneration = True
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        cancelGeneration = True
    End Sub

    Private Sub cmdexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closing raises Closed, which sets the cancel flag.
        Me.Close()
    End Sub
End Class
