Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Global variables declaration "

#End Region

#Region " Sub & Function Start Here "
    ''' <summary>
    ''' Refreshes lblNews from one of three sources: a fixed notice when the registry value shownews
    ''' is "n", str1 when the host cannot be reached or the cache file is not found, or the text of
    ''' a freshly downloaded News.dat. Every branch only builds updateNews, and the label is set
    ''' once at the end. An exception raised on the way, from the registry, the request or file I/O,
    ''' is not caught here, so it leaves lblNews with whatever it showed before. updateNews is not a
    ''' local, so the last message stays in that field after the call.
    ''' </summary>
    Sub getNews()
        Dim str1 As String = "無法連線到 News.dat!"
        Dim updateNewsUrl As String
        ' str2 is a run of spaces put in front of each notice or error message, so those short
        ' texts start after a blank lead-in in the label, as the downloaded news does with its own
        ' lead-in further down.
        Dim str2 As String = "                                                                                                  "
        Dim netKey As Microsoft.Win32.RegistryKey
        netKey = Microsoft.Win32.Registry.LocalMachine
        ' The SOFTWARE key of the local machine hive is opened writable because CreateSubKey on
        ' the next line needs write access to add the program's own subkey under it.
        netKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        ' CreateSubKey opens the key if it already exists and creates it if not, so the OpenSubKey
        ' call below finds it on a first run too, instead of returning Nothing.
        netKey.CreateSubKey("SmartMark6")
        netKey.Close()
        ' Reopened writable by its full path after the parent handle is closed. The shownews value
        ' read next lives in this key.
        netKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        ' A missing value returns "None", so only an explicit "n" turns the news off. Any other
        ' stored value, or none, goes on to the download.
        If netKey.GetValue("shownews", "None") = "n" Then
            ' With shownews set to "n", no network or file access happens at all. The label gets
            ' str2 followed by a fixed notice.
            updateNews = str2 & "你選擇不顯示最新消息!"
            ' Left open, as in the other branch: under Mono, closing it would cut off frmSetting's handle.
        Else
            ' The reachability check runs first, so an offline start shows str1 without trying the
            ' request.
            If Not IsConnectionAvailable("http://www.lottery-helper.example/News.dat", proxyHostValue, proxyPortValue, False) Then
                ' Unreachable host: the message is str1 behind the str2 lead-in, and News.dat is
                ' neither written nor read, so an older cached copy is not shown either.
                updateNews = str2 & str1
            Else
                updateNewsUrl = "http://www.lottery-helper.example/News.dat"
                ' Building a Uri from the fixed string checks its form before any request is made.
                ' WebRequest.Create picks the HTTP handler from the http scheme, which is why its
                ' result can be held as an HttpWebRequest.
                Dim newsUri As New Uri(updateNewsUrl)
                Dim newsRequest As System.Net.HttpWebRequest = System.Net.WebRequest.Create(newsUri)
                Dim newsResponse As System.Net.HttpWebResponse
                newsRequest.Method = "GET"
                ' The proxy is set only when enableProxyValue is exactly "y". Otherwise the
                ' request keeps the default WebRequest proxy settings.
                If enableProxyValue = "y" Then
                    ' WebProxy(host, port) builds the proxy address from the two stored values.
                    ' The same host and port are also handed to IsConnectionAvailable above,
                    ' whatever enableProxyValue holds.
                    newsRequest.Proxy = New System.Net.WebProxy(proxyHostValue, proxyPortValue)
                End If
                ' GetResponse sends the GET and waits for the reply. A network failure or an error
                ' status arriving after the reachability check raises a WebException here, before
                ' News.dat is touched, so the previous cache file stays as it was.
                newsResponse = newsRequest.GetResponse()
                ' The body is decoded with Encoding.Default, and the writer below uses the same
                ' encoding, so the text is saved in the same code page it was read with.
                Dim newsReader As New IO.StreamReader(newsResponse.GetResponseStream, System.Text.Encoding.Default)
                Dim newsData As String = newsReader.ReadToEnd
                ' The whole body is already held in newsData, so the response, and with it the
                ' response stream, can be closed before the file is written.
                newsResponse.Close()
                ' FileMode.Create truncates any earlier News.dat, so the new download replaces the
                ' old text in full rather than appending to it.
                Dim newsWriteStream As IO.FileStream = New IO.FileStream(programPath & "News.dat", IO.FileMode.Create)
                Dim newsWriter As New IO.StreamWriter(newsWriteStream, System.Text.Encoding.Default)
                newsWriter.Write(newsData)
                ' Closing the writer flushes its buffer into the file. This has to happen before
                ' FileOpen reads News.dat below, or the read could see a short or empty file. The
                ' FileStream is closed again on the next line, after the writer has already closed
                ' it.
                newsWriter.Close()
                newsWriteStream.Close()
                ' Checked after writing, so the label falls back to the error text if the cache
                ' file is not there.
                If IO.File.Exists(programPath & "News.dat") Then
                    ' updateNews restarts from its own run of spaces here, dropping whatever an
                    ' earlier call left in the field, and the file's lines are appended to it.
                    updateNews = "                                                                              "
                    ' Legacy file number 1 must not be open elsewhere at this moment, or FileOpen
                    ' throws.
                    FileOpen(1, programPath & "News.dat", OpenMode.Input)
                    ' EOF(1) is tested before each read. LineInput drops the line terminator, so a
                    ' file holding the lines "A" and "B" leaves updateNews as the lead-in, twenty
                    ' spaces, "A", twenty spaces, "B".
                    Do While Not EOF(1)
                        ' Lines are joined with twenty spaces instead of line breaks, so the whole
                        ' file becomes one long line in the label. An empty file leaves only the
                        ' leading spaces.
                        updateNews = updateNews & "                    " & LineInput(1)
                    Loop
                    ' FileClose releases file number 1, so the next call to getNews, or any other
                    ' FileOpen(1, ...), can open it again.
                    FileClose(1)
                Else
                    ' Reached only when the file just written cannot be found. The label then
                    ' shows str1 as in the offline case.
                    updateNews = str2 & str1
                End If
            End If
        End If
        ' This is the only place the label changes. Each branch above has assigned updateNews by
        ' the time control gets here.
        lblNews.Text = updateNews
    End Sub

