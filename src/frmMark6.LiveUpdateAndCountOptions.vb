' Handles online updating of draw results, checking for a newer program build, and the controls
' that drive combination counting and the past-result queries. liveUpdate downloads the remote
' result file and compares its first entry with the local Update.dat. If they differ it overwrites
' the file, reports the new draw in a message box ("M") or at the top of rtbResult ("A"), and
' refreshes the draw displays. btnLiveUpdate_Click reloads the pass-result view only when
' liveUpdate returns True. The remaining handlers keep button images, option labels and the ball
' panel consistent, and many of them end by calling countTotal to recount.
Imports System.IO

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "更新"

#Region "按鈕轉變"
    ''' <summary>
    ''' Starts the hover animation. animationButtonSelect holds the ImageListButton24 index (12)
    ''' that MouseLeave restores, and animationButtonCount restarts the frame counter at 1 before
    ''' tmrButton begins ticking.
    ''' </summary>
    Private Sub btnLiveUpdate_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLiveUpdate.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 12
        tmrButton.Enabled = True

    End Sub

    ''' <summary>
    ''' Stops the animation before resetting the image, so that no timer tick can overwrite the
    ''' restored static image at index 12.
    ''' </summary>
    Private Sub btnLiveUpdate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLiveUpdate.MouseLeave
        tmrButton.Enabled = False
        btnLiveUpdate.Image = ImageListButton24.Images(12)
    End Sub
#End Region

    ''' <summary>
    ''' updateStyle "M" reports through message boxes and "A" reports by prepending a line to
    ''' rtbResult. Returns True only when Update.dat was rewritten with new content. The offline
    ''' case and the unchanged case both return False, and so does any other style value, because
    ''' myHttpStatusCode is never set for it.
    ''' </summary>
    Public Function liveUpdate(ByVal updateStyle As String) As Boolean
        Dim strResponse As String
        Dim lineNumber As Integer
        Dim strLastest As String
        Dim noConnection As String = "無法連線到 Update.dat!"
        Dim noUpdate As String = "未有新攪珠結果!"
        Dim myHttpStatusCode As Boolean

        Dim myResponse As Net.HttpWebResponse
        Dim myRequest As Net.HttpWebRequest
        Dim myUri As Uri

        Dim myStream As StreamReader
        Dim url As String

        ' Probes the same address before building the request. When it fails, no download is
        ' attempted and the result cache is rebuilt from disk.
        If IsConnectionAvailable("http://www.drawupdates.example/Update.dat", proxyHostValue, proxyPortValue, False) = False Then
            If updateStyle = "M" Then
                MsgBox(noConnection, MsgBoxStyle.Critical, "提示")
                myHttpStatusCode = False
            ElseIf updateStyle = "A" Then
                rtbResult.Text = "自動更新攪珠結果: " & noConnection & vbCrLf & rtbResult.Text
                myHttpStatusCode = False
            End If

            ' Offline fallback: rebuilds lastestRecords from the local file line by line, ending
            ' each line with vbCrLf. Other code therefore still has the last saved results even
            ' though nothing was downloaded.
            If File.Exists(programPath & "Update.dat") Then
                FileOpen(1, programPath & "Update.dat", OpenMode.Input)
                lastestRecords = ""
                Do While Not EOF(1)
                    lastestRecords = lastestRecords & LineInput(1) & vbCrLf
                Loop
                FileClose(1)

            End If

        Else


            url = "http://www.drawupdates.example/Update.dat"
            myUri = New Uri(url)
            myRequest = CType(System.Net.WebRequest.Create(myUri), Net.HttpWebRequest)

            myRequest.Method = "GET"

            ' The proxy is applied only when the setting is exactly the lowercase string "y".
            ' Otherwise the request uses the default settings.
            If enableProxyValue = "y" Then
                myRequest.Proxy = New System.Net.WebProxy(proxyHostValue, CInt(proxyPortValue))
            End If

            myResponse = CType(myRequest.GetResponse, Net.HttpWebResponse)

            ' Decodes the response with the system's default ANSI code page, not UTF-8.
            myStream = New StreamReader(myResponse.GetResponseStream, System.Text.Encoding.Default)
            strResponse = myStream.ReadToEnd
            ' The cache is replaced with the downloaded text before any comparison, so it holds
            ' the remote data even when no new draw is found.
            lastestRecords = strResponse

            myResponse.Close()


            ' These two calls run on every successful download, including when the draw turns out
            ' to be unchanged.
            updateNextDrawNumber(strResponse)
            nextDrawInformation()


            ' Position of the first "|". For a response "ABCD|xyz" this gives 5, so
            ' Mid(strResponse, 1, 5) is "ABCD|", the separator included.
            lineNumber = InStr(1, strResponse, "|")

            If File.Exists(programPath & "Update.dat") Then
                FileOpen(1, programPath & "Update.dat", OpenMode.Input)

                ' Only the first line of the saved file is read. It is the sole value compared
                ' against the downloaded prefix.
                strLastest = LineInput(1)


                FileClose(1)
                ' The whole first local line must equal the downloaded text up to and including
                ' the first "|". Any difference, even in whitespace, counts as a new draw.
                If strLastest.Equals(Mid(strResponse, 1, lineNumber)) Then
                    If updateStyle = "M" Then
                        MsgBox(noUpdate, MsgBoxStyle.Information, "網上更新攪珠結果")
                        myHttpStatusCode = False
                    ElseIf updateStyle = "A" Then
                        rtbResult.Text = "自動更新攪珠結果: " & noUpdate & vbCrLf & rtbResult.Text
                        myHttpStatusCode = False

                    End If
                ElseIf Not strLastest.Equals(Mid(strResponse, 1, lineNumber)) Then
                    If updateStyle = "M" Then
                        ' FileMode.Create truncates the existing file, so the full response
                        ' replaces the old content rather than being appended to it.
                        Dim fs2 As New FileStream(programPath & "Update.dat", FileMode.Create)
                        Dim sw2 As New StreamWriter(fs2)
                        sw2.Write(strResponse)
                        sw2.Close()
                        fs2.Close()

                        ' Characters 1–4 are shown as the year and characters 6–8 as the draw
                        ' number. Character 5 is skipped as a separator.
                        MsgBox("最新一期是" & Mid(strResponse, 1, 4) & "年" & Mid(strResponse, 6, 3) & "期!" & vbCrLf & "更新巳完成!", MsgBoxStyle.Information, "網上更新攪珠結果")
                        myHttpStatusCode = True
                    ElseIf updateStyle = "A" Then
                        Dim fs7 As New FileStream(programPath & "Update.dat", FileMode.Create)
                        Dim sw2 As New StreamWriter(fs7)
                        sw2.Write(strResponse)
                        sw2.Close()
                        fs7.Close()
                        rtbResult.Text = "自動更新攪珠結果: 最新一期是" & Mid(strResponse, 1, 4) & "年" & Mid(strResponse, 6, 3) & "期!" & vbCrLf & rtbResult.Text
                        myHttpStatusCode = True
                    End If
                    ' Redraws the recent-results display and the numeric controls only after the
                    ' file has been rewritten, so they read the new data.
                    lastSixDrawResult()
                    initialNud()
                End If
            Else
                ' No local file yet: the download is saved and reported without any comparison. A
                ' first run therefore always counts as an update.
                If updateStyle = "M" Then
                    Dim fs2 As New FileStream(programPath & "Update.dat", FileMode.Create)
                    Dim sw2 As New StreamWriter(fs2)
                    sw2.Write(strResponse)
                    sw2.Close()
                    fs2.Close()

                    MsgBox("最新一期是" & Mid(strResponse, 1, 4) & "年" & Mid(strResponse, 6, 3) & "期!" & vbCrLf & "更新巳完成!", MsgBoxStyle.Information, "網上更新獎結果")
                    myHttpStatusCode = True
                ElseIf updateStyle = "A" Then
                    Dim fs7 As New FileStream(programPath & "Update.dat", FileMode.Create)
                    Dim sw2 As New StreamWriter(fs7)
                    sw2.Write(strResponse)
                    sw2.Close()
                    fs7.Close()
                    rtbResult.Text = "自動更新攪珠結果: 最新一期是" & Mid(strResponse, 1, 4) & "年" & Mid(strResponse, 6, 3) & "期!" & vbCrLf & rtbResult.Text
                    myHttpStatusCode = True
                End If
                lastSixDrawResult()
                initialNud()
            End If

        End If
        ' Defaults to False when no branch assigns it, because a VB Boolean local starts as False.
        Return myHttpStatusCode
    End Function

#Region "更新"
    ''' <summary>
    ''' Runs the manual-style update. The displayed pass results are rebuilt only when new data was
    ''' saved.
    ''' </summary>
    Private Sub btnLiveUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLiveUpdate.Click
        If liveUpdate("M") Then
            ' Refreshes only if rtbPassResult currently shows the current year, which is
            ' recognised by its first four characters. A view of an older year is left as it is.
            If Mid(rtbPassResult.Text, 1, 4) = CStr(Today.Year) Then
                ' The checked option selects the view. optSort loads sorted draws and optOrder
                ' loads them in drawn order. Any other choice builds the prize view, which needs
                ' the prize array as well as the sorted draws.
                If optSort.Checked Then
                    loadPassDate(Today.Year, ResultPassDateArray)
                    loadpass(Today.Year, ResultPassArray, numberDraw, "SORT")
                    printPassResult(Today.Year, 0, rtbPassResult)


                ElseIf optOrder.Checked Then
                    loadPassDate(Today.Year, ResultPassDateArray)
                    loadpass(Today.Year, ResultPassArray, numberDraw, "NONSORT")
                    printPassResult(Today.Year, 0, rtbPassResult)
                Else
                    loadPassDate(Today.Year, ResultPassDateArray)
                    loadPassPrize(Today.Year, PassPrizeArray)
                    loadpass(Today.Year, ResultPassArray, numberDraw, "SORT")
                    rtbPassResult.Text = printPassPrize(Today.Year)
                    rtbPassResult.Focus()


                End If
                ' Recounts after the reload. The next-draw analysis is repeated only when
                ' chkAnalysis1 is ticked.
                countTotal()
                If chkAnalysis1.CheckState = CheckState.Checked Then
                    nextDrawAnalysis()
                End If

            End If
        End If

    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Decides whether a newer release exists by comparing the server's Last-Modified date of the
    ''' archive with LASTRELEASE. Results are reported the same "M"/"A" way as liveUpdate, and
    ''' nothing is downloaded.
    ''' </summary>
    Public Sub checkNewVersion(ByVal updateStyle As String)
        Dim LATEST As String
        Dim noConnection As String = "無法連線到 SmartMark6.zip!"
        Dim noLatest As String = "未有新版本!"

        If IsConnectionAvailable("http://www.drawupdates.example/SmartMark6.zip", proxyHostValue, proxyPortValue, False) = False Then
            If updateStyle = "M" Then
                MsgBox(noConnection, MsgBoxStyle.Critical, "提示")
            ElseIf updateStyle = "A" Then
                rtbResult.Text = "自動檢查最新版本: " & noConnection & vbCrLf & rtbResult.Text
            End If

        Else
            Dim url As String = "http://www.drawupdates.example/SmartMark6.zip"
            Dim myUri As New Uri(url)
            Dim myWebRequest As Net.HttpWebRequest = CType(System.Net.WebRequest.Create(myUri), Net.HttpWebRequest)

            If enableProxyValue = "y" Then
                myWebRequest.Proxy = New System.Net.WebProxy(proxyHostValue, CInt(proxyPortValue))
            End If

            Dim myHttpWebResponse As Net.HttpWebResponse = CType(myWebRequest.GetResponse(), Net.HttpWebResponse)

            ' Builds the date without zero padding. Month 3 and day 7 give "year/3/7", so
            ' LASTRELEASE must use the same unpadded form to match.
            LATEST = myHttpWebResponse.LastModified.Year & "/" & myHttpWebResponse.LastModified.Month & "/" & myHttpWebResponse.LastModified.Day
            myHttpWebResponse.Close()
            ' This is a plain string inequality. Any differing date, earlier or later, is reported
            ' as a new version.
            If LATEST <> LASTRELEASE Then
                If updateStyle = "M" Then
                    MsgBox("請到 亞米路聰明組合 主頁" & vbCrLf & "http://www.drawupdates.example/index.html" & vbCrLf & "下載最新版本!", MsgBoxStyle.Information, "網上檢查最新版本")
                ElseIf updateStyle = "A" Then
                    rtbResult.Text = "自動檢查最新版本: " & "請到 亞米路聰明組合 主頁, 下載最新版本!" & vbCrLf & rtbResult.Text
                End If

            Else
                If updateStyle = "M" Then
                    MsgBox(noLatest, MsgBoxStyle.Information, "網上檢查最新版本")
                ElseIf updateStyle = "A" Then
                    rtbResult.Text = "自動檢查最新版本: " & noLatest & vbCrLf & rtbResult.Text
                End If

            End If


        End If
    End Sub

    ''' <summary>
    ''' Opens the site in the default browser through the shell.
    ''' </summary>
    Private Sub imgPaypal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPaypal.Click

        System.Diagnostics.Process.Start("http://www.drawupdates.example/")
    End Sub

    Private Sub cmdFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFull.Click
        groupButtonClick("Full")
    End Sub

    ''' <summary>
    ''' Same hover scheme as the live-update button, using image index 1 for both the animation
    ''' selection and the restored image.
    ''' </summary>
    Private Sub btnLast20Draws_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast20Draws.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 1
        tmrButton.Enabled = True

    End Sub

    Private Sub btnLast20Draws_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast20Draws.MouseLeave
        tmrButton.Enabled = False
        btnLast20Draws.Image = ImageListButton24.Images(1)
    End Sub


    ''' <summary>
    ''' The form is opened modelessly, and Instance receives this form as its owner reference.
    ''' </summary>
    Private Sub btnLast20Draws_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast20Draws.Click
        Dim modelessWin As frmLast20Draws = New frmLast20Draws()
        modelessWin.Instance(Me)

        ' Disables the button while the window is shown, so a second click cannot open another
        ' copy.
        btnLast20Draws.Enabled = False
        modelessWin.Show()
    End Sub

    Private Sub btnTwoInSameDraw_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTwoInSameDraw.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 13
        tmrButton.Enabled = True

    End Sub

    Private Sub btnTwoInSameDraw_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTwoInSameDraw.MouseLeave
        tmrButton.Enabled = False
        btnTwoInSameDraw.Image = ImageListButton24.Images(13)
    End Sub


    Private Sub btnTwoInSameDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTwoInSameDraw.Click
        Dim modelessWin As frmTwoInSameDraw = New frmTwoInSameDraw()
        modelessWin.Instance(Me)

        btnTwoInSameDraw.Enabled = False
        modelessWin.Show()
    End Sub
    Private Sub btnSeperateGraph_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeperateGraph.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 14
        tmrButton.Enabled = True

    End Sub

    Private Sub btnSeperateGraph_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeperateGraph.MouseLeave
        tmrButton.Enabled = False
        btnSeperateGraph.Image = ImageListButton24.Images(14)
    End Sub


    Private Sub btnSeperateGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeperateGraph.Click
        Dim modelessWin As frmSeperateGraph = New frmSeperateGraph()
        modelessWin.Instance(Me)

        btnSeperateGraph.Enabled = False
        modelessWin.Show()
    End Sub

