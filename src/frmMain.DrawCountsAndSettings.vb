' Runs the main form's startup checks and gathers lottery statistics: counts of draws per number
' range, and gap tallies for each number across yearly result files. It also loads ball-image and
' proxy settings from the local-machine registry and fetches a one-line next-draw notice over HTTP
' to caption the news group. The counting methods all go through loadpass, which refills the
' shared ResultPassArray and numberDraw for one year at a time. Each call therefore overwrites the
' previous year's data. nextDrawInformation reads the proxy host, port and enable flag that
' loadSetting stores in form fields.
Imports Microsoft.Win32
Imports System.Net

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmLoad As New frmInitial
        ' The loading form is created and linked to this form first, but it is shown only after
        ' both startup checks below pass.
        frmLoad.Instance(Me)
        ' When another copy is already running, a warning is shown and the form closes. Exit Sub
        ' keeps the loading form hidden and the news timer off.
        If PrevInstance() Then
            MsgBox("已經有一個 星河聰明組合 正在執行中!", MsgBoxStyle.Exclamation, "提示")
            Me.Close()
            Exit Sub
        End If

        ' Check for date
        If DateTime.Today.Year > 2009 Then
            ' End stops the whole process at once, not just this form, once the current year is
            ' past the year in the check.
            MsgBox("這個程式已過期! 請到 星河聰明組合 主頁, 下載最新版本!" & vbCrLf & "http://www.lottery-stats.example", _
            MsgBoxStyle.Information, _
            "程式已過期")

            End
        End If

        frmLoad.Show()
        ' Turning on the news timer is the last step, so it only starts on a normal startup.
        tmrNews.Enabled = True
    End Sub

    ''' <summary>
    ''' Adds a fixed base count for the given range key to the draws found in the later yearly
    ''' files. For example, "41_42" starts at 2319, and each loaded year that reports draws adds
    ''' numberDraw. An unknown key starts at 0, so only the loaded years are counted.
    ''' </summary>
    Public Function totalNumberOfDraws(ByVal choice As String) As Short
        Dim i, count As Short
        count = 0
        totalNumberOfDraws = 0

        Select Case choice
            Case "1_36"
                count = 3469
            Case "37_40"
                count = 2742
            Case "41_42"
                count = 2319
            Case "43_45"
                count = 2086
            Case "46_47"
                count = 1442
            Case "48_49"
                count = 779
        End Select

        For i = 2008 To 2009
            ' loadpass overwrites the shared ResultPassArray and numberDraw, so any data the
            ' caller loaded before is replaced.
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            ' A year that reports zero or fewer draws adds nothing to the count.
            If numberDraw > 0 Then
                count = count + numberDraw
            End If
        Next i

        totalNumberOfDraws = count
    End Function

    ''' <summary>
    ''' For every ball number, walks the draws in year order and counts the gap, meaning how many
    ''' draws have passed since that number last appeared. On each appearance, the gap is recorded
    ''' in the separateCount histogram and compared with that number's limit in sep. The gap then
    ''' resets. The special column (column 7) gets the same treatment on its own, using sepSpecial,
    ''' totalSpecial and separateSpecialCount. Results are added onto whatever the caller's arrays
    ''' already hold, so the caller must zero them first. separateCount needs room for the largest
    ''' gap that occurs.
    ''' </summary>
    Public Sub countSeparate(ByVal sep() As Short, ByRef total() As Short, ByVal sepSpecial() As Short, ByRef totalSpecial() As Short, ByRef separateCount() As Short, ByRef separateSpecialCount() As Short, ByVal period As String)
        Dim i, j, c, d As Short
        ' Gap counters start at zero for every number, so a number's first appearance is recorded
        ' as gap 0. The counters persist across all years, so gaps carry over from one year into
        ' the next.
        Dim singleSeparatePass(50), singleSeparateSpecialPass(50) As Short

        ' Only "ALL" includes the earlier blocks of years, with pools of 36, 40, 42, 45 and 47
        ' numbers. Any other period value counts only the final 49-number block.
        If period = "ALL" Then
            For d = 1976 To 1982
                loadpass(d, ResultPassArray, numberDraw, "SORT")

                For j = 1 To 36
                    For i = 1 To numberDraw

                        ' A hit is the number in any of the seven columns, so a special-column
                        ' appearance also counts as an ordinary appearance.
                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            ' Example: with sep(5)=2, number 5 drawn at draws 1 and 4. At draw 1
                            ' the gap is 0, which is within the limit, so total(5) rises and
                            ' separateCount(0) rises. Draws 2 and 3 raise the gap to 2. At draw 4
                            ' the gap of 2 still passes, so total(5) rises again and
                            ' separateCount(2) rises.
                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        ' Only column 7 drives the special gap. A number drawn in columns 1 to 6
                        ' still adds 1 to its special gap.
                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            Next

            For d = 1983 To 1986
                loadpass(d, ResultPassArray, numberDraw, "SORT")

                For j = 1 To 40
                    ' In the first year of this block, the newly added numbers 37 to 40 start at
                    ' draw index 65. Earlier draws of that year therefore do not add to their
                    ' gaps. Numbers 1 to 36 still start at draw 1.
                    If j >= 37 And d = 1983 Then
                        c = 65
                    Else
                        c = 1
                    End If
                    For i = c To numberDraw

                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            Next

            For d = 1987 To 1989
                loadpass(d, ResultPassArray, numberDraw, "SORT")

                For j = 1 To 42
                    ' The same rule applies here: numbers 41 and 42 start at draw index 79, but
                    ' only in the first year of this block.
                    If j >= 41 And d = 1987 Then
                        c = 79
                    Else
                        c = 1
                    End If
                    For i = c To numberDraw

                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            Next

            For d = 1990 To 1995
                loadpass(d, ResultPassArray, numberDraw, "SORT")

                For j = 1 To 45
                    ' Numbers 43 to 45 start at draw index 8 in the first year of this block, and
                    ' at draw 1 in every other year.
                    If j >= 43 And d = 1990 Then
                        c = 8
                    Else
                        c = 1
                    End If
                    For i = c To numberDraw

                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            Next

            For d = 1996 To 2001
                loadpass(d, ResultPassArray, numberDraw, "SORT")

                For j = 1 To 47
                    ' Numbers 46 and 47 start at draw index 46 in the block's first year.
                    If j >= 46 And d = 1996 Then
                        c = 46
                    Else
                        c = 1
                    End If
                    For i = c To numberDraw

                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            Next
        End If

        For d = 2002 To 2009
            loadpass(d, ResultPassArray, numberDraw, "SORT")

            ' Years with no draws loaded are skipped, so the gaps built up so far carry straight
            ' into the next year that has data.
            If numberDraw > 0 Then

                For j = 1 To 49
                    ' Numbers 48 and 49 start at draw index 53 in the block's first year.
                    If j >= 48 And d = 2002 Then
                        c = 53
                    Else
                        c = 1
                    End If
                    For i = c To numberDraw

                        If ResultPassArray(i, 1) = j Or _
                        ResultPassArray(i, 2) = j Or _
                        ResultPassArray(i, 3) = j Or _
                        ResultPassArray(i, 4) = j Or _
                        ResultPassArray(i, 5) = j Or _
                        ResultPassArray(i, 6) = j Or _
                        ResultPassArray(i, 7) = j Then

                            If singleSeparatePass(j) <= sep(j) Then
                                total(j) += 1
                            End If

                            separateCount(singleSeparatePass(j)) += 1
                            singleSeparatePass(j) = 0
                        Else
                            singleSeparatePass(j) += 1
                        End If

                        If ResultPassArray(i, 7) = j Then

                            If singleSeparateSpecialPass(j) <= sepSpecial(j) Then
                                totalSpecial(j) += 1
                            End If
                            separateSpecialCount(singleSeparateSpecialPass(j)) += 1
                            singleSeparateSpecialPass(j) = 0
                        Else
                            singleSeparateSpecialPass(j) += 1
                        End If

                    Next
                Next
            End If
        Next

        ' Slot 0 of each total array ends up as the sum of slots 1 to 49. This is added to slot
        ' 0's incoming value, not written over it.
        For d = 1 To 49
            total(0) += total(d)
            totalSpecial(0) += totalSpecial(d)
        Next

    End Sub

    Public Sub imagePaypal()
        Dim selectImage As Byte
        ' Rnd() is in [0,1), so Int(Rnd()*2) is 0 or 1 and picks one of the first two images in
        ' the list.
        selectImage = Int(Rnd() * 2)
        imgPaypal.Image = ImageListPaypal.Images(selectImage)
    End Sub

    Public Sub loadSetting()
        Dim regkey As RegistryKey
        Dim bStyle As String

        ' CreateSubKey opens the key if it already exists and creates it if not. Either way, the
        ' writable open that follows finds the key.
        regkey = Registry.LocalMachine
        regkey = regkey.OpenSubKey("SOFTWARE", True)
        regkey.CreateSubKey("SmartMark6").Close()
        regkey.Close()

        regkey = Registry.LocalMachine
        regkey = regkey.OpenSubKey("Software\SmartMark6", True)

        ' A missing or "0" ball style gets a random style on every load. Rnd in [0,1) times 4
        ' gives Int 0 to 3, and adding 1 gives a style from 1 to 4. The random choice is not
        ' written back to the registry.
        If regkey.GetValue("ballstyle", "None") = "None" Or regkey.GetValue("ballstyle", "None") = "0" Then
            Randomize()
            bStyle = CStr(Int(Rnd() * 4) + 1) '1-4
        Else
            bStyle = CStr(regkey.GetValue("ballstyle", "None"))
        End If

        ' Styles "2", "3" and "4" pick their own off/on image lists. Any other value, "1"
        ' included, falls back to the default pair.
        Select Case bStyle
            Case "2"
                imageButtonOff = ImageList7
                imageButtonOn = ImageList8

            Case "3"
                imageButtonOff = ImageList10
                imageButtonOn = ImageList11

            Case "4"
                imageButtonOff = ImageStyle4Off
                imageButtonOn = ImageStyle4On

            Case Else
                imageButtonOff = ImageList3
                imageButtonOn = ImageList4

        End Select

        ' load Proxy Settings
        proxyHostValue = CType(regkey.GetValue("proxyhost", ""), String)
        ' The port is converted only when a value is stored. A value that is not a whole number
        ' from 0 to 65535 makes the UInt16 conversion throw.
        If regkey.GetValue("proxyport", "") <> "" Then
            proxyPortValue = CType(regkey.GetValue("proxyport", "0"), UInt16)
        End If

        ' The proxy is used only when the flag is "y" and both a host and a port are stored.
        ' Otherwise it is forced to "n", whatever the flag says.
        If regkey.GetValue("enableproxy", "None") = "y" And proxyHostValue <> "" And regkey.GetValue("proxyport", "") <> "" Then
            enableProxyValue = "y"
        Else
            enableProxyValue = "n"
        End If
        ' Picks the random image after the settings are loaded and before the registry key is
        ' closed.
        imagePaypal()

        regkey.Close()
    End Sub

    ''' <summary>
    ''' Downloads a one-line notice and parses it into a caption for the news group. The expected
    ''' shape is: some text, "&gt;", a four-digit year, "/", month, "/", day, "&gt;", a bonus
    ''' amount, a top prize in parentheses, then a closing time ending in "$". Each field is cut out
    ''' with InStr and Mid, counting from the marker before it.
    ''' </summary>
    Public Sub nextDrawInformation()
        Dim regkey As RegistryKey
        regkey = Registry.LocalMachine
        regkey = regkey.OpenSubKey("SOFTWARE", True)
        regkey.CreateSubKey("SmartMark6").Close()
        regkey.Close()

        regkey = Registry.LocalMachine
        regkey = regkey.OpenSubKey("Software\SmartMark6", True)

        Dim strFirstLine As String = ""
        Dim strNextDrawInfo As String = ""

        Try
            ' The notice is fetched when the setting is missing or "y". Any other value leaves the
            ' caption as the plain heading.
            If regkey.GetValue("shownextdrawinfo", "None") = "None" Or regkey.GetValue("shownextdrawinfo", "None") = "y" Then
                ' Availability is checked through the stored proxy before the request is made. If
                ' it fails, the caption stays plain.
                If IsConnectionAvailable("http://www.lottery-stats.example/Update.dat", proxyHostValue, proxyPortValue, False) Then
                    Dim uriString As String = "http://www.lottery-stats.example/Update.dat"

                    ' Create a new 'Uri' object with the uriString
                    ' as the parameter
                    Dim uri As New Uri(uriString)
                    Dim request As HttpWebRequest = CType(WebRequest.Create(uri), HttpWebRequest)

                    request.Method = "GET"
                    If enableProxyValue = "y" Then
                        request.Proxy = New WebProxy(proxyHostValue, proxyPortValue)
                    End If

                    Dim response1 As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)

                    ' Text is decoded with the system's default code page, and only the first line
                    ' is read before the response is closed.
                    Dim reader As New System.IO.StreamReader(response1.GetResponseStream, System.Text.Encoding.Default)

                    strFirstLine = reader.ReadLine()
                    response1.Close()

                    Dim locationCommaYear, locationCommaMonth, locationCommaDay, locationCommaMultipleBonus, locationCommaTop, locationCommaTime, Location As Short

                    ' The first line must exist, be longer than 35 characters and contain ">".
                    ' Otherwise nothing is parsed and the plain heading is used.
                    If strFirstLine IsNot Nothing AndAlso strFirstLine.Length > 35 AndAlso InStr(1, strFirstLine, ">") <> 0 Then
                        locationCommaYear = InStr(1, strFirstLine, ">") + 1
                        strNextDrawInfo = strNextDrawInfo & "下期於 " & Mid(strFirstLine, locationCommaYear, 4) & "年"

                        locationCommaMonth = InStr(locationCommaYear, strFirstLine, "/") + 1
                        ' A single leading zero in the month is skipped. For example, "03" becomes
                        ' "3" both in the caption and in nextDrawMonth.
                        If Mid(strFirstLine, locationCommaMonth, 1) = "0" Then
                            locationCommaMonth += 1
                        End If
                        Location = InStr(locationCommaMonth, strFirstLine, "/") - 1
                        strNextDrawInfo = strNextDrawInfo & Mid(strFirstLine, locationCommaMonth, Location - locationCommaMonth + 1) & "月"

                        ' CShort throws if the month text is not numeric. The exception passes
                        ' through the Finally and leaves the caption unchanged.
                        nextDrawMonth = CShort(Mid(strFirstLine, locationCommaMonth, Location - locationCommaMonth + 1))

                        locationCommaDay = InStr(locationCommaMonth, strFirstLine, "/") + 1
                        ' The day drops one leading zero the same way, and it ends at the next ">"
                        ' rather than at a "/".
                        If Mid(strFirstLine, locationCommaDay, 1) = "0" Then
                            locationCommaDay += 1
                        End If
                        Location = InStr(locationCommaDay, strFirstLine, ">") - 1
                        strNextDrawInfo = strNextDrawInfo & Mid(strFirstLine, locationCommaDay, Location - locationCommaDay + 1) & "日"

                        nextDrawDay = CShort(Mid(strFirstLine, locationCommaDay, Location - locationCommaDay + 1))

                        ' for multiple bonus
                        locationCommaMultipleBonus = InStr(locationCommaDay, strFirstLine, ">") + 1
                        Location = InStr(locationCommaMultipleBonus, strFirstLine, "(") - 1
                        ' When no "(" follows, InStr returns 0 and Location becomes -1, so the
                        ' bonus text is skipped. A bonus of exactly "0" gets the "no bonus"
                        ' wording instead of an amount.
                        If Location >= 0 Then
                            If Mid(strFirstLine, locationCommaMultipleBonus, Location - locationCommaMultipleBonus + 1) = "0" Then

                                strNextDrawInfo = strNextDrawInfo & "舉行! 無多寶!"
                            Else
                                strNextDrawInfo = strNextDrawInfo & "舉行! 多寶 $" & Mid(strFirstLine, locationCommaMultipleBonus, Location - locationCommaMultipleBonus + 1) & "!"
                            End If
                        End If

                        ' The top prize is read between "(" and ")", and the closing time between
                        ' ")" and the next "$". Both are added only when a "(" is present.
                        If InStr(1, strFirstLine, "(") <> 0 Then
                            locationCommaTop = InStr(1, strFirstLine, "(") + 1
                            Location = InStr(locationCommaTop, strFirstLine, ")") - 1
                            strNextDrawInfo = strNextDrawInfo & " 預計頭獎 $" & Mid(strFirstLine, locationCommaTop, Location - locationCommaTop + 1) & "!"
                            locationCommaTime = InStr(locationCommaTop, strFirstLine, ")") + 1
                            Location = InStr(locationCommaTime, strFirstLine, "$") - 1
                            strNextDrawInfo = strNextDrawInfo & " 截止時間 " & Mid(strFirstLine, locationCommaTime, Location - locationCommaTime + 1)
                        End If
                    End If
                End If
            Else
                strNextDrawInfo = ""
            End If
        Finally
            ' Finally closes the registry key even if the connection check, the request or the
            ' parsing throws.
            regkey.Close()
        End Try
        ' An empty result, whether from the setting, a failed check or an unparsable line, leaves
        ' just the base heading. Otherwise the parsed text is added in parentheses.
        If strNextDrawInfo = "" Then
            grpNews.Text = "最新消息"
        Else
            grpNews.Text = "最新消息 (" & strNextDrawInfo & ")"
        End If

    End Sub

End Class
