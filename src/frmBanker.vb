''' <summary>
''' Lets the user pick up to five banker balls from 1 to 49 and hands them to the main frmMark6
''' form. The balls can be clicked one by one or drawn at random by the computer. Every checkbox
''' change goes through BallClick, which keeps TotalBanker, bankerStatus, the ball image and the OK
''' button in step; resetButton and CompGenBanker drive that same path by setting Checked in code.
''' On OK the picks are written into frmMark6.BankerArray as a count followed by the ball numbers in
''' ascending order, then frmMark6.genBankerResult runs and the form closes. Instance must be called
''' before the form loads, because Load positions the form using that reference, while image lists,
''' ball availability and results all go through the default frmMark6 instance.
''' </summary>
Public Class frmBanker
    ''' <summary>
    ''' Highest ball number. It bounds the scan in btnOK_Click, and bankerStatus is sized so that
    ''' index 49 is valid.
    ''' </summary>
    Const FULL As Byte = 49
    ''' <summary>
    ''' Set only by Instance and read only by frmBanker_Load for centering. If Instance was not
    ''' called first, Load fails on a Nothing reference.
    ''' </summary>
    Dim Frm1 As frmMark6
    ''' <summary>
    ''' Animation frame, cycling 1, 2, 3, 4, 1. Each MouseEnter handler resets it to 1 so every
    ''' hover starts on the first frame.
    ''' </summary>
    Dim animationButtonCount As Int16
    ''' <summary>
    ''' Selects which button tmrButton_Tick animates: 1 is OK, 2 is Reset, 3 is Cancel. Any other
    ''' value changes no image, but the frame counter still advances.
    ''' </summary>
    Dim animationButtonSelect As Int16
    ''' <summary>
    ''' Taken from frmMark6 in Load. Image n-1 is the picture for ball n when it is checked.
    ''' </summary>
    Dim imageButtonOn As ImageList
    ''' <summary>
    ''' Image n-1 is the picture for ball n when it is unchecked. resetButton uses it to paint all
    ''' 49 balls.
    ''' </summary>
    Dim imageButtonOff As ImageList
    ''' <summary>
    ''' Number of balls currently checked, kept by BallClick and never above 5 once a call finishes.
    ''' btnOK_Click copies it into BankerArray(0).
    ''' </summary>
    Dim TotalBanker As Byte = 0
    ''' <summary>
    ''' A VB upper bound of 50 gives entries 0 to 50. Entry n is True while ball n is picked;
    ''' entries 0 and 50 are never set True.
    ''' </summary>
    Dim bankerStatus(50) As Boolean
    ''' <summary>
    ''' Must be called before the form is shown, since frmBanker_Load reads Frm1's position and
    ''' size.
    ''' </summary>
    Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    ''' <summary>
    ''' Raised on every close, whether it comes from Cancel or from the Close at the end of
    ''' btnOK_Click. Either way the option is unchecked and the tab control is re-enabled on the
    ''' default frmMark6 instance.
    ''' </summary>
    Private Sub frmBanker_closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        frmMark6.optBanker.Checked = False
        frmMark6.tabMark6.Enabled = True
    End Sub

    Private Sub frmBanker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres the form horizontally over Frm1. Example: Frm1.Left 100 and Width 800 with this
        ' form 400 wide gives 100 + 400 - 200 = 300.
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)

        ' If the centred position starts left of x = 1 or runs past the primary screen's right
        ' edge, the form is centred on the primary screen instead. Example: a screen 1920 wide and
        ' a form 400 wide gives Left 760.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = (Screen.PrimaryScreen.Bounds.Width / 2) - (Me.Width / 2)

        ' Same centring rule vertically: first over Frm1, then on the primary screen if the form
        ' would start above y = 1 or end below its bottom edge.
        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)

        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = (Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2)

        Me.Show()
        ' Both image lists must be in place before resetButton runs below, which reads
        ' imageButtonOff, and before any BallClick, which reads both lists.
        imageButtonOn = frmMark6.imageButtonOn
        imageButtonOff = frmMark6.imageButtonOff
        ' Zeroes BankerArray so that slots beyond the picked balls read 0 after btnOK_Click fills
        ' only the first TotalBanker + 1 entries.
        Array.Clear(frmMark6.BankerArray, 0, frmMark6.BankerArray.Length)
        Call resetButton()
    End Sub
    ''' <summary>
    ''' Each of the 49 checkbox handlers passes its own ball number and checkbox to BallClick. They
    ''' fire for user clicks and for Checked changes made in code alike.
    ''' </summary>
    Private Sub chkBall1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall1.CheckedChanged
        Call BallClick(1, chkBall1)
    End Sub
    Private Sub chkBall2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall2.CheckedChanged
        Call BallClick(2, chkBall2)
    End Sub
    Private Sub chkBall3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall3.CheckedChanged
        Call BallClick(3, chkBall3)
    End Sub
    Private Sub chkBall4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall4.CheckedChanged
        Call BallClick(4, chkBall4)
    End Sub
    Private Sub chkBall5_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall5.CheckedChanged
        Call BallClick(5, chkBall5)
    End Sub

    Private Sub chkBall6_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall6.CheckedChanged
        Call BallClick(6, chkBall6)
    End Sub
    Private Sub chkBall7_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall7.CheckedChanged
        Call BallClick(7, chkBall7)
    End Sub
    Private Sub chkBall8_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall8.CheckedChanged
        Call BallClick(8, chkBall8)
    End Sub
    Private Sub chkBall9_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall9.CheckedChanged
        Call BallClick(9, chkBall9)
    End Sub
    ''' <summary>
    ''' Named differently from its neighbours but does the same job: it forwards ball 10 to
    ''' BallClick.
    ''' </summary>
    Private Sub chkBall10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBall10.CheckedChanged
        Call BallClick(10, chkBall10)
    End Sub
    Private Sub chkBall11_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall11.CheckedChanged
        Call BallClick(11, chkBall11)
    End Sub
    Private Sub chkBall12_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall12.CheckedChanged
        Call BallClick(12, chkBall12)
    End Sub


    Private Sub chkBall13_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall13.CheckedChanged
        Call BallClick(13, chkBall13)
    End Sub
    Private Sub chkBall14_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall14.CheckedChanged
        Call BallClick(14, chkBall14)
    End Sub
    Private Sub chkBall15_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall15.CheckedChanged
        Call BallClick(15, chkBall15)
    End Sub
    Private Sub chkBall16_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall16.CheckedChanged
        Call BallClick(16, chkBall16)
    End Sub
    Private Sub chkBall17_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall17.CheckedChanged
        Call BallClick(17, chkBall17)
    End Sub
    Private Sub chkBall18_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall18.CheckedChanged
        Call BallClick(18, chkBall18)
    End Sub
    Private Sub chkBall19_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall19.CheckedChanged
        Call BallClick(19, chkBall19)
    End Sub
    Private Sub chkBall20_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall20.CheckedChanged
        Call BallClick(20, chkBall20)
    End Sub
    Private Sub chkBall21_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall21.CheckedChanged
        Call BallClick(21, chkBall21)
    End Sub


    Private Sub chkBall22_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall22.CheckedChanged
        Call BallClick(22, chkBall22)
    End Sub
    Private Sub chkBall23_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall23.CheckedChanged
        Call BallClick(23, chkBall23)
    End Sub
    ''' <summary>
    ''' Forwards ball 24 to BallClick, like the other handlers despite its different name.
    ''' </summary>
    Private Sub chkBall24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBall24.CheckedChanged
        Call BallClick(24, chkBall24)
    End Sub
    Private Sub chkBall25_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall25.CheckedChanged
        Call BallClick(25, chkBall25)
    End Sub
    Private Sub chkBall26_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall26.CheckedChanged
        Call BallClick(26, chkBall26)
    End Sub
    Private Sub chkBall27_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall27.CheckedChanged
        Call BallClick(27, chkBall27)
    End Sub
    Private Sub chkBall28_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall28.CheckedChanged
        Call BallClick(28, chkBall28)
    End Sub
    Private Sub chkBall29_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall29.CheckedChanged
        Call BallClick(29, chkBall29)
    End Sub
    Private Sub chkBall30_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall30.CheckedChanged
        Call BallClick(30, chkBall30)
    End Sub

    Private Sub chkBall31_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall31.CheckedChanged
        Call BallClick(31, chkBall31)
    End Sub
    Private Sub chkBall32_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall32.CheckedChanged
        Call BallClick(32, chkBall32)
    End Sub
    Private Sub chkBall33_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall33.CheckedChanged
        Call BallClick(33, chkBall33)
    End Sub
    Private Sub chkBall34_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall34.CheckedChanged
        Call BallClick(34, chkBall34)
    End Sub
    Private Sub chkBall35_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall35.CheckedChanged
        Call BallClick(35, chkBall35)
    End Sub
    Private Sub chkBall36_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall36.CheckedChanged
        Call BallClick(36, chkBall36)
    End Sub
    Private Sub chkBall37_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall37.CheckedChanged
        Call BallClick(37, chkBall37)
    End Sub
    Private Sub chkBall38_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall38.CheckedChanged
        Call BallClick(38, chkBall38)
    End Sub
    Private Sub chkBall39_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall39.CheckedChanged
        Call BallClick(39, chkBall39)
    End Sub
    Private Sub chkBall40_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall40.CheckedChanged
        Call BallClick(40, chkBall40)
    End Sub
    Private Sub chkBall41_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall41.CheckedChanged
        Call BallClick(41, chkBall41)
    End Sub

    Private Sub chkBall42_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall42.CheckedChanged
        Call BallClick(42, chkBall42)
    End Sub
    Private Sub chkBall43_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall43.CheckedChanged
        Call BallClick(43, chkBall43)
    End Sub
    Private Sub chkBall44_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall44.CheckedChanged
        Call BallClick(44, chkBall44)
    End Sub
    Private Sub chkBall45_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall45.CheckedChanged
        Call BallClick(45, chkBall45)
    End Sub
    Private Sub chkBall46_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall46.CheckedChanged
        Call BallClick(46, chkBall46)
    End Sub
    Private Sub chkBall47_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall47.CheckedChanged
        Call BallClick(47, chkBall47)
    End Sub
    Private Sub chkBall48_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall48.CheckedChanged
        Call BallClick(48, chkBall48)
    End Sub


    Private Sub chkBall49_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall49.CheckedChanged
        Call BallClick(49, chkBall49)
    End Sub
    ''' <summary>
    ''' Runs after a box's Checked value has already changed, so C.Checked is the new state. Ball n
    ''' maps to image n-1 in both image lists and to bankerStatus(n). When the limit is hit, this
    ''' method calls itself again through C.Checked = False.
    ''' </summary>
    Private Sub BallClick(ByRef n As Int16, ByRef C As Windows.Forms.CheckBox)
        If C.Checked Then
            ' Up to five balls are accepted. A sixth check takes the Else branch and is undone.
            If TotalBanker < 5 Then
                ' Example: ball 7 shows imageButtonOn image 6. The count rises and OK becomes
                ' clickable because at least one ball is now picked.
                C.Image = imageButtonOn.Images.Item(n - 1)
                TotalBanker += 1
                bankerStatus(n) = True
                btnOK.Enabled = True
            Else
                ' Shows the current count in the warning. TotalBanker is still 5 at this point,
                ' because the increment comes on the next line.
                MsgBox("你不能選超過" & CStr(TotalBanker) & "個心水做膽號碼!", MsgBoxStyle.Exclamation, "提示")
                TotalBanker += 1
                bankerStatus(n) = False
                ' Raises CheckedChanged again, which re-enters BallClick through the unchecked
                ' branch before this call finishes.
                C.Checked = False
            End If
        ElseIf C.Checked = False Then
            C.Image = imageButtonOff.Images.Item(n - 1)
            TotalBanker -= 1
            bankerStatus(n) = False
            ' OK is disabled once nothing is picked, so btnOK_Click can only run with at least one
            ' ball.
            If TotalBanker = 0 Then
                btnOK.Enabled = False
            End If
        End If
        ' Runs on every call. During the over-limit undo it runs twice, first in the inner call
        ' and then here, and both times it shows the same count.
        grpBanker.Text = "請選擇心水做膽號碼 (總數: " & CStr(TotalBanker) & ")"
    End Sub

    ''' <summary>
    ''' Each tick gives the hovered button the next frame. Frames 1 to 4 take the same image index
    ''' from ImageListButton24, 22, 20 and 18 in turn: index 4 for OK, 7 for Reset and 0 for Cancel.
    ''' </summary>
    Private Sub tmrButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrButton.Tick
        If animationButtonSelect = 1 Then
            Select Case animationButtonCount
                Case 1
                    btnOK.Image = frmMark6.ImageListButton24.Images.Item(4)
                Case 2
                    btnOK.Image = frmMark6.ImageListButton22.Images.Item(4)
                Case 3
                    btnOK.Image = frmMark6.ImageListButton20.Images.Item(4)
                Case 4
                    btnOK.Image = frmMark6.ImageListButton18.Images.Item(4)

            End Select
        ElseIf animationButtonSelect = 2 Then
            Select Case animationButtonCount
                Case 1
                    btnReset.Image = frmMark6.ImageListButton24.Images.Item(7)
                Case 2
                    btnReset.Image = frmMark6.ImageListButton22.Images.Item(7)
                Case 3
                    btnReset.Image = frmMark6.ImageListButton20.Images.Item(7)
                Case 4
                    btnReset.Image = frmMark6.ImageListButton18.Images.Item(7)

            End Select
        ElseIf animationButtonSelect = 3 Then
            Select Case animationButtonCount
                Case 1
                    btnCancel.Image = frmMark6.ImageListButton24.Images.Item(0)
                Case 2
                    btnCancel.Image = frmMark6.ImageListButton22.Images.Item(0)
                Case 3
                    btnCancel.Image = frmMark6.ImageListButton20.Images.Item(0)
                Case 4
                    btnCancel.Image = frmMark6.ImageListButton18.Images.Item(0)

            End Select
        End If
        ' Wraps the frame counter. Example: after frame 4 is drawn the counter goes back to 1, so
        ' the next tick shows the ImageListButton24 image again.
        If animationButtonCount < 4 Then
            animationButtonCount += 1
        Else
            animationButtonCount = 1
        End If
    End Sub
    ''' <summary>
    ''' Starts the Reset animation from frame 1. The single shared timer means only one button
    ''' animates at a time.
    ''' </summary>
    Private Sub btnReset_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 2
        tmrButton.Enabled = True

    End Sub
    ''' <summary>
    ''' Stops the timer and puts back the frame-1 image, so the button never stays on a later frame
    ''' after the mouse leaves.
    ''' </summary>
    Private Sub btnReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.MouseLeave
        tmrButton.Enabled = False
        btnReset.Image = frmMark6.ImageListButton24.Images.Item(7)
    End Sub
    ''' <summary>
    ''' Clears every pick and reapplies ball availability without closing the form.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Call resetButton()
    End Sub
    ''' <summary>
    ''' Starts the Cancel animation from frame 1.
    ''' </summary>
    Private Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 3
        tmrButton.Enabled = True
    End Sub
    Private Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        ' Stops the animation and restores Cancel's frame-1 image.
        tmrButton.Enabled = False
        btnCancel.Image = frmMark6.ImageListButton24.Images.Item(0)
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Resets the option's colour on the default frmMark6 instance. Closing then runs
        ' frmBanker_closed, which unchecks that option and re-enables the tab control.
        frmMark6.optBanker.BackColor = SystemColors.Control
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the OK animation from frame 1.
    ''' </summary>
    Private Sub btnOK_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 1
        tmrButton.Enabled = True
    End Sub

    Private Sub btnOK_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.MouseLeave
        ' Stops the animation and restores OK's frame-1 image.
        tmrButton.Enabled = False
        btnOK.Image = frmMark6.ImageListButton24.Images.Item(4)
    End Sub
    ''' <summary>
    ''' Packs the picks into frmMark6.BankerArray: slot 0 holds the count, and slots 1 onwards hold
    ''' the ball numbers in ascending order.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim totalBankerNumber As Byte
        ' The next free slot in BankerArray. It starts at 1 because slot 0 is the count.
        Dim bankerCount As Byte = 1
        frmMark6.BankerArray(0) = TotalBanker
        ' Scans balls 1 to FULL in order, so the output is always sorted whatever order the balls
        ' were clicked in.
        For totalBankerNumber = 1 To FULL
            If bankerStatus(totalBankerNumber) Then
                ' Example: picks 42, 3 and 17 give BankerArray(0..3) = 3, 3, 17, 42, and the rest
                ' stays 0 from the clear in Load.
                frmMark6.BankerArray(bankerCount) = totalBankerNumber
                bankerCount += 1
            End If
        Next
        ' The form is hidden before genBankerResult runs and closed only after it returns. Closing
        ' then raises frmBanker_closed as well.
        Me.Hide()
        frmMark6.genBankerResult()
        Close()
    End Sub
    ''' <summary>
    ''' Returns the form to a no-picks state. The order matters: status is cleared and images reset
    ''' first, then boxes are unchecked, then unavailable balls are disabled, and finally the count
    ''' is forced to zero.
    ''' </summary>
    Private Sub resetButton()
        'reset the array
        Array.Clear(bankerStatus, 0, bankerStatus.Length)
        ' Paints every ball with its off image, whether or not it is checked. This covers balls
        ' whose uncheck below raises no event because they were already unchecked.
        chkBall1.Image = imageButtonOff.Images.Item(0)
        chkBall2.Image = imageButtonOff.Images.Item(1)
        chkBall3.Image = imageButtonOff.Images.Item(2)
        chkBall4.Image = imageButtonOff.Images.Item(3)
        chkBall5.Image = imageButtonOff.Images.Item(4)
        chkBall6.Image = imageButtonOff.Images.Item(5)
        chkBall7.Image = imageButtonOff.Images.Item(6)
        chkBall8.Image = imageButtonOff.Images.Item(7)
        chkBall9.Image = imageButtonOff.Images.Item(8)
        chkBall10.Image = imageButtonOff.Images.Item(9)
        chkBall11.Image = imageButtonOff.Images.Item(10)
        chkBall12.Image = imageButtonOff.Images.Item(11)
        chkBall13.Image = imageButtonOff.Images.Item(12)
        chkBall14.Image = imageButtonOff.Images.Item(13)
        chkBall15.Image = imageButtonOff.Images.Item(14)
        chkBall16.Image = imageButtonOff.Images.Item(15)
        chkBall17.Image = imageButtonOff.Images.Item(16)
        chkBall18.Image = imageButtonOff.Images.Item(17)
        chkBall19.Image = imageButtonOff.Images.Item(18)
        chkBall20.Image = imageButtonOff.Images.Item(19)
        chkBall21.Image = imageButtonOff.Images.Item(20)
        chkBall22.Image = imageButtonOff.Images.Item(21)
        chkBall23.Image = imageButtonOff.Images.Item(22)
        chkBall24.Image = imageButtonOff.Images.Item(23)
        chkBall25.Image = imageButtonOff.Images.Item(24)
        chkBall26.Image = imageButtonOff.Images.Item(25)
        chkBall27.Image = imageButtonOff.Images.Item(26)
        chkBall28.Image = imageButtonOff.Images.Item(27)
        chkBall29.Image = imageButtonOff.Images.Item(28)
        chkBall30.Image = imageButtonOff.Images.Item(29)
        chkBall31.Image = imageButtonOff.Images.Item(30)
        chkBall32.Image = imageButtonOff.Images.Item(31)
        chkBall33.Image = imageButtonOff.Images.Item(32)
        chkBall34.Image = imageButtonOff.Images.Item(33)
        chkBall35.Image = imageButtonOff.Images.Item(34)
        chkBall36.Image = imageButtonOff.Images.Item(35)
        chkBall37.Image = imageButtonOff.Images.Item(36)
        chkBall38.Image = imageButtonOff.Images.Item(37)
        chkBall39.Image = imageButtonOff.Images.Item(38)
        chkBall40.Image = imageButtonOff.Images.Item(39)
        chkBall41.Image = imageButtonOff.Images.Item(40)
        chkBall42.Image = imageButtonOff.Images.Item(41)
        chkBall43.Image = imageButtonOff.Images.Item(42)
        chkBall44.Image = imageButtonOff.Images.Item(43)
        chkBall45.Image = imageButtonOff.Images.Item(44)
        chkBall46.Image = imageButtonOff.Images.Item(45)
        chkBall47.Image = imageButtonOff.Images.Item(46)
        chkBall48.Image = imageButtonOff.Images.Item(47)
        chkBall49.Image = imageButtonOff.Images.Item(48)
        ' Boxes that were checked raise CheckedChanged here, so BallClick lowers TotalBanker and
        ' may disable OK. Boxes that were already unchecked raise nothing.
        chkBall1.Checked = False
        chkBall2.Checked = False
        chkBall3.Checked = False
        chkBall4.Checked = False
        chkBall5.Checked = False
        chkBall6.Checked = False
        chkBall7.Checked = False
        chkBall8.Checked = False
        chkBall9.Checked = False
        chkBall10.Checked = False
        chkBall11.Checked = False
        chkBall12.Checked = False
        chkBall13.Checked = False
        chkBall14.Checked = False
        chkBall15.Checked = False
        chkBall16.Checked = False
        chkBall17.Checked = False
        chkBall18.Checked = False
        chkBall19.Checked = False
        chkBall20.Checked = False
        chkBall21.Checked = False
        chkBall22.Checked = False
        chkBall23.Checked = False
        chkBall24.Checked = False
        chkBall25.Checked = False
        chkBall26.Checked = False
        chkBall27.Checked = False
        chkBall28.Checked = False
        chkBall29.Checked = False
        chkBall30.Checked = False
        chkBall31.Checked = False
        chkBall32.Checked = False
        chkBall33.Checked = False
        chkBall34.Checked = False
        chkBall35.Checked = False
        chkBall36.Checked = False
        chkBall37.Checked = False
        chkBall38.Checked = False
        chkBall39.Checked = False
        chkBall40.Checked = False
        chkBall41.Checked = False
        chkBall42.Checked = False
        chkBall43.Checked = False
        chkBall44.Checked = False
        chkBall45.Checked = False
        chkBall46.Checked = False
        chkBall47.Checked = False
        chkBall48.Checked = False
        chkBall49.Checked = False

        ' A False entry in frmMark6.BallsArray disables that ball's box. CompGenBanker then skips
        ' it too, because checkButtonStatus requires the box to be enabled.
        If frmMark6.BallsArray(1) = False Then chkBall1.Enabled = False
        If frmMark6.BallsArray(2) = False Then chkBall2.Enabled = False
        If frmMark6.BallsArray(3) = False Then chkBall3.Enabled = False
        If frmMark6.BallsArray(4) = False Then chkBall4.Enabled = False
        If frmMark6.BallsArray(5) = False Then chkBall5.Enabled = False
        If frmMark6.BallsArray(6) = False Then chkBall6.Enabled = False
        If frmMark6.BallsArray(7) = False Then chkBall7.Enabled = False
        If frmMark6.BallsArray(8) = False Then chkBall8.Enabled = False
        If frmMark6.BallsArray(9) = False Then chkBall9.Enabled = False
        If frmMark6.BallsArray(10) = False Then chkBall10.Enabled = False

        If frmMark6.BallsArray(11) = False Then chkBall11.Enabled = False
        If frmMark6.BallsArray(12) = False Then chkBall12.Enabled = False
        If frmMark6.BallsArray(13) = False Then chkBall13.Enabled = False
        If frmMark6.BallsArray(14) = False Then chkBall14.Enabled = False
        If frmMark6.BallsArray(15) = False Then chkBall15.Enabled = False
        If frmMark6.BallsArray(16) = False Then chkBall16.Enabled = False
        If frmMark6.BallsArray(17) = False Then chkBall17.Enabled = False
        If frmMark6.BallsArray(18) = False Then chkBall18.Enabled = False
        If frmMark6.BallsArray(19) = False Then chkBall19.Enabled = False
        If frmMark6.BallsArray(20) = False Then chkBall20.Enabled = False

        If frmMark6.BallsArray(21) = False Then chkBall21.Enabled = False
        If frmMark6.BallsArray(22) = False Then chkBall22.Enabled = False
        If frmMark6.BallsArray(23) = False Then chkBall23.Enabled = False
        If frmMark6.BallsArray(24) = False Then chkBall24.Enabled = False
        If frmMark6.BallsArray(25) = False Then chkBall25.Enabled = False
        If frmMark6.BallsArray(26) = False Then chkBall26.Enabled = False
        If frmMark6.BallsArray(27) = False Then chkBall27.Enabled = False
        If frmMark6.BallsArray(28) = False Then chkBall28.Enabled = False
        If frmMark6.BallsArray(29) = False Then chkBall29.Enabled = False
        If frmMark6.BallsArray(30) = False Then chkBall30.Enabled = False

        If frmMark6.BallsArray(31) = False Then chkBall31.Enabled = False
        If frmMark6.BallsArray(32) = False Then chkBall32.Enabled = False
        If frmMark6.BallsArray(33) = False Then chkBall33.Enabled = False
        If frmMark6.BallsArray(34) = False Then chkBall34.Enabled = False
        If frmMark6.BallsArray(35) = False Then chkBall35.Enabled = False
        If frmMark6.BallsArray(36) = False Then chkBall36.Enabled = False
        If frmMark6.BallsArray(37) = False Then chkBall37.Enabled = False
        If frmMark6.BallsArray(38) = False Then chkBall38.Enabled = False
        If frmMark6.BallsArray(39) = False Then chkBall39.Enabled = False
        If frmMark6.BallsArray(40) = False Then chkBall40.Enabled = False

        If frmMark6.BallsArray(41) = False Then chkBall41.Enabled = False
        If frmMark6.BallsArray(42) = False Then chkBall42.Enabled = False
        If frmMark6.BallsArray(43) = False Then chkBall43.Enabled = False
        If frmMark6.BallsArray(44) = False Then chkBall44.Enabled = False
        If frmMark6.BallsArray(45) = False Then chkBall45.Enabled = False
        If frmMark6.BallsArray(46) = False Then chkBall46.Enabled = False
        If frmMark6.BallsArray(47) = False Then chkBall47.Enabled = False
        If frmMark6.BallsArray(48) = False Then chkBall48.Enabled = False
        If frmMark6.BallsArray(49) = False Then chkBall49.Enabled = False
        ' Forces the count to zero after the unchecks, whatever value the event path left behind.
        TotalBanker = 0
    End Sub

    ''' <summary>
    ''' Passing 0 makes CompGenBanker choose a random count from 1 to 5.
    ''' </summary>
    Private Sub btnCompGenBanker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker.Click
        CompGenBanker(0)
    End Sub

    ''' <summary>
    ''' This button and the next four ask for exactly 1, 2, 3, 4 or 5 random balls.
    ''' </summary>
    Private Sub btnCompGenBanker1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker1.Click
        CompGenBanker(1)
    End Sub

    Private Sub btnCompGenBanker2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker2.Click
        CompGenBanker(2)
    End Sub

    Private Sub btnCompGenBanker3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker3.Click
        CompGenBanker(3)
    End Sub

    Private Sub btnCompGenBanker4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker4.Click
        CompGenBanker(4)
    End Sub

    Private Sub btnCompGenBanker5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompGenBanker5.Click
        CompGenBanker(5)
    End Sub

    ''' <summary>
    ''' Returns True only when ball ballNumber is not already picked and its box is enabled. Numbers
    ''' outside 1 to 49 match no Case and return False.
    ''' </summary>
    Private Function checkButtonStatus(ByVal ballNumber As Byte) As Boolean
        Dim button1 As Boolean = False
        ' Each Case pairs bankerStatus(n) with chkBalln. The two must refer to the same ball, or
        ' random picks could land on taken or disabled balls.
        Select Case ballNumber
            Case 1
                If bankerStatus(1) = False And chkBall1.Enabled Then button1 = True
            Case 2
                If bankerStatus(2) = False And chkBall2.Enabled Then button1 = True
            Case 3
                If bankerStatus(3) = False And chkBall3.Enabled Then button1 = True
            Case 4
                If bankerStatus(4) = False And chkBall4.Enabled Then button1 = True
            Case 5
                If bankerStatus(5) = False And chkBall5.Enabled Then button1 = True
            Case 6
                If bankerStatus(6) = False And chkBall6.Enabled Then button1 = True
            Case 7
                If bankerStatus(7) = False And chkBall7.Enabled Then button1 = True
            Case 8
                If bankerStatus(8) = False And chkBall8.Enabled Then button1 = True
            Case 9
                If bankerStatus(9) = False And chkBall9.Enabled Then button1 = True
            Case 10
                If bankerStatus(10) = False And chkBall10.Enabled Then button1 = True


            Case 11
                If bankerStatus(11) = False And chkBall11.Enabled Then button1 = True
            Case 12
                If bankerStatus(12) = False And chkBall12.Enabled Then button1 = True
            Case 13
                If bankerStatus(13) = False And chkBall13.Enabled Then button1 = True
            Case 14
                If bankerStatus(14) = False And chkBall14.Enabled Then button1 = True
            Case 15
                If bankerStatus(15) = False And chkBall15.Enabled Then button1 = True
            Case 16
                If bankerStatus(16) = False And chkBall16.Enabled Then button1 = True
            Case 17
                If bankerStatus(17) = False And chkBall17.Enabled Then button1 = True
            Case 18
                If bankerStatus(18) = False And chkBall18.Enabled Then button1 = True
            Case 19
                If bankerStatus(19) = False And chkBall19.Enabled Then button1 = True
            Case 20
                If bankerStatus(20) = False And chkBall20.Enabled Then button1 = True

            Case 21
                If bankerStatus(21) = False And chkBall21.Enabled Then button1 = True
            Case 22
                If bankerStatus(22) = False And chkBall22.Enabled Then button1 = True
            Case 23
                If bankerStatus(23) = False And chkBall23.Enabled Then button1 = True
            Case 24
                If bankerStatus(24) = False And chkBall24.Enabled Then button1 = True
            Case 25
                If bankerStatus(25) = False And chkBall25.Enabled Then button1 = True
            Case 26
                If bankerStatus(26) = False And chkBall26.Enabled Then button1 = True
            Case 27
                If bankerStatus(27) = False And chkBall27.Enabled Then button1 = True
            Case 28
                If bankerStatus(28) = False And chkBall28.Enabled Then button1 = True
            Case 29
                If bankerStatus(29) = False And chkBall29.Enabled Then button1 = True
            Case 30
                If bankerStatus(30) = False And chkBall30.Enabled Then button1 = True

            Case 31
                If bankerStatus(31) = False And chkBall31.Enabled Then button1 = True
            Case 32
                If bankerStatus(32) = False And chkBall32.Enabled Then button1 = True
            Case 33
                If bankerStatus(33) = False And chkBall33.Enabled Then button1 = True
            Case 34
                If bankerStatus(34) = False And chkBall34.Enabled Then button1 = True
            Case 35
                If bankerStatus(35) = False And chkBall35.Enabled Then button1 = True
            Case 36
                If bankerStatus(36) = False And chkBall36.Enabled Then button1 = True
            Case 37
                If bankerStatus(37) = False And chkBall37.Enabled Then button1 = True
            Case 38
                If bankerStatus(38) = False And chkBall38.Enabled Then button1 = True
            Case 39
                If bankerStatus(39) = False And chkBall39.Enabled Then button1 = True
            Case 40
                If bankerStatus(40) = False And chkBall40.Enabled Then button1 = True

            Case 41
                If bankerStatus(41) = False And chkBall41.Enabled Then button1 = True
            Case 42
                If bankerStatus(42) = False And chkBall42.Enabled Then button1 = True
            Case 43
                If bankerStatus(43) = False And chkBall43.Enabled Then button1 = True
            Case 44
                If bankerStatus(44) = False And chkBall44.Enabled Then button1 = True
            Case 45
                If bankerStatus(45) = False And chkBall45.Enabled Then button1 = True
            Case 46
                If bankerStatus(46) = False And chkBall46.Enabled Then button1 = True
            Case 47
                If bankerStatus(47) = False And chkBall47.Enabled Then button1 = True
            Case 48
                If bankerStatus(48) = False And chkBall48.Enabled Then button1 = True
            Case 49
                If bankerStatus(49) = False And chkBall49.Enabled Then button1 = True
        End Select
        Return button1
    End Function

    ''' <summary>
    ''' Draws totalNumber distinct, enabled balls at random by checking their boxes, so all
    ''' bookkeeping happens in BallClick exactly as if the user had clicked.
    ''' </summary>
    Private Sub CompGenBanker(ByVal totalNumber As Byte)
        Dim currentNumber As Byte = 0
        Dim rnd1 As Byte
        ' Seeds Rnd from the system timer, so repeated runs give different draws.
        Randomize()
        ' Rnd returns a value in [0, 1), so Int(Rnd * 5) is 0 to 4 and the count is 1 to 5.
        ' Example: Rnd 0.73 gives Int(3.65) + 1 = 4.
        If totalNumber = 0 Then totalNumber = CByte(Int(Rnd() * 5) + 1)
        ' Clears any manual picks first, so the random count is never added to existing picks and
        ' never runs into BallClick's limit of five.
        Call resetButton()
        ' Stops only after totalNumber successful picks. At least totalNumber balls must therefore
        ' be enabled, or the loop never finishes.
        Do While currentNumber < totalNumber
            ' Maps Rnd to 1 to 49. Example: Rnd 0.5 gives Int(24.5) + 1 = 25.
            rnd1 = CByte(Int(Rnd() * 49) + 1)
            ' Repeated or disabled numbers are skipped and drawn again, because checkButtonStatus
            ' reads the bankerStatus entries that BallClick has just set.
            If checkButtonStatus(rnd1) Then
                Select Case rnd1
                    Case 1
                        ' Setting Checked raises CheckedChanged, so BallClick marks bankerStatus,
                        ' updates the image, the count and the caption, and enables OK.
                        chkBall1.Checked = True
                    Case 2
                        chkBall2.Checked = True
                    Case 3
                        chkBall3.Checked = True
                    Case 4
                        chkBall4.Checked = True
                    Case 5
                        chkBall5.Checked = True
                    Case 6
                        chkBall6.Checked = True
                    Case 7
                        chkBall7.Checked = True
                    Case 8
                        chkBall8.Checked = True
                    Case 9
                        chkBall9.Checked = True
                    Case 10
                        chkBall10.Checked = True
                    Case 11
                        chkBall11.Checked = True
                    Case 12
                        chkBall12.Checked = True
                    Case 13
                        chkBall13.Checked = True
                    Case 14
                        chkBall14.Checked = True
                    Case 15
                        chkBall15.Checked = True
                    Case 16
                        chkBall16.Checked = True
                    Case 17
                        chkBall17.Checked = True
                    Case 18
                        chkBall18.Checked = True
                    Case 19
                        chkBall19.Checked = True
                    Case 20
                        chkBall20.Checked = True
                    Case 21
                        chkBall21.Checked = True
                    Case 22
                        chkBall22.Checked = True
                    Case 23
                        chkBall23.Checked = True
                    Case 24
                        chkBall24.Checked = True
                    Case 25
                        chkBall25.Checked = True
                    Case 26
                        chkBall26.Checked = True
                    Case 27
                        chkBall27.Checked = True
                    Case 28
                        chkBall28.Checked = True
                    Case 29
                        chkBall29.Checked = True
                    Case 30
                        chkBall30.Checked = True
                    Case 31
                        chkBall31.Checked = True
                    Case 32
                        chkBall32.Checked = True
                    Case 33
                        chkBall33.Checked = True
                    Case 34
                        chkBall34.Checked = True
                    Case 35
                        chkBall35.Checked = True
                    Case 36
                        chkBall36.Checked = True
                    Case 37
                        chkBall37.Checked = True
                    Case 38
                        chkBall38.Checked = True
                    Case 39
                        chkBall39.Checked = True
                    Case 40
                        chkBall40.Checked = True
                    Case 41
                        chkBall41.Checked = True
                    Case 42
                        chkBall42.Checked = True
                    Case 43
                        chkBall43.Checked = True
                    Case 44
                        chkBall44.Checked = True
                    Case 45
                        chkBall45.Checked = True
                    Case 46
                        chkBall46.Checked = True
                    Case 47
                        chkBall47.Checked = True
                    Case 48
                        chkBall48.Checked = True
                    Case 49
                        chkBall49.Checked = True
                End Select
                ' Counts only accepted draws, so rejected numbers do not use up the requested
                ' total.
                currentNumber += 1
            End If
        Loop
    End Sub
End Class