#Region "計算聰明組合"
    Private Sub optAllYear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAllYear.CheckedChanged
        ' Switching to all years recounts only when one of the four sort options is active.
        If optAllYear.Checked = True And (optSortNumber.Checked Or optSortTotal.Checked Or optSortSpecial.Checked Or optSortSeparate.Checked) Then
            countTotal()
        End If
    End Sub
    ''' <summary>
    ''' Radio buttons raise CheckedChanged when they are cleared as well as when they are selected.
    ''' The Checked test limits the recount to the newly selected range. The same applies to the
    ''' other range options below.
    ''' </summary>
    Private Sub opt36_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt36.CheckedChanged
        If opt36.Checked Then
            countTotal()
        End If
    End Sub
    Private Sub opt40_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt40.CheckedChanged
        If opt40.Checked Then
            countTotal()
        End If
    End Sub
    Private Sub opt42_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt42.CheckedChanged
        If opt42.Checked Then
            countTotal()
        End If
    End Sub
    Private Sub opt45_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt45.CheckedChanged
        If opt45.Checked Then
            countTotal()
        End If
    End Sub
    Private Sub opt47_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt47.CheckedChanged
        If opt47.Checked Then
            countTotal()
        End If
    End Sub
    Private Sub opt49_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt49.CheckedChanged
        If opt49.Checked Then
            countTotal()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the selection into optOneYear and then recounts. This handler has no Checked test,
    ''' so it runs on both check and uncheck.
    ''' </summary>
    Private Sub btnOneYear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOneYear.CheckedChanged
        optOneYear.Checked = True
        countTotal()
    End Sub
    ''' <summary>
    ''' Keeps both labels showing the chosen count. The labels only change here, and no recount is
    ''' triggered.
    ''' </summary>
    Private Sub nudCountTotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCountTotal.ValueChanged
        btnOneYear.Text = nudCountTotal.Value
        optOneYear.Text = nudCountTotal.Value
    End Sub

    ''' <summary>
    ''' Same mirroring as btnOneYear for the "last N draws" choice.
    ''' </summary>
    Private Sub btnLastSomething_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastSomething.CheckedChanged
        optLastSomething.Checked = True
        countTotal()
    End Sub
    ''' <summary>
    ''' With a value of 10 both captions become "近10期".
    ''' </summary>
    Private Sub nudLastSomething_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLastSomething.ValueChanged
        btnLastSomething.Text = "近" & nudLastSomething.Value & "期"
        optLastSomething.Text = "近" & nudLastSomething.Value & "期"
    End Sub
#End Region

#Region "過往攪珠結果"
    ''' <summary>
    ''' The "000" format pads the draw number, so 7 is shown as "007".
    ''' </summary>
    Private Sub nudPassResult_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPassResult.ValueChanged
        btnSameDrawNumber.Text = "所有第" & Format(nudPassResult.Value, "000") & "期的攪珠結果"
    End Sub
    Private Sub nudPassYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPassYear.ValueChanged
        btnSameLastDigit.Text = "所有" & nudPassYear.Value & "年" & nudPassDigit.Value & "字尾期數"
    End Sub
    Private Sub nudPassdigit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPassDigit.ValueChanged
        btnSameLastDigit.Text = "所有" & nudPassYear.Value & "年" & nudPassDigit.Value & "字尾期數"
    End Sub
    Private Sub nudPassWeekdayYear_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPassWeekdayYear.ValueChanged
        Dim strQWeekday As String = ""
        ' Maps 1–7 to Sunday through Saturday, following VB's weekday numbering. Any other value
        ' leaves the weekday text empty.
        Select Case nudPassWeekday.Value
            Case 1
                strQWeekday = "星期日"
            Case 2
                strQWeekday = "星期一"
            Case 3
                strQWeekday = "星期二"
            Case 4
                strQWeekday = "星期三"
            Case 5
                strQWeekday = "星期四"
            Case 6
                strQWeekday = "星期五"
            Case 7
                strQWeekday = "星期六"
        End Select
        ' This handler and the next one build the same caption, so a change to either the year or
        ' the weekday control updates it.
        btnSameWeekday.Text = "所有" & nudPassWeekdayYear.Value & "年" & strQWeekday & "期數"
    End Sub
    Private Sub nudPassWeekday_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPassWeekday.ValueChanged
        Dim strQWeekday As String = ""
        Select Case nudPassWeekday.Value
            Case 1
                strQWeekday = "星期日"
            Case 2
                strQWeekday = "星期一"
            Case 3
                strQWeekday = "星期二"
            Case 4
                strQWeekday = "星期三"
            Case 5
                strQWeekday = "星期四"
            Case 6
                strQWeekday = "星期五"
            Case 7
                strQWeekday = "星期六"
        End Select
        btnSameWeekday.Text = "所有" & nudPassWeekdayYear.Value & "年" & strQWeekday & "期數"
    End Sub

