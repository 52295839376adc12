Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The running main window. The loading steps and the draw loading that this hub shares with it
    ''' run there.
    ''' </summary>
    Friend ReadOnly Property Mark6() As frmMark6
        Get
            Return My.Forms.frmMark6
        End Get
    End Property

#Region " Shared with the main window "
    Public Sub getProgramPath()
        Mark6.getProgramPath()
        programPath = Mark6.programPath
    End Sub

    Public Sub loadpass(ByVal y As Short, ByRef inputArray(,) As Short, ByRef totalNumberOfDraw As Short, ByVal sortResult As String)
        Mark6.loadpass(y, inputArray, totalNumberOfDraw, sortResult)
    End Sub

    Public Shared Function PrevInstance() As Boolean
        Return frmMark6.PrevInstance()
    End Function

    Public Function IsConnectionAvailable(ByVal address As String, ByVal proxy As String, ByVal port As UInt16, ByVal forceProxy As Boolean) As Boolean
        Return Mark6.IsConnectionAvailable(address, proxy, port, forceProxy)
    End Function

    Public Sub checkNewVersion(ByVal updateStyle As String)
        Mark6.checkNewVersion(updateStyle)
    End Sub

    ''' <summary>
    ''' The main window leaves the news it read in its news label; the hub scrolls the same text.
    ''' </summary>
    Public Sub getNews()
        Mark6.getNews()
        updateNews = Mark6.lblNews.Text
    End Sub

    Public Function checkResolution(ByVal x As Short, ByVal y As Short, ByVal formName As String) As Boolean
        Return Mark6.checkResolution(x, y, formName)
    End Function
#End Region

#Region " Menu and buttons "
    ''' <summary>
    ''' The hub is not the main window, so closing it leaves the program running.
    ''' </summary>
    Friend Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, cmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each window below gives its button (and menu item) back when it closes, so they are disabled
    ''' while it is open.
    ''' </summary>
    Friend Sub btnSmart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmart.Click, 計算聰明組合SToolStripMenuItem1.Click
        Dim modelessWin As New frmSmart
        modelessWin.Instance1(Me)
        btnSmart.Enabled = False
        modelessWin.Show()
    End Sub

    Friend Sub btnNextDrawPrediction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextDrawPrediction.Click, 下期推測AToolStripMenuItem.Click
        Dim modelessWin As New frmNextDrawPredition
        modelessWin.Instance1(Me)
        btnNextDrawPrediction.Enabled = False
        下期推測AToolStripMenuItem.Enabled = False
        modelessWin.Show()
    End Sub

    Friend Sub btnInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInformation.Click, 相關資訊IToolStripMenuItem.Click
        Dim modelessWin As New frmInformation
        modelessWin.Instance1(Me)
        btnInformation.Enabled = False
        相關資訊IToolStripMenuItem.Enabled = False
        modelessWin.Show()
    End Sub

    Friend Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click, 關於AToolStripMenuItem.Click
        Dim modelessWin As New AboutBox
        modelessWin.Instance1(Me)
        btnHelp.Enabled = False
        關於AToolStripMenuItem.Enabled = False
        modelessWin.Show()
    End Sub

    ''' <summary>
    ''' The windows below work on the main window (Instance) and are handed this hub as well
    ''' (Instance2); they give the main window's buttons back when they close.
    ''' </summary>
    Friend Sub btnFilterSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterSetting.Click
        Dim frmFilterObj As New frmFilter
        frmFilterObj.Instance(Mark6)
        frmFilterObj.Instance2(Me)
        frmFilterObj.Show()
    End Sub

    Friend Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        Dim settingFrm As New frmSetting
        settingFrm.Instance(Mark6)
        settingFrm.Instance2(Me)
        settingFrm.Show()
    End Sub

    Friend Sub btnSeperateGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeperateGraph.Click
        Dim modelessWin As New frmSeperateGraph
        modelessWin.Instance(Mark6)
        modelessWin.Instance2(Me)
        modelessWin.Show()
    End Sub

    Friend Sub btnTwoInSameDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTwoInSameDraw.Click
        Dim modelessWin As New frmTwoInSameDraw
        modelessWin.Instance(Mark6)
        modelessWin.Instance2(Me)
        modelessWin.Show()
    End Sub

    Friend Sub btnLast20Draws_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast20Draws.Click
        Dim modelessWin As New frmLast20Draws
        modelessWin.Instance(Mark6)
        modelessWin.Show()
    End Sub

    Friend Sub btnLiveUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLiveUpdate.Click
        liveUpdate("M")
    End Sub

    ''' <summary>
    ''' Same as the news line of the main window: the text is shown whole, then loses its first
    ''' character on each tick until one is left, and starts again.
    ''' </summary>
    Friend Sub tmrNews_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrNews.Tick
        If chatCount = 0 Then
            lblNews.Text = updateNews
            chatCount = chatCount + 1
        ElseIf lblNews.Text.Length = 1 Then
            chatCount = 0
        ElseIf lblNews.Text.Length > 1 Then
            lblNews.Text = lblNews.Text.Substring(1, lblNews.Text.Length - 1)
            chatCount = chatCount + 1
        End If
    End Sub
#End Region

#Region " Links "
    Private Sub imgPaypal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPaypal.Click
        Process.Start("http://www.drawupdates.example/")
    End Sub

    Private Sub lnkEmail_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEmail.LinkClicked
        Process.Start("mailto:" & lnkEmail.Text)
    End Sub

    Private Sub lnkHomepage_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHomepage.LinkClicked, lnkNewsgroup2.LinkClicked
        Process.Start(CType(sender, LinkLabel).Text)
    End Sub

    ''' <summary>
    ''' The blog is the main window's blog link.
    ''' </summary>
    Private Sub lnkBlog_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBlog.LinkClicked
        Process.Start("http://www.site.example/")
    End Sub
#End Region

End Class
