Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Project1

' The hub window (frmMain) and the windows that take it. frmMain_Load ends the program after 2009,
' so the hub is built and never shown: its handlers and jobs are called directly, behind that check.
Public Class HubTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new HubTests for every test, so each test gets its own frmMain and its own
    ''' Dispose afterwards.
    ''' </summary>
    Private ReadOnly hub As New frmMain
    ' The settings key as it was, so that tests which write it can put it back.
    Private ReadOnly kept As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Every window Opened hands back, so Dispose can close those a test leaves open.
    ''' </summary>
    Private ReadOnly shown As New List(Of Form)

    Public Sub New()
        ' CreateSubKey opens the key or makes it if absent; an empty key leaves kept empty, and
        ' Dispose then deletes every value the test wrote.
        Using key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6")
            For Each name In key.GetValueNames()
                kept(name) = key.GetValue(name)
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Open windows are closed before the hub is disposed; closing them gives buttons back to
        ' the hub, as the tests show.
        For Each f In shown.Where(Function(x) Not x.IsDisposed)
            f.Close()
        Next
        hub.Dispose()
        Using key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6")
            ' Names the test added are deleted, then every kept value is written back, so the key
            ' ends as it was before the test, value for value.
            For Each name In key.GetValueNames().Where(Function(n) Not kept.ContainsKey(n))
                key.DeleteValue(name)
            Next
            For Each pair In kept
                key.SetValue(pair.Key, pair.Value)
            Next
        End Using
    End Sub

    Private Shared Sub SetSettings(ByVal ParamArray pairs() As String)
        Using key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6")
            ' Arguments come as name, value, name, value; SetSettings("shownews", "y") writes one
            ' string value, and an odd count makes the last pairs(i + 1) throw.
            For i = 0 To pairs.Length - 1 Step 2
                key.SetValue(pairs(i), pairs(i + 1))
            Next
        End Using
    End Sub

    ' The window a handler has just opened.
    Private Function Opened(Of T As Form)() As T
        ' Takes the newest form of type T and records it in shown for Dispose.
        Dim f = Application.OpenForms.OfType(Of T)().Last()
        shown.Add(f)
        Return f
    End Function

    Private Shared Function Percent(ByVal lbl As Label) As Double
        ' Drops the trailing percent sign and parses the rest with the current culture: "2.04%"
        ' gives 2.04.
        Return CDbl(lbl.Text.TrimEnd("%"c))
    End Function

    <Fact>
    Public Sub HubWindowsOpenAndGiveTheirButtonsBack()
        ' Handlers are called directly, with no sender, since the hub window is not shown to be
        ' clicked.
        hub.btnInformation_Click(Nothing, EventArgs.Empty)
        ' Or of two False values is False, so both the button and its menu item must be off while
        ' the window is open; And at the next check needs both back on.
        Assert.False(hub.btnInformation.Enabled Or hub.相關資訊IToolStripMenuItem.Enabled)
        Opened(Of frmInformation)().Close()
        Assert.True(hub.btnInformation.Enabled And hub.相關資訊IToolStripMenuItem.Enabled)

        hub.btnHelp_Click(Nothing, EventArgs.Empty)
        Assert.False(hub.btnHelp.Enabled Or hub.關於AToolStripMenuItem.Enabled)
        ' The about box and the prediction window are closed through their own exit buttons, the
        ' others through Close; each path must give the hub's button back.
        Opened(Of AboutBox)().cmdExit.PerformClick()
        Assert.True(hub.btnHelp.Enabled And hub.關於AToolStripMenuItem.Enabled)

        hub.btnNextDrawPrediction_Click(Nothing, EventArgs.Empty)
        Assert.False(hub.btnNextDrawPrediction.Enabled Or hub.下期推測AToolStripMenuItem.Enabled)
        Opened(Of frmNextDrawPredition)().cmdExit.PerformClick()
        Assert.True(hub.btnNextDrawPrediction.Enabled And hub.下期推測AToolStripMenuItem.Enabled)

        hub.btnSmart_Click(Nothing, EventArgs.Empty)
        Assert.False(hub.btnSmart.Enabled)
        Opened(Of frmSmart)().Close()
        Assert.True(hub.btnSmart.Enabled)

        hub.ExitToolStripMenuItem_Click(Nothing, EventArgs.Empty)
        ' The exit item disposes the hub itself; Dispose later calls hub.Dispose again.
        Assert.True(hub.IsDisposed)
    End Sub

    <Fact>
    Public Sub HubOpensTheMainWindowsWindowsOverTheMainWindow()
        hub.btnFilterSetting_Click(Nothing, EventArgs.Empty)
        hub.btnSeperateGraph_Click(Nothing, EventArgs.Empty)
        hub.btnTwoInSameDraw_Click(Nothing, EventArgs.Empty)
        hub.btnLast20Draws_Click(Nothing, EventArgs.Empty)
        ' Opened runs in array order, each taking the newest window of its type; every window must
        ' be visible over the main window before it is closed.
        For Each f As Form In New Form() {Opened(Of frmFilter)(), Opened(Of frmSeperateGraph)(), Opened(Of frmTwoInSameDraw)(), Opened(Of frmLast20Draws)()}
            Assert.True(f.Visible)
            f.Close()
        Next
        ' Closing the filter window gives the main window back both its filter button and its
        ' tabs.
        Assert.True(hub.Mark6.btnFilterSetting.Enabled And hub.Mark6.tabMark6.Enabled)
    End Sub

    <Fact>
    Public Sub SettingOpenedFromTheHubSavesWhatLoadSettingReadsBack()
        ' Left as they are, so saving fetches no next draw or news.
        SetSettings("shownextdrawinfo", "y", "shownews", "y")
        hub.btnSetting_Click(Nothing, EventArgs.Empty)
        Dim setting = Opened(Of frmSetting)()
        setting.optStyle3.Checked = True
        setting.chkEnableProxy.Checked = True
        setting.txtProxyAddress.Text = "127.0.0.1"
        setting.txtProxyPort.Text = "40001"
        setting.nudTicketPrice.Value = 7
        setting.nud1stPrize.Value = 9000000
        setting.btnSave.PerformClick()
        Assert.True(setting.IsDisposed)

        hub.loadSetting()
        ' loadSetting maps style 3 to the hub's ImageList10 and to the main window's
        ' ImageStyle3Off; Assert.Same checks it is the same object, not an equal one.
        Assert.Same(hub.ImageList10, hub.imageButtonOff)
        Assert.Equal("y", hub.enableProxyValue)
        Assert.Equal("127.0.0.1", hub.proxyHostValue)
        ' The port is read back through CInt, so the check holds whatever numeric type
        ' proxyPortValue has to the value 40001.
        Assert.Equal(40001, CInt(hub.proxyPortValue))
        hub.Mark6.loadSetting()
        Assert.Same(hub.Mark6.ImageStyle3Off, hub.Mark6.imageButtonOff)
        ' Opened again, the window shows what was saved.
        hub.btnSetting_Click(Nothing, EventArgs.Empty)
        setting = Opened(Of frmSetting)()
        Assert.True(setting.optStyle3.Checked And setting.chkEnableProxy.Checked)
        Assert.Equal(7, setting.nudTicketPrice.Value)
        Assert.Equal(9000000, setting.nud1stPrize.Value)
    End Sub

    <Fact>
    Public Sub SmartShowsTheSetTheCombinationClassesMake()
        hub.btnSmart_Click(Nothing, EventArgs.Empty)
        Dim smart = Opened(Of frmSmart)()
        ' The main window's ticket array is kept by reference; the last assertion needs the same
        ' object afterwards, so the smart window's tickets do not replace it.
        Dim mainSet = hub.Mark6.ResultGenArray
        For i = 1 To 7
            ' chkBall7, chkBall14 up to chkBall49: the seven multiples of 7.
            CType(smart.Controls.Find("chkBall" & i * 7, True)(0), CheckBox).Checked = True
        Next
        Assert.Equal("7", smart.lblTotalBalls.Text)
        smart.optStyle1.Checked = True
        ' Seven picks, style 1: four tickets, each leaving out one of the second to fifth picks.
        Assert.Contains("共 4 注", smart.rtbResult.Text)
        Assert.Contains("1)  07, 14, 21, 35, 42, 49" & vbCrLf, smart.rtbResult.Text)
        Assert.Contains("4)  07, 14, 21, 28, 42, 49" & vbCrLf, smart.rtbResult.Text)
        Assert.DoesNotContain("5)", smart.rtbResult.Text)
        Assert.Same(mainSet, hub.Mark6.ResultGenArray)
    End Sub

    <Fact>
    Public Sub SmartOffersTheStylesTheClassesHoldAndPagesLargeSets()
        hub.btnSmart_Click(Nothing, EventArgs.Empty)
        Dim smart = Opened(Of frmSmart)()
        ' Counts which of optStyle1 to optStyle9 are enabled; being a lambda, it reads the boxes
        ' afresh at each call.
        Dim styles = Function() Enumerable.Range(1, 9).Where(Function(s) CType(smart.Controls.Find("optStyle" & s, True)(0), RadioButton).Enabled).Count()
        For i = 1 To 6
            CType(smart.Controls.Find("chkBall" & i, True)(0), CheckBox).Checked = True
        Next
        ' Six balls alone offer no style; with balls 1 to 17 picked all nine are offered.
        Assert.Equal(0, styles())
        For i = 7 To 17
            CType(smart.Controls.Find("chkBall" & i, True)(0), CheckBox).Checked = True
        Next
        Assert.Equal(9, styles())
        smart.optStyle9.Checked = True
        ' The ticket total is read from the result text through the regular expression's first
        ' group.
        Dim total = CInt(System.Text.RegularExpressions.Regex.Match(smart.rtbResult.Text, "共 (\d+) 注").Groups(1).Value)
        ' A total from 1001 to 2000 gives exactly two pages when a page holds 1000 tickets, as the
        ' next assertions expect: ticket 1000 on page 1, the last ticket and not ticket 1000 on
        ' page 2.
        Assert.InRange(total, 1001, 2000)
        Assert.Equal("全 2 頁", smart.lblPage.Text)
        Assert.Contains("1000)  ", smart.rtbResult.Text)
        smart.btnNextPage.PerformClick()
        Assert.Equal("2", smart.txtPage.Text)
        Assert.Contains(total & ")  ", smart.rtbResult.Text)
        Assert.DoesNotContain("1000)  ", smart.rtbResult.Text)
        ' 43 to 48 balls have one set, offered as the first style.
        For i = 18 To 45
            CType(smart.Controls.Find("chkBall" & i, True)(0), CheckBox).Checked = True
        Next
        Assert.Equal(1, styles())
        Assert.True(smart.optStyle1.Enabled)
    End Sub

    <Fact>
    Public Sub PredictionRanksTheBallsFromTheLoadedDraws()
        hub.loadSetting()
        hub.btnNextDrawPrediction_Click(Nothing, EventArgs.Empty)
        Dim prediction = Opened(Of frmNextDrawPredition)()
        ' lblAnalysis1 to lblAnalysis49 in display order.
        Dim labels = Enumerable.Range(1, 49).Select(Function(i) CType(prediction.Controls.Find("lblAnalysis" & i, True)(0), Label)).ToList()
        prediction.chkAnalysis1.Checked = True
        ' The first method alone weighs every ball the same.
        Assert.All(labels, Sub(l) Assert.Equal(100 / 49, Percent(l), 2))
        ' With the second method added, the labels must run from highest to lowest, add up to 100
        ' when rounded to whole numbers, and not all be equal; label i is thus the i-th ranked
        ' ball, not ball i.
        prediction.chkAnalysis2.Checked = True
        Dim shown = labels.Select(AddressOf Percent).ToList()
        Assert.Equal(shown.OrderByDescending(Function(p) p).ToList(), shown)
        Assert.Equal(100, shown.Sum(), 0)
        Assert.NotEqual(shown.First(), shown.Last())
    End Sub

    <Fact>
    Public Sub PredictionLeavesOutTheLatestDraw()
        For j = 1 To 7
            ' Row 1 of lastDrawArray is set to 7, 14, 21, 28, 35, 42 and 49 before the settings
            ' load and the window opens.
            hub.lastDrawArray(1, j) = CByte(j * 7)
        Next
        hub.loadSetting()
        hub.btnNextDrawPrediction_Click(Nothing, EventArgs.Empty)
        Dim prediction = Opened(Of frmNextDrawPredition)()
        prediction.chkAnalysis1.Checked = True
        ' Methods 1 and 0 together; 100 / 42 is about 2.38 per label.
        prediction.chkAnalysis0.Checked = True
        Dim labels = Enumerable.Range(1, 49).Select(Function(i) CType(prediction.Controls.Find("lblAnalysis" & i, True)(0), Label)).ToList()
        ' The seven latest numbers rank last at nothing; the other 42 share the whole.
        Assert.All(labels.Take(42), Sub(l) Assert.Equal(100 / 42, Percent(l), 2))
        Assert.All(labels.Skip(42), Sub(l) Assert.Equal(0, Percent(l)))
    End Sub

    <Fact>
    Public Sub LoadingRunsTheHubsStartAndTheNewsScrolls()
        ' All four start switches are set to "n", so the loading run takes the paths that skip
        ' them; the news text asserted later is the one for news switched off.
        SetSettings("autoupdate", "n", "autochecknewversion", "n", "shownextdrawinfo", "n", "shownews", "n")
        Dim loading As New frmInitial
        ' The loading window is given the hub and runs its start inside Show; by the time Show
        ' returns it has closed itself.
        loading.Instance(hub)
        loading.Show()
        Assert.True(loading.IsDisposed)
        ' The start sets programPath to the program folder with a trailing separator, the form the
        ' live-update test copies.
        Assert.Equal(Application.StartupPath & "\", hub.programPath)
        Assert.Equal("最新消息", hub.grpNews.Text)
        Assert.NotNull(hub.imageButtonOn)

        hub.tmrNews_Tick(Nothing, EventArgs.Empty)
        Dim news = hub.lblNews.Text
        Assert.EndsWith("你選擇不顯示最新消息!", news)
        hub.tmrNews_Tick(Nothing, EventArgs.Empty)
        ' Each tick drops the first character of the news text, so it scrolls one character at a
        ' time: "abc" becomes "bc".
        Assert.Equal(news.Substring(1), hub.lblNews.Text)
    End Sub

    <Fact>
    Public Sub LiveUpdateOfflineKeepsTheSavedRecords()
        ' A fresh folder under the temp path, named with a new GUID, so no other run's Update.dat
        ' is read.
        Dim dir = Path.Combine(Path.GetTempPath(), "hub-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Try
            ' One record for draw 005 of 2009, dated 03/12, with a prize list whose fields run 1
            ' to 15; the loaders must return these saved values after the update fails to go
            ' online.
            File.WriteAllText(Path.Combine(dir, "Update.dat"), "2009/005 03 11 19 27 35 43 08 03/12 $1$2-3$4-5$6-7$8-9$10-11$12-13$14-15|" & vbCrLf)
            ' programPath must end in a separator, as the start leaves it.
            hub.programPath = dir & Path.DirectorySeparatorChar
            ' Nothing answers on this loopback port, so the update is offline.
            hub.Mark6.enableProxyValue = "y"
            hub.proxyHostValue = "127.0.0.1"
            hub.proxyPortValue = 1
            ' The update must report False here and leave Update.dat readable.
            Assert.False(hub.liveUpdate("A"))
            Dim dates(157) As String
            hub.loadPassDate(2009, dates)
            ' Draw 5 of the year sits at index 5.
            Assert.Equal("03/12", dates(5))
            Dim prizes(157, 15) As String
            hub.loadPassPrize(2009, prizes)
            ' The first prize field lands in column 0 and the fifteenth in column 14.
            Assert.Equal("1", prizes(5, 0))
            Assert.Equal("15", prizes(5, 14))
        Finally
            ' The proxy flag lives on the main window and is put back to "n" even if an assertion
            ' fails, before the folder is deleted.
            hub.Mark6.enableProxyValue = "n"
            Directory.Delete(dir, True)
        End Try
    End Sub

End Class
