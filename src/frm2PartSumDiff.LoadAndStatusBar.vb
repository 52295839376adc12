' Shows a progress window for a long calculation started from the two other forms: Instance1 and
' Instance2 must set Frm1 and Frm2 before the form loads. Load centres the window, disables Frm2
' and posts distanceStatistic to run on this form's thread; Closed enables Frm2 again. During the
' run the helpers light the seven ball pictures for the current row of a Short array and update
' the progress bar and label. Each helper calls Application.DoEvents, so clicks on Pause, Cancel
' and Exit are handled while the work continues. Those buttons set cancelGeneration or close the
' form, and a timer animates whichever button the pointer is over.
Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    Public Sub Instance2(ByVal frm As frmFilter)
        Frm2 = frm
    End Sub

    Private Sub frm2PartSumDiff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres on Frm1. For example, with Frm1.Left 100, Frm1.Width 800 and Me.Width 400, Left
        ' = 100 + 400 - 200 = 300. If the result crosses the left or right edge of the primary
        ' screen, the form is centred on that screen instead.
        Me.Left = CInt(Frm1.Left + Frm1.Width / 2 - Me.Width / 2)
        If (Me.Left < 1) Or (Me.Right > Screen.PrimaryScreen.Bounds.Width) Then Me.Left = CInt(Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2)
        Me.Top = CInt(Frm1.Top + Frm1.Height / 2 - Me.Height / 2)
        If (Me.Top < 1) Or (Me.Bottom > Screen.PrimaryScreen.Bounds.Height) Then Me.Top = CInt(Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2)
        ' Load runs before the form first appears, so the calculation is posted to run after it,
        ' with the form visible while it runs.
        Me.Show()
        ' Frm2 stays disabled for as long as this window is open; the Closed handler is the only
        ' place shown that enables it again.
        Frm2.Enabled = False
        Me.BeginInvoke(New MethodInvoker(AddressOf distanceStatistic))
    End Sub

    Private Sub frm2PartSumDiff_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Enables Frm2 and its start button again, so a new run can be launched after this window
        ' closes.
        Frm2.Enabled = True
        Frm2.btn2PartSumDiffStatistic.Enabled = True
    End Sub

    Private Sub tmrButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrButton.Tick
        ' Plays a four-frame animation on the button under the pointer. animationButtonSelect
        ' picks the button (1 Pause, 2 Cancel, 3 Exit), and each button keeps its own image index
        ' (3, 11, 6) in the four image lists of Frm1.
        If animationButtonSelect = 1 Then  'Pause 
            Select Case animationButtonCount
                Case 1
                    Me.cmdPause.Image = Frm1.ImageListButton24.Images(3)
                Case 2
                    Me.cmdPause.Image = Frm1.ImageListButton22.Images(3)
                Case 3
                    Me.cmdPause.Image = Frm1.ImageListButton20.Images(3)
                Case 4
                    Me.cmdPause.Image = Frm1.ImageListButton18.Images(3)
            End Select
        ElseIf animationButtonSelect = 2 Then 'Cancel 
            Select Case animationButtonCount
                Case 1
                    Me.cmdCancel.Image = Frm1.ImageListButton24.Images(11)
                Case 2
                    Me.cmdCancel.Image = Frm1.ImageListButton22.Images(11)
                Case 3
                    Me.cmdCancel.Image = Frm1.ImageListButton20.Images(11)
                Case 4
                    Me.cmdCancel.Image = Frm1.ImageListButton18.Images(11)
            End Select
        ElseIf animationButtonSelect = 3 Then 'Exit
            Select Case animationButtonCount
                Case 1
                    Me.cmdExit.Image = Frm1.ImageListButton24.Images(6)
                Case 2
                    Me.cmdExit.Image = Frm1.ImageListButton22.Images(6)
                Case 3
                    Me.cmdExit.Image = Frm1.ImageListButton20.Images(6)
                Case 4
                    Me.cmdExit.Image = Frm1.ImageListButton18.Images(6)
            End Select
        End If
        ' The frame counter runs 1, 2, 3, 4 and then wraps back to 1. The MouseEnter handlers
        ' reset it to 1, so each hover starts on the first frame.
        If animationButtonCount < 4 Then
            animationButtonCount = CShort(animationButtonCount + 1)
        Else
            animationButtonCount = 1
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sets all seven balls for row draw to the off image first, then switches on those whose flag
    ''' f1 to f7 is True. Without that first pass, balls lit for the previous row would stay lit.
    ''' </summary>
    Private Sub showSourceSelect(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal f7 As Boolean)
        If chkShowBallEffect.Checked = True Then
            showImage(Me.imgS1, inputArray(draw, 1), "off")
            showImage(Me.imgS2, inputArray(draw, 2), "off")
            showImage(Me.imgS3, inputArray(draw, 3), "off")
            showImage(Me.imgS4, inputArray(draw, 4), "off")
            showImage(Me.imgS5, inputArray(draw, 5), "off")
            showImage(Me.imgS6, inputArray(draw, 6), "off")
            showImage(Me.imgS7, inputArray(draw, 7), "off")
            If f1 = True Then showImage(Me.imgS1, inputArray(draw, 1), "on")
            If f2 = True Then showImage(Me.imgS2, inputArray(draw, 2), "on")
            If f3 = True Then showImage(Me.imgS3, inputArray(draw, 3), "on")
            If f4 = True Then showImage(Me.imgS4, inputArray(draw, 4), "on")
            If f5 = True Then showImage(Me.imgS5, inputArray(draw, 5), "on")
            If f6 = True Then showImage(Me.imgS6, inputArray(draw, 6), "on")
            If f7 = True Then showImage(Me.imgS7, inputArray(draw, 7), "on")
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Switches on the balls in the range startField to endField after clearing all seven. Values
    ''' outside 1 to 7 match no Case, and if startField is greater than endField the loop body never
    ''' runs.
    ''' </summary>
    Private Sub showSourceGroup(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal startField As Short, ByVal endField As Short)
        Dim i As Byte
        If chkShowBallEffect.Checked = True Then
            showImage(Me.imgS1, inputArray(draw, 1), "off")
            showImage(Me.imgS2, inputArray(draw, 2), "off")
            showImage(Me.imgS3, inputArray(draw, 3), "off")
            showImage(Me.imgS4, inputArray(draw, 4), "off")
            showImage(Me.imgS5, inputArray(draw, 5), "off")
            showImage(Me.imgS6, inputArray(draw, 6), "off")
            showImage(Me.imgS7, inputArray(draw, 7), "off")
            For i = CByte(startField) To CByte(endField)
                Select Case i
                    Case 1 : showImage(Me.imgS1, inputArray(draw, 1), "on")
                    Case 2 : showImage(Me.imgS2, inputArray(draw, 2), "on")
                    Case 3 : showImage(Me.imgS3, inputArray(draw, 3), "on")
                    Case 4 : showImage(Me.imgS4, inputArray(draw, 4), "on")
                    Case 5 : showImage(Me.imgS5, inputArray(draw, 5), "on")
                    Case 6 : showImage(Me.imgS6, inputArray(draw, 6), "on")
                    Case 7 : showImage(Me.imgS7, inputArray(draw, 7), "on")
                End Select
            Next i
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Only the exact upper-case "OFF" clears all balls first. Any other value adds the one field
    ''' on top of what is already lit, so several calls can build up a set.
    ''' </summary>
    Private Sub showSource(ByVal inputArray(,) As Short, ByVal draw As Short, ByVal field As Short, ByVal onoff As String)
        If chkShowBallEffect.Checked = True Then
            If onoff = "OFF" Then
                showImage(Me.imgS1, inputArray(draw, 1), "off")
                showImage(Me.imgS2, inputArray(draw, 2), "off")
                showImage(Me.imgS3, inputArray(draw, 3), "off")
                showImage(Me.imgS4, inputArray(draw, 4), "off")
                showImage(Me.imgS5, inputArray(draw, 5), "off")
                showImage(Me.imgS6, inputArray(draw, 6), "off")
                showImage(Me.imgS7, inputArray(draw, 7), "off")
            End If
            Select Case field
                Case 1 : showImage(Me.imgS1, inputArray(draw, 1), "on")
                Case 2 : showImage(Me.imgS2, inputArray(draw, 2), "on")
                Case 3 : showImage(Me.imgS3, inputArray(draw, 3), "on")
                Case 4 : showImage(Me.imgS4, inputArray(draw, 4), "on")
                Case 5 : showImage(Me.imgS5, inputArray(draw, 5), "on")
                Case 6 : showImage(Me.imgS6, inputArray(draw, 6), "on")
                Case 7 : showImage(Me.imgS7, inputArray(draw, 7), "on")
            End Select
        End If
        ' Sits outside the If, so the form keeps handling input even when the ball effect is off.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Picture numbers are 1-based: a ball value of 5 uses image index 4. A status other than the
    ''' lower-case "on" or "off" leaves the picture unchanged.
    ''' </summary>
    Private Sub showImage(ByRef IB As PictureBox, ByVal number As Short, ByVal status As String)
        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images(CInt(number - 1))
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images(CInt(number - 1))
        End If
    End Sub

    Private Sub clearBalls()
        ' Every ball gets index 1 of ImageListOrange, the blank look used when the effect is
        ' turned off.
        Me.imgS1.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS2.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS3.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS4.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS5.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS6.Image = Frm1.ImageListOrange.Images(1)
        Me.imgS7.Image = Frm1.ImageListOrange.Images(1)
    End Sub

    Private Sub chkShowBallEffect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBallEffect.CheckedChanged
        If chkShowBallEffect.Checked = False Then
            clearBalls()
        End If
    End Sub

    Private Sub chkShowUpdateStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowUpdateStatus.CheckedChanged
        If chkShowUpdateStatus.Checked = True Then
            ' The check box shows its own state as text. When it is unchecked, updateStatusBar
            ' clears the label on every call.
            chkShowUpdateStatus.Text = "On"
        Else
            chkShowUpdateStatus.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Must run before the first updateStatusBar call. It fixes the start time for the total-time
    ''' display and resets the remaining-time estimate.
    ''' </summary>
    Private Sub initStatusBar()
        startTime = Date.Now
        Me.ProgressBar.Minimum = 0
        Me.ProgressBar.Maximum = 100
        lastCalculateSec = CShort(DateTime.Now.Second)
        lastCount = 0
        time = 0
    End Sub

    Private Sub resetStatusBar()
        Me.ProgressBar.Value = 0
        Me.lblProgress.Text = ""
    End Sub

    Private Sub updateStatusBar(ByVal s As String, ByVal count As Long, ByVal maxCount As Long, ByVal type As String)
        ' The start time minus now is negative. Duration below turns it positive for display.
        Dim diff As System.TimeSpan = startTime.Subtract(Date.Now)
        Dim percentage As Double
        ' The second-of-minute changes at most once per second, so the estimate is recalculated at
        ' most once per second. time is the remaining count divided by the work done in that
        ' interval. For example, maxCount 1000, count 400 and lastCount 300 give 600 / 100 = 6
        ' seconds.
        If lastCalculateSec <> CShort(DateTime.Now.Second) Then
            lastCalculateSec = CShort(DateTime.Now.Second)
            If count <> lastCount Then time = (maxCount - count) / Math.Abs(count - lastCount)
            lastCount = count
        End If

        ' count must lie between 0 and maxCount, and maxCount must be above 0, so the bar value
        ' stays within 0 to 100.
        percentage = CDbl(count / maxCount)
        Me.ProgressBar.Value = CInt(percentage * 100)
        If chkShowUpdateStatus.Checked = True Then
            ' Values in between are lowered by 0.01%, so a nearly finished run such as 0.99996
            ' shows 99.99% instead of rounding to 100.00%. Values below 0.0001 are left as they
            ' are so they never turn negative, and exactly 1 still shows 100.00%.
            If percentage < 0.0001 Or percentage = 1 Then
                Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percentage, 2) & "]"
            Else
                Me.lblProgress.Text = s & count & "/" & maxCount & " " & type & " [" & FormatPercent(percentage - 0.0001, 2) & "]"
            End If
            Me.lblProgress.Text = Me.lblProgress.Text & " [剩餘時間: "
            ' Splits the remaining seconds into hh:mm:ss. For example, 3725 gives floor(3725/3600)
            ' = 1, floor(125/60) = 2 and 125 Mod 60 = 5, which shows as 01:02:05.
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor(time / 3600), "00") & ":"
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor((time Mod 3600) / 60), "00") & ":"
            Me.lblProgress.Text = Me.lblProgress.Text & Format(Math.Floor((time Mod 3600) Mod 60), "00") & "]"

            Dim total As String = diff.Duration.ToString
            ' Removing the last eight characters drops the point and seven fraction digits of the
            ' default TimeSpan text, which leaves whole seconds.
            Me.lblProgress.Text = Me.lblProgress.Text & " [總時間: " & total.Substring(0, total.Length - 8) & "]"
        Else
            Me.lblProgress.Text = ""
        End If
        Application.DoEvents()
    End Sub

    Private Sub cmdPause_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 1
        Me.tmrButton.Enabled = True
    End Sub
    Private Sub cmdPause_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.MouseLeave
        Me.tmrButton.Enabled = False
        ' Stopping the timer can leave any animation frame on the button, so the first-frame image
        ' is put back.
        Me.cmdPause.Image = Frm1.ImageListButton24.Images(3)
    End Sub
    Private Sub cmdPause_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        ' The calculation runs on this form's thread, so it cannot advance while this modal box is
        ' open. Answering Yes continues the run, and No sets cancelGeneration.
        If MsgBox("計算暫停! 你要繼續嗎?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "計算暫停") = MsgBoxResult.No Then cancelGeneration = True
    End Sub
    Private Sub cmdCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 2
        Me.tmrButton.Enabled = True
    End Sub
    Private Sub cmdCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseLeave
        Me.tmrButton.Enabled = False
        Me.cmdCancel.Image = Frm1.ImageListButton24.Images(11)
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Only sets the flag. The window stays open, unlike Exit.
        cancelGeneration = True
    End Sub
    Private Sub cmdExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 3
        Me.tmrButton.Enabled = True
    End Sub
    Private Sub cmdExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseLeave
        Me.tmrButton.Enabled = False
        Me.cmdExit.Image = Frm1.ImageListButton24.Images(6)
    End Sub
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closing raises Closed, which enables Frm2 again.
        Me.Close()
    End Sub
End Class
