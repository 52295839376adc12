Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load fills the three draw-date captions from Frm1 and disables Frm1's tab for as long as
    ''' this form is open, since the Closed handler turns it back on; it then shows the form and
    ''' calls readFilter.
    ''' </summary>
    Private Sub frmFilter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centre over Frm1, e.g. Left 100, Width 800, own Width 400 gives 100 + 400 - 200 = 300.
        ' Instance must have been called before this form loads.
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2
        ' If either edge falls off the primary screen, centre on that screen instead.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        ' The vertical centring works like the horizontal one: for example, Frm1 Top 50 and Height
        ' 600 with an own Height of 300 gives 50 + 300 - 150 = 200.
        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2

        '鎖定 "即時更新結果" > 下期開獎資料
        Frm1.tabMark6.Enabled = False
        ' Zero means the next draw date has not been fetched online yet.
        If Frm1.nextDrawMonth > 0 Then
            grpNextDrawMonth.Text = "下期開獎月份 ( " & Frm1.nextDrawMonth & "月 )"
        Else
            grpNextDrawMonth.Text = "下期開獎月份 ( 請先開啟'網上取得下期資訊'功能 )"
        End If
        If Frm1.nextDrawDay > 0 Then
            grpNextDrawDay.Text = "下期開獎日期 ( " & Frm1.nextDrawDay & "日 )"
        Else
            grpNextDrawDay.Text = "下期開獎日期 ( 請先開啟'網上取得下期資訊'功能 )"
        End If
        ' The combined caption needs both parts, so if either the month or the day is still zero
        ' it shows the prompt even when the other part is known.
        If Frm1.nextDrawMonth > 0 And Frm1.nextDrawDay > 0 Then
            grpNextDrawDate.Text = "下期開獎月份和日期 ( " & Frm1.nextDrawMonth & "月" & Frm1.nextDrawDay & "日 )"
        Else
            grpNextDrawDate.Text = "下期開獎月份和日期 ( 請先開啟'網上取得下期資訊'功能 )"

        End If

        ' Show runs before readFilter, so the window is already visible while readFilter runs.
        Me.Show()
        readFilter()

    End Sub
    ''' <summary>
    ''' The frmMark6 kept here as Frm1 is read by Load, by Closed and by every hover handler for its
    ''' tab, its buttons and its image lists.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        Me.Frm1 = frm
    End Sub
    Public Sub Instance2(ByVal frm As frmMain)
        Me.Frm2 = frm
    End Sub
    ''' <summary>
    ''' Undoes the tab lock set in Load and re-enables the buttons.
    ''' </summary>
    Private Sub frmFilter_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

        Frm1.btnFilterSetting.Enabled = True
        Frm1.btnLiveUpdate.Enabled = True
        Frm1.tabMark6.Enabled = True


    End Sub

    ''' <summary>
    ''' Steps the hovered button through the 24, 22, 20 and 18 pixel lists of the main window, at
    ''' one fixed index per button: 8 for Save, 0 for Cancel, 7 for Reset and 10 for First Chance.
    ''' </summary>
    Private Sub tmrButton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrButton.Tick
        ' Save at index 8 is the default, so animationButtonSelect 1, or any value outside 2 to 4,
        ' animates btnSave.
        Dim b As Button = btnSave
        Dim i As Integer = 8
        Select Case animationButtonSelect
            Case 2
                b = btnCancel
                i = 0
            Case 3
                b = btnReset
                i = 7
            Case 4
                b = btnFirstChance
                i = 10
        End Select
        ' Each tick draws the current size and then advances the count in the order 1, 2, 3, 4, 1.
        ' After the reset in MouseEnter, the first tick therefore shows the 24-pixel image. A
        ' count outside 1 to 4 changes no image on that tick.
        Select Case animationButtonCount
            Case 1
                b.Image = Frm1.ImageListButton24.Images.Item(i)
            Case 2
                b.Image = Frm1.ImageListButton22.Images.Item(i)
            Case 3
                b.Image = Frm1.ImageListButton20.Images.Item(i)
            Case 4
                b.Image = Frm1.ImageListButton18.Images.Item(i)
        End Select
        If animationButtonCount < 4 Then
            animationButtonCount += 1
        Else
            animationButtonCount = 1
        End If
    End Sub
    ''' <summary>
    ''' Each MouseEnter resets the step to 1 and picks its button before it starts the timer. Moving
    ''' straight from one button to another therefore restarts the cycle on the new button.
    ''' </summary>
    Private Sub btnSave_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 1
        tmrButton.Enabled = True
    End Sub
    ''' <summary>
    ''' The timer is stopped before the image is restored. Otherwise a pending tick could redraw a
    ''' smaller frame after the 24-pixel image has been put back.
    ''' </summary>
    Private Sub btnSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        tmrButton.Enabled = False
        btnSave.Image = Frm1.ImageListButton24.Images.Item(8)
    End Sub
    Private Sub btnCancel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 2
        tmrButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Index 0 must match the Cancel case in tmrButton_Tick, or the button ends on a different
    ''' image than it animated with.
    ''' </summary>
    Private Sub btnCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        tmrButton.Enabled = False
        btnCancel.Image = Frm1.ImageListButton24.Images.Item(0)
    End Sub
    Private Sub btnReset_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 3
        tmrButton.Enabled = True
    End Sub
    Private Sub btnReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.MouseLeave
        tmrButton.Enabled = False
        ' Index 7 must match the Reset case in tmrButton_Tick.
        btnReset.Image = Frm1.ImageListButton24.Images.Item(7)
    End Sub
    Private Sub btnFirstChance_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirstChance.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 4
        tmrButton.Enabled = True
    End Sub
    Private Sub btnFirstChance_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirstChance.MouseLeave
        tmrButton.Enabled = False
        ' Index 10 must match the First Chance case in tmrButton_Tick.
        btnFirstChance.Image = Frm1.ImageListButton24.Images.Item(10)
    End Sub

End Class