#End Region

#Region " Sub & Function End Here "
    ''' <summary>
    ''' The up-down value is copied into currentPassResult before dispatch, because the print
    ''' routine reads that field and not the control. If none of the four options is checked, the
    ''' click does nothing.
    ''' </summary>
    Private Sub btnSameDrawNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSameDrawNumber.Click
        ' The up-down Value is a Decimal and is converted implicitly to the type of
        ' currentPassResult on assignment.
        currentPassResult = nudPassResult.Value
        If optSort.Checked = True Then
            ' SORT and NONSORT are the two mode strings printPassSameDraw receives. 999 is passed
            ' unchanged, while the last-digit and weekday buttons pass 888 and 777 in the same
            ' position.
            printPassSameDraw(999, "SORT")
        ElseIf optOrder.Checked = True Then
            printPassSameDraw(999, "NONSORT")
        ElseIf (optPrize.Checked = True) Or (optOther.Checked = True) Then
            ' In Prize or Other mode nothing is printed. The box only shows this button's caption,
            ' and optSort is selected, so the next click on this button takes the SORT branch.
            rtbPassResult.Text = btnSameDrawNumber.Text
            optSort.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the draw-number button: the year and digit are stored first, then the print
    ''' routine runs in Sort or Order mode.
    ''' </summary>
    Private Sub btnSameLastDigit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSameLastDigit.Click
        ' Both values are stored before the mode is tested, so they are updated even when Prize or
        ' Other mode means nothing is printed.
        currentPassYear = nudPassYear.Value
        currentPassDigit = nudPassDigit.Value
        If optSort.Checked = True Then
            ' 888 goes through unchanged as the first argument. SORT versus NONSORT is the only
            ' difference between the two print calls.
            printPassSameLastDigit(888, "SORT")
        ElseIf optOrder.Checked = True Then
            printPassSameLastDigit(888, "NONSORT")
        ElseIf (optPrize.Checked = True) Or (optOther.Checked = True) Then
            ' As with the draw-number button, this mode only shows the caption and selects Sort
            ' for the next click.
            rtbPassResult.Text = btnSameLastDigit.Text
            optSort.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, using the weekday year and weekday values.
    ''' </summary>
    Private Sub btnSameWeekday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSameWeekday.Click
        ' Only these two fields change here. The draw-number and last-digit values stored by the
        ' other two buttons keep what they held.
        currentPassWeekdayYear = nudPassWeekdayYear.Value
        currentPassWeekday = nudPassWeekday.Value
        If optSort.Checked = True Then
            printPassSameWeekday(777, "SORT")
        ElseIf optOrder.Checked = True Then
            printPassSameWeekday(777, "NONSORT")
        ElseIf (optPrize.Checked = True) Or (optOther.Checked = True) Then
            rtbPassResult.Text = btnSameWeekday.Text
            optSort.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both on the option being left and on the option being chosen. The guard
    ''' makes one switch run countTotal once, for the newly checked option only.
    ''' </summary>
    Private Sub optSortNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSortNumber.CheckedChanged
        If optSortNumber.Checked = True Then
            countTotal()
        End If
    End Sub

    ''' <summary>
    ''' Same guard as optSortNumber. countTotal takes no argument, so any difference between the
    ''' four sort options has to come from state it reads itself.
    ''' </summary>
    Private Sub optSortTotal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSortTotal.CheckedChanged
        If optSortTotal.Checked = True Then
            countTotal()
        End If
    End Sub

    ''' <summary>
    ''' One countTotal call per switch into this option. The event raised for the option being left
    ''' is ignored by the guard.
    ''' </summary>
    Private Sub optSortSpecial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSortSpecial.CheckedChanged
        If optSortSpecial.Checked = True Then
            countTotal()
        End If
    End Sub

    ''' <summary>
    ''' Clicking an option that is already checked does not change Checked, so no CheckedChanged is
    ''' raised and no recount happens.
    ''' </summary>
    Private Sub optSortSeparate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSortSeparate.CheckedChanged
        If optSortSeparate.Checked = True Then
            countTotal()
        End If
    End Sub

    ''' <summary>
    ''' The result array is zeroed before numberTotalButtonStatus runs, so the buttons are refreshed
    ''' from the emptied data. The clear button stays disabled until other code enables it again.
    ''' </summary>
    Private Sub btnClearTotalBalls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearTotalBalls.Click
        ' Array.Clear over the full Length covers every element of every dimension, setting each
        ' to its type's default: 0 for numbers, Nothing for references.
        Array.Clear(FullResultArray, 0, FullResultArray.Length)
        numberTotalButtonStatus()
        ' The prompt text replaces any earlier total listing in the box.
        rtbTotal.Text = "請選擇號碼!"
        btnClearTotalBalls.Enabled = False
    End Sub

    ''' <summary>
    ''' Nothing in this handler turns btnFilterSetting back on, so the button stays disabled until
    ''' code outside it enables it again.
    ''' </summary>
    Private Sub btnFilterSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterSetting.Click
        ' Instance passes this form to the filter window. The settings button is disabled before
        ' Show, and Show is modeless, so this keeps a second filter window from being opened while
        ' one is up.
        Dim frmFilterObj As New frmFilter
        ' Instance is called before Show, so the filter window already holds this form's reference
        ' when its Load event fires on the first Show.
        frmFilterObj.Instance(Me)
        btnFilterSetting.Enabled = False
        ' Show returns at once, so this handler finishes while the filter window is still open and
        ' this form stays usable.
        frmFilterObj.Show()
    End Sub

    ''' <summary>
    ''' Runs on both ticking and unticking the box, since CheckedChanged fires on either change.
    ''' </summary>
    Private Sub chkPassColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPassColor.CheckedChanged
        ' Colors are applied only while the box is checked. Other mode uses its own routine; every
        ' other mode uses passResultColor with "PASS".
        If chkPassColor.Checked = True Then
            If optOther.Checked = True Then
                Call Me.otherResultColor(rtbPassResult)
            Else
                ' Sort, Order and Prize modes, and the case where no option is checked at all, all
                ' land here with the same "PASS" argument.
                Call Me.passResultColor(rtbPassResult, "PASS")
            End If
        Else
            ' When unchecked, no color routine runs and the current text is written back as it
            ' stands.
            rtbPassResult.Text = rtbPassResult.Text
        End If
    End Sub

    ''' <summary>
    ''' Ticks or unticks the ball checkbox for the number shown in one analysis picture, then always
    ''' reruns nextDrawAnalysis. n is a row index into the probability table, not a ball number.
    ''' Column 0 of that row holds the ball, so picture 3 ticks whatever ball row 3 holds, such as
    ''' ball 27.
    ''' </summary>
    Private Sub analysisButtonClick(ByRef img As PictureBox, ByVal n As Short, ByVal type As String)
        ' Byte holds 0 to 255. A stored value outside that range fails on assignment, and a value
        ' outside 1 to 49 matches no Case, so nothing is ticked.
        Dim tempNumber As Byte
        ' "N" reads the main table and "S" the special table. Any other type leaves tempNumber at
        ' 0, which matches no Case, so only nextDrawAnalysis runs.
        If type = "N" Then
            ' probabilityArray(n, 0) is converted to Byte on assignment. Row n must exist in the
            ' array, or an IndexOutOfRangeException stops the method before nextDrawAnalysis runs.
            tempNumber = probabilityArray(n, 0)
        ElseIf type = "S" Then
            ' Same lookup in the special table. Here n must be a valid row of
            ' probabilitySpecialArray.
            tempNumber = probabilitySpecialArray(n, 0)
        End If

        ' With chkAnalysis1 unchecked, no ball is ticked or unticked, but nextDrawAnalysis still
        ' runs at the end.
        If chkAnalysis1.Checked = True Then
            ' The picture border is the toggle state: None means not yet chosen, so tick; Fixed3D
            ' means chosen, so untick. Any other border style does neither. The border is only
            ' read here.
            If img.BorderStyle = BorderStyle.None Then
                ' Setting Checked to the value it already has raises no CheckedChanged, so
                ' clicking an already-ticked ball causes no extra event.
                Select Case tempNumber
                    ' Ball k maps to chkBallk for every k from 1 to 49. The untick block below
                    ' repeats the same mapping, so any change to the ball checkboxes has to be
                    ' made in both blocks to keep them in step.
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
            ElseIf img.BorderStyle = BorderStyle.Fixed3D Then
                ' Worked example: clicking imgAnalysis5 while its border is Fixed3D, with
                ' chkAnalysis1 checked and probabilityArray(5, 0) holding 12, sets
                ' chkBall12.Checked to False and then reruns nextDrawAnalysis.
                Select Case tempNumber
                    Case 1
                        chkBall1.Checked = False
                    Case 2
                        chkBall2.Checked = False
                    Case 3
                        chkBall3.Checked = False
                    Case 4
                        chkBall4.Checked = False
                    Case 5
                        chkBall5.Checked = False
                    Case 6
                        chkBall6.Checked = False
                    Case 7
                        chkBall7.Checked = False
                    Case 8
                        chkBall8.Checked = False
                    Case 9
                        chkBall9.Checked = False
                    Case 10
                        chkBall10.Checked = False
                    Case 11
                        chkBall11.Checked = False
                    Case 12
                        chkBall12.Checked = False
                    Case 13
                        chkBall13.Checked = False
                    Case 14
                        chkBall14.Checked = False
                    Case 15
                        chkBall15.Checked = False
                    Case 16
                        chkBall16.Checked = False
                    Case 17
                        chkBall17.Checked = False
                    Case 18
                        chkBall18.Checked = False
                    Case 19
                        chkBall19.Checked = False
                    Case 20
                        chkBall20.Checked = False
                    Case 21
                        chkBall21.Checked = False
                    Case 22
                        chkBall22.Checked = False
                    Case 23
                        chkBall23.Checked = False
                    Case 24
                        chkBall24.Checked = False
                    Case 25
                        chkBall25.Checked = False
                    Case 26
                        chkBall26.Checked = False
                    Case 27
                        chkBall27.Checked = False
                    Case 28
                        chkBall28.Checked = False
                    Case 29
                        chkBall29.Checked = False
                    Case 30
                        chkBall30.Checked = False
                    Case 31
                        chkBall31.Checked = False
                    Case 32
                        chkBall32.Checked = False
                    Case 33
                        chkBall33.Checked = False
                    Case 34
                        chkBall34.Checked = False
                    Case 35
                        chkBall35.Checked = False
                    Case 36
                        chkBall36.Checked = False
                    Case 37
                        chkBall37.Checked = False
                    Case 38
                        chkBall38.Checked = False
                    Case 39
                        chkBall39.Checked = False
                    Case 40
                        chkBall40.Checked = False
                    Case 41
                        chkBall41.Checked = False
                    Case 42
                        chkBall42.Checked = False
                    Case 43
                        chkBall43.Checked = False
                    Case 44
                        chkBall44.Checked = False
                    Case 45
                        chkBall45.Checked = False
                    Case 46
                        chkBall46.Checked = False
                    Case 47
                        chkBall47.Checked = False
                    Case 48
                        chkBall48.Checked = False
                    Case 49
                        chkBall49.Checked = False
                End Select
            End If
        End If
        ' Runs on every click, whatever the mode or border, so the analysis matches the current
        ' checkbox state.
        Call nextDrawAnalysis()
    End Sub

#Region "Analysis Button Click"
    ''' <summary>
    ''' Pictures 1 to 49 pass their own index as the row into probabilityArray.
    ''' </summary>
    Private Sub imgAnalysis1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis1.Click
        Call analysisButtonClick(imgAnalysis1, 1, "N")
    End Sub

    Private Sub imgAnalysis2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis2.Click
        Call analysisButtonClick(imgAnalysis2, 2, "N")
    End Sub

    Private Sub imgAnalysis3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis3.Click
        Call analysisButtonClick(imgAnalysis3, 3, "N")
    End Sub

    Private Sub imgAnalysis4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis4.Click
        Call analysisButtonClick(imgAnalysis4, 4, "N")
    End Sub

    Private Sub imgAnalysis5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis5.Click
        Call analysisButtonClick(imgAnalysis5, 5, "N")
    End Sub

    Private Sub imgAnalysis6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis6.Click
        Call analysisButtonClick(imgAnalysis6, 6, "N")
    End Sub

    Private Sub imgAnalysis7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis7.Click
        Call analysisButtonClick(imgAnalysis7, 7, "N")
    End Sub

    Private Sub imgAnalysis8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis8.Click
        Call analysisButtonClick(imgAnalysis8, 8, "N")
    End Sub

    Private Sub imgAnalysis9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis9.Click
        Call analysisButtonClick(imgAnalysis9, 9, "N")
    End Sub

    Private Sub imgAnalysis10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis10.Click
        ' The row number keeps pace with the picture number here and in every handler below.
        ' Picture 10 passes row 10, whatever ball that row currently holds.
        Call analysisButtonClick(imgAnalysis10, 10, "N")
    End Sub

    Private Sub imgAnalysis11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis11.Click
        Call analysisButtonClick(imgAnalysis11, 11, "N")
    End Sub

    Private Sub imgAnalysis12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis12.Click
        Call analysisButtonClick(imgAnalysis12, 12, "N")
    End Sub

    Private Sub imgAnalysis13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis13.Click
        Call analysisButtonClick(imgAnalysis13, 13, "N")
    End Sub

    Private Sub imgAnalysis14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis14.Click
        Call analysisButtonClick(imgAnalysis14, 14, "N")
    End Sub

    Private Sub imgAnalysis15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis15.Click
        Call analysisButtonClick(imgAnalysis15, 15, "N")
    End Sub

    Private Sub imgAnalysis16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis16.Click
        Call analysisButtonClick(imgAnalysis16, 16, "N")
    End Sub

    Private Sub imgAnalysis17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis17.Click
        Call analysisButtonClick(imgAnalysis17, 17, "N")
    End Sub

    Private Sub imgAnalysis18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis18.Click
        Call analysisButtonClick(imgAnalysis18, 18, "N")
    End Sub

    Private Sub imgAnalysis19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis19.Click
        Call analysisButtonClick(imgAnalysis19, 19, "N")
    End Sub

    Private Sub imgAnalysis20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis20.Click
        Call analysisButtonClick(imgAnalysis20, 20, "N")
    End Sub

    Private Sub imgAnalysis21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis21.Click
        Call analysisButtonClick(imgAnalysis21, 21, "N")
    End Sub

    Private Sub imgAnalysis22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis22.Click
        Call analysisButtonClick(imgAnalysis22, 22, "N")
    End Sub

    Private Sub imgAnalysis23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis23.Click
        Call analysisButtonClick(imgAnalysis23, 23, "N")
    End Sub

    Private Sub imgAnalysis24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis24.Click
        Call analysisButtonClick(imgAnalysis24, 24, "N")
    End Sub

    Private Sub imgAnalysis25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis25.Click
        Call analysisButtonClick(imgAnalysis25, 25, "N")
    End Sub

    Private Sub imgAnalysis26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis26.Click
        Call analysisButtonClick(imgAnalysis26, 26, "N")
    End Sub

    Private Sub imgAnalysis27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis27.Click
        Call analysisButtonClick(imgAnalysis27, 27, "N")
    End Sub

    Private Sub imgAnalysis28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis28.Click
        Call analysisButtonClick(imgAnalysis28, 28, "N")
    End Sub

    Private Sub imgAnalysis29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis29.Click
        Call analysisButtonClick(imgAnalysis29, 29, "N")
    End Sub

    Private Sub imgAnalysis30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis30.Click
        Call analysisButtonClick(imgAnalysis30, 30, "N")
    End Sub

    Private Sub imgAnalysis31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis31.Click
        Call analysisButtonClick(imgAnalysis31, 31, "N")
    End Sub

    Private Sub imgAnalysis32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis32.Click
        Call analysisButtonClick(imgAnalysis32, 32, "N")
    End Sub

    Private Sub imgAnalysis33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis33.Click
        Call analysisButtonClick(imgAnalysis33, 33, "N")
    End Sub

    Private Sub imgAnalysis34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis34.Click
        Call analysisButtonClick(imgAnalysis34, 34, "N")
    End Sub

    Private Sub imgAnalysis35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis35.Click
        Call analysisButtonClick(imgAnalysis35, 35, "N")
    End Sub

    Private Sub imgAnalysis36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis36.Click
        Call analysisButtonClick(imgAnalysis36, 36, "N")
    End Sub

    Private Sub imgAnalysis37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis37.Click
        Call analysisButtonClick(imgAnalysis37, 37, "N")
    End Sub

    Private Sub imgAnalysis38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis38.Click
        Call analysisButtonClick(imgAnalysis38, 38, "N")
    End Sub

    Private Sub imgAnalysis39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis39.Click
        Call analysisButtonClick(imgAnalysis39, 39, "N")
    End Sub

    Private Sub imgAnalysis40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis40.Click
        Call analysisButtonClick(imgAnalysis40, 40, "N")
    End Sub

    Private Sub imgAnalysis41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis41.Click
        Call analysisButtonClick(imgAnalysis41, 41, "N")
    End Sub

    Private Sub imgAnalysis42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis42.Click
        Call analysisButtonClick(imgAnalysis42, 42, "N")
    End Sub

    Private Sub imgAnalysis43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis43.Click
        Call analysisButtonClick(imgAnalysis43, 43, "N")
    End Sub

    Private Sub imgAnalysis44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis44.Click
        Call analysisButtonClick(imgAnalysis44, 44, "N")
    End Sub

    Private Sub imgAnalysis45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis45.Click
        Call analysisButtonClick(imgAnalysis45, 45, "N")
    End Sub

    Private Sub imgAnalysis46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis46.Click
        Call analysisButtonClick(imgAnalysis46, 46, "N")
    End Sub

    Private Sub imgAnalysis47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis47.Click
        Call analysisButtonClick(imgAnalysis47, 47, "N")
    End Sub

    Private Sub imgAnalysis48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis48.Click
        Call analysisButtonClick(imgAnalysis48, 48, "N")
    End Sub

    Private Sub imgAnalysis49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis49.Click
        ' Row 49 is the highest main row passed, so probabilityArray needs an upper bound of at
        ' least 49 in its first dimension. No handler here passes row 0.
        Call analysisButtonClick(imgAnalysis49, 49, "N")
    End Sub

    ''' <summary>
    ''' Special pictures pass rows 1 to 17 of probabilitySpecialArray. The ball ticked is the one
    ''' stored in that row, in the same range of chkBall1 to chkBall49.
    ''' </summary>
    Private Sub imgAnalysisSpecial1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial1.Click
        ' Worked example: with chkAnalysis1 checked, imgAnalysisSpecial1 showing no border and
        ' probabilitySpecialArray(1, 0) holding 8, a click ticks chkBall8 and then reruns
        ' nextDrawAnalysis.
        Call analysisButtonClick(imgAnalysisSpecial1, 1, "S")
    End Sub

    Private Sub imgAnalysisSpecial2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial2.Click
        Call analysisButtonClick(imgAnalysisSpecial2, 2, "S")
    End Sub

    Private Sub imgAnalysisSpecial3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial3.Click
        Call analysisButtonClick(imgAnalysisSpecial3, 3, "S")
    End Sub

    Private Sub imgAnalysisSpecial4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial4.Click
        Call analysisButtonClick(imgAnalysisSpecial4, 4, "S")
    End Sub

    Private Sub imgAnalysisSpecial5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial5.Click
        Call analysisButtonClick(imgAnalysisSpecial5, 5, "S")
    End Sub

    Private Sub imgAnalysisSpecial6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial6.Click
        Call analysisButtonClick(imgAnalysisSpecial6, 6, "S")
    End Sub

    Private Sub imgAnalysisSpecial7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial7.Click
        Call analysisButtonClick(imgAnalysisSpecial7, 7, "S")
    End Sub

    Private Sub imgAnalysisSpecial8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial8.Click
        Call analysisButtonClick(imgAnalysisSpecial8, 8, "S")
    End Sub

    Private Sub imgAnalysisSpecial9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial9.Click
        Call analysisButtonClick(imgAnalysisSpecial9, 9, "S")
    End Sub

    Private Sub imgAnalysisSpecial10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial10.Click
        Call analysisButtonClick(imgAnalysisSpecial10, 10, "S")
    End Sub

    Private Sub imgAnalysisSpecial11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial11.Click
        Call analysisButtonClick(imgAnalysisSpecial11, 11, "S")
    End Sub

    Private Sub imgAnalysisSpecial12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial12.Click
        Call analysisButtonClick(imgAnalysisSpecial12, 12, "S")
    End Sub

    Private Sub imgAnalysisSpecial13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial13.Click
        Call analysisButtonClick(imgAnalysisSpecial13, 13, "S")
    End Sub

    Private Sub imgAnalysisSpecial14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial14.Click
        Call analysisButtonClick(imgAnalysisSpecial14, 14, "S")
    End Sub

    Private Sub imgAnalysisSpecial15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial15.Click
        Call analysisButtonClick(imgAnalysisSpecial15, 15, "S")
    End Sub

    Private Sub imgAnalysisSpecial16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial16.Click
        Call analysisButtonClick(imgAnalysisSpecial16, 16, "S")
    End Sub

    Private Sub imgAnalysisSpecial17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial17.Click
        ' Row 17 is the highest special row passed, so probabilitySpecialArray needs an upper
        ' bound of at least 17 in its first dimension.
        Call analysisButtonClick(imgAnalysisSpecial17, 17, "S")
    End Sub

#End Region

#End Region

End Class