#End Region

#Region "聰明組合"

    ''' <summary>
    ''' Resets the selection. BallsArray is zeroed and every ball from 1 to 49 is unclicked. The
    ''' generation, save and clear controls are disabled and the page buttons are hidden.
    ''' </summary>
    Private Sub ClearMainPage()
        Dim i As Short
        Array.Clear(BallsArray, 0, BallsArray.Length)
        ' Setting the count to 0 raises lblTotalBalls_TextChanged when the text actually changes,
        ' which resets TotalTickets and shows the welcome message.
        lblTotalBalls.Text = 0
        For i = 1 To 49
            autoBallUnClick(i)
        Next i
        optInSequence.Checked = False
        optInSequence.Enabled = False
        optRandom.Enabled = False
        cmdPrintGen.Enabled = False
        cmdSave.Enabled = False
        btnClearBalls.Enabled = False
        hidePageButton()

        hideCheckPageButton()
    End Sub

    Private Sub btnClearBalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearBalls.Click
        ClearMainPage()
    End Sub
    ''' <summary>
    ''' Reacts to the selected-ball count shown in the label. CShort requires the text to be
    ''' numeric.
    ''' </summary>
    Private Sub lblTotalBalls_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTotalBalls.TextChanged
        ' With all 49 balls selected, the select-all button is disabled.
        If lblTotalBalls.Text = "49" Then
            cmdFull.Enabled = False
        Else
            cmdFull.Enabled = True
        End If

        If lblTotalBalls.Text = "0" Then
            ' TotalTickets is zeroed before rtbResult is cleared. The resulting
            ' rtbResult_TextChanged therefore sees zero and disables the check groups.
            TotalTickets = 0
            btnClearBalls.Enabled = False
            rtbResult.Text = ""
            welcomeMessage()
        ElseIf CShort(lblTotalBalls.Text) >= 1 And CShort(lblTotalBalls.Text) <= 5 Then
            TotalTickets = 0
            rtbText(rtbResult, "六合彩至少要選6個號碼!" & vbCrLf & "聰明組合至少要選7個號碼!", Color.Black)
            cmdPrintGen.Enabled = False
            cmdSave.Enabled = False
            optInSequence.Checked = False
            optInSequence.Enabled = False
            optRandom.Enabled = False
            btnClearBalls.Enabled = True
        Else
            btnClearBalls.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any change to rtbResult re-evaluates whether checking is allowed. The check groups are
    ''' enabled only after tickets have been generated.
    ''' </summary>
    Private Sub rtbResult_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbResult.TextChanged
        If TotalTickets > 0 Then
            grpCheckYear.Enabled = True
            grpCheck.Enabled = True
        Else
            grpCheckYear.Enabled = False
            grpCheck.Enabled = False
            rtbText(rtbCheckResult, "請先計算 聰明組合!", Color.Black)
        End If
    End Sub
    Private Sub optInSequence_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInSequence.CheckedChanged
        ' Unchecking and rechecking the active style option makes it raise CheckedChanged again,
        ' which re-runs that style's output. This only happens while tabMark6 is enabled.
        If optInSequence.Checked Then
            If tabMark6.Enabled = True Then
                If optStyle1.Checked Then
                    optStyle1.Checked = False
                    optStyle1.Checked = True
                ElseIf optStyle2.Checked Then
                    optStyle2.Checked = False
                    optStyle2.Checked = True
                ElseIf optStyle3.Checked Then
                    optStyle3.Checked = False
                    optStyle3.Checked = True
                ElseIf optStyle4.Checked Then
                    optStyle4.Checked = False
                    optStyle4.Checked = True
                ElseIf optStyle5.Checked Then
                    optStyle5.Checked = False
                    optStyle5.Checked = True
                ElseIf optStyle6.Checked Then
                    optStyle6.Checked = False
                    optStyle6.Checked = True
                ElseIf optStyle7.Checked Then
                    optStyle7.Checked = False
                    optStyle7.Checked = True
                ElseIf optStyle8.Checked Then
                    optStyle8.Checked = False
                    optStyle8.Checked = True
                ElseIf optStyle9.Checked Then
                    optStyle9.Checked = False
                    optStyle9.Checked = True
                End If

            End If

        End If
    End Sub
    ''' <summary>
    ''' Behaves like a push button. Checking it enables the sequence option and generates a result.
    ''' It then clears itself, and that second event skips generation because Checked is False.
    ''' </summary>
    Private Sub optRandom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRandom.CheckedChanged
        If optRandom.Checked Then
            optInSequence.Enabled = True
            genSmartResult()


        End If
        optRandom.Checked = False

    End Sub

    ''' <summary>
    ''' Checks the check box for ball i. Values outside 1–49 match no case and change nothing.
    ''' </summary>
    Private Sub autoBallClick(ByVal i As Short)
        Select Case i
            Case 1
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
    End Sub

#End Region


End Class
