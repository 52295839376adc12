' Shows a statistics window over another form, then runs one of two consecutive-sum statistics
' once the window is visible. Instance1 and Instance2 must be called before the form loads,
' because Load reads Frm1's position and disables Frm2, and Closed re-enables Frm2. The tick
' handler cycles a chosen button through four images from Frm1's image lists. showSourceSelect
' redraws one draw's seven ball images, lighting the flagged ones.
Partial Public Class frm15Statistic
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public WithEvents lblPercent9_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent8_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent7_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent5_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent15_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent10_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent11_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent12_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent13_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent14_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent1_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent2_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent3_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent4_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent6_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent0_2 As System.Windows.Forms.Label
    Public WithEvents lblPercent0 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Frm1 supplies the position used for centering in Load and the image lists used by
    ''' tmrButton_Tick.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    ''' <summary>
    ''' Frm2 is disabled while this window is open and re-enabled when it closes.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmFilter)
        Frm2 = frm
    End Sub

    ' Form Start
    Private Sub frm15Statistic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centers horizontally over Frm1. For example, Frm1.Left 100, Frm1.Width 800 and Me.Width
        ' 400 give 100 + 400 - 200 = 300. The division yields a Double, which is rounded to an
        ' integer on assignment.
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)
        ' Right is computed from the Left just set, so a window pushed past either edge of the
        ' primary screen is centered on that screen instead.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = (Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2)

        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = (Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2)

        ' The window is not on screen until Load returns, so the statistics below are posted to run
        ' after it, with the window visible while they fill in.
        Me.Show()
        ' Keeps Frm2 from taking input until frm15Statistic_Closed re-enables it.
        Frm2.Enabled = False

        ' A compareType other than these two captions leaves the labels unchanged and schedules no
        ' statistic.
        Select Case compareType
            Case "連續總和大小統計"
                lblA.Text = "最高連續小記錄: "
                lblB.Text = "最高連續大記錄: "
                lblMaxCount.Text = "最多出現次數: "
                btnSumPercentage.Text = "小%"
                btnSumPercentage_2.Text = "大%"
                Me.BeginInvoke(New MethodInvoker(AddressOf sumSmallLargeStatistic))

            Case "連續總和雙單統計"
                lblA.Text = "最高連續雙記錄: "
                lblB.Text = "最高連續單記錄: "
                lblMaxCount.Text = "最多出現次數: "
                btnSumPercentage.Text = "雙%"
                btnSumPercentage_2.Text = "單%"
                Me.BeginInvoke(New MethodInvoker(AddressOf sumEvenOddStatistic))

        End Select


    End Sub
    ' End

    Private Sub frm15Statistic_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        ' Undoes the disabling done in Load, so Frm2 accepts input again once this window is gone.
        Frm2.Enabled = True
        buttonToResume.Enabled = True

    End Sub

    Private Sub tmrButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrButton.Tick


        ' animationButtonSelect picks the button: 1 for pause, 2 for cancel, 3 for exit. Other
        ' values change no image, but the counter below still advances.
        Select Case animationButtonSelect
            Case 1 ' cmdPause
                ' Each count picks a different image list, with a fixed index per button: 3 for
                ' pause, 11 for cancel, 6 for exit.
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
            Case 2 ' cmdCancel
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
            Case 3 ' cmdExit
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

        End Select

        ' The counter runs 1, 2, 3, 4, 1. A value below 4 is incremented and any larger value
        ' resets to 1. A value outside 1 to 4 changes no image on that tick.
        If animationButtonCount < 4 Then
            animationButtonCount += 1
        Else
            animationButtonCount = 1
        End If

        ' Processes pending window messages so the new image paints even while other work is
        ' running.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads row draw of inputArray, columns 1 to 7, one per ball image. Flags f1 to f7 choose
    ''' which balls are lit.
    ''' </summary>
    Private Sub showSourceSelect(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal f7 As Boolean)
        ' Show the draw source

        If chkShowBallEffect.Checked Then
            ' All seven images are switched off first so that highlights from a previously shown
            ' draw don't remain. The following pass then lights only the flagged ones.
            Call showImage(imgS1, inputArray(draw, 1), "off")
            Call showImage(imgS2, inputArray(draw, 2), "off")
            Call showImage(imgS3, inputArray(draw, 3), "off")
            Call showImage(imgS4, inputArray(draw, 4), "off")
            Call showImage(imgS5, inputArray(draw, 5), "off")
            Call showImage(imgS6, inputArray(draw, 6), "off")
            Call showImage(imgS7, inputArray(draw, 7), "off")


            If f1 Then Call showImage(imgS1, inputArray(draw, 1), "on")
            If f2 Then Call showImage(imgS2, inputArray(draw, 2), "on")
            If f3 Then Call showImage(imgS3, inputArray(draw, 3), "on")
            If f4 Then Call showImage(imgS4, inputArray(draw, 4), "on")
            If f5 Then Call showImage(imgS5, inputArray(draw, 5), "on")
            If f6 Then Call showImage(imgS6, inputArray(draw, 6), "on")
            If f7 Then Call showImage(imgS7, inputArray(draw, 7), "on")

            ' Lets the redrawn images paint before the caller continues.
            Application.DoEvents()
        End If

    End Sub


End Class
