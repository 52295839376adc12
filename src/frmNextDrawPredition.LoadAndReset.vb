' Places this prediction form over the main form when it loads, sizes the shared result arrays and
' clears the analysis options. Instance1 must set Frm1 before the form loads, because both the
' placement code and the Closed handler use it. Closing the form re-enables the main form's
' prediction button and menu item. The ball reset clears BallsArray and redraws both analysis
' results.
Option Explicit On

Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    Public WithEvents imgAnalysis1 As System.Windows.Forms.PictureBox
    Public WithEvents cmdResetCheck As System.Windows.Forms.Button
    Public WithEvents cmdResetBall As System.Windows.Forms.Button

    Private Sub frmNextDrawPredition_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Centres on Frm1. For example, Frm1 Left 100 and Width 800 with this form 400 wide gives
        ' 100 + 400 - 200 = 300.
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2

        ' If that placement runs off the left edge or past the primary screen's right edge, the
        ' form is centred on the screen instead.
        If Me.Left < 1 Or Me.Right > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width Then
            Me.Left = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        End If

        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2

        If Me.Top < 1 Or Me.Bottom > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height Then
            Me.Top = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
        End If

        '初期化
        ReDim ResultPassArray(157, 8), probabilityArray(50, 2), probabilitySpecialArray(50, 2), BallsArray(50)
        resetForm()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Must run before Load, since Load and the Closed handler both read Frm1.
    ''' </summary>
    Public Sub Instance1(ByVal frm As frmMain)
        Frm1 = frm
    End Sub

    Private Sub frmNextDrawPredition_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Makes the prediction reachable again from the main form once this form closes.
        Frm1.btnNextDrawPrediction.Enabled = True
        Frm1.下期推測AToolStripMenuItem.Enabled = True
    End Sub

    Private Sub resetForm()
        chkAnalysis1.CheckState = CheckState.Unchecked
        chkAnalysis0.CheckState = CheckState.Unchecked
        chkAnalysis9.CheckState = CheckState.Unchecked
        chkAnalysis8.CheckState = CheckState.Unchecked
        chkAnalysis7.CheckState = CheckState.Unchecked
        chkAnalysis6.CheckState = CheckState.Unchecked
        chkAnalysis5.CheckState = CheckState.Unchecked
        chkAnalysis4.CheckState = CheckState.Unchecked
        chkAnalysis3.CheckState = CheckState.Unchecked
        chkAnalysis2.CheckState = CheckState.Unchecked
        ' Besides clearing all ten analysis boxes, resetting always selects the 49-only option.
        opt49Only.Checked = True
    End Sub

    Private Sub cmdReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdResetCheck.Click
        '再チェック
        resetForm()
    End Sub

    ''' <summary>
    ''' Zeroes every element of BallsArray but keeps its 51-slot size from Load, then redraws both
    ''' the normal and the special results.
    ''' </summary>
    Private Sub cmdResetBall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdResetBall.Click
        '再設定ボタン
        System.Array.Clear(BallsArray, 0, BallsArray.Length)

        '分析結果の表示
        printAnalysisResult()

        '分析結果の表示
        printAnalysisSpecialResult()

    End Sub

End Class
