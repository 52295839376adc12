' Shows the progress of one background lottery statistic in a form that sits centred over the main
' frmMark6 window while frmFilter is disabled. Instance1 and Instance2 must run before the form
' loads, because Load reads Frm1 and Frm2 at once. Load then uses compareType to start one worker.
' Each worker pairs a BackgroundWorker with a wc object whose locker is Reset to pause and Set to
' resume. Stopping cancels each worker and Sets its locker. The showSource helpers draw up to
' seven balls of a draw, lit or unlit, from image lists owned by Frm1.
Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form

    Public Sub Instance1(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    Public Sub Instance2(ByVal frm As frmFilter)
        Frm2 = frm
    End Sub

    ''' <summary>
    ''' Each locker is Set after CancelAsync, so the cancel request is already pending when a pause
    ''' from cmdPause_Click is lifted. Frm2 is re-enabled here, so it comes back whether the form
    ''' closes through cmdExit or any other way.
    ''' </summary>
    Private Sub frmYesNoStatistic_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Me.bgwNextDrawDateStatistic.CancelAsync()
        wcNextDrawDateStatistic.locker.Set()
        Me.bgwLargeSmallStatistic.CancelAsync()
        wcLargeSmallStatistic.locker.Set()
        Me.bgwSumEvenOddStatistic.CancelAsync()
        wcSumEvenOddStatistic.locker.Set()
        Me.bgwSeparateMostStatistic.CancelAsync()
        wcSeparateMostStatistic.locker.Set()
        Me.bgwRepeatStatistic.CancelAsync()
        wcRepeatStatistic.locker.Set()

        Me.bgwFirstChanceStatistic.CancelAsync()
        wcFirstChanceStatistic.locker.Set()
        Frm2.Enabled = True
        Me.buttonToResume.Enabled = True
    End Sub

    Private Sub frmYesNoStatistic_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres the form over Frm1. If it would start left of x=1 or run past the right edge of
        ' the primary screen, it is centred on the screen instead. For example, Frm1.Left=100,
        ' Frm1.Width=400 and Width=600 give Left=0, which fails the test, so a 1920-wide screen
        ' gives Left=660.
        Left = CInt((Frm1.Left + (Frm1.Width / 2)) - (Width / 2))
        If ((Left < 1) Or (Right > Screen.PrimaryScreen.Bounds.Width)) Then
            Left = CInt((Screen.PrimaryScreen.Bounds.Width / 2) - (Width / 2))
        End If
        Top = CInt((Frm1.Top + (Frm1.Height / 2)) - (Height / 2))
        If ((Top < 1) Or (Bottom > Screen.PrimaryScreen.Bounds.Height)) Then
            Top = CInt((Screen.PrimaryScreen.Bounds.Height / 2) - (Height / 2))
        End If
        ' The form is shown before any worker starts, and Frm2 is disabled so the filter cannot
        ' change during the run.
        Me.Show()
        Frm2.Enabled = False

        ' Only one statistic starts per load. The six repeat captions share one worker and differ
        ' only in the key they pass, and the three date captions pass MONTH, DAY or BOTH. A
        ' compareType that matches no case starts nothing.
        Select Case compareType
            Case "這個過濾器設定以往中頭獎的機會?"
                ' The filter settings are read before the first-chance worker starts.
                getFilterSetting()
                StartThreadFirstChanceStatistic()
            Case "總和大小統計"
                StartThreadLargeSmallStatistic()
            Case "總和雙單統計"
                StartThreadSumEvenOddStatistic()
            Case "相隔最耐的號碼開出統計"
                StartThreadSeparateMostStatistic()
            Case "這期數內有重複頭尾號碼相距嗎?"
                StartThreadRepeatStatistic("頭尾號碼相距")
            Case "這期數內有重複頭尾段總和相距嗎?"
                StartThreadRepeatStatistic("頭尾段總和相距")
            Case "這期數內有重複總和嗎?"
                StartThreadRepeatStatistic("總和")
            Case "這期數內有重複三段相距總和嗎?"
                StartThreadRepeatStatistic("三段相距總和")
            Case "這期數內有重複總和尾數嗎?"
                StartThreadRepeatStatistic("總和尾數")
            Case "這期數內有重複特別號碼嗎?"
                StartThreadRepeatStatistic("特別號碼")
            Case "開獎月份開出統計"
                StartThreadNextDrawDateStatistic("MONTH")
            Case "開獎日期開出統計"
                StartThreadNextDrawDateStatistic("DAY")
            Case "開獎月份和日期同時開出統計"
                StartThreadNextDrawDateStatistic("BOTH")
        End Select
    End Sub

    ''' <summary>
    ''' Puts all seven balls of row draw in the off state, then switches on those whose flag is
    ''' True. Columns 1 to 7 of inputArray hold the ball numbers, and the array is only read.
    ''' </summary>
    Public Sub showSourceSelect(ByRef inputArray(,) As Int16, ByVal draw As Int16, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, ByVal f7 As Boolean)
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
    End Sub
    ''' <summary>
    ''' Switches on balls startField through endField inclusive, so 2 and 4 light balls 2, 3 and 4.
    ''' Values above 7 light nothing, a start after the end leaves all balls off, and a negative or
    ''' too-large field makes CByte throw.
    ''' </summary>
    Public Sub showSourceGroup(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal startField As Int16, ByVal endField As Int16)
        showImage(imgS1, inputArray(draw, 1), "off")
        showImage(imgS2, inputArray(draw, 2), "off")
        showImage(imgS3, inputArray(draw, 3), "off")
        showImage(imgS4, inputArray(draw, 4), "off")
        showImage(imgS5, inputArray(draw, 5), "off")
        showImage(imgS6, inputArray(draw, 6), "off")
        showImage(imgS7, inputArray(draw, 7), "off")
        For i As Byte = CByte(startField) To CByte(endField)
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
        Next i
    End Sub
    ''' <summary>
    ''' Only the exact text "OFF" clears the row first. Any other value keeps the earlier images, so
    ''' repeated calls can light several fields one by one. A field outside 1 to 7 adds nothing.
    ''' </summary>
    Public Sub showSource(ByVal inputArray(,) As Int16, ByVal draw As Int16, ByVal field As Int16, ByVal onoff As String)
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

    End Sub
    ''' <summary>
    ''' Works like showSource but takes the seven ball numbers directly instead of a row of an
    ''' array.
    ''' </summary>
    Public Sub showSource2(ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16, ByVal n7 As Int16, ByVal field As Int16, ByVal onoff As String)
        If onoff = "OFF" Then
            showImage(imgS1, n1, "off")
            showImage(imgS2, n2, "off")
            showImage(imgS3, n3, "off")
            showImage(imgS4, n4, "off")
            showImage(imgS5, n5, "off")
            showImage(imgS6, n6, "off")
            showImage(imgS7, n7, "off")
        End If
        Select Case field
            Case 1
                showImage(imgS1, n1, "on")
            Case 2
                showImage(imgS2, n2, "on")
            Case 3
                showImage(imgS3, n3, "on")
            Case 4
                showImage(imgS4, n4, "on")
            Case 5
                showImage(imgS5, n5, "on")
            Case 6
                showImage(imgS6, n6, "on")
            Case 7
                showImage(imgS7, n7, "on")
        End Select

    End Sub
    ''' <summary>
    ''' The ball number picks the image at index number-1 in Frm1's on or off list, so ball 1 is
    ''' image 0. A number of 0 or below gives a negative index. A status other than "on" or "off"
    ''' leaves the image as it was.
    ''' </summary>
    Public Sub showImage(ByRef IB As PictureBox, ByVal number As Int16, ByVal status As String)
        If status = "on" Then
            IB.Image = Frm1.imageButtonOn.Images(number - 1)
        ElseIf status = "off" Then
            IB.Image = Frm1.imageButtonOff.Images(number - 1)
        End If
    End Sub
    ''' <summary>
    ''' Every slot gets image 1 of Frm1's orange list, whatever number it held.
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
    ''' <summary>
    ''' Sets the progress bar range to 0–100. It stores the start time and the current second
    ''' (0–59), and clears the count and time totals as a starting point for later progress updates.
    ''' </summary>
    Private Sub initStatusBar()
        startTime = DateTime.Now
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 100
        lastCalculateSec = CType(DateTime.Now.Second, Int16)
        lastCount = 0.0
        time = 0.0
    End Sub

    Private Sub resetStatusBar()
        ProgressBar.Value = 0
        lblProgress.Text = ""
    End Sub

    ''' <summary>
    ''' The button caption holds the pause state. Pausing Resets all six lockers and resuming Sets
    ''' them, even though only one worker was started. A caption matching neither text does nothing.
    ''' </summary>
    Private Sub cmdPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPause.Click
        If cmdPause.Text = "暫停" Then
            wcNextDrawDateStatistic.locker.Reset()
            wcLargeSmallStatistic.locker.Reset()
            wcSumEvenOddStatistic.locker.Reset()
            wcSeparateMostStatistic.locker.Reset()
            wcRepeatStatistic.locker.Reset()
            wcFirstChanceStatistic.locker.Reset()
            cmdPause.Image = Frm1.ImageListButton24.Images(4)
            cmdPause.Text = "繼續"
        ElseIf cmdPause.Text = "繼續" Then
            wcNextDrawDateStatistic.locker.Set()
            wcLargeSmallStatistic.locker.Set()
            wcSumEvenOddStatistic.locker.Set()
            wcSeparateMostStatistic.locker.Set()
            wcRepeatStatistic.locker.Set()
            wcFirstChanceStatistic.locker.Set()
            cmdPause.Image = Frm1.ImageListButton24.Images(3)
            cmdPause.Text = "暫停"
        End If
    End Sub

    ''' <summary>
    ''' Cancels and releases every worker the same way the Closed handler does. Close then raises
    ''' Closed, which repeats these steps and re-enables Frm2.
    ''' </summary>
    Private Sub cmdexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.bgwNextDrawDateStatistic.CancelAsync()
        wcNextDrawDateStatistic.locker.Set()
        Me.bgwLargeSmallStatistic.CancelAsync()
        wcLargeSmallStatistic.locker.Set()

        Me.bgwSumEvenOddStatistic.CancelAsync()
        wcSumEvenOddStatistic.locker.Set()
        Me.bgwSeparateMostStatistic.CancelAsync()
        wcSeparateMostStatistic.locker.Set()
        Me.bgwRepeatStatistic.CancelAsync()
        wcRepeatStatistic.locker.Set()

        Me.bgwFirstChanceStatistic.CancelAsync()
        wcFirstChanceStatistic.locker.Set()
        Me.Close()
    End Sub
End Class
