Option Strict Off
Option Explicit On
Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form
#Region "Event Handler"

    ''' <summary>
    ''' Switches the whole prediction view on or off. CheckedChanged fires whenever Checked changes,
    ''' including when it is set in code, so setting chkAnalysis1.Checked from code also runs this
    ''' handler.
    ''' </summary>
    Private Sub chkAnalysis1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis1.CheckedChanged
        ' The handler has only two outcomes. A checked box runs the analysis and unlocks the
        ' controls, and a cleared box locks them and resets both ball grids. It reads no other
        ' control's state itself, so it depends on nothing but chkAnalysis1.Checked.
        If chkAnalysis1.Checked = True Then
            ' The analysis runs before the settings groups and reset buttons are enabled. If
            ' nextDrawAnalysis throws, they stay disabled.
            Call nextDrawAnalysis()
            ' The enabling comes after the analysis returns. While nextDrawAnalysis runs, these
            ' groups and buttons still have their earlier Enabled state, which is False if the box
            ' was cleared before.
            grpBelieve.Enabled = True
            grpPeriod.Enabled = True
            ' cmdResetCheck and cmdResetBall are switched together with grpBelieve and grpPeriod
            ' in both branches. This handler keeps all four controls in the same Enabled state.
            cmdResetCheck.Enabled = True
            cmdResetBall.Enabled = True
        Else
            ' Turning the option off does not call nextDrawAnalysis. Instead it disables the
            ' settings and redraws every ball below as an unmarked ball.
            grpBelieve.Enabled = False
            ' Setting Enabled to False on a GroupBox also makes the controls inside it unusable.
            ' It does not change their Checked values, so the same selections are still in place
            ' when the option is switched back on.
            grpPeriod.Enabled = False
            cmdResetCheck.Enabled = False
            ' The four controls are disabled before any ball is reset. If an image lookup further
            ' down throws, the settings are already locked while some balls still show the
            ' analysis look.
            cmdResetBall.Enabled = False
            ' Puts back the fixed captions of the main and bonus result groups.
            grpAnalysisResult.Text = "頭獎分析結果"
            ' These captions are set only in this branch of the handler. Whatever text the two
            ' groups carry while the option is on is replaced only when the option is cleared.
            grpAnalysisSpecialResult.Text = "特別號碼分析結果"
            ' Every imgAnalysis ball below gets image 0, 1 or 2 from frm1.ImageListOrange, so that
            ' list must hold at least three images or Images.Item throws. The index is not a plain
            ' repeating 0, 2, 1 cycle over 1 to 49. It repeats 0, 2, 1 within runs of nine, and
            ' each new run starts one step later. Balls 1, 10, 19, 28, 37 and 46 start with images
            ' 0, 1, 2, 0, 1 and 2, so 9/10, 18/19, 27/28, 36/37 and 45/46 get the same image. A
            ' loop replacing these lines must reproduce that sequence or the colours will shift.
            imgAnalysis1.Image = frm1.ImageListOrange.Images.Item(0)
            ' The border is cleared as well as the image, so no ball stays outlined after the
            ' reset.
            imgAnalysis1.BorderStyle = System.Windows.Forms.BorderStyle.None
            ' The label is emptied so no text is left over the plain ball.
            lblAnalysis1.Text = ""
            ' Image index for ball n: let r = (n - 1) \ 9 and p = (n - 1) Mod 9, and the index is
            ' ((r - p) Mod 3 + 3) Mod 3. The +3 is needed because VB's Mod keeps the sign of its
            ' left operand. Ball 2: r = 0, p = 1, r - p = -1, giving 2.
            imgAnalysis2.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis2.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis2.Text = ""
            ' Ball 3: r = 0, p = 2, r - p = -2, (-2 + 3) Mod 3 = 1, which matches Item(1).
            imgAnalysis3.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis3.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis3.Text = ""
            ' Ball 4: p = 3, r - p = -3, -3 Mod 3 = 0, so the three-step pattern starts again
            ' inside the first run.
            imgAnalysis4.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis4.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis4.Text = ""
            imgAnalysis5.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis5.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis5.Text = ""
            imgAnalysis6.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis6.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis6.Text = ""
            ' Ball 7: p = 6, r - p = -6, giving 0, the third time image 0 appears in the first
            ' run.
            imgAnalysis7.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis7.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis7.Text = ""
            imgAnalysis8.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis8.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis8.Text = ""
            ' Ball 9 closes the first run: p = 8, r - p = -8, -8 Mod 3 = -2, and adding 3 gives 1.
            imgAnalysis9.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis9.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis9.Text = ""
            ' Ball 10 opens the second run: r = 1, p = 0, so the index is 1. This is why balls 9
            ' and 10 share image 1.
            imgAnalysis10.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis10.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis10.Text = ""
            ' Ball 11: r = 1, p = 1, r - p = 0, giving image 0.
            imgAnalysis11.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis11.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis11.Text = ""
            imgAnalysis12.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis12.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis12.Text = ""
            imgAnalysis13.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis13.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis13.Text = ""
            imgAnalysis14.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis14.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis14.Text = ""
            imgAnalysis15.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis15.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis15.Text = ""
            imgAnalysis16.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis16.Text = ""
            imgAnalysis17.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis17.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis17.Text = ""
            ' Ball 18 closes the second run: r = 1, p = 8, r - p = -7, -7 Mod 3 = -1, and adding 3
            ' gives 2.
            imgAnalysis18.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis18.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis18.Text = ""
            ' Ball 19 opens the third run: r = 2, p = 0, index 2, the same as ball 18.
            imgAnalysis19.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis19.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis19.Text = ""
            imgAnalysis20.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis20.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis20.Text = ""
            imgAnalysis21.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis21.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis21.Text = ""
            imgAnalysis22.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis22.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis22.Text = ""
            ' Ball 23 as a mid-run check: n - 1 = 22, r = 2, p = 4, r - p = -2, giving 1, which
            ' matches Item(1).
            imgAnalysis23.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis23.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis23.Text = ""
            imgAnalysis24.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis24.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis24.Text = ""
            imgAnalysis25.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis25.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis25.Text = ""
            imgAnalysis26.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis26.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis26.Text = ""
            ' Ball 27 closes the third run: r = 2, p = 8, r - p = -6, giving 0.
            imgAnalysis27.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis27.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis27.Text = ""
            ' Ball 28 opens the fourth run: r = 3, p = 0, 3 Mod 3 = 0, the same as ball 27. From
            ' here the run starts repeat those of balls 1, 10 and 19.
            imgAnalysis28.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis28.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis28.Text = ""
            imgAnalysis29.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis29.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis29.Text = ""
            imgAnalysis30.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis30.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis30.Text = ""
            imgAnalysis31.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis31.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis31.Text = ""
            ' Ball 32: r = 3, p = 4, r - p = -1, giving 2.
            imgAnalysis32.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis32.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis32.Text = ""
            imgAnalysis33.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis33.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis33.Text = ""
            imgAnalysis34.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis34.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis34.Text = ""
            imgAnalysis35.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis35.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis35.Text = ""
            ' Ball 36 closes the fourth run: r = 3, p = 8, r - p = -5, -5 Mod 3 = -2, and adding 3
            ' gives 1.
            imgAnalysis36.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis36.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis36.Text = ""
            ' Ball 37 opens the fifth run: r = 4, p = 0, 4 Mod 3 = 1, the same as ball 36.
            imgAnalysis37.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis37.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis37.Text = ""
            imgAnalysis38.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis38.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis38.Text = ""
            imgAnalysis39.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis39.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis39.Text = ""
            imgAnalysis40.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis40.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis40.Text = ""
            ' Ball 41: r = 4, p = 4, r - p = 0, giving image 0.
            imgAnalysis41.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis41.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis41.Text = ""
            imgAnalysis42.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis42.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis42.Text = ""
            imgAnalysis43.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis43.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis43.Text = ""
            imgAnalysis44.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis44.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis44.Text = ""
            ' Ball 45 closes the fifth run: r = 4, p = 8, r - p = -4, -4 Mod 3 = -1, and adding 3
            ' gives 2.
            imgAnalysis45.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis45.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis45.Text = ""
            ' Ball 46 opens the sixth and last run: r = 5, p = 0, 5 Mod 3 = 2, the same as ball
            ' 45. This run holds only four balls, 46 to 49.
            imgAnalysis46.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis46.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis46.Text = ""
            imgAnalysis47.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysis47.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis47.Text = ""
            imgAnalysis48.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysis48.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis48.Text = ""
            ' Ball 49 is the last main ball: r = 5, p = 3, r - p = 2, giving 2. The sequence above
            ' covers balls 1 to 49 only.
            imgAnalysis49.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysis49.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis49.Text = ""

            ' The bonus number balls use exactly the same image sequence as the main balls above,
            ' so ball n looks the same in both grids after a reset. Change both blocks together.
            imgAnalysisSpecial1.Image = frm1.ImageListOrange.Images.Item(0)
            ' Special ball 1 gets the same treatment as main ball 1: image 0, no border and an
            ' empty label. The r and p formula given for the main grid yields every index in this
            ' block.
            imgAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial1.Text = ""
            imgAnalysisSpecial2.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial2.Text = ""
            imgAnalysisSpecial3.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial3.Text = ""
            imgAnalysisSpecial4.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial4.Text = ""
            imgAnalysisSpecial5.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial5.Text = ""
            imgAnalysisSpecial6.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial6.Text = ""
            imgAnalysisSpecial7.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial7.Text = ""
            imgAnalysisSpecial8.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial8.Text = ""
            imgAnalysisSpecial9.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial9.Text = ""
            ' Special ball 10 opens the second run with index 1, the same as special ball 9, as in
            ' the main grid.
            imgAnalysisSpecial10.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial10.Text = ""
            imgAnalysisSpecial11.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial11.Text = ""
            imgAnalysisSpecial12.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial12.Text = ""
            imgAnalysisSpecial13.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial13.Text = ""
            imgAnalysisSpecial14.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial14.Text = ""
            imgAnalysisSpecial15.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial15.Text = ""
            imgAnalysisSpecial16.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial16.Text = ""
            imgAnalysisSpecial17.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial17.Text = ""
            imgAnalysisSpecial18.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial18.Text = ""
            ' Special ball 19: r = 2, p = 0, index 2, repeating special ball 18.
            imgAnalysisSpecial19.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial19.Text = ""
            imgAnalysisSpecial20.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial20.Text = ""
            imgAnalysisSpecial21.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial21.Text = ""
            imgAnalysisSpecial22.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial22.Text = ""
            imgAnalysisSpecial23.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial23.Text = ""
            imgAnalysisSpecial24.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial24.Text = ""
            imgAnalysisSpecial25.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial25.Text = ""
            imgAnalysisSpecial26.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial26.Text = ""
            imgAnalysisSpecial27.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial27.Text = ""
            ' Special ball 28: r = 3, index 0, repeating special ball 27.
            imgAnalysisSpecial28.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial28.Text = ""
            imgAnalysisSpecial29.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial29.Text = ""
            imgAnalysisSpecial30.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial30.Text = ""
            imgAnalysisSpecial31.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial31.Text = ""
            imgAnalysisSpecial32.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial32.Text = ""
            imgAnalysisSpecial33.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial33.Text = ""
            imgAnalysisSpecial34.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial34.Text = ""
            imgAnalysisSpecial35.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial35.Text = ""
            imgAnalysisSpecial36.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial36.Text = ""
            ' Special ball 37: r = 4, index 1, repeating special ball 36.
            imgAnalysisSpecial37.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial37.Text = ""
            imgAnalysisSpecial38.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial38.Text = ""
            imgAnalysisSpecial39.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial39.Text = ""
            imgAnalysisSpecial40.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial40.Text = ""
            imgAnalysisSpecial41.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial41.Text = ""
            imgAnalysisSpecial42.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial42.Text = ""
            imgAnalysisSpecial43.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial43.Text = ""
            imgAnalysisSpecial44.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial44.Text = ""
            imgAnalysisSpecial45.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial45.Text = ""
            ' Special ball 46: r = 5, index 2, repeating special ball 45.
            imgAnalysisSpecial46.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial46.Text = ""
            imgAnalysisSpecial47.Image = frm1.ImageListOrange.Images.Item(1)
            imgAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial47.Text = ""
            imgAnalysisSpecial48.Image = frm1.ImageListOrange.Images.Item(0)
            imgAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial48.Text = ""
            ' Special ball 49 is the last control reset. Nothing here forces a repaint, so both
            ' grids redraw once the handler returns to the message loop.
            imgAnalysisSpecial49.Image = frm1.ImageListOrange.Images.Item(2)
            imgAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial49.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Each of these filter boxes re-runs the analysis on every change, whether the box was checked
    ''' or cleared.
    ''' </summary>
    Private Sub chkAnalysis2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis2.CheckedChanged
        ' No test of chkAnalysis1 is made here. A change to this box made in code while the view
        ' is switched off still runs the analysis.
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis3.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    ''' <summary>
    ''' Each of these handlers runs once per change. Clearing all nine filter boxes in code gives
    ''' nine separate analysis runs, and each run sees only the boxes changed up to that point.
    ''' </summary>
    Private Sub chkAnalysis4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis4.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis5.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis6.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis7.CheckedChanged
        ' Both checking and clearing reach this call, because the handler has no Checked test,
        ' unlike the radio button handlers below.
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis8.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis9.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    ''' <summary>
    ''' chkAnalysis0 is wired exactly like chkAnalysis2 through chkAnalysis9. This file has nine
    ''' such handlers, all with the same single-call body.
    ''' </summary>
    Private Sub chkAnalysis0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis0.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    ''' <summary>
    ''' Radio buttons raise CheckedChanged on the button being cleared as well as on the one being
    ''' selected. The Checked test runs the analysis only for the newly selected range, so one
    ''' switch gives one run instead of two.
    ''' </summary>
    Private Sub opt36_49_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt36_49.CheckedChanged
        ' Setting Checked to the value it already has raises no CheckedChanged. Assigning True in
        ' code to a button that is already selected does not run the analysis again.
        If opt36_49.Checked Then
            ' When opt49Only is chosen and this button clears, this handler returns without
            ' running. The single run then comes from opt49Only's handler.
            Call nextDrawAnalysis()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as opt36_49: the event from the button losing its check is ignored.
    ''' </summary>
    Private Sub opt49Only_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt49Only.CheckedChanged
        ' The guard mirrors the one on opt36_49, so between them the two handlers give one run per
        ' switch of selection.
        If opt49Only.Checked Then
            ' When opt36_49 is chosen and this button clears, nothing runs here, and the analysis
            ' comes from opt36_49's handler instead.
            Call nextDrawAnalysis()
        End If
    End Sub

#End Region

End Class
