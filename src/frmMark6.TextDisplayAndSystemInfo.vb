' Adds system-information helpers and the event handlers that page, filter and recolor the form's
' result views. checkOSVersion and checkCPU build labeled strings from Environment.OSVersion and
' the processor registry key, while rtbText and colorText write and tint RichTextBox content. The
' page boxes check typed numbers against shared counters such as currentResultGenPage and
' totalResultGenPage, then rebuild their result box through displayResultGen or displayResultCheck
' and recolor it. The history options read a year or mode from the first characters of
' rtbPassResult and reload the shared arrays ResultPassDateArray and ResultPassArray before
' printing, so each load has to run before the print that reads those arrays.
Imports Microsoft.Win32


Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "GLOBAL VAR"

    ''' <summary>
    ''' Maps the platform and version numbers to a readable name and returns it after a Chinese
    ''' label. Minor or major values not listed inside a matched case leave os empty, so the result
    ''' is just the label; for example, NT 5.2 gives "作業系統 : ".
    ''' </summary>
    Private Function checkOSVersion() As String

        Dim osInfo As OperatingSystem = Environment.OSVersion
        Dim os As String = ""

        ' Win32Windows (the 9x family) is told apart by minor version, and Win32NT by major then
        ' minor.
        Select Case osInfo.Platform
            Case PlatformID.Win32Windows
                Select Case osInfo.Version.Minor
                Case 0
                    'For Windows 95 the build string can be used to distinguish each 
                    'service release. 
                    os = "Windows 95"
                Case 10
                    ' On the 9x branch with minor 10, build 2222 is reported as the Second Edition
                    ' and every other build as plain 98.
                    If osInfo.Version.Build.ToString() = "2222" Then
                        os = "Windows 98 Second Edition"
                    Else
                        os = "Windows 98"
                    End If
                Case 90
                    os = "Windows Me"
                Case Else
                    ' Fallback text joins the platform enum name and the major version, e.g.
                    ' platform Win32Windows with major 4 gives "Windows Win32Windows.4".
                    os = "Windows " & osInfo.Platform.ToString() & "." & osInfo.Version.Major.ToString()
                End Select
            Case PlatformID.Win32NT

                Select Case osInfo.Version.Major
                    Case 3
                        os = "Windows NT 3.51"
                    Case 4
                        os = "Windows NT 4.0"
                    Case 5
                        If osInfo.Version.Minor = 0 Then
                            os = "Windows 2000"
                        ElseIf osInfo.Version.Minor = 1 Then
                            os = "Windows XP"
                        End If
                    Case 6
                        If osInfo.Version.Minor = 0 Then
                            os = "Windows Vista"
                        ElseIf osInfo.Version.Minor = 1 Then
                            os = "Windows 7"
                        ElseIf osInfo.Version.Minor = 2 Then
                            os = "Windows 8"
                        ElseIf osInfo.Version.Minor = 3 Then
                            os = "Windows 8.1"
                        End If
                    ' Version 10.0 is reported for both 10 and 11, because this API returns the
                    ' same major and minor numbers for them.
                    Case 10
                        If osInfo.Version.Minor = 0 Then
                            os = "Windows 10 or Windows 11"       '? 比較 控制台的關於內容、cmd輸入ver才可知
                        End If
                    Case Else
                        os = "Windows " & osInfo.Platform.ToString() & "." & osInfo.Version.Major.ToString()
                End Select

            Case Else
                os = "Windows " & osInfo.Platform.ToString() & "." & osInfo.Version.Major.ToString()
        End Select

        Return "作業系統 : " & os

    End Function

    ''' <summary>
    ''' Reads the first processor's registry entry and returns its name with its clock speed in MHz.
    ''' If no name is stored, only the speed is shown, e.g. a "~Mhz" of 3600 gives "處理器 : CPU Speed
    ''' 3600Mhz".
    ''' </summary>
    Private Function checkCPU() As String

        Dim myKey As RegistryKey
        Dim myKeyOpened As RegistryKey
        Dim myKeyValue As String
        Dim myKeyValue2 As String

        myKey = Registry.LocalMachine
        ' CreateSubKey opens the key if it exists, or creates it if it does not, and returns a
        ' writable handle under HKEY_LOCAL_MACHINE.
        myKeyOpened = myKey.CreateSubKey("HARDWARE\DESCRIPTION\SYSTEM\CentralProcessor\0")
        ' The speed value is converted implicitly to String here. It is only used for display, so
        ' no numeric handling follows.
        myKeyValue = myKeyOpened.GetValue("~Mhz")
        ' The default "Null" acts as a marker for a missing name value, and it is tested for
        ' below.
        myKeyValue2 = myKeyOpened.GetValue("ProcessorNameString", "Null")
        myKeyOpened.Close()

        If myKeyValue2 = "Null" Then
            Return "處理器 : " & String.Format("CPU Speed {0}", myKeyValue) & "Mhz"

        Else
            ' LTrim removes leading spaces from the stored name so the label text does not start
            ' with a gap.
            myKeyValue2 = LTrim(myKeyValue2)
            Return "處理器 : " & myKeyValue2 & " (" & String.Format("{0}", myKeyValue) & "Mhz)"

        End If

    End Function

    ''' <summary>
    ''' Replaces the box text with s in one color for the whole box. DoEvents then lets the form
    ''' repaint right away, so the message shows before the caller continues its work.
    ''' </summary>
    Private Sub rtbText(ByRef RTB As RichTextBox, ByVal s As String, ByVal color As Color)

        ' Clearing the text before setting ForeColor keeps any old text from briefly showing in
        ' the new color.
        RTB.Text = ""
        RTB.ForeColor = color
        RTB.Text = s

        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Tints the first s.Length characters when s occurs anywhere in the text with matching case.
    ''' Because the colored range always starts at position 0, it matches s only when s begins the
    ''' text, as the cancel notices tested below do.
    ''' </summary>
    Public Sub colorText(ByRef RTB As RichTextBox, ByVal s As String, ByVal color As Color)

        If RTB.Text <> "" Then

            If RTB.Find(s, 0, RichTextBoxFinds.MatchCase) > -1 Then

                RTB.SelectionStart = 0
                RTB.SelectionLength = s.Length
                RTB.SelectionColor = color

            End If

        End If

    End Sub

#End Region

#Region "EVENTS"

    ''' <summary>
    ''' Checks a typed result page and redraws that page. Empty text is left alone so the user can
    ''' keep typing, and txtPage_Leave restores the page on exit. Each rejection writes
    ''' currentResultGenPage back into the box, which raises TextChanged again and redraws that
    ''' valid page.
    ''' </summary>
    Private Sub txtPage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPage.TextChanged

        If txtPage.Text = "" Then

            txtPage.Focus()

        ElseIf Mid(txtPage.Text, 2, 1) = "+" Or Mid(txtPage.Text, 2, 1) = "-" Then

            errorOK(txtPage, "'" & txtPage.Text & "' 不是數字! 請輸入數字!", "提示")
            If currentResultGenPage > 0 Then
                txtPage.Text = currentResultGenPage
            End If
        ElseIf Not (IsNumeric(txtPage.Text)) Then

            errorOK(txtPage, "'" & txtPage.Text & "' 不是數字! 請輸入數字!", "提示")
            If currentResultGenPage > 0 Then
                txtPage.Text = currentResultGenPage
            End If

        ElseIf Not -(CDbl(txtPage.Text) > totalResultGenPage) = 0 Then
            errorOK(txtPage, "'" & txtPage.Text & "' 的數值太大!", "提示")
            If currentResultGenPage > 0 Then
                txtPage.Text = currentResultGenPage
            End If

        ElseIf CDbl(txtPage.Text) < 1 Then
            errorOK(txtPage, "'" & txtPage.Text & "' 的數值太小!", "提示")
            If currentResultGenPage > 0 Then
                txtPage.Text = currentResultGenPage
            End If

        Else

            ' Only text that passed every check above is stored as the shared current page.
            currentResultGenPage = txtPage.Text

            ' Scroll bars are turned off while the whole text is replaced, then turned back on
            ' once coloring is done.
            rtbResult.ScrollBars = RichTextBoxScrollBars.None
            rtbResult.Text = ""
            rtbResult.Text = displayResultGen(currentResultGenPage, True)
            colorText(rtbResult, "計算被取消了...", Color.Red)

            If chkSmartColor.Checked Then
                ' Smart coloring runs only when lblTotalBalls is 6 or more. The header test then
                ' chooses the second argument passed to smartResultColor.
                If CByte(lblTotalBalls.Text) >= 6 Then
                    If rtbResult.Text.Substring(0, 7) = "六合彩聰明組合" Then        'standard version result : 六合彩聰明組合　>>　Color.Red
                        smartResultColor(rtbResult, 11, False)
                    ElseIf rtbResult.Text.Substring(0, 9) = "計算被取消了..." Then   '加綫選7個號碼出現
                        ' Index 11 looks just past the nine-character cancel notice plus two more
                        ' characters, for a header that follows the notice.
                        If rtbResult.Text.Substring(11, 7) = "六合彩聰明組合" Then   '75數之內結果  ：　　　計算被取消了...　+ 六合彩聰明組合　（字數多4位）
                            smartResultColor(rtbResult, 13, False)
                        Else                                                         '76數之或以結果： 計算...　+ 兩度六合彩聰明組合　（字數多8位）
                            smartResultColor(rtbResult, 12, False)
                        End If
                    Else                                                             '通選7個號碼
                        smartResultColor(rtbResult, 10, False)
                    End If
                End If
            End If

            ' Moving the caret to the start leaves the view at the top of the page instead of at
            ' the last colored range.
            rtbResult.SelectionStart = 0
            rtbResult.ScrollBars = RichTextBoxScrollBars.Both


            ' Putting the caret at the end of the box lets the user keep editing the page number
            ' after the redraw.
            txtPage.SelectionStart = txtPage.Text.Length
            txtPage.Focus()


        End If

    End Sub

    ''' <summary>
    ''' Writes the last valid page back into the box. When the box was left empty or altered, this
    ''' raises TextChanged again, which redraws that page.
    ''' </summary>
    Private Sub txtPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPage.Leave

        txtPage.Text = currentResultGenPage

    End Sub

    ''' <summary>
    ''' Works the same way as txtPage_TextChanged, but for the check-result view. It uses
    ''' currentResultCheckPage and totalResultCheckPage, and recolors winning tickets only when
    ''' chkColorWinTickets is checked.
    ''' </summary>
    Private Sub txtCheckPage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckPage.TextChanged

        If txtCheckPage.Text = "" Then

            txtCheckPage.Focus()

        ElseIf Mid(txtCheckPage.Text, 2, 1) = "+" Or Mid(txtCheckPage.Text, 2, 1) = "-" Then

            errorOK(txtCheckPage, "'" & txtCheckPage.Text & "' 不是數字! 請輸入數字!", "提示")
            If currentResultCheckPage > 0 Then
                txtCheckPage.Text = currentResultCheckPage
            End If

        ElseIf Not (IsNumeric(txtCheckPage.Text)) Then

            errorOK(txtCheckPage, "'" & txtCheckPage.Text & "' 不是數字! 請輸入數字!", "提示")
            If currentResultCheckPage > 0 Then
                txtCheckPage.Text = currentResultCheckPage
            End If

        ElseIf Not -(CDbl(txtCheckPage.Text) > totalResultCheckPage) = 0 Then
            errorOK(txtCheckPage, "'" & txtCheckPage.Text & "' 的數值太大!", "提示")
            If currentResultCheckPage > 0 Then
                txtCheckPage.Text = currentResultCheckPage
            End If

        ElseIf CDbl(txtCheckPage.Text) < 1 Then
            errorOK(txtCheckPage, "'" & txtCheckPage.Text & "' 的數值太小!", "提示")
            If currentResultCheckPage > 0 Then
                txtCheckPage.Text = currentResultCheckPage
            End If

        Else

            currentResultCheckPage = txtCheckPage.Text

            rtbCheckResult.ScrollBars = RichTextBoxScrollBars.None
            rtbCheckResult.Text = ""
            rtbCheckResult.Text = displayResultCheck(currentResultCheckPage, True)
            colorText(rtbCheckResult, "對獎被取消了...", Color.Red)

            If chkColorWinTickets.Checked Then
                checkResultColor(rtbCheckResult)
            End If

            rtbCheckResult.SelectionStart = 0
            rtbCheckResult.ScrollBars = RichTextBoxScrollBars.Both

            txtCheckPage.SelectionStart = txtCheckPage.Text.Length
            txtCheckPage.Focus()

        End If

    End Sub

    Private Sub txtCheckPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheckPage.Leave

        txtCheckPage.Text = currentResultCheckPage

    End Sub

    ''' <summary>
    ''' Enables history options according to what rtbPassResult now shows. A leading four-digit year
    ''' enables sort and other, enables order only from 1991 on, and enables prize only from 2000
    ''' on. A "所有" header allows only sort and order.
    ''' </summary>
    Private Sub rtbPassResult_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbPassResult.TextChanged

        If rtbPassResult.Text <> "" Then

            If IsNumeric(rtbPassResult.Text.Substring(0, 4)) Then

                optSort.Enabled = True
                optOther.Enabled = True

                If CShort(rtbPassResult.Text.Substring(0, 4)) >= 1991 Then

                    optOrder.Enabled = True

                Else

                    optOrder.Enabled = False

                End If

                If CShort(rtbPassResult.Text.Substring(0, 4)) >= 2000 Then

                    optPrize.Enabled = True

                Else

                    optPrize.Enabled = False

                End If

            ElseIf rtbPassResult.Text.Substring(0, 2) = "所有" Then

                optPrize.Enabled = False
                optOther.Enabled = False
                optSort.Enabled = True
                optOrder.Enabled = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Redraws the current history view with numbers sorted. The year or mode is read back from the
    ''' text already in rtbPassResult.
    ''' </summary>
    Private Sub optSort_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSort.CheckedChanged

        If optSort.Checked Then

            ' The year view reloads dates and then sorted results, because printPassResult reads
            ' ResultPassArray and ResultPassDateArray.
            If IsNumeric(rtbPassResult.Text.Substring(0, 4)) Then

                Dim passYear As Int16 = CShort(rtbPassResult.Text.Substring(0, 4))

                loadPassDate(passYear, ResultPassDateArray)
                loadpass(passYear, ResultPassArray, numberDraw, "SORT")
                printPassResult(passYear, 0, rtbPassResult)

                chkPassColor.Enabled = True

            ElseIf rtbPassResult.Text.Substring(0, 3) = "所有第" Then
                printPassSameDraw(999, "SORT")

            ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" And Mid(rtbPassResult.Text, 8, 2) = "星期" Then
                printPassSameWeekday(777, "SORT")

            ElseIf rtbPassResult.Text.Substring(0, 2) = "所有" Then
                printPassSameLastDigit(888, "SORT")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Works the same way as optSort_CheckedChanged, but loads results with "NONSORT" so draw order
    ''' is kept. Mode views receive the same flag.
    ''' </summary>
    Private Sub optOrder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOrder.CheckedChanged

        If optOrder.Checked Then

            If IsNumeric(rtbPassResult.Text.Substring(0, 4)) Then
                Dim passYear As Int16 = CShort(rtbPassResult.Text.Substring(0, 4))

                loadPassDate(passYear, ResultPassDateArray)
                loadpass(passYear, ResultPassArray, numberDraw, "NONSORT")
                printPassResult(passYear, 0, rtbPassResult)

                chkPassColor.Enabled = True

            ElseIf rtbPassResult.Text.Substring(0, 3) = "所有第" Then
                printPassSameDraw(999, "NONSORT")

            ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" And Mid(rtbPassResult.Text, 8, 2) = "星期" Then
                printPassSameWeekday(777, "NONSORT")

            ElseIf rtbPassResult.Text.Substring(0, 2) = "所有" Then
                printPassSameLastDigit(888, "NONSORT")

            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the prize view for the year in rtbPassResult. It loads dates, prizes and sorted
    ''' results before printPassPrize reads them. Assigning the text raises
    ''' rtbPassResult_TextChanged, which recomputes the enabled options.
    ''' </summary>
    Private Sub optPrize_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPrize.CheckedChanged

        If optPrize.Checked Then

            Dim passYear As Int16 = CShort(rtbPassResult.Text.Substring(0, 4))

            loadPassDate(passYear, ResultPassDateArray)
            loadPassPrize(passYear, PassPrizeArray)
            loadpass(passYear, ResultPassArray, numberDraw, "SORT")
            rtbPassResult.Text = printPassPrize(passYear)
            rtbPassResult.Focus()
            System.Windows.Forms.Application.DoEvents()

            ' Pass coloring is disabled in the prize view, and re-enabled by the other views.
            chkPassColor.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Shows the "other" summary for the year in rtbPassResult. Coloring is applied only after the
    ''' new text is in place, and only if chkPassColor is checked.
    ''' </summary>
    Private Sub optOther_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOther.CheckedChanged

        If optOther.Checked Then

            Dim passYear As Int16 = CShort(rtbPassResult.Text.Substring(0, 4))

            loadPassDate(passYear, ResultPassDateArray)
            loadpass(passYear, ResultPassArray, numberDraw, "SORT")
            rtbPassResult.Text = printPassOther(passYear)
            rtbPassResult.Focus()

            If chkPassColor.Checked Then               '2014-03-02修改
                otherResultColor(rtbPassResult)
            End If

            System.Windows.Forms.Application.DoEvents()

            chkPassColor.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills lastDrawArray rows 1–6 with the newest draws, walking the years from newest to oldest
    ''' and each year's draws from last to first. count1 carries over between years, so a year with
    ''' four draws fills rows 1–4 and the previous year fills rows 5–6 from its last two draws.
    ''' </summary>
    Public Sub lastSixDrawResult()

        Dim count1 As Short = 1
        Dim count2, count3 As Short

        For i As Int16 = 2026 To 2025 Step -1

            loadPassDate(i, ResultPassDateArray)
            loadpass(i, ResultPassArray, numberDraw, "SORT")

            ' numberDraw is read after loadpass as that year's draw count. A year with no draws is
            ' skipped, so the older year then supplies row 1.
            If numberDraw > 0 Then

                count2 = numberDraw

                ' The loop stops when six rows are filled or the year runs out of draws, whichever
                ' comes first.
                Do While count1 <= 6 And count2 > 0

                    For count3 = 1 To 7

                        lastDrawArray(count1, count3) = ResultPassArray(count2, count3)

                    Next count3

                    If count1 = 1 Then
                        ' The newest draw sets the caption. Its date entry gives the month from
                        ' characters 1–2 and the day from characters 4–5, and the draw count is
                        ' padded to three digits, e.g. 7 becomes "007".
                        grpLastDraw.Text = "最新一期 " & i & "年" & Mid(ResultPassDateArray(numberDraw), 1, 2) & "月" & Mid(ResultPassDateArray(numberDraw), 4, 2) & "日(" & Format(numberDraw, "000") & "期)"
                        lastDrawYear = i
                        lastDrawNumber = numberDraw

                        ' Ball numbers start at 1 but ImageList indexes start at 0, hence the
                        ' minus one.
                        imgLastDraw1.Image = ImageListSmall.Images(lastDrawArray(1, 1) - 1)
                        imgLastDraw2.Image = ImageListSmall.Images(lastDrawArray(1, 2) - 1)
                        imgLastDraw3.Image = ImageListSmall.Images(lastDrawArray(1, 3) - 1)
                        imgLastDraw4.Image = ImageListSmall.Images(lastDrawArray(1, 4) - 1)
                        imgLastDraw5.Image = ImageListSmall.Images(lastDrawArray(1, 5) - 1)
                        imgLastDraw6.Image = ImageListSmall.Images(lastDrawArray(1, 6) - 1)
                        imgLastDraw7.Image = ImageListSmall.Images(lastDrawArray(1, 7) - 1)

                    End If

                    count2 -= 1
                    count1 += 1

                Loop

            End If

        Next i


    End Sub

#End Region


    ''' <summary>
    ''' Copies the five text-box values onto their matching display labels.
    ''' </summary>
    Public Sub showHistory()
        lblHistory.Text = txtHistory.Text
        lblWinPrize.Text = txtWinPrize.Text
        lblHotline.Text = txtHotline.Text
        lblTime.Text = txtTime.Text
        lblPrizeDiv.Text = txtPrizeDiv.Text
    End Sub
   
    ''' <summary>
    ''' Picks the latest year that has draws: because later years overwrite passYear, the last year
    ''' with a nonzero numberDraw wins. If no year has draws, passYear stays 0 and "0年" is shown.
    ''' </summary>
    Private Sub btnLastDraw_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLastDraw.Click

        Dim passYear As Int16

        For i As Int16 = 2024 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then
                passYear = i
            End If
        Next i

        cboCheckYear.Text = passYear & "年"
        cboCheckDraw.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Saves the sum setting "6" under HKEY_LOCAL_MACHINE\Software. It creates the subkey first so
    ''' that the OpenSubKey call afterwards finds it. The save runs on every change, whether this
    ''' option became checked or unchecked.
    ''' </summary>
    Private Sub optSum6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSum6.CheckedChanged

        Dim myKey As RegistryKey = Registry.LocalMachine
        myKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        myKey.CreateSubKey("SmartMark6").Close()
        myKey.Close()
        myKey = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        myKey.SetValue("sum", "6")
        myKey.Close()

        ' The sum ranges are relabeled and the history view redrawn only while a sort or order
        ' view is active.
        If optSum6.Checked And (optSort.Checked Or optOrder.Checked) Then

            lblSmall.Text = "21至150"
            lblLarge.Text = "151至279"

            If IsNumeric(Mid(rtbPassResult.Text, 1, 4)) Then

                ' The year comes from the first four characters of the history text, and Mid's
                ' string is converted implicitly to the year parameter.
                loadPassDate(Mid(rtbPassResult.Text, 1, 4), ResultPassDateArray)

                If optSort.Checked Then
                    loadpass(Mid(rtbPassResult.Text, 1, 4), ResultPassArray, numberDraw, "SORT")
                ElseIf optOrder.Checked Then
                    loadpass(Mid(rtbPassResult.Text, 1, 4), ResultPassArray, numberDraw, "NONSORT")
                End If

                printPassResult(Mid(rtbPassResult.Text, 1, 4), 0, rtbPassResult)

            ElseIf Mid(rtbPassResult.Text, 1, 3) = "所有第" Then

                If optSort.Checked Then
                    printPassSameDraw(999, "SORT")
                ElseIf optOrder.Checked Then
                    printPassSameDraw(999, "NONSORT")
                End If

            ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" And Mid(rtbPassResult.Text, 8, 2) = "星期" Then

                If optSort.Checked Then
                    printPassSameWeekday(777, "SORT")
                ElseIf optOrder.Checked Then
                    printPassSameWeekday(777, "NONSORT")
                End If

            ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" Then

                If optSort.Checked Then
                    printPassSameLastDigit(888, "SORT")
                ElseIf optOrder.Checked Then
                    printPassSameLastDigit(888, "NONSORT")
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Saves the sum setting "7" the same way optSum6_CheckedChanged saves "6", then relabels and
    ''' redraws the history view.
    ''' </summary>
    Private Sub optSum7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSum7.CheckedChanged

        Dim myKey As RegistryKey = Registry.LocalMachine
        myKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        myKey.CreateSubKey("SmartMark6").Close()
        myKey.Close()
        myKey = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        myKey.SetValue("sum", "7")
        myKey.Close()
        If optSum7.Checked And (optSort.Checked Or optOrder.Checked) Then

            ' Relabels and redraws only when the labels still show the six-ball range, so the view
            ' is rebuilt once when switching from six to seven.
            If lblSmall.Text = "21至150" Then                                    '2015-4-7 增加了 And lblSmall.Text = "21至150"
                lblSmall.Text = "28至174"
                lblLarge.Text = "175至322"

                If IsNumeric(Mid(rtbPassResult.Text, 1, 4)) Then

                    loadPassDate(Mid(rtbPassResult.Text, 1, 4), ResultPassDateArray)

                    If optSort.Checked Then
                        loadpass(Mid(rtbPassResult.Text, 1, 4), ResultPassArray, numberDraw, "SORT")
                    ElseIf optOrder.Checked Then
                        loadpass(Mid(rtbPassResult.Text, 1, 4), ResultPassArray, numberDraw, "NONSORT")
                    End If

                    printPassResult(Mid(rtbPassResult.Text, 1, 4), 0, rtbPassResult)

                ElseIf Mid(rtbPassResult.Text, 1, 3) = "所有第" Then

                    If optSort.Checked Then
                        printPassSameDraw(999, "SORT")
                    ElseIf optOrder.Checked Then
                        printPassSameDraw(999, "NONSORT")
                    End If

                ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" And Mid(rtbPassResult.Text, 8, 2) = "星期" Then

                    If optSort.Checked Then
                        printPassSameWeekday(777, "SORT")
                    ElseIf optOrder.Checked Then
                        printPassSameWeekday(777, "NONSORT")
                    End If

                ElseIf Mid(rtbPassResult.Text, 1, 2) = "所有" Then

                    If optSort.Checked Then
                        printPassSameLastDigit(888, "SORT")
                    ElseIf optOrder.Checked Then
                        printPassSameLastDigit(888, "NONSORT")
                    End If

                End If

            End If

        End If

    End Sub

    Private Sub nudManyCheck_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudManyCheck.ValueChanged

        ' Pads the count to five digits in the button caption, e.g. 250 becomes "00250".
        cmdManyCheck.Text = "      勁多模擬對獎" + Format(nudManyCheck.Value, "00000") + "次"

    End Sub

    ''' <summary>
    ''' Redraws the current result page when the show-sum option changes, and only when
    ''' lblTotalBalls is 6 or more. Recoloring uses the same header tests as txtPage_TextChanged,
    ''' but passes True as the last argument to smartResultColor.
    ''' </summary>
    Private Sub chkShowSum_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowSum.CheckedChanged

        If CByte(lblTotalBalls.Text) >= 6 Then                         '只在是六合彩才有效，2020-01-20
            rtbResult.Text = displayResultGen(currentResultGenPage, True)
            colorText(rtbResult, "計算被取消了...", Color.Red)

            If chkSmartColor.Checked Then
                If rtbResult.Text.Substring(0, 7) = "六合彩聰明組合" Then
                    smartResultColor(rtbResult, 11, True)

                ElseIf rtbResult.Text.Substring(0, 9) = "計算被取消了..." Then   '加綫選7個號碼出現

                    If rtbResult.Text.Substring(11, 7) = "六合彩聰明組合" Then 'start a 兩度，即 加綫選7個號碼+六合彩聰明組合 
                        smartResultColor(rtbResult, 13, True)
                    Else
                        smartResultColor(rtbResult, 12, True)
                    End If

                Else
                    smartResultColor(rtbResult, 10, True)

                End If

            End If
        End If

    End Sub


End Class
